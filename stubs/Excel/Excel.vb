' Stand-in for Microsoft Excel, the host program that the main screen drives through
' CreateObject("Excel.Application"). It has only the members that the main screen calls; the
' .xlsx files themselves are read and written by the MiniExcel package. A workbook has one
' sheet, and a cell holds a value or Nothing.
Imports System.Collections.Generic
Imports System.Runtime.InteropServices
Imports MiniExcelLibs

Namespace Microsoft.Office.Interop.Excel

    <ProgId("Excel.Application")>
    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks()
        Public Property DisplayAlerts As Boolean = True
        Public Property Visible As Boolean

        ''' <summary>
        ''' Quit has an empty body in this stub, while Excel's Quit closes the Excel application.
        ''' </summary>
        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Public Function Open(ByVal Filename As String) As Workbook
            Dim Book As New Workbook()
            Dim Row As Integer = 0
            For Each Cells As IDictionary(Of String, Object) In MiniExcel.Query(Filename)
                Row += 1
                For Each Cell As KeyValuePair(Of String, Object) In Cells
                    Book.Sheet.Range(Cell.Key & Row).Value = Cell.Value
                Next
            Next
            Return Book
        End Function

        Public Function Add() As Workbook
            Return New Workbook()
        End Function
    End Class

    Public Class Workbook
        Friend ReadOnly Sheet As New Worksheet()

        ''' <summary>
        ''' Index is ignored and the workbook's one sheet comes back, whereas Excel picks the sheet
        ''' by its index or name and fails on one that does not exist.
        ''' </summary>
        Public Function Worksheets(ByVal Index As Object) As Worksheet
            Return Sheet
        End Function

        Public Function Sheets(ByVal Index As Object) As Worksheet
            Return Sheet
        End Function

        ''' <summary>Writes the sheet from A1 to its last used row and column.</summary>
        Public Sub SaveAs(ByVal Filename As String)
            Dim LastRow As Integer = 0, LastColumn As Integer = 0
            For Each Key As Tuple(Of Integer, Integer) In Sheet.Cells.Keys
                LastRow = Math.Max(LastRow, Key.Item1)
                LastColumn = Math.Max(LastColumn, Key.Item2)
            Next
            Dim Rows As New List(Of Dictionary(Of String, Object))
            For R As Integer = 1 To LastRow
                Dim Values As New Dictionary(Of String, Object)
                For C As Integer = 1 To LastColumn
                    Values(ColumnName(C)) = New Range(Sheet, R, C).Value
                Next
                Rows.Add(Values)
            Next
            MiniExcel.SaveAs(Filename, Rows, printHeader:=False, overwriteFile:=True)
        End Sub

        ''' <summary>
        ''' Close does nothing in this stub, while Excel's Close closes the workbook.
        ''' </summary>
        Public Sub Close()
        End Sub
    End Class

    Public Class Worksheet
        Friend ReadOnly Cells As New Dictionary(Of Tuple(Of Integer, Integer), Object)

        ''' <summary>A single cell given as letters and a row number, such as "A12".</summary>
        Public Function Range(ByVal Cell1 As String) As Range
            Dim Letters As Integer = 0
            Dim Column As Integer = 0
            While Char.IsLetter(Cell1(Letters))
                Column = Column * 26 + (Asc(Char.ToUpperInvariant(Cell1(Letters))) - Asc("A") + 1)
                Letters += 1
            End While
            Return New Range(Me, Integer.Parse(Cell1.Substring(Letters)), Column)
        End Function
    End Class

    Public Class Range
        Private ReadOnly Sheet As Worksheet
        Private ReadOnly Row As Integer
        Private ReadOnly Column As Integer

        Friend Sub New(ByVal Sheet As Worksheet, ByVal Row As Integer, ByVal Column As Integer)
            Me.Sheet = Sheet
            Me.Row = Row
            Me.Column = Column
        End Sub

        Public Property Value As Object
            Get
                Dim Found As Object = Nothing
                Sheet.Cells.TryGetValue(Tuple.Create(Row, Column), Found)
                Return Found
            End Get
            Set(ByVal NewValue As Object)
                If NewValue Is Nothing OrElse TypeOf NewValue Is String AndAlso CStr(NewValue) = "" Then
                    Sheet.Cells.Remove(Tuple.Create(Row, Column))
                Else
                    Sheet.Cells(Tuple.Create(Row, Column)) = NewValue
                End If
            End Set
        End Property

        Public Function Offset(ByVal RowOffset As Integer, ByVal ColumnOffset As Integer) As Range
            Return New Range(Sheet, Row + RowOffset, Column + ColumnOffset)
        End Function
    End Class

    Friend Module Columns
        Friend Function ColumnName(ByVal Column As Integer) As String
            Dim Name As String = ""
            While Column > 0
                Name = ChrW(AscW("A") + (Column - 1) Mod 26) & Name
                Column = (Column - 1) \ 26
            End While
            Return Name
        End Function
    End Module
End Namespace
