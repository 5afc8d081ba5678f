Public Class NewPassword

    ' The entry that Form1 opened for editing, kept while another may be selected.
    Dim Entry As ListViewItem

    Private Sub NewPassword_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If Button3.Enabled Then Entry = Form1.ListView1.SelectedItems(0)
    End Sub

    ' Button1 adds a new entry; Button3 saves the entry that Form1 opened for editing.
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click, Button3.Click
        If MaskedTextBox1.Text <> MaskedTextBox2.Text Then
            MsgBox("The password and its confirmation do not match.", vbOKOnly + vbInformation, "Error")
            Exit Sub
        End If

        Dim Fields() As String = {TextBox1.Text, TextBox2.Text, MaskedTextBox1.Text, TextBox3.Text, TextBox4.Text}

        If sender Is Button1 Then
            Form1.ListView1.Items.Add(New ListViewItem(Fields))
        Else
            For i As Integer = 0 To Fields.Length - 1
                Entry.SubItems(i).Text = Fields(i)
            Next
        End If

        Form1.SavePasswords("Database.dat", Form1.ListView1)
        Form1.UpdateToolStrip()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
