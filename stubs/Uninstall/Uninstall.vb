' Stand-in for the installer's uninstaller, which this project does not hold. Form1's Help > Uninstall
' starts it from the program's folder; it removes nothing, says so and ends.
Module Uninstall

    Sub Main()
        Console.WriteLine("Uninstall.exe: stand-in for the installer's uninstaller; nothing was removed.")
    End Sub
End Module
