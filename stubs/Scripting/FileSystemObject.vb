' Replacement for Scripting.FileSystemObject of the Windows Script Runtime, which the main
' screen's Save and Save Rejects create with CreateObject. Only text file writing is here.
Imports System.Runtime.InteropServices

Namespace Scripting

    <ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject
        ''' <summary>Creates the file, replacing an existing one when Overwrite is True.</summary>
        Public Function CreateTextFile(ByVal FileName As String, Optional ByVal Overwrite As Boolean = True) As TextStream
            If Not Overwrite AndAlso IO.File.Exists(FileName) Then
                Throw New IO.IOException("The file exists: " & FileName)
            End If
            Return New TextStream(FileName)
        End Function
    End Class

    Public Class TextStream
        Private ReadOnly Writer As IO.StreamWriter

        Friend Sub New(ByVal FileName As String)
            Writer = New IO.StreamWriter(FileName, False)
            Writer.NewLine = vbCrLf
        End Sub

        Public Sub WriteLine(Optional ByVal Text As String = "")
            Writer.WriteLine(Text)
        End Sub

        Public Sub Close()
            Writer.Close()
        End Sub
    End Class
End Namespace
