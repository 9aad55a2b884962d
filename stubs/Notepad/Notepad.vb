' Stand-in for Windows Notepad, which Edit Exclusion List runs with Shell("Notepad.EXE   <path>").
' It opens no editor: it reports the file it was asked to open, on its standard output and in a
' window that stays until it is closed.
Imports System.Windows.Forms

Module Notepad
    Sub Main(ByVal Args As String())
        ' Like Notepad, the whole rest of the command line is one file name, spaces included.
        Dim Report As String = "Notepad stand-in asked to open: " & String.Join(" ", Args)
        Console.WriteLine(Report)
        MessageBox.Show(Report, "Notepad")
    End Sub
End Module
