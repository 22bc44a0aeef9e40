''' <summary>
''' Main window that fills the port list with the serial port names the system reports when it
''' loads. The connect button opens the chosen name on SerialPort1 after closing any port already
''' open, and writes the result to the status label. Binary_dialog opens modally; Dialog_graph and
''' TroubleShooting open without blocking. LocalPath is exposed for other windows to read.
''' </summary>
Public Class DMCom

    'User directory of the program, shown by the trouble shooting window
    Public LocalPath As String = System.Windows.Forms.Application.LocalUserAppDataPath

    Private Sub DMCom_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'list the serial ports present
        ComboBoxPorts.Items.AddRange(System.IO.Ports.SerialPort.GetPortNames())
    End Sub

    Private Sub ButtonConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonConnect.Click
        'open the chosen port, or tell why it can't be opened
        If ComboBoxPorts.Text = "" Then
            LabelStatus.Text = "Choose a serial port first"
            Exit Sub
        End If
        Try
            ' Closing first is needed because SerialPort refuses a new PortName while it is open.
            If SerialPort1.IsOpen Then SerialPort1.Close()
            SerialPort1.PortName = ComboBoxPorts.Text
            SerialPort1.Open()
            LabelStatus.Text = "Connected to " + SerialPort1.PortName
        Catch ex As Exception
            ' Any failure lands here after the old port was closed, so no port is left open.
            LabelStatus.Text = "Cannot open " + ComboBoxPorts.Text + ": " + ex.Message
        End Try
    End Sub

    Private Sub ButtonBinary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBinary.Click
        ' ShowDialog blocks until the dialog closes.
        Binary_dialog.ShowDialog()
    End Sub

    Private Sub ButtonGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGraph.Click
        'shown non-modal
        Dialog_graph.Show()
    End Sub

    Private Sub ButtonTroubleShooting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTroubleShooting.Click
        TroubleShooting.Show()
    End Sub
End Class
