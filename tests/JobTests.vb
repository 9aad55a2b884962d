Imports System.IO

''' <summary>One test a job of the three screens.</summary>
Module JobTests

    Public Sub Start_AppliesTheOptionsRowAndSizesThePanelsToTheScreen()
        ' WaitFor gives up after five seconds, so if the screen never becomes active or the panel
        ' is never sized, the checks below report the values they find instead of hanging the run.
        WaitFor(Function() Form.ActiveForm Is MainScreen AndAlso MainScreen.Panel1.Width = 1880)
        ' Colours are compared as ARGB numbers because Color equality also compares whether a
        ' colour is named, so a named colour and the same colour built from numbers would differ.
        Expect(Color.SteelBlue.ToArgb(), MainScreen.BackColor.ToArgb(), "back colour")
        ' Font equality covers family, size, style and unit, so this one check covers the name,
        ' size and style settings together.
        Expect(New Font("Calibri", 10, FontStyle.Bold), MainScreen.List1.Font, "list font")
        Expect(True, MainScreen.CheckBoxRemoveDuplicates.Checked, "Remove Duplicates")
        Expect(False, MainScreen.CheckBoxEdu.Checked, ".EDU")
        ' Xvfb's screen is 1920 by 1080, the band of ScreenResolution for 1900 and wider.
        Expect(1880, MainScreen.Panel1.Width, "panel width")
        ' On this 1920 by 1080 screen the statistics panel is expected at x 3, y 800.
        Expect(New Point(3, 800), MainScreen.PanelStats.Location, "statistics panel")
    End Sub

    ''' <summary>
    ''' TextFile writes the three lines into the temporary folder, and Open clears the screen before
    ''' choosing the file in the dialog.
    ''' </summary>
    Public Sub Open_ReadsATextFileAndCountsIt()
        Dim List As String = TextFile("open.txt", "one@site.com", "two@site.com", "three@site.com")
        Open(List)
        Expect("one@site.com|two@site.com|three@site.com", Items(MainScreen.List1), "initial list")
        Expect("3", MainScreen.INIT.Text, "initial count")
        ' The title holds the full path that was chosen, not just the file name.
        Expect(List, MainScreen.Text, "title")
    End Sub

    ''' <summary>
    ''' The workbook has no header row and Open lists both cells, so Open takes row 1 as data;
    ''' compare Correct_Workbook_ReadsFromRowTwo.
    ''' </summary>
    Public Sub Open_ReadsColumnAOfAWorkbook()
        Open(Workbook("open.xlsx", "one@book.com", "two@book.com"))
        Expect("one@book.com|two@book.com", Items(MainScreen.List1), "initial list")
        Expect("2", MainScreen.INIT.Text, "initial count")
    End Sub

    Public Sub Correct_TextFile_KeepsRejectsAndShowsTheExclusionList()
        ' Only the first address is kept; the second has no at sign and the third is a line of the
        ' exclusion file (see ExclusionFile_RejectsWholeLinesOnly).
        Correct("kept@site.com", "no-at-sign.site.com", "list-owner@mailinglist.net", "hash#tag@site.com")
        Expect("kept@site.com", Items(MainScreen.List1), "corrected list")
        Expect("no-at-sign.site.com|list-owner@mailinglist.net|hash#tag@site.com", Items(MainScreen.List3), "rejects")
        ' List2 must hold EXCLLIST.TXT from the program folder line for line, in the same order.
        Expect(String.Join("|", File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EXCLLIST.TXT"))), Items(MainScreen.List2), "exclusion list")
        Expect("3", MainScreen.REJECTS.Text, "reject count")
        Expect("3", MainScreen.EXCLUDE.Text, "exclusion count")
        ' Corrected is initial less rejects: 4 read less 3 rejected gives 1.
        Expect("1", MainScreen.CORRECTED.Text, "corrected count")
    End Sub

    ''' <summary>
    ''' Row 1 holds the header "Addresses", which appears neither in the corrected list nor among
    ''' the rejects, so Correct skips it rather than rejecting it.
    ''' </summary>
    Public Sub Correct_Workbook_ReadsFromRowTwo()
        Open(Workbook("correct.xlsx", "Addresses", "kept@book.com", "no-at-sign.book.com"))
        MainScreen.ButtonCorrect.PerformClick()
        Expect("kept@book.com", Items(MainScreen.List1), "corrected list")
        Expect("no-at-sign.book.com", Items(MainScreen.List3), "rejects")
    End Sub

    Public Sub Save_WritesTextCsvAndWorkbook()
        Correct("first@save.com", "second@save.com")
        ' NewFile deletes any earlier file of the name, so each check below reads only what this
        ' run saved.
        Dim Text As String = NewFile("saved.txt"), Csv As String = NewFile("saved.csv"), Book As String = NewFile("saved.xlsx")
        ' The three saves differ only in the file name typed into the dialog, so the extension
        ' alone must choose text, CSV or workbook.
        ChoosingFile(Text, AddressOf MainScreen.ButtonSave.PerformClick)
        ChoosingFile(Csv, AddressOf MainScreen.ButtonSave.PerformClick)
        ChoosingFile(Book, AddressOf MainScreen.ButtonSave.PerformClick)
        Expect("first@save.com|second@save.com", String.Join("|", File.ReadAllLines(Text)), ".txt")
        ' Each CSV line ends in a comma after the address.
        Expect("first@save.com,|second@save.com,", String.Join("|", File.ReadAllLines(Csv)), ".csv")
        ' ColumnA reads the saved workbook with no header row, so row 1 must already be the first
        ' address.
        Expect("first@save.com|second@save.com", ColumnA(Book), ".xlsx")
    End Sub

    Public Sub SaveRejects_WritesTheRejectList()
        Correct("kept@site.com", "rejected", "also rejected")
        Dim Rejects As String = NewFile("rejects.txt")
        ' A PictureBox has no PerformClick, so Press raises its Click through the protected
        ' OnClick.
        ChoosingFile(Rejects, Sub() Press(MainScreen.PictureBoxSaveRejects))
        Expect("rejected|also rejected", String.Join("|", File.ReadAllLines(Rejects)), "saved rejects")
    End Sub

    Public Sub Clear_EmptiesTheListsAndCounts()
        Correct("kept@site.com", "rejected")
        MainScreen.ButtonClear.PerformClick()
        ' The three item counts are summed, so any item left in any list fails the one check.
        Expect(0, MainScreen.List1.Items.Count + MainScreen.List2.Items.Count + MainScreen.List3.Items.Count, "items left")
        Expect("0|0|0|0", String.Join("|", MainScreen.INIT.Text, MainScreen.REJECTS.Text, MainScreen.CORRECTED.Text, MainScreen.EXCLUDE.Text), "counts")
    End Sub

    Public Sub EditExclusionList_RunsNotepadWithTheListPath()
        MainScreen.ButtonEditExclusionList.PerformClick()
        Dim Asked As String = Nothing
        ' The lambda stores each result in Asked, so the value checked is the last one polled; if
        ' no Notepad child appears within five seconds Asked stays Nothing and the Expect below
        ' fails.
        WaitFor(Function()
                    Asked = NotepadCommandLine()
                    Return Asked IsNot Nothing
                End Function)
        ' The trailing space after "Notepad.EXE" requires an argument to follow, and EndsWith
        ' requires the path to be passed with a backslash.
        Expect(True, Asked IsNot Nothing AndAlso Asked.Contains("Notepad.EXE ") AndAlso Asked.EndsWith("\ExclList.Txt"), "Notepad's command line <" & Asked & ">")
    End Sub

    ''' <summary>The command line of a Notepad that this process started, which is then ended.</summary>
    Private Function NotepadCommandLine() As String
        ' Each numeric directory under /proc stands for one running process.
        For Each Child As String In Directory.GetDirectories("/proc").Where(Function(Name) IsNumeric(Path.GetFileName(Name)))
            ' A process can end between listing and reading, and reading its files then throws an
            ' IOException subclass, which skips that process.
            Try
                ' The process name inside parentheses may hold spaces, so the text after the last
                ' ")" is split instead; " S 1234 …" splits into "", "S", "1234", making Fields(2)
                ' the parent's process id.
                Dim Fields() As String = File.ReadAllText(Child & "/stat").Split(")"c).Last().Split(" "c)
                ' cmdline separates arguments with NUL characters; turning them into spaces gives
                ' one command line.
                Dim CommandLine As String = File.ReadAllText(Child & "/cmdline").Replace(ChrW(0), " ").Trim()
                ' Only children of this test process match, so a Notepad started elsewhere is left
                ' alone.
                If Fields(2) = CStr(Process.GetCurrentProcess().Id) AndAlso CommandLine.Contains("Notepad.EXE") Then
                    Process.GetProcessById(CInt(Path.GetFileName(Child))).Kill()
                    Return CommandLine
                End If
            Catch ex As IOException
            End Try
        Next
        ' Nothing means no child was found yet, and WaitFor polls again.
        Return Nothing
    End Function

    Public Sub RemoveDuplicates_DropsRepeatsOfAnyCase()
        Correct("dup@site.com", "other@site.com", "DUP@site.com")
        Expect("dup@site.com|other@site.com", Items(MainScreen.List1), "corrected list")
    End Sub

    Public Sub Options_SaveStoresTheRowInTheDataFile()
        ' StoredOptionsAfter writes the shipped DB1.xml back afterwards, so the saved row does not
        ' carry into later tests.
        Dim Stored = StoredOptionsAfter(
            Sub()
                MainScreen.ButtonOptions.PerformClick()
                ' Change Fonts puts the chosen name in the field this way.
                OptionsScreen.FontNameTextBox.Text = "Arial"
                OptionsScreen.CheckBoxEdu.Focus()
                OptionsScreen.CheckBoxEdu.Checked = True
                OptionsScreen.ComboBoxBackColor.Focus()
                OptionsScreen.ComboBoxBackColor.SelectedItem = "Aquamarine"
                ' Picking a colour is expected to recolour the options screen at once, before
                ' anything is saved.
                Expect(Color.Aquamarine.ToArgb(), OptionsScreen.BackColor.ToArgb(), "picked colour")
                ' Click focuses the button and processes events before clicking, and MessageOf
                ' presses OK on the restart message and returns its text.
                Expect("Before changes take effect you need to restart the program.", MessageOf(Sub() Click(OptionsScreen.ButtonSave)), "message")
                Expect(False, OptionsScreen.Visible, "options screen open")
            End Sub)
        ' The column name "Back Color" contains a space.
        Expect("Aquamarine", Stored("Back Color"), "stored back colour")
        Expect("Checked", Stored("ExcludeEdu"), "stored .EDU")
        Expect("Arial", Stored("FontName"), "stored font")
    End Sub

    Public Sub Options_NavigatorSaveDataStoresTheRow()
        Dim Stored = StoredOptionsAfter(
            Sub()
                MainScreen.ButtonOptions.PerformClick()
                Try
                    OptionsScreen.FontSizeTextBox.Text = "12"
                    OptionsScreen.CheckBoxGov.Checked = True
                    OptionsScreen.CheckBoxEdu.Checked = True
                    OptionsScreen.OptionsBindingNavigatorSaveItem.PerformClick()
                Finally
                    ' Cancel runs in Finally, so the options screen is closed even if a step in
                    ' the Try throws.
                    OptionsScreen.ButtonCancel.PerformClick()
                End Try
            End Sub)
        ' The three stored values are joined, so one Expect checks all of them.
        Expect("12|Checked|Checked", String.Join("|", Stored("FontSize"), Stored("ExcludeGov"), Stored("ExcludeEdu")), "stored size, .Gov and .EDU")
    End Sub

    Public Sub Options_ResetToDefaults()
        MainScreen.ButtonOptions.PerformClick()
        OptionsScreen.FontNameTextBox.Text = "Arial"
        ' ResetToDefaultButton is private to the form, so Named finds it by its name and Press
        ' clicks it.
        Press(Named(OptionsScreen, "ResetToDefaultButton"))
        ' Nothing is saved here; only the fields and the back colour are expected to return to
        ' Calibri, 10, Black and SteelBlue.
        Expect("Calibri|10|Black|SteelBlue", String.Join("|", OptionsScreen.FontNameTextBox.Text, OptionsScreen.FontSizeTextBox.Text, OptionsScreen.FontColorTextBox.Text, OptionsScreen.ComboBoxBackColor.Text), "defaults")
        Expect(Color.SteelBlue.ToArgb(), OptionsScreen.BackColor.ToArgb(), "back colour")
        OptionsScreen.ButtonCancel.PerformClick()
    End Sub

    Public Sub Help_LoadsWithTheOptionsRow()
        MainScreen.ButtonHelp.PerformClick()
        ' DefInstance is read after the click, so it is the help screen that the button opened.
        Dim Help = Global.ElveZo.HELPParse1.DefInstance
        Expect(Color.SteelBlue.ToArgb(), Help.BackColor.ToArgb(), "back colour")
        Expect(New Font("Calibri", 10, FontStyle.Bold), Help.ButtonWebSite.Font, "button font")
        ' ButtonBack is private to the help screen and is reached by name, and clicking it leaves
        ' the main screen ready for the next test.
        Press(Named(Help, "ButtonBack"))
    End Sub
End Module
