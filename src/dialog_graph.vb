''' <summary>
''' Closes this dialog on Cancel, reporting Cancel to its caller.
''' </summary>
Public Class Dialog_graph
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Set before closing so ShowDialog returns Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
