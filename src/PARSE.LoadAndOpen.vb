' Part of a Windows Forms form that loads address lines into List1 from a text or CSV file, or
' from column A of the first sheet of an .xlsx workbook, and saves List3's lines to a text file of
' the user's choice. Load fills the Options table, and the navigator's save button writes edits
' back through TableAdapterManager. Reads use file number 1, so it is closed before each use.
Option Strict Off
Option Explicit On
Imports System.Windows.Forms
Imports System.IO
Partial Public Class PARSE
    Inherits System.Windows.Forms.Form

    Public Shared Property DefInstance() As PARSE
        Get
            ' The shared instance is rebuilt when it is missing or disposed, and
            ' m_InitializingDefInstance is set only while the constructor runs.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New PARSE()
                m_InitializingDefInstance = False
            End If
            Return m_vb6FormDefInstance
        End Get
        Set(ByVal Value As PARSE)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub OptionsBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles OptionsBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit any pending edit to DB1DataSet first, so UpdateAll does not
        ' miss the last change.
        Me.Validate()
        Me.OptionsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DB1DataSet)

    End Sub

    Private Sub ButtonRemoveDuplicates_Click(sender As Object, e As EventArgs) Handles ButtonRemoveDuplicates.Click
        RemoveDuplicates()
    End Sub


    Private Sub PARSE_Activated(eventSender As Object, eventArgs As EventArgs) Handles Me.Activated
        ' This runs on every activation, not just the first.
        ScreenResolution()
    End Sub

    Private Sub ButtonEditExclusionList_Click(sender As Object, e As EventArgs) Handles ButtonEditExclusionList.Click
        Shell("Notepad.EXE   C:\Program Files\SylaVan.Biz\Correct Email 8\ExclList.Txt", AppWinStyle.NormalFocus)

    End Sub

    Private Sub PARSE_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox1.Visible = False

        Me.OptionsTableAdapter.Fill(Me.DB1DataSet.Options)

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 500
        ProgressBar1.Value = 0
        Me.Text = "Correct Email 8.1"
        Me.ResumeLayout(False)
        ChangeParseFontsAndColors()

    End Sub
    Private Sub PictureBoxSaveRejects_Click(sender As Object, e As EventArgs) Handles PictureBoxSaveRejects.Click


        Dim fd As SaveFileDialog = New SaveFileDialog
        Dim fs, myfile

        ' Closes any file still open on number 1 from an earlier read.
        FileClose(1)


        fd.Filter = "TXT Files (*.txt*)|*.txt"
        fd.Title = "Save File"
        fd.ShowDialog()
        ' On cancel FileName is empty, so Current1 becomes empty and nothing is written.
        Current1 = fd.FileName

        If fd.FileName <> "" Then

            fs = CreateObject("Scripting.FileSystemObject")
            ' The True argument overwrites an existing file.
            myfile = fs.CreateTextFile(Current1, True)

            For I = 0 To List3.Items.Count - 1

                ' Each item is selected in turn so List3.Text returns its text, which leaves the
                ' last item selected.
                List3.SelectedIndex = I
                TextLine1 = List3.Text

                myfile.WriteLine(TextLine1)

            Next
            myfile.Close()
        End If

    End Sub

    Private Sub ButtonOpen_Click(sender As Object, e As EventArgs) Handles ButtonOpen.Click

        OpenFileDialog1.Filter = "txt files (*.txt)|*.txt|Comma delimited " &
            "(*.csv)|*.csv|Excel files (*.xlsx)|*.xlsx|All files (*.*)|*.*"
        Dim dr As System.Windows.Forms.DialogResult = OpenFileDialog1.ShowDialog()
        ' A cancelled dialog keeps the title and the list as they are.
        If dr = System.Windows.Forms.DialogResult.Cancel Then Exit Sub


        Current1 = OpenFileDialog1.FileName
        Me.Text = Current1

        FileClose(1)


        ' The extension check ignores case, so "Book.XLSX" takes the Excel path.
        If UCase(Microsoft.VisualBasic.Right(Current1, 5)) = UCase(".xlsx") Then

            Dim xlApp As Object
            Dim xlWorkBook As Object
            Dim xlWorkSheet As Object
            Dim xlCell
            Dim strCell As String
            Dim row As Integer
            xlApp = CreateObject("Excel.Application")
            xlWorkBook = xlApp.Workbooks.Open(Current1)
            xlWorkSheet = xlWorkBook.Worksheets(1)

            ' This reads A1 through A65537. An empty cell's Value is Nothing, so ToString raises
            ' and jumps to 100, which ends the read. With A1 to A3 filled and A4 empty, 3 lines
            ' are added.
            For row = 0 To 65536
                strCell = "A" & Convert.ToString(row + 1)
                On Error GoTo 100
                xlCell = xlWorkSheet.Range(strCell)
                strCell = xlCell.Value.ToString
                List1.Items.Add(strCell)
            Next
100:        xlApp.DisplayAlerts = False
            xlApp.Quit()
        End If


        If UCase(Microsoft.VisualBasic.Right(Current1, 5)) <> UCase(".xlsx") Then
            ' A file named ExclList.txt, in any case, is never loaded.
            If Current1 <> "" And UCase(Path.GetFileName(Current1)) <> UCase("ExclList.txt") Then

                FileClose(1)


                FileOpen(1, Current1, OpenMode.Input)

                Do While Not EOF(1)
                    TextLine1 = LineInput(1)
                    LineLen = Len(TextLine1)
                    List1.Items.Add(TextLine1)

                    I = I + 1
                Loop

            End If
        End If


        ' List1 is not cleared on open, so this count includes lines from earlier opens.
        INIT.Text = List1.Items.Count
        FileClose(1)


    End Sub



End Class
