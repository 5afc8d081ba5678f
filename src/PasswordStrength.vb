Public Class PasswordStrength

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        'Password Strength Requirements

        'Lower than 8 Total characters  = Too Short      (Netural)
        'Only Letters                   = Weak           (Strong Red)
        'Letters & Numbers              = Moderate       (Orange)
        '   + Upper and Lower Letters   = Very Moderate  (Light Green)
        'Letters, Symbols, Upper&Lower  = Good           (Green)

        'Description of the Color Representations
        'Red Color  (Strong Red) >> Weak
        'Orange Color (Orange) >> Moderate 
        'Light Green Color >> Very Moderate 
        'Green Color    >>   Good 

        If TextBox1.Text.Length < 8 Then

            ProgressBar1.ForeColor = Color.Red
            ' Five points per character keeps a short password well inside the bar's default 0 to
            ' 100 range; 7 characters give 35.
            ProgressBar1.Value = (TextBox1.Text.Length * 5)

            Dim i As Integer = 0
            Dim ltr_count As Integer = 0

            While i < TextBox1.Text.Length
                If Char.IsLetter(TextBox1.Text(i)) = True Then
                    ltr_count = ltr_count + 1
                End If

                i = i + 1
            End While

            ' Two or more letters add 10, so "ab1" shows 25 and the highest value here is 45.
            If ltr_count > 1 Then

                ProgressBar1.ForeColor = Color.DarkOrange

                ProgressBar1.Value = ((TextBox1.Text.Length * 5) + 10)
            End If
        End If

        ' From 20 characters on, the bar stays at its maximum, 100.
        If TextBox1.Text.Length > 7 Then

            ProgressBar1.ForeColor = Color.Red
            ProgressBar1.Value = Math.Min(TextBox1.Text.Length * 5, 100)

            Dim i As Integer = 0

            Dim Letters As Integer = 0
            Dim Symbols As Integer = 0
            Dim Upcase As Integer = 0
            Dim Digits As Integer = 0


            While i < TextBox1.Text.Length
                If Char.IsLetter(TextBox1.Text(i)) = True Then
                    Letters = Letters + 1
                End If

                ' Char.IsSymbol counts marks such as + or $, not punctuation such as ! or @.
                If Char.IsSymbol(TextBox1.Text(i)) = True Then
                    Symbols = Symbols + 1
                End If

                If Char.IsUpper(TextBox1.Text(i)) = True Then
                    Upcase = Upcase + 1
                End If

                If Char.IsDigit(TextBox1.Text(i)) = True Then
                    Digits = Digits + 1
                End If

                i = i + 1
            End While

            ' These checks run in order and each overwrites the colour, so the last one that
            ' matches decides it.
            If Letters > 2 And Digits > 0 Then ' Weak + Moderate 

                ProgressBar1.ForeColor = Color.Orange

                ProgressBar1.Value = Math.Min(TextBox1.Text.Length * 5, 100)
            End If


            If Upcase > 0 And Digits > 0 Then ' Weak + Moderate + VeryModerate

                ProgressBar1.ForeColor = Color.LightGreen

                ProgressBar1.Value = Math.Min(TextBox1.Text.Length * 5, 100)
            End If

            If Letters > 0 And Upcase > 0 And Symbols > 0 Then ' Weak + Moderate + VeryModerate + Good

                ProgressBar1.ForeColor = Color.Green

                '  Maximum Value

                ProgressBar1.Value = 100
            End If


        End If
    End Sub

    Private Sub PasswordStrength_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Focus starts in the box so typing begins at once.
        TextBox1.Select()
    End Sub
End Class
