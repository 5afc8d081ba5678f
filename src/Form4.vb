Public Class Form4

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If Form2.SetMasterPassword(MaskedTextBox1.Text, MaskedTextBox2.Text) Then
            MsgBox("Your master password has been changed.", vbOKOnly + vbInformation, "Master Password")
            Me.Close()
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
