Imports System.Windows.Forms
Imports System.IO.Ports
Imports System.IO

Public Class TroubleShooting

    'need to load only after the main form is loaded
    Private Sub TroubleShooting_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        'Display the local path
        LabelPathInstalled.Text = "Executable directory: " + System.Windows.Forms.Application.StartupPath
        ' Reading My.Forms.DMCom creates a default instance if none exists yet.
        LabelLocalPath.Text = "User directory: " + My.Forms.DMCom.LocalPath
    End Sub

    Private Sub ButtonDevManager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDevManager.Click
        'open windows device manager
        Try
            Diagnostics.Process.Start("devmgmt.msc")
        Catch
        End Try
    End Sub

    Private Sub ButtonDriverInstall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDriverInstall.Click
        'open explorer with correct path for the drivers
        Try
            Diagnostics.Process.Start("explorer.exe", Path.Combine(System.Windows.Forms.Application.StartupPath, "USB_driver"))
        Catch
        End Try
    End Sub

    Private Sub ButtonUpdatePortsList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpdatePortsList.Click
        Dim Values() As String = SerialPort.GetPortNames()
        Dim i As Integer

        ' Cleared first so repeated clicks show only the ports present now.
        TextBoxPortsList.Clear()

        'list all available serial ports
        For i = 0 To Values.Length - 1
            ' Each name is preceded by a newline, so the list starts with a blank line; with no
            ' ports the box stays empty.
            TextBoxPortsList.Text += Environment.NewLine + Values(i)
        Next

    End Sub
End Class
