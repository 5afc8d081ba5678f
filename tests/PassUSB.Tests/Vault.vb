<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs the program as it joins its own parts: the default forms of My.Forms, the working folder as
' the program's folder, and each message box or dialog answered in turn by a timer.
Module Vault

    Public ReadOnly Answers As New Queue(Of DialogResult)
    Public ReadOnly Titles As New List(Of String)
    Private WithEvents Answerer As Timer

    ' Two entries as NewPassword takes them, and each as Rows shows it.
    Public ReadOnly Mail As String() = {"Mail", "alice", "pw1", "http://mail.example", "notes, café"}
    Public ReadOnly Bank As String() = {"Bank", "bob", "pw2", "", ""}
    Public Const MailRow As String = "Mail|alice|pw1|http://mail.example|notes, café"
    Public Const BankRow As String = "Bank|bob|pw2||"

    ReadOnly Property Forms As Global.PassUSB.My.MyProject.MyForms
        Get
            Return Global.PassUSB.My.MyProject.Forms
        End Get
    End Property

    ' Makes a new program folder from the build's output, as a new install, and works in it.
    Sub NewFolder()
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(Folder)
        For Each Pattern As String In {"ZalsaVan.*", "Uninstall.*", "System.*", "Master.dat"}
            For Each Source As String In IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, Pattern)
                IO.File.Copy(Source, IO.Path.Combine(Folder, IO.Path.GetFileName(Source)))
            Next
        Next
        Environment.CurrentDirectory = Folder
        StartAnswering()
    End Sub

    ' Answers each modal form with the next queued answer, else OK, and notes its title. A file
    ' dialog's OK is its Open or Save button, which takes the file name that the test has set.
    Sub StartAnswering()
        Answers.Clear()
        Titles.Clear()
        Answerer?.Dispose()
        Answerer = New Timer With {.Interval = 100}
        Answerer.Start()
    End Sub

    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles Answerer.Tick
        For Each Box As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Box.Modal Then
                Titles.Add(Box.Text)
                Dim Answer As DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
                If Answer = DialogResult.OK AndAlso (Box.Text = "Open" OrElse Box.Text = "Save As") Then
                    Box.AcceptButton.PerformClick()
                Else
                    Box.DialogResult = Answer
                    Box.Close()
                End If
            End If
        Next
    End Sub

    ' Closes every form, as when the program ends, and shows the master password form anew.
    Sub Restart()
        For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList()
            Open.Dispose()
        Next
        Forms.Form2.Show()
    End Sub

    Sub Login(ByVal Password As String, Optional ByVal Confirmation As String = Nothing)
        Forms.Form2.MaskedTextBox1.Text = Password
        Forms.Form2.MaskedTextBox2.Text = If(Confirmation, Password)
        Forms.Form2.Button1.PerformClick()
    End Sub

    ' A new install whose master password is chosen, with the entries added through NewPassword.
    Sub NewVault(ByVal Password As String, ParamArray Entries()() As String)
        NewFolder()
        Restart()
        Login(Password)
        For Each Entry As String() In Entries
            Forms.Form1.ToolStripButton1.PerformClick()
            With Forms.NewPassword
                .TextBox1.Text = Entry(0)
                .TextBox2.Text = Entry(1)
                .MaskedTextBox1.Text = Entry(2)
                .MaskedTextBox2.Text = Entry(2)
                .TextBox3.Text = Entry(3)
                .TextBox4.Text = Entry(4)
                .Button1.PerformClick()
            End With
        Next
    End Sub

    ' The first five fields of each row, joined with "|".
    Function Rows(ByVal List As ListView) As String()
        Return List.Items.Cast(Of ListViewItem).Select(Function(Item) String.Join("|", Item.SubItems.Cast(Of ListViewItem.ListViewSubItem).Take(5).Select(Function(Field) Field.Text))).ToArray()
    End Function

    ' A Help item that may end the program (End) runs in a process of its own, in the working folder:
    ' PassUSB.Tests.exe <item> <master password>, its standard output redirected.
    Function RunApart(ByVal Item As String, ByVal Password As String) As Process
        RunApart = Process.Start(New ProcessStartInfo(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PassUSB.Tests.exe"), """" & Item & """ " & Password) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        If Not RunApart.WaitForExit(60000) Then RunApart.Kill()
    End Function

    ' The process of its own: answers Yes to the first question, as the user who asked for the item.
    Sub Main(ByVal Args() As String)
        StartAnswering()
        Answers.Enqueue(DialogResult.Yes)
        Restart()
        Login(Args(1))
        For Each Item As ToolStripItem In Forms.Form1.HelpToolStripMenuItem.DropDownItems
            If Item.Text = Args(0) Then Item.PerformClick()
        Next
        Console.WriteLine("Form1 open: " & Forms.Form1.Visible)
    End Sub
End Module
