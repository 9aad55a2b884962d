''' <summary>
''' The data set that the three screens bind to. Its one table, Options, holds the settings row
''' that the screens read in Load and store with TableAdapterManager.UpdateAll.
''' </summary>
Partial Public Class DB1DataSet
    Inherits DataSet

    Private ReadOnly tableOptions As New OptionsDataTable()

    Public Sub New()
        MyBase.New("DB1DataSet")
        Me.Tables.Add(tableOptions)
    End Sub

    Public ReadOnly Property Options() As OptionsDataTable
        Get
            Return tableOptions
        End Get
    End Property

    Partial Public Class OptionsDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Options")
            Dim ID As DataColumn = Me.Columns.Add("ID", GetType(Integer))
            ID.AutoIncrement = True
            ID.AutoIncrementSeed = 1
            Me.PrimaryKey = New DataColumn() {ID}
            For Each Name As String In New String() {"FontName", "FontSize", "FontStyle", "FontColor", "Back Color"}
                Me.Columns.Add(Name, GetType(String))
            Next
            ' The check boxes bind their CheckState to these columns, which hold "Checked" or
            ' "Unchecked". Mono carries a CheckState binding both ways through a String column,
            ' but not through a Boolean one.
            For Each Name As String In New String() {"ExcludeEdu", "ExcludeGov", "ExcludeUS", "ExcludeInternational", "RemoveDuplicates"}
                Me.Columns.Add(Name, GetType(String))
            Next
        End Sub
    End Class
End Class

Namespace DB1DataSetTableAdapters

    ''' <summary>
    ''' Reads and writes the Options table. The store is DB1.xml in the program folder, written
    ''' and read by the data set's own XML support.
    ''' </summary>
    Partial Public Class OptionsTableAdapter

        Public Property ClearBeforeFill As Boolean = True

        Private Shared ReadOnly Property DataFile() As String
            Get
                Return IO.Path.Combine(My.Application.Info.DirectoryPath, "DB1.xml")
            End Get
        End Property

        Public Function Fill(ByVal dataTable As DB1DataSet.OptionsDataTable) As Integer
            If ClearBeforeFill Then
                dataTable.Clear()
            End If
            dataTable.DataSet.ReadXml(DataFile, XmlReadMode.IgnoreSchema)
            dataTable.AcceptChanges()
            Return dataTable.Rows.Count
        End Function

        ''' <summary>
        ''' Stores the whole table and returns the number of rows that had changed.
        ''' </summary>
        Public Function Update(ByVal dataTable As DB1DataSet.OptionsDataTable) As Integer
            Dim Changed As Integer = 0
            For Each Row As DataRow In dataTable.Rows
                If Row.RowState <> DataRowState.Unchanged Then
                    Changed += 1
                End If
            Next
            dataTable.DataSet.WriteXml(DataFile)
            dataTable.AcceptChanges()
            Return Changed
        End Function
    End Class

    Partial Public Class TableAdapterManager

        Public Property BackupDataSetBeforeUpdate As Boolean

        Public Property OptionsTableAdapter As OptionsTableAdapter

        Public Property UpdateOrder As UpdateOrderOption

        ''' <summary>
        ''' Stores the data set when it holds changes. With one table there is no order to keep.
        ''' </summary>
        Public Function UpdateAll(ByVal dataSet As DB1DataSet) As Integer
            If Not dataSet.HasChanges() Then
                Return 0
            End If
            Return Me.OptionsTableAdapter.Update(dataSet.Options)
        End Function

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum
    End Class
End Namespace
