' The Tools and Help menus and the USB Setup Wizard.
Public Class ToolTests

    <Fact>
    Public Sub StrengthVerifierRatesThePasswordAsTyped()
        NewVault("secret")
        Forms.Form1.PasswordStrengthVerifierToolStripMenuItem.PerformClick()
        With Forms.PasswordStrength
            .TextBox1.Text = "12"
            Assert.Equal(10, .ProgressBar1.Value)
            .TextBox1.Text = "abc"
            Assert.Equal(25, .ProgressBar1.Value)
            .TextBox1.Text = "abcdefghij"
            Assert.Equal(50, .ProgressBar1.Value)
            Assert.Equal(Drawing.Color.Red, .ProgressBar1.ForeColor)
            .TextBox1.Text = "abcdefgh1"
            Assert.Equal(Drawing.Color.Orange, .ProgressBar1.ForeColor)
            .TextBox1.Text = "Abcdefgh1"
            Assert.Equal(Drawing.Color.LightGreen, .ProgressBar1.ForeColor)
            .TextBox1.Text = "Abcdefgh+1"
            Assert.Equal(100, .ProgressBar1.Value)
            Assert.Equal(Drawing.Color.Green, .ProgressBar1.ForeColor)
            .TextBox1.Text = "abcdefghijklmnopqrstuv"
            Assert.Equal(100, .ProgressBar1.Value)
            Assert.Equal(Drawing.Color.Red, .ProgressBar1.ForeColor)
            .Button1.PerformClick()
            Assert.False(.Visible)
        End With
    End Sub

    <Fact>
    Public Sub GeneratorMakesRandomPasswordsOfTheLengthAsked()
        NewVault("secret")
        Forms.Form1.PasswordGeneratorToolStripMenuItem.PerformClick()
        With Forms.PasswordGenerator
            .NumericUpDown1.Value = 30
            .Button1.PerformClick()
            Dim First As String = .TextBox1.Text
            .Button1.PerformClick()
            Assert.Equal(30, First.Length)
            Assert.NotEqual(First, .TextBox1.Text)
            .NumericUpDown1.Value = 8
            .Button1.PerformClick()
            Assert.Equal(8, .TextBox1.Text.Length)
            .Button2.PerformClick()
            Assert.False(.Visible)
        End With
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramAndItsVersion()
        NewVault("secret")
        Forms.Form1.AboutToolStripMenuItem.PerformClick()
        With Forms.AboutForm
            Assert.Equal("ZalsaVan Password Vault", .Label1.Text)
            Assert.Equal("Version " & GetType(Global.PassUSB.Form1).Assembly.GetName().Version.ToString(), .Label2.Text)
            .Button1.PerformClick()
            Assert.False(.Visible)
        End With
    End Sub

    <Fact>
    Public Sub UsbWizardInstallsAVaultThatOpensWithTheSameMasterPassword()
        NewVault("secret", Mail)
        Forms.Form1.ToolStripButton4.PerformClick()
        Forms.USBWizard.Button1.PerformClick()
        Dim Drive As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        Forms.USBWizard.ComboBox1.Text = Drive
        Forms.USBWizard.Button1.PerformClick()
        IO.Directory.CreateDirectory(Drive)
        Forms.USBWizard.Button1.PerformClick()
        Assert.Equal({"USB Setup Wizard", "Error", "Error", "USB Setup Wizard"}, Titles)

        Environment.CurrentDirectory = Drive
        Assert.True(IO.File.Exists("ZalsaVan.exe"))
        Restart()
        Login("secret")
        Assert.Equal({MailRow}, Rows(Forms.Form1.ListView1))
    End Sub

    <Fact>
    Public Sub UninstallStartsTheUninstallerAndTheVaultGoesOn()
        NewVault("secret")
        Dim Output As String = RunApart("Uninstall", "secret").StandardOutput.ReadToEnd()
        Assert.Contains("Form1 open: True", Output)
        Assert.Contains("Uninstall.exe: stand-in for the installer's uninstaller", Output)
    End Sub
End Class
