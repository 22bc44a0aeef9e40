''' <summary>
''' Dialog that sends up to nine single bytes, each picked by a check box and value control pair,
''' out through DMCom's SerialPort1, while OK and Cancel close it with the matching DialogResult.
''' </summary>
Public Class Binary_dialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Wraps the value in a one-element array because SerialPort.Write takes raw bytes from an
    ''' array, so each call makes its own separate write.
    ''' </summary>
    Private Sub SendByte(ByVal ByteInput As Byte)

        ' Send the binary data out the port

        Dim byteBuffer(0) As Byte

        byteBuffer(0) = ByteInput
        DMCom.SerialPort1.Write(byteBuffer, 0, byteBuffer.Length)
    End Sub

    Private Sub Button_send_scr1_Click(sender As System.Object, e As System.EventArgs) Handles Button_send_scr1.Click
        ' If the port is closed, the click does nothing and gives no message.
        If DMCom.SerialPort1.IsOpen = True Then

            ' Slots are checked in fixed order from 1 to 9, so with snd2 and snd5 checked, bin02's
            ' byte goes out before bin05's, and unchecked slots are skipped.
            If snd1.Checked Then
                SendByte(Convert.ToByte(bin01.Value))
            End If

            If snd2.Checked Then
                SendByte(Convert.ToByte(bin02.Value))
            End If

            If snd3.Checked Then
                SendByte(Convert.ToByte(bin03.Value))
            End If

            If snd4.Checked Then
                SendByte(Convert.ToByte(bin04.Value))
            End If

            If snd5.Checked Then
                SendByte(Convert.ToByte(bin05.Value))
            End If

            If snd6.Checked Then
                SendByte(Convert.ToByte(bin06.Value))
            End If

            If snd7.Checked Then
                SendByte(Convert.ToByte(bin07.Value))
            End If

            If snd8.Checked Then
                SendByte(Convert.ToByte(bin08.Value))
            End If

            If snd9.Checked Then
                SendByte(Convert.ToByte(bin09.Value))
            End If

        End If
    End Sub

End Class
