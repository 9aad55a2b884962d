Imports Microsoft.Office.Interop

Partial Public Class PARSE
    Inherits System.Windows.Forms.Form

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        Dim Dlg1 As New SaveFileDialog()
        FileClose(1)
        If List1.Items.Count = 0 Then
            MsgBox("You must first select a file before you can save the file.")
        End If
        ' More than 100 entries ends the application before any dialog is shown.
        If List1.Items.Count > 100 Then
            MsgBox("The trial version of Correct Email8 saves a maximum of 100 corrected email addresses. - Sales - www.sample-vendor.example - 1-555-010-0100")
            Application.Exit()
        End If
        If List1.Items.Count > 0 Then
            Dlg1.Filter = "txt files (*.txt)|*.txt|Comma delimited (*.csv)|*.csv|Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
            Dlg1.Title = "Save File"
            Dlg1.ShowDialog()
            Current1 = Dlg1.FileName
            PictureBox1.Visible = True
            ' The extension checks ignore case, so "out.TXT" or "names" takes this plain-text
            ' branch, while an empty name skips every writing branch.
            If (UCase(Microsoft.VisualBasic.Right(Current1, 4)) <> UCase(".csv") And UCase(Microsoft.VisualBasic.Right(Current1, 5)) <> UCase(".xlsx")) And Current1 <> "" Then
                If Dlg1.FileName <> "" Then
                    Dim FS
                    Dim MyFile
                    FS = CreateObject("Scripting.FileSystemObject")
                    MyFile = FS.CreateTextFile(Current1, True)
                    I = 0
                    While I < List1.Items.Count
                        ' Selecting each index makes List1.Text return that entry, and this also
                        ' moves the visible selection.
                        List1.SelectedIndex = I
                        TextLine1 = List1.Text
                        MyFile.WriteLine(TextLine1)
                        I = I + 1
                    End While
                    MyFile.Close()
                End If


            End If
            If UCase(Microsoft.VisualBasic.Right(Current1, 4)) = UCase(".csv") Then
                If Dlg1.FileName <> "" Then
                    Dim FS
                    Dim MyFile
                    FS = CreateObject("Scripting.FileSystemObject")
                    MyFile = FS.CreateTextFile(Current1, True)
                    I = 0
                    While I < List1.Items.Count
                        List1.SelectedIndex = I
                        TextLine1 = List1.Text + ","
                        MyFile.WriteLine(TextLine1)
                        I = I + 1
                    End While
                    MyFile.Close()
                End If


            End If
            If UCase(Microsoft.VisualBasic.Right(Current1, 5)) = UCase(".xlsx") Then
                Dim xlApp As Excel.Application
                Dim xlWorkBook As Excel.Workbook

                xlApp = CreateObject("Excel.Application")
                xlWorkBook = xlApp.Workbooks.Add()
                Dim offset1 As Integer = 0
                For Each item As Object In List1.Items
                    ' Entry n lands n rows below A1, so the third entry goes to A3.
                    xlWorkBook.Sheets(1).Range("A1").Offset(offset1, 0).Value = item
                    offset1 += 1
                Next
                xlWorkBook.SaveAs(Current1)
                xlWorkBook.Close()
                ' The workbook is closed after saving, and the Excel instance is then shown to the
                ' user instead of being quit.
                xlApp.Visible = True
            End If
            PictureBox1.Visible = False
        End If
    End Sub

    Private Sub ButtonClear_Click(sender As Object, e As EventArgs) Handles ButtonClear.Click
        REJECTS.Text = 0
        EXCLUDE.Text = 0
        INIT.Text = 0
        CORRECTED.Text = 0
        List1.Items.Clear()
        List2.Items.Clear()
        List3.Items.Clear()
        FileClose(1)
        ProgressBar1.Value = 0
        ProgressBar1.Visible = False
        FileClose(1) ' Close file.
        FileClose(2) ' Close file.
    End Sub

    Private Sub ButtonHelp_Click(sender As Object, e As EventArgs) Handles ButtonHelp.Click
        HELPParse1.DefInstance.Show()
    End Sub

    Private Sub ButtonOptions_Click(sender As Object, e As EventArgs) Handles ButtonOptions.Click
        Options1.Show()
    End Sub

    ''' <summary>
    ''' Name is laid out as a fixed 20-character string, both for VB file I/O and for unmanaged
    ''' marshalling.
    ''' </summary>
    Private Structure Record
        Dim ID As Short
        <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=20), VBFixedString(20)> Dim Name As String
    End Structure

End Class
