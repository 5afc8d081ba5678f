Public Class USBWizard

    Private Sub USBWizard_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        For Each Drive As IO.DriveInfo In IO.DriveInfo.GetDrives()
            If Drive.DriveType = IO.DriveType.Removable AndAlso Drive.IsReady Then
                ComboBox1.Items.Add(Drive.Name)
            End If
        Next
    End Sub

    ' Copies the program's folder, where it keeps Master.dat and Database.dat, onto the drive.
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If ComboBox1.Text = "" OrElse Not IO.Directory.Exists(ComboBox1.Text) Then
            MsgBox("Please choose a USB drive that is plugged in.", vbOKOnly + vbInformation, "Error")
            Exit Sub
        End If

        For Each ProgramFile As String In IO.Directory.GetFiles(CurDir())
            IO.File.Copy(ProgramFile, IO.Path.Combine(ComboBox1.Text, IO.Path.GetFileName(ProgramFile)), True)
        Next

        MsgBox("The password vault has been installed on " & ComboBox1.Text & ".", vbOKOnly + vbInformation, "USB Setup Wizard")
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
