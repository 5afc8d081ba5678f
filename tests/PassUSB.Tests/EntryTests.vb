' Password entries: NewPassword's add and edit, and Form1's delete, search, copy, CSV and exit.
Public Class EntryTests

    <Fact>
    Public Sub AddedEntriesAreShownAndComeBackAfterARestart()
        NewVault("secret", Mail, Bank)
        Dim Expected As String() = {MailRow, BankRow}
        Assert.Equal(Expected, Rows(Forms.Form1.ListView1))
        Assert.Equal("2 passwords in the database.", Forms.Form1.ToolStripStatusLabel1.Text)
        Assert.DoesNotContain("alice", IO.File.ReadAllText("Database.dat"))

        Restart()
        Login("secret")
        Assert.Equal(Expected, Rows(Forms.Form1.ListView1))
    End Sub

    <Fact>
    Public Sub EditSavesTheNewValuesIntoTheEntryItOpened()
        NewVault("secret", Mail, Bank)
        Forms.Form1.ListView1.Items(1).Selected = True
        Forms.Form1.ToolStripButton2.PerformClick()
        Dim Edit As NewPassword = Application.OpenForms.OfType(Of NewPassword).Single()
        Assert.Equal("Edit Password Entry", Edit.Text)
        Assert.Equal("pw2", Edit.MaskedTextBox2.Text)
        Forms.Form1.ListView1.Items(1).Selected = False
        Forms.Form1.ListView1.Items(0).Selected = True
        Edit.TextBox2.Text = "carol"
        Edit.TextBox4.Text = "new notes"
        Edit.Button3.PerformClick()

        Restart()
        Login("secret")
        Assert.Equal({MailRow, "Bank|carol|pw2||new notes"}, Rows(Forms.Form1.ListView1))
    End Sub

    <Fact>
    Public Sub MismatchedConfirmationIsRefused()
        NewVault("secret")
        Dim Saved As String = IO.File.ReadAllText("Database.dat")
        Forms.Form1.ToolStripButton1.PerformClick()
        Forms.NewPassword.TextBox1.Text = "Mail"
        Forms.NewPassword.MaskedTextBox1.Text = "pw1"
        Forms.NewPassword.MaskedTextBox2.Text = "pw2"
        Forms.NewPassword.Button1.PerformClick()
        Assert.Equal({"Error"}, Titles)
        Assert.Empty(Forms.Form1.ListView1.Items)
        Assert.Equal(Saved, IO.File.ReadAllText("Database.dat"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedEntryOnlyWhenConfirmed()
        NewVault("secret")
        Forms.Form1.ToolStripButton3.PerformClick()
        Assert.Equal({"Error"}, Titles)
        NewVault("secret", Mail, Bank)
        Forms.Form1.ToolStripButton3.PerformClick()
        Assert.Equal({"Error"}, Titles)
        Forms.Form1.ListView1.Items(0).Selected = True
        Forms.Form1.ToolStripButton3.PerformClick()
        Assert.Equal(2, Forms.Form1.ListView1.Items.Count)
        Answers.Enqueue(DialogResult.Yes)
        Forms.Form1.ToolStripButton3.PerformClick()
        Assert.Equal({"Error", "Delete Password", "Delete Password"}, Titles)
        Assert.Equal("1 password in the database.", Forms.Form1.ToolStripStatusLabel1.Text)

        Restart()
        Login("secret")
        Assert.Equal({BankRow}, Rows(Forms.Form1.ListView1))
    End Sub

    <Fact>
    Public Sub SearchShowsTheMatchingEntriesUntilCleared()
        NewVault("secret", Mail, Bank)
        Forms.Form1.ToolStripButton5.PerformClick()
        Forms.Form1.ToolStripTextBox1.Text = "MAIL.EX"
        Forms.Form1.ToolStripButton5.PerformClick()
        Assert.Equal({"Error", "Search Results"}, Titles)
        Assert.Equal({MailRow}, Rows(Forms.Form1.TempList))
        Assert.False(Forms.Form1.ListView1.Visible)
        Assert.False(Forms.Form1.ToolStripButton1.Enabled)

        Forms.Form1.ToolStripButton6.PerformClick()
        Assert.True(Forms.Form1.ListView1.Visible)
        Assert.False(Forms.Form1.TempList.Visible)
        Assert.True(Forms.Form1.ToolStripButton1.Enabled)
    End Sub

    <Fact>
    Public Sub CopyPutsTheFieldOnTheClipboardUnlessItIsEmpty()
        NewVault("secret", Bank)
        Forms.Form1.ListView1.Items(0).Selected = True
        Forms.Form1.CopyPasswordToolStripMenuItem.PerformClick()
        Assert.Equal("pw2", Clipboard.GetText())
        Forms.Form1.CopyUsernameToolStripMenuItem.PerformClick()
        Assert.Equal("bob", Clipboard.GetText())
        Forms.Form1.CopyNotesToolStripMenuItem.PerformClick()
        Assert.Equal("bob", Clipboard.GetText())
        Assert.Equal({"Clipboard", "Clipboard", "Error"}, Titles)
    End Sub

    <Fact>
    Public Sub ExportedCsvImportsIntoAnotherVault()
        NewVault("secret", Mail, Bank)
        Dim Csv As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".csv")
        Forms.Form1.SaveFileDialog1.FileName = Csv
        Forms.Form1.ExportToolStripMenuItem.PerformClick()
        Assert.Equal({"Title,Username,Password,Website URL,Notes,", """Mail"",""alice"",""pw1"",""http://mail.example"",""notes, café"",", """Bank"",""bob"",""pw2"","""","""","}, IO.File.ReadAllLines(Csv))

        NewVault("other")
        Forms.Form1.OpenFileDialog1.FileName = Csv
        Forms.Form1.ImportToolStripMenuItem.PerformClick()
        Restart()
        Login("other")
        Assert.Equal({MailRow, BankRow}, Rows(Forms.Form1.ListView1))
    End Sub

    <Fact>
    Public Sub ExitAndClosingAskFirst()
        NewVault("secret")
        Forms.Form1.ExitToolStripMenuItem.PerformClick()
        Forms.Form1.Close()
        Assert.Equal({"Exit?", "Exit?"}, Titles)
        Assert.True(Forms.Form1.Visible)
    End Sub
End Class
