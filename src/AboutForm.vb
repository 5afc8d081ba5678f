Public Class AboutForm

    Private Sub AboutForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Label1.Text = My.Application.Info.ProductName
        Label2.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
