Public Class PasswordGenerator

    ' Upper- and lower-case letters, digits and symbols; no comma, which would split an exported CSV row.
    Const PasswordCharacters As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789!@#$%^&*()-_=+[]{};:.?/<>~"

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim RandomBytes(NumericUpDown1.Value * 4 - 1) As Byte
        Dim Password As String = ""

        Using Generator As New System.Security.Cryptography.RNGCryptoServiceProvider
            Generator.GetBytes(RandomBytes)
        End Using

        ' Four random bytes for each character keep every character as likely as the others.
        For i As Integer = 0 To NumericUpDown1.Value - 1
            Password &= PasswordCharacters(BitConverter.ToUInt32(RandomBytes, i * 4) Mod PasswordCharacters.Length)
        Next

        TextBox1.Text = Password
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
