''' <summary>The rules and branches that Correct, Save and the font settings rest on.</summary>
Module RuleTests

    ''' <summary>
    ''' Both lists are compared as "|"-joined text in list order, and an empty list compares as "".
    ''' </summary>
    Private Sub ExpectSorted(Kept As String, Rejected As String)
        Expect(Kept, Items(MainScreen.List1), "kept")
        Expect(Rejected, Items(MainScreen.List3), "rejected")
    End Sub

    Public Sub AtSign_MissingOrRepeated_IsRejected()
        ' Only the address with exactly one at sign is kept.
        Correct("no-at-sign.site.com", "two@at@site.com", "one.at@site.com")
        ExpectSorted("one.at@site.com", "no-at-sign.site.com|two@at@site.com")
    End Sub

    Public Sub Ending_NeedsADotNearTheEndAndFiveCharacters()
        Correct("ends@site.comxyz", "ends@site.com.", "ends@site.co1", "a@b.", "a@b.c")
        ExpectSorted("a@b.c", "ends@site.comxyz|ends@site.com.|ends@site.co1|a@b.")
    End Sub

    Public Sub WidthSlider_RejectsLongerAddressesButTheExemptPrefixes()
        MainScreen.TrackBar1.Value = 20
        Try
            Correct("abcdefghijklmn@site.com", "YouEabcdefghij@site.com", "ThisTabcdefghi@site.com", "YouChabcdefghi@site.com", "short@site.com")
            ExpectSorted("YouEabcdefghij@site.com|ThisTabcdefghi@site.com|YouChabcdefghi@site.com|short@site.com", "abcdefghijklmn@site.com")
        Finally
            ' The slider is set back to 45 in Finally, even when a check fails.
            MainScreen.TrackBar1.Value = 45
        End Try
    End Sub

    Public Sub BlockPatterns_WrittenWithCapitals_CatchEveryCase()
        ' Block patterns must match google and BestBuy in any case; the workbook pass shows that
        ' the rule also holds for addresses read from row 2 of a workbook.
        Correct("joe@google.Com", "joe@google.com", "joe@BestBuy.com", "joe@bestbuy.com", "joe@site.com")
        ExpectSorted("joe@site.com", "joe@google.Com|joe@google.com|joe@BestBuy.com|joe@bestbuy.com")
        Open(Workbook("blocked.xlsx", "Addresses", "joe@google.com", "ann@site.com"))
        MainScreen.ButtonCorrect.PerformClick()
        ExpectSorted("ann@site.com", "joe@google.com")
    End Sub

    Public Sub LeadingCharacters_DigitsBut1And2_DotAndAtSign_AreRejected()
        ' "20abc" is rejected although it begins with 2, so a leading 2 does not by itself let an
        ' address through.
        Correct("3abc@site.com", "0abc@site.com", "20abc@site.com", ".abc@site.com", "@abc.site.com", "1abc@site.com", "2abc@site.com")
        ExpectSorted("1abc@site.com|2abc@site.com", "3abc@site.com|0abc@site.com|20abc@site.com|.abc@site.com|@abc.site.com")
    End Sub

    Public Sub DomainBoxes_RejectTheirEndingsOnlyWhenTicked()
        Dim Boxes() As CheckBox = {MainScreen.CheckBoxEdu, MainScreen.CheckBoxGov, MainScreen.CheckBoxUs, MainScreen.CheckBoxInternational}
        Dim List() As String = {"a@school.edu", "b@agency.gov", "c@town.us", "d@shop.uk", "e@shop.com"}
        Try
            ' All four boxes are ticked, so ".uk" is rejected through the International box.
            Array.ForEach(Boxes, Sub(Box) Box.Checked = True)
            Correct(List)
            ExpectSorted("e@shop.com", "a@school.edu|b@agency.gov|c@town.us|d@shop.uk")
        Finally
            ' The boxes are unticked in Finally, so the second pass below and later tests run with
            ' every box clear.
            Array.ForEach(Boxes, Sub(Box) Box.Checked = False)
        End Try
        Correct(List)
        ' With no box ticked every address is kept and nothing is rejected, which Items gives as
        ' "".
        ExpectSorted(String.Join("|", List), "")
    End Sub

    Public Sub ExclusionFile_RejectsWholeLinesOnly()
        ' The exclusion file matches whole lines: the same address with one more leading letter is
        ' kept.
        Correct("list-owner@mailinglist.net", "xlist-owner@mailinglist.net")
        ExpectSorted("xlist-owner@mailinglist.net", "list-owner@mailinglist.net")
    End Sub

    Public Sub Repeats_OnlyBackToBackOnesAreDropped_AndCorrectedIsInitLessRejects()
        MainScreen.CheckBoxRemoveDuplicates.Checked = False
        Try
            Correct("rep@site.com", "rep@site.com", "mid@site.com", "rep@site.com", "rejected")
            ExpectSorted("rep@site.com|mid@site.com|rep@site.com", "rejected")
            ' Corrected is 5 less 1 reject, so 4, although List1 shows only 3 items; dropped
            ' repeats are not subtracted.
            Expect("4", MainScreen.CORRECTED.Text, "corrected count")
        Finally
            MainScreen.CheckBoxRemoveDuplicates.Checked = True
        End Try
    End Sub

    Public Sub EmptyList_CorrectAndSaveAskForAFile()
        MainScreen.ButtonClear.PerformClick()
        ' Correct and Save on an empty list each answer with a message box instead of doing their
        ' job.
        Expect("You must first select a file before you can correct a file.", MessageOf(AddressOf MainScreen.ButtonCorrect.PerformClick), "Correct")
        Expect("You must first select a file before you can save the file.", MessageOf(AddressOf MainScreen.ButtonSave.PerformClick), "Save")
    End Sub

    Public Sub FontSize_FractionalOrEmpty_StillOpensEveryScreen()
        For Each Size As String In {"10.5", ""}
            ' An empty size is expected to fall back to 10; 10.5 is exact in Single, so Font.Size
            ' can be compared with equality.
            Dim Expected As Single = If(Size = "", 10, 10.5)
            ' The options and help screens read the saved row, while the main screen is driven
            ' from its own FontSizeTextBox below.
            StoredOptionsAfter(
                Sub()
                    MainScreen.ButtonOptions.PerformClick()
                    OptionsScreen.FontSizeTextBox.Text = Size
                    MessageOf(Sub() Click(OptionsScreen.ButtonSave))
                    MainScreen.ButtonOptions.PerformClick()
                    Expect(Expected, OptionsScreen.ButtonChangeFonts.Font.Size, "options screen's size for <" & Size & ">")
                    OptionsScreen.ButtonCancel.PerformClick()
                    MainScreen.ButtonHelp.PerformClick()
                    Expect(Expected, Global.ElveZo.HELPParse1.DefInstance.ButtonWebSite.Font.Size, "help screen's size for <" & Size & ">")
                    Press(Named(Global.ElveZo.HELPParse1.DefInstance, "ButtonBack"))
                End Sub)
            Try
                MainScreen.FontSizeTextBox.Text = Size
                Global.ElveZo.Module1.ChangeParseFontsAndColors()
                Expect(Expected, MainScreen.List1.Font.Size, "main screen's size for <" & Size & ">")
            Finally
                ' The size is set back to "10" and reapplied, so later tests see the usual
                ' main-screen font.
                MainScreen.FontSizeTextBox.Text = "10"
                Global.ElveZo.Module1.ChangeParseFontsAndColors()
            End Try
        Next
    End Sub

    Public Sub FontStyle_OnlyBoldRegularAndItalicApply()
        Try
            MainScreen.Back_ColorTextBox.Text = "Beige"
            ' The lower-case "bold" is expected to leave the font and the back colour as they
            ' were, Beige included, so only an exact style name is applied.
            MainScreen.FontStyleTextBox.Text = "bold"
            Global.ElveZo.Module1.ChangeParseFontsAndColors()
            Expect(New Font("Calibri", 10, FontStyle.Bold), MainScreen.List1.Font, "font after ""bold""")
            Expect(Color.SteelBlue.ToArgb(), MainScreen.BackColor.ToArgb(), "back colour after ""bold""")
            ' Italic comes before Regular and Bold, so each pass changes the font from the one
            ' before it and also applies Beige.
            For Each Style As FontStyle In {FontStyle.Italic, FontStyle.Regular, FontStyle.Bold}
                MainScreen.FontStyleTextBox.Text = Style.ToString()
                Global.ElveZo.Module1.ChangeParseFontsAndColors()
                Expect(New Font("Calibri", 10, Style), MainScreen.List1.Font, "font after " & Style.ToString())
                Expect(Color.Beige.ToArgb(), MainScreen.BackColor.ToArgb(), "back colour after " & Style.ToString())
            Next
        Finally
            ' The loop ends on Bold, so putting SteelBlue back and reapplying returns the main
            ' screen to the starting style and colour.
            MainScreen.Back_ColorTextBox.Text = "SteelBlue"
            Global.ElveZo.Module1.ChangeParseFontsAndColors()
        End Try
    End Sub
End Module
