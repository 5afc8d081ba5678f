''' <summary>
''' Keeps a list of credential entries (title, username, password, URL, notes) in ListView1, loads
''' it from Database.dat at startup and writes it back after deletes and imports, with every field
''' stored as Base64 AES ciphertext keyed from PublicPasswordString. LoadPasswords and SavePasswords
''' share one layout: a header line, then one comma-separated line per entry, with fields in column
''' order. AES_Encrypt and AES_Decrypt derive the key the same way, so each can read what the other
''' wrote. Search copies matches into TempList and hides ListView1 until ToolStripButton6 restores
''' the normal view. CSV import and export use plain text, and import appends rows and then saves.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Passphrase for every AES_Encrypt and AES_Decrypt call in this form; it must hold the right
    ''' value before Form1_Load runs LoadPasswords, or every field decrypts to an empty string.
    ''' </summary>
    Public PublicPasswordString As String

    ''' <summary>
    ''' Answering Yes disposes the form and ends the whole process with End; any other answer
    ''' cancels the close, so the window stays open.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim ExitQuestion As Integer

        ExitQuestion = MsgBox("Are you sure you want to exit the program?", MsgBoxStyle.YesNo, "Exit?")

        If ExitQuestion = MsgBoxResult.Yes Then
            Me.Dispose()
            End
        Else
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Columns are added before LoadPasswords, because SavePasswords writes only Columns.Count
    ''' fields per row, and the edit, search and copy handlers read subitems 0 to 4.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ListView1.Columns.Add("Title", 160)
        ListView1.Columns.Add("Username", 160)
        ListView1.Columns.Add("Password", 160)
        ListView1.Columns.Add("Website URL", 160)
        ListView1.Columns.Add("Notes", 160)

        LoadPasswords()

        UpdateToolStrip()
    End Sub

    ''' <summary>
    ''' Picks singular or plural wording, e.g. 1 gives "1 password in the database." and 0 or 3 give
    ''' "passwords".
    ''' </summary>
    Sub UpdateToolStrip()
        If ListView1.Items.Count = 1 Then
            ToolStripStatusLabel1.Text = ListView1.Items.Count & " password in the database."
        Else
            ToolStripStatusLabel1.Text = ListView1.Items.Count & " passwords in the database."
        End If
    End Sub

    Sub DecryptFile(ByVal file As String)
    End Sub

    Sub EncryptFile(ByVal file As String)
    End Sub

    Sub LoadPasswords()
        ' Relative path, so it resolves against the process's current directory; SavePasswords is
        ' always called with this same name.
        Dim PasswordFile As String = "Database.dat"

        DecryptFile(PasswordFile)

        ' An empty file makes myfile(0) throw, and a missing file makes ReadAllLines throw;
        ' neither is caught here.
        Dim myfile() As String = IO.File.ReadAllLines(PasswordFile)

        ' load in the 'header' info
        Dim linedata() As String = myfile(0).Split(",")

        ' then for each row
        For i = 1 To myfile.Length - 1

            ' split the comma-delimited string
            ' into an array
            linedata = myfile(i).Split(",")

            ' create a new ListViewItem,
            ' based on the first array value
            Dim lvitem As New ListViewItem(AES_Decrypt(linedata(0), PublicPasswordString))

            ' then add the remaining array items
            ' as subitems of that listviewitem
            For j = 1 To linedata.Length - 1
                ' Base64 never contains a comma, so splitting on commas cannot cut a ciphertext.
                ' Each saved line ends with a comma, so the last split element is empty and
                ' decrypts to an empty string, giving one extra subitem that SavePasswords later
                ' drops because it writes only Columns.Count fields.
                lvitem.SubItems.Add(AES_Decrypt(linedata(j), PublicPasswordString))
            Next

            ' and add the item to the listview
            ListView1.Items.Add(lvitem)
        Next

        UpdateToolStrip()
    End Sub

    ''' <summary>
    ''' Returns True once every row is written and False after showing an error if anything throws,
    ''' including an item with fewer subitems than there are columns.
    ''' </summary>
    Public Function SavePasswords(ByVal filename As String, ByVal lv As ListView) As Boolean
        EncryptFile(filename)
        Try
            ' The StreamWriter overwrites the file rather than appending, so the file always
            ' matches the current list.
            Using sw As New System.IO.StreamWriter(filename)

                ' write out the 'header' row
                For i As Integer = 0 To lv.Columns.Count - 1
                    ' The header is encrypted like the data; LoadPasswords reads this line but
                    ' does not use it.
                    sw.Write(AES_Encrypt(lv.Columns(i).Text, PublicPasswordString) & ",")
                Next
                sw.WriteLine()

                ' write the data in each row
                For i As Integer = 0 To lv.Items.Count - 1

                    ' write the data in each column,
                    ' separated by a comma
                    For j As Integer = 0 To lv.Columns.Count - 1
                        ' Each field is written as Base64 followed by a comma, so a row of five
                        ' fields ends with a trailing comma.
                        sw.Write(AES_Encrypt(lv.Items(i).SubItems(j).Text, PublicPasswordString) & ",")
                    Next
                    sw.WriteLine()

                Next

            End Using
        Catch ex As Exception
            MsgBox("The password database could not be saved.", vbOKOnly + vbExclamation, "Error")
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Guards are checked in order: an empty list, then no selection, then confirmation.
    ''' </summary>
    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton3.Click
        Dim result As Integer
        If ListView1.Items.Count = 0 Then
            MsgBox("You do not have any passwords saved in your database.", vbOKOnly + vbInformation, "Error")
        Else
            If ListView1.SelectedItems.Count > 0 Then
                ' With Yes/No/Cancel, only Yes removes the selected items.
                result = MsgBox("Are you sure you want to delete this password entry?", vbYesNoCancel, "Delete Password")
                If result = MsgBoxResult.Yes Then
                    For Each itm As ListViewItem In ListView1.SelectedItems
                        ListView1.Items.Remove(itm)
                    Next
                End If
                ' Save and status refresh run whatever the answer was, so No or Cancel still
                ' rewrites the file with the unchanged list.
                SavePasswords("Database.dat", ListView1)
                UpdateToolStrip()
            Else
                MsgBox("Nothing is selected. Please select an item to delete first.", vbOKOnly + vbInformation, "Error")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same confirmation as closing the window, but reached from the menu, so there is no close to
    ''' cancel.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Dim ExitQuestion As Integer
        ExitQuestion = MsgBox("Are you sure you want to exit the program?", MsgBoxStyle.YesNo, "Exit?")
        If ExitQuestion = MsgBoxResult.Yes Then
            Me.Dispose()
            End
        Else
            Exit Sub
        End If
    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        NewPassword.Show()
    End Sub

    Private Sub ResetToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ResetToolStripMenuItem.Click
        Form4.Show()
    End Sub

    ''' <summary>
    ''' Returns Base64 ciphertext of the UTF-8 input, or an empty string if anything throws.
    ''' </summary>
    Function AES_Encrypt(ByVal input As String, ByVal pass As String) As String
        Dim AES As New System.Security.Cryptography.RijndaelManaged
        Dim Hash_AES As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim encrypted As String = ""
        Try
            ' The 32-byte key is built from the 16-byte MD5 digest of the ASCII passphrase. The
            ' second copy starts at offset 15, so bytes 0 to 14 hold digest bytes 0 to 14, bytes
            ' 15 to 30 hold the whole digest again, and byte 31 stays zero.
            Dim hash(31) As Byte
            Dim temp As Byte() = Hash_AES.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(pass))
            Array.Copy(temp, 0, hash, 0, 16)
            Array.Copy(temp, 0, hash, 15, 16)
            AES.Key = hash
            ' ECB needs no IV, so the same passphrase and input always give the same ciphertext,
            ' and AES_Decrypt needs nothing but the key.
            AES.Mode = System.Security.Cryptography.CipherMode.ECB
            Dim AESEncrypter As System.Security.Cryptography.ICryptoTransform = AES.CreateEncryptor
            Dim Buffer As Byte() = System.Text.Encoding.UTF8.GetBytes(input)
            encrypted = Convert.ToBase64String(AESEncrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
            Return encrypted
        Catch ex As Exception
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Mirrors AES_Encrypt step for step; the key derivation and mode here must stay identical to
    ''' it, or saved data cannot be read back.
    ''' </summary>
    Function AES_Decrypt(ByVal input As String, ByVal pass As String) As String
        Dim AES As New System.Security.Cryptography.RijndaelManaged
        Dim Hash_AES As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim decrypted As String = ""
        Try
            Dim hash(31) As Byte
            Dim temp As Byte() = Hash_AES.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(pass))
            Array.Copy(temp, 0, hash, 0, 16)
            Array.Copy(temp, 0, hash, 15, 16)
            AES.Key = hash
            AES.Mode = System.Security.Cryptography.CipherMode.ECB
            Dim AESDecrypter As System.Security.Cryptography.ICryptoTransform = AES.CreateDecryptor
            ' Invalid Base64 or a wrong key throws inside the Try, so the function returns an
            ' empty string instead of failing.
            Dim Buffer As Byte() = Convert.FromBase64String(input)
            decrypted = System.Text.Encoding.UTF8.GetString(AESDecrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
            Return decrypted
        Catch ex As Exception
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' The wizard opens only when the user presses OK.
    ''' </summary>
    Private Sub ToolStripButton4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton4.Click
        Dim wizquestion As Integer

        wizquestion = MsgBox("The USB Setup Wizard will now launch.", MsgBoxStyle.OkCancel, "USB Setup Wizard")

        If wizquestion = MsgBoxResult.Ok Then
            USBWizard.Show()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Opens a new NewPassword instance pre-filled from the first selected item; it reads subitems
    ''' 1 to 4, so the item must have at least five columns of data.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
        If ListView1.Items.Count = 0 Then
            MsgBox("You do not have any passwords saved in your database.", vbOKOnly + vbInformation, "Error")
        Else
            If ListView1.SelectedItems.Count > 0 Then
                Dim NewPasswordEdit As New NewPassword

                NewPasswordEdit.Text = "Edit Password Entry"
                ' The edit form is switched from its add state: Button1 is disabled and Button3
                ' enabled.
                NewPasswordEdit.Button1.Enabled = False
                NewPasswordEdit.Button3.Enabled = True

                NewPasswordEdit.TextBox1.Text = ListView1.SelectedItems(0).Text
                NewPasswordEdit.TextBox2.Text = ListView1.SelectedItems(0).SubItems(1).Text
                NewPasswordEdit.MaskedTextBox1.Text = ListView1.SelectedItems(0).SubItems(2).Text
                ' MaskedTextBox2 gets the same text as MaskedTextBox1, so both boxes start with
                ' the stored password.
                NewPasswordEdit.MaskedTextBox2.Text = NewPasswordEdit.MaskedTextBox1.Text
                NewPasswordEdit.TextBox3.Text = ListView1.SelectedItems(0).SubItems(3).Text
                NewPasswordEdit.TextBox4.Text = ListView1.SelectedItems(0).SubItems(4).Text

                NewPasswordEdit.Show()
            Else
                MsgBox("Nothing is selected. Please select a password entry to edit first.", vbOKOnly + vbInformation, "Error")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same guards as the Enter key in ToolStripTextBox1: an empty list clears the box, and an
    ''' empty search text only warns.
    ''' </summary>
    Private Sub ToolStripButton5_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton5.Click
        If ListView1.Items.Count = 0 Then
            MsgBox("You do not have any passwords saved in your database.", vbOKOnly + vbInformation, "Error")
            ToolStripTextBox1.Text = ""
        ElseIf ToolStripTextBox1.Text = "" Then
            MsgBox("Please enter a search string.", vbOKOnly + vbInformation, "Error")
        Else
            DoSearch()
        End If
    End Sub

    Private Sub ToolStripTextBox1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles ToolStripTextBox1.KeyDown
        ' KeyData includes modifier keys, so Shift+Enter or Ctrl+Enter does not trigger a search.
        If (e.KeyData = Keys.Enter) Then
            If ListView1.Items.Count = 0 Then
                MsgBox("You do not have any passwords saved in your database.", vbOKOnly + vbInformation, "Error")
                ToolStripTextBox1.Text = ""
            ElseIf ToolStripTextBox1.Text = "" Then
                MsgBox("Please enter a search string.", vbOKOnly + vbInformation, "Error")
            Else
                DoSearch()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns 0 to every caller, and both callers ignore it.
    ''' </summary>
    Function DoSearch()
        ' Clear removes columns as well as items, so the five columns are added again on each
        ' search.
        TempList.Clear()
        TempList.Columns.Add("Title", 160)
        TempList.Columns.Add("Username", 160)
        TempList.Columns.Add("Password", 160)
        TempList.Columns.Add("Website URL", 160)
        TempList.Columns.Add("Notes", 160)

        Dim x As Integer = 0
        Dim y As Integer = 0
        Dim entry As String = ""

        Do While x < ListView1.Items.Count
            ' The fields are joined without a separator, so a match can span two fields: title
            ' "ab" and username "cd" give "abcd", which matches the search "bc".
            entry = ListView1.Items.Item(x).SubItems(0).Text & ListView1.Items.Item(x).SubItems(1).Text & ListView1.Items.Item(x).SubItems(2).Text & ListView1.Items.Item(x).SubItems(3).Text & ListView1.Items.Item(x).SubItems(4).Text
            entry = entry.ToLower()
            ' Both sides are lower-cased, so matching ignores case.
            If entry.Contains(ToolStripTextBox1.Text.ToLower()) Then
                TempList.Items.Add(ListView1.Items.Item(x).SubItems(0).Text)
                ' y counts the rows added to TempList so far, so it is the index of the row just
                ' added and keeps the subitems aligned with their row.
                TempList.Items.Item(y).SubItems.Add(ListView1.Items.Item(x).SubItems(1).Text)
                TempList.Items.Item(y).SubItems.Add(ListView1.Items.Item(x).SubItems(2).Text)
                TempList.Items.Item(y).SubItems.Add(ListView1.Items.Item(x).SubItems(3).Text)
                TempList.Items.Item(y).SubItems.Add(ListView1.Items.Item(x).SubItems(4).Text)
                y += 1
            End If
            x += 1
        Loop

        MsgBox("Found " & TempList.Items.Count & " entries matching your search criteria. Please clear the search results to return to the main window.", vbOKOnly + vbInformation, "Search Results")

        ' TempList takes ListView1's place and size, so the results appear where the main list
        ' was.
        TempList.Location = ListView1.Location
        TempList.Width = ListView1.Width
        TempList.Height = ListView1.Height
        TempList.Visible = True

        ListView1.Visible = False

        ' The add, edit, delete and wizard buttons stay off while results are shown, so nothing
        ' changes ListView1 until ToolStripButton6 restores the main view.
        ToolStripButton1.Enabled = False
        ToolStripButton2.Enabled = False
        ToolStripButton3.Enabled = False
        ToolStripButton4.Enabled = False
        ToolStripLabel1.Enabled = False
        ToolStripButton6.Enabled = True
        ToolStripTextBox1.Text = ""

        Return 0
    End Function

    ''' <summary>
    ''' Undoes DoSearch: it empties and hides TempList, shows ListView1 again and re-enables the
    ''' buttons.
    ''' </summary>
    Private Sub ToolStripButton6_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton6.Click
        TempList.Clear()
        TempList.Visible = False

        ListView1.Visible = True

        ToolStripButton1.Enabled = True
        ToolStripButton2.Enabled = True
        ToolStripButton3.Enabled = True
        ToolStripButton4.Enabled = True
        ToolStripLabel1.Enabled = True
        ToolStripButton6.Enabled = False
        ToolStripTextBox1.Text = ""
    End Sub

    Private Sub ListView1_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseClick
        ' The menu opens only on a right-click with a selection, which the copy handlers rely on
        ' when they read SelectedItems(0).
        If (e.Button = Windows.Forms.MouseButtons.Right) Then
            If ListView1.SelectedItems.Count > 0 Then
                Me.ContextMenuStrip1.Show(Control.MousePosition.X, Control.MousePosition.Y)
            End If
        End If
    End Sub

    Private Sub CopyPasswordToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CopyPasswordToolStripMenuItem.Click
        ' Subitem 2 is the Password column; an empty value is reported instead of being copied,
        ' because Clipboard.SetText rejects an empty string.
        If ListView1.SelectedItems(0).SubItems(2).Text = "" Then
            MsgBox("This entry does not have a password.", vbOKOnly + vbInformation, "Error")
        Else
            Clipboard.SetText(ListView1.SelectedItems(0).SubItems(2).Text)
            MsgBox("The password has been copied to the clipboard.", vbOKOnly + vbInformation, "Clipboard")
        End If
    End Sub

    ''' <summary>
    ''' Subitem 1 is the Username column, with the same empty check as the password copy.
    ''' </summary>
    Private Sub CopyUsernameToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CopyUsernameToolStripMenuItem.Click
        If ListView1.SelectedItems(0).SubItems(1).Text = "" Then
            MsgBox("This entry does not have a username.", vbOKOnly + vbInformation, "Error")
        Else
            Clipboard.SetText(ListView1.SelectedItems(0).SubItems(1).Text)
            MsgBox("The username has been copied to the clipboard.", vbOKOnly + vbInformation, "Clipboard")
        End If
    End Sub

    ''' <summary>
    ''' Subitem 3 is the Website URL column.
    ''' </summary>
    Private Sub CopyWebsiteURLToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CopyWebsiteURLToolStripMenuItem.Click
        If ListView1.SelectedItems(0).SubItems(3).Text = "" Then
            MsgBox("This entry does not have a Website URL.", vbOKOnly + vbInformation, "Error")
        Else
            Clipboard.SetText(ListView1.SelectedItems(0).SubItems(3).Text)
            MsgBox("The website URL has been copied to the clipboard.", vbOKOnly + vbInformation, "Clipboard")
        End If
    End Sub

    ''' <summary>
    ''' Subitem 4 is the Notes column.
    ''' </summary>
    Private Sub CopyNotesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CopyNotesToolStripMenuItem.Click
        If ListView1.SelectedItems(0).SubItems(4).Text = "" Then
            MsgBox("This entry does not have any notes.", vbOKOnly + vbInformation, "Error")
        Else
            Clipboard.SetText(ListView1.SelectedItems(0).SubItems(4).Text)
            MsgBox("The notes section has been copied to the clipboard.", vbOKOnly + vbInformation, "Clipboard")
        End If
    End Sub

    Private Sub PasswordGeneratorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PasswordGeneratorToolStripMenuItem.Click
        PasswordGenerator.Show()
    End Sub

    Private Sub PasswordStrengthVerifierToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PasswordStrengthVerifierToolStripMenuItem.Click
        PasswordStrength.Show()
    End Sub

    ''' <summary>
    ''' Yes overwrites Master.dat with a fixed content, launches an external executable and ends the
    ''' process; any other answer leaves everything unchanged.
    ''' </summary>
    Private Sub ResetAllSettingsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ResetAllSettingsToolStripMenuItem.Click
        Dim ResetAllQuestion As Integer
        ResetAllQuestion = MsgBox("Are you sure you want to reset all the settings? This will permanently erase all of your passwords in the database. This action cannot be reversed.", MsgBoxStyle.YesNo, "Warning!")
        If ResetAllQuestion = MsgBoxResult.Yes Then
            Dim MasterSW As New System.IO.StreamWriter("Master.dat", False)
            ' WriteLine adds its own line ending after the explicit CR LF, so the file ends with
            ' two line breaks.
            MasterSW.WriteLine("tP70eMjs1P1WorYjtArq65Ug6BLHw+i0hlhKHEZ4Djq190Oa8lflWiJ9xwLGVbMk" & vbCr & vbLf)
            MasterSW.Close()

            MsgBox("The application needs to close to apply the changes. Please restart the application.", vbOKOnly + vbInformation, "Settings Saved")

            ' Shell starts the program without waiting, and End then stops this process right
            ' away.
            Shell("ZalsaVan.exe")

            End
        End If
    End Sub

    Private Sub UninstallToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UninstallToolStripMenuItem.Click
        Shell("Uninstall.exe", AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub VisitWebsiteToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles VisitWebsiteToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.vaultapp.example")
    End Sub

    Private Sub UserGuideToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UserGuideToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.vaultapp.example/guide.html")
    End Sub

    Private Sub CheckUpdatesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CheckUpdatesToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.vaultapp.example/download.html")
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutForm.Show()
    End Sub

    ''' <summary>
    ''' Import runs only when a file is chosen and the warning is accepted with OK.
    ''' </summary>
    Private Sub ImportToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ImportToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        If OpenFileDialog1.FileName.Length < 1 Then Exit Sub
        Dim result As Integer = MsgBox("Importing a CSV file will clear your database. Please make sure you have backed up your passwords (Export CSV).", MsgBoxStyle.OkCancel, "Warning")
        If result = MsgBoxResult.Ok Then
            ImportCSV(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' The notice appears only when ExportCSV returns True; on failure ExportCSV has already shown
    ''' its own error.
    ''' </summary>
    Private Sub ExportToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExportToolStripMenuItem.Click
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        If SaveFileDialog1.FileName.Length < 1 Then Exit Sub
        If Not ExportCSV(SaveFileDialog1.FileName, ListView1) Then Exit Sub
        MsgBox("Your password database has been exported to a file. Please note that this file is not secure - all passwords are saved in plain text.", vbOKOnly + vbInformation, "Passwords Exported")
    End Sub

    ''' <summary>
    ''' Returns 0, and its caller ignores it. The first record is read as the header and discarded;
    ''' every later record becomes one ListView1 item added after the existing ones.
    ''' </summary>
    Function ImportCSV(ByVal file As String)
        ' TextFieldParser keeps quoted fields whole and turns doubled quotes back into single
        ' quotes, which reverses the quoting ExportCSV writes.
        Dim myfile As New FileIO.TextFieldParser(file) With {.Delimiters = {","}, .TrimWhiteSpace = False}

        ' load in the 'header' info
        Dim linedata() As String = myfile.ReadFields()

        ' then for each row
        Do Until myfile.EndOfData

            ' split the comma-delimited string,
            ' quoted fields whole, into an array
            linedata = myfile.ReadFields()

            ' create a new ListViewItem,
            ' based on the first array value
            Dim lvitem As New ListViewItem(linedata(0))

            ' then add the remaining array items
            ' as subitems of that listviewitem
            For j = 1 To linedata.Length - 1
                ' A file written by ExportCSV ends each row with a comma, so the parser returns
                ' one more, empty field, which becomes an extra empty subitem.
                lvitem.SubItems.Add(linedata(j))
            Next

            ' and add the item to the listview
            ListView1.Items.Add(lvitem)
        Loop
        myfile.Close()

        UpdateToolStrip()

        ' Imported rows are saved right away, so they reach Database.dat even if the user later
        ' exits without another save.
        SavePasswords("Database.dat", ListView1)

        Return 0
    End Function

    ''' <summary>
    ''' Returns True when the whole file is written, or False after an error message; it writes
    ''' plaintext, not the encrypted form.
    ''' </summary>
    Function ExportCSV(ByVal file As String, ByVal lv As ListView)
        Try
            Using sw As New System.IO.StreamWriter(file)
                For i As Integer = 0 To lv.Columns.Count - 1
                    ' Header names are written unquoted, with a comma after each.
                    sw.Write(lv.Columns(i).Text & ",")
                Next
                sw.WriteLine()

                ' write the data in each row
                For i As Integer = 0 To lv.Items.Count - 1

                    ' write the data in each column, quoted,
                    ' separated by a comma
                    For j As Integer = 0 To lv.Columns.Count - 1
                        ' Each field is quoted, with inner quotes doubled, e.g. He said "hi"
                        ' becomes "He said ""hi""",, so commas and quotes inside a field survive
                        ' ImportCSV.
                        sw.Write("""" & lv.Items(i).SubItems(j).Text.Replace("""", """""") & """,")
                    Next
                    sw.WriteLine()

                Next

            End Using
        Catch ex As Exception
            MsgBox("The passwords could not be exported.", vbOKOnly + vbExclamation, "Error")
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Double-clicking a selected entry runs the same code as the edit button.
    ''' </summary>
    Private Sub ListView1_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseDoubleClick
        If ListView1.SelectedItems.Count > 0 Then
            ToolStripButton2_Click(sender, e)
        End If
    End Sub
End Class
