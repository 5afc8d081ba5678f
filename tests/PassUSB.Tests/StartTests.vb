' The start, the master password and Reset All Settings.
Public Class StartTests

    <Fact>
    Public Sub FirstStartChoosesTheMasterPasswordAndOpensAnEmptyVault()
        NewFolder()
        Dim Shipped As String = IO.File.ReadAllText("Master.dat")
        Restart()
        Login("one", "two")
        Login("", "")
        Assert.Equal({"Error", "Error"}, Titles)
        Assert.Equal(Shipped, IO.File.ReadAllText("Master.dat"))
        Assert.False(IO.File.Exists("Database.dat"))

        Login("secret")
        Assert.True(Forms.Form1.Visible)
        Assert.False(Forms.Form2.Visible)
        Assert.Equal("0 passwords in the database.", Forms.Form1.ToolStripStatusLabel1.Text)
    End Sub

    <Fact>
    Public Sub LaterStartOpensTheEntriesWithTheRightPasswordOnly()
        NewVault("secret", Mail)
        Restart()
        Login("wrong")
        Assert.Equal({"Error"}, Titles)
        Assert.False(Forms.Form1.Visible)

        Login("secret")
        Assert.Equal({MailRow}, Rows(Forms.Form1.ListView1))
    End Sub

    <Fact>
    Public Sub ResetMasterPasswordEncryptsTheVaultUnderTheNewOne()
        NewVault("old", Mail)
        Dim Before As String = IO.File.ReadAllText("Database.dat")
        Forms.Form1.ResetToolStripMenuItem.PerformClick()
        Forms.Form4.MaskedTextBox1.Text = "new"
        Forms.Form4.MaskedTextBox2.Text = "other"
        Forms.Form4.Button1.PerformClick()
        Assert.Equal(Before, IO.File.ReadAllText("Database.dat"))
        Forms.Form4.MaskedTextBox2.Text = "new"
        Forms.Form4.Button1.PerformClick()
        Assert.Equal({"Error", "Master Password"}, Titles)
        Assert.False(Forms.Form4.Visible)

        Restart()
        Login("old")
        Assert.False(Forms.Form1.Visible)
        Login("new")
        Assert.Equal({MailRow}, Rows(Forms.Form1.ListView1))
    End Sub

    <Fact>
    Public Sub ResetAllSettingsRestartsTheProgramForANewMasterPassword()
        NewVault("secret", Mail)
        Dim Shipped As String = IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Master.dat"))(0)
        Dim Before As List(Of Integer) = ZalsaVanProcesses()
        RunApart("Reset All Settings", "secret")
        Assert.Equal(Shipped, IO.File.ReadAllLines("Master.dat")(0))
        Dim Started As New List(Of Integer)
        For Wait As Integer = 1 To 50
            Started = ZalsaVanProcesses().Except(Before).ToList()
            If Started.Count > 0 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.NotEmpty(Started)
        Started.ForEach(Sub(Id) Process.GetProcessById(Id).Kill())

        Restart()
        Assert.True(Forms.Form2.MaskedTextBox2.Visible)
        Login("fresh")
        Assert.Empty(Forms.Form1.ListView1.Items)
    End Sub

    ' The processes started as ZalsaVan.exe.
    Function ZalsaVanProcesses() As List(Of Integer)
        ZalsaVanProcesses = New List(Of Integer)
        For Each Running As Process In Process.GetProcesses()
            Try
                If IO.File.ReadAllText("/proc/" & Running.Id & "/cmdline").Contains("ZalsaVan.exe") Then ZalsaVanProcesses.Add(Running.Id)
            Catch ex As IO.IOException
            End Try
        Next
    End Function
End Class
