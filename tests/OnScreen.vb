Imports System.IO
Imports System.Reflection
Imports MiniExcelLibs

''' <summary>
''' Works the program as a user does: its default forms, their buttons, and the dialogs that
''' those buttons open, answered on screen.
''' </summary>
Module OnScreen
    Public ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "elvezo-tests-" & Process.GetCurrentProcess().Id)).FullName

    Public ReadOnly Property MainScreen As Global.ElveZo.PARSE
        Get
            Return Global.ElveZo.My.MyProject.Forms.PARSE
        End Get
    End Property

    Public ReadOnly Property OptionsScreen As Global.ElveZo.Options1
        Get
            Return Global.ElveZo.My.MyProject.Forms.Options1
        End Get
    End Property

    ''' <summary>A control that its form keeps private, found by its name.</summary>
    Public Function Named(Owner As Form, Name As String) As Control
        Return Owner.Controls.Find(Name, True).Single()
    End Function

    ''' <summary>A click on any control, as the mouse gives it.</summary>
    Public Sub Press(Target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>Gives Target the focus, as a mouse click does, and then clicks it.</summary>
    Public Sub Click(Target As Button)
        Target.Focus()
        Application.DoEvents()
        Target.PerformClick()
    End Sub

    Public Sub Expect(Expected As Object, Actual As Object, What As String)
        If Not Object.Equals(Expected, Actual) Then
            Throw New Exception(What & ": expected <" & Convert.ToString(Expected) & ">, got <" & Convert.ToString(Actual) & ">")
        End If
    End Sub

    Public Function Items(List As ListBox) As String
        Return String.Join("|", List.Items.Cast(Of Object)())
    End Function

    ''' <summary>Processes window events until Done holds, for at most five seconds.</summary>
    Public Sub WaitFor(Done As Func(Of Boolean))
        Dim Until As Date = Date.Now.AddSeconds(5)
        While Not Done() AndAlso Date.Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Runs Action and lets Answer deal with the first modal window that it opens.</summary>
    Public Sub Answering(Answer As Action(Of Form), Action As Action)
        Dim Watch As New Timer() With {.Interval = 50}
        AddHandler Watch.Tick, Sub()
                                   Dim Dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(Open) Open.Modal AndAlso Open.Visible)
                                   If Dialog IsNot Nothing Then
                                       Watch.Stop()
                                       Answer(Dialog)
                                   End If
                               End Sub
        Watch.Start()
        Try
            Action()
        Finally
            Watch.Dispose()
        End Try
    End Sub

    ''' <summary>Runs Action, presses OK on its message box and returns the message, or Nothing.</summary>
    Public Function MessageOf(Action As Action) As String
        Dim Message As String = Nothing
        Answering(Sub(Box)
                      Message = CStr(Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box))
                      Box.Controls.OfType(Of Button)().First(Function(Pressed) Pressed.Text = "OK").PerformClick()
                  End Sub, Action)
        Return Message
    End Function

    ''' <summary>Runs Action, typing FileName into the file dialog that it opens.</summary>
    Public Sub ChoosingFile(FileName As String, Action As Action)
        Answering(Sub(Dialog)
                      Dialog.Controls.OfType(Of ComboBox)().First(Function(Box) Box.DropDownStyle = ComboBoxStyle.DropDown).Text = FileName
                      Dialog.Controls.OfType(Of Button)().First(Function(Pressed) Pressed.Text = "Open" OrElse Pressed.Text = "Save").PerformClick()
                  End Sub, Action)
    End Sub

    Public Function NewFile(Name As String) As String
        Dim FileName As String = Path.Combine(Folder, Name)
        File.Delete(FileName)
        Return FileName
    End Function

    Public Function TextFile(Name As String, ParamArray Lines() As String) As String
        Dim FileName As String = NewFile(Name)
        File.WriteAllLines(FileName, Lines)
        Return FileName
    End Function

    Public Function Workbook(Name As String, ParamArray Cells() As String) As String
        Dim FileName As String = NewFile(Name)
        MiniExcel.SaveAs(FileName, Cells.Select(Function(Cell) New Dictionary(Of String, Object) From {{"A", Cell}}), printHeader:=False)
        Return FileName
    End Function

    Public Function ColumnA(FileName As String) As String
        Return String.Join("|", MiniExcel.Query(FileName).Select(Function(Row) Convert.ToString(CType(Row, IDictionary(Of String, Object))("A"))))
    End Function

    ''' <summary>Runs Job, reads back the Options row it stored in DB1.xml, and puts the shipped file back.</summary>
    Public Function StoredOptionsAfter(Job As Action) As System.Data.DataRow
        Dim DataFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DB1.xml")
        Dim Shipped As String = File.ReadAllText(DataFile)
        Try
            Job()
            Dim Stored As New Global.ElveZo.DB1DataSet()
            Call New Global.ElveZo.DB1DataSetTableAdapters.OptionsTableAdapter().Fill(Stored.Options)
            Return Stored.Options.Rows(0)
        Finally
            File.WriteAllText(DataFile, Shipped)
        End Try
    End Function

    ''' <summary>Clear, then Open on FileName.</summary>
    Public Sub Open(FileName As String)
        MainScreen.ButtonClear.PerformClick()
        ChoosingFile(FileName, AddressOf MainScreen.ButtonOpen.PerformClick)
    End Sub

    ''' <summary>Clear, Open on a new text file of Lines, then Correct.</summary>
    Public Sub Correct(ParamArray Lines() As String)
        Open(TextFile("list.txt", Lines))
        MainScreen.ButtonCorrect.PerformClick()
    End Sub
End Module
