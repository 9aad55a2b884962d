''' <summary>
''' Restyles three forms, PARSE, Options1 and HELPParse1, from the font name, size, style and
''' back-colour settings held in text boxes on each form. It also fits PARSE's panels, lists and
''' progress bar to bands of primary-screen size. It removes case-insensitive duplicates from
''' PARSE.List1 and writes the list counts to PARSE's count labels. Every font routine turns its
''' size text into points through FontSizeOf and picks a FontStyle by matching the style box against
''' exactly "Bold", "Regular" or "Italic". The module keeps no state of its own: each routine reads
''' and writes the forms' controls by name, so those controls must exist when it runs.
''' </summary>
Module Module1
    ''' <summary>
    ''' Applies one font, built from PARSE's own FontName, FontSize and FontStyle boxes, to the
    ''' settings boxes, their labels, the three lists, the numbered labels, the check boxes and the
    ''' count labels, then sets the form's back colour. The settings boxes are refonted too, so they
    ''' show the choice they hold. Nothing here writes to those boxes, so fill them before calling.
    ''' </summary>
    Public Sub ChangeParseFontsAndColors()

        ' Each New Font reads the text boxes again. Refonting FontSizeTextBox does not change its
        ' Text, so every control gets the same size. FontSizeOf takes whole and fractional sizes
        ' and gives 10 for an empty box. An unknown font name does not throw; GDI+ substitutes a
        ' default family.
        If PARSE.FontStyleTextBox.Text = "Bold" Then

            ' The test is an exact, case-sensitive match, so "bold", or "Bold" with a trailing
            ' space, runs none of the three blocks and leaves every font and the back colour as
            ' they were.
            PARSE.IDTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.FontNameTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.FontNameTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.FontSizeTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.FontStyleTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.FontColorTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.Back_ColorTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)

            PARSE.IDLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.FontNameLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.FontStyleLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.FontSizeLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.FontColorLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.BackColorLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.ButtonEditExclusionList.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)

            ' With a larger size each row of List1 to List3 is taller, so fewer items show at once
            ' in the same list height.
            PARSE.List1.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.List2.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.List3.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.Label1.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.Label2.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.Label3.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.Label4.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.Label5.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.Label6.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.Label7.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.Label8.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.Label9.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.Label10.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.ExecutionTimeLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.ExecutionTimeCounterLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.TrackBar1.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.CheckBoxEdu.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.CheckBoxGov.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.CheckBoxInternational.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.CheckBoxUs.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.CheckBoxRemoveDuplicates.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            ' EXCLUDE, INIT, REJECTS and CORRECTED are the labels that RemoveDuplicates fills with
            ' counts; only their font changes here, not their text.
            PARSE.EXCLUDE.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.INIT.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.REJECTS.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            PARSE.CORRECTED.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Bold)
            ' The colour is set inside the style block, so it changes only when the style text
            ' matched. Controls that keep the ambient BackColor follow the form's new colour,
            ' because BackColor is ambient in Windows Forms.
            PARSE.BackColor = System.Drawing.ColorTranslator.FromHtml(PARSE.Back_ColorTextBox.Text)

        End If

        ' These are separate If blocks, not ElseIf. Refonting does not change
        ' FontStyleTextBox.Text, so the text still equals the name matched above, and at most one
        ' block runs per call.
        If PARSE.FontStyleTextBox.Text = "Regular" Then

            ' This block lists the same controls in the same order as the Bold block, and only the
            ' FontStyle differs. A control added to one block must be added to all three to keep
            ' the styles consistent.
            PARSE.IDTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.FontNameTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.FontNameTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.FontSizeTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.FontStyleTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.FontColorTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.Back_ColorTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)

            PARSE.IDLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.FontNameLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.FontStyleLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.FontSizeLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.FontColorLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.BackColorLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.ButtonEditExclusionList.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)

            PARSE.List1.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.List2.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.List3.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.Label1.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.Label2.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.Label3.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.Label4.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.Label5.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.Label6.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.Label7.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.Label8.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.Label9.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.Label10.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)

            PARSE.ExecutionTimeLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.ExecutionTimeCounterLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.TrackBar1.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.CheckBoxEdu.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.CheckBoxGov.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.CheckBoxInternational.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.CheckBoxUs.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.CheckBoxRemoveDuplicates.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.EXCLUDE.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.INIT.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.REJECTS.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.CORRECTED.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Regular)
            PARSE.BackColor = System.Drawing.ColorTranslator.FromHtml(PARSE.Back_ColorTextBox.Text)

        End If

        ' Only Regular, Bold and Italic are recognised. A combined name such as "Bold Italic"
        ' matches none of the three blocks and changes nothing.
        If PARSE.FontStyleTextBox.Text = "Italic" Then

            PARSE.IDTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.FontNameTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.FontNameTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.FontSizeTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.FontStyleTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.FontColorTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.Back_ColorTextBox.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)

            PARSE.IDLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.FontNameLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.FontStyleLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.FontSizeLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.FontColorLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.BackColorLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.ButtonEditExclusionList.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)

            PARSE.List1.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.List2.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.List3.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.Label1.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.Label2.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.Label3.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.Label4.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.Label5.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.Label6.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.Label7.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.Label8.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.Label9.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.Label10.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)

            PARSE.ExecutionTimeLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.ExecutionTimeCounterLabel.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.TrackBar1.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.CheckBoxEdu.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.CheckBoxGov.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.CheckBoxInternational.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.CheckBoxUs.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.CheckBoxRemoveDuplicates.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.EXCLUDE.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.INIT.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.REJECTS.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.CORRECTED.Font = New Font(PARSE.FontNameTextBox.Text, FontSizeOf(PARSE.FontSizeTextBox.Text), FontStyle.Italic)
            PARSE.BackColor = System.Drawing.ColorTranslator.FromHtml(PARSE.Back_ColorTextBox.Text)

        End If

    End Sub
    ''' <summary>
    ''' Same scheme for the options screen, which has no Back_ColorTextBox here. Its back colour
    ''' comes from ComboBoxBackColor's text instead.
    ''' </summary>
    Public Sub ChangeOptions1FontsAndColors()

        ' This is the same exact-text test as on PARSE, but against Options1's own
        ' FontStyleTextBox, so the options screen takes its style from its own boxes rather than
        ' from PARSE's.
        If Options1.FontStyleTextBox.Text = "Bold" Then

            ' The controls refonted on Options1 are the settings boxes, their labels,
            ' ButtonChangeFonts and ComboBoxBackColor; no list or check box appears in this set.
            Options1.IDTextBox.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Bold)
            Options1.FontNameTextBox.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Bold)
            Options1.FontNameTextBox.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Bold)
            Options1.FontSizeTextBox.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Bold)
            Options1.FontStyleTextBox.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Bold)
            Options1.FontColorTextBox.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Bold)

            Options1.IDLabel.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Bold)
            Options1.FontNameLabel.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Bold)
            Options1.FontStyleLabel.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Bold)
            Options1.FontSizeLabel.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Bold)
            Options1.FontColorLabel.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Bold)
            Options1.BackColorLabel.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Bold)
            Options1.ButtonChangeFonts.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Bold)

            ' ComboBoxBackColor is refonted along with the text boxes, so its list uses the chosen
            ' style as well.
            Options1.ComboBoxBackColor.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Bold)
            ' The colour text is read from ComboBoxBackColor, so the combo box must hold a value
            ' FromHtml understands, such as "#FFFFFF" or "White".
            Options1.BackColor = System.Drawing.ColorTranslator.FromHtml(Options1.ComboBoxBackColor.Text)

        End If

        ' As on PARSE, at most one of the three blocks runs. A blank style box leaves Options1
        ' unchanged, including its back colour.
        If Options1.FontStyleTextBox.Text = "Regular" Then

            Options1.IDTextBox.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Regular)
            Options1.FontNameTextBox.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Regular)
            Options1.FontNameTextBox.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Regular)
            Options1.FontSizeTextBox.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Regular)
            Options1.FontStyleTextBox.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Regular)
            Options1.FontColorTextBox.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Regular)

            Options1.IDLabel.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Regular)
            Options1.FontNameLabel.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Regular)
            Options1.FontStyleLabel.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Regular)
            Options1.FontSizeLabel.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Regular)
            Options1.FontColorLabel.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Regular)
            Options1.BackColorLabel.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Regular)
            Options1.ButtonChangeFonts.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Regular)

            Options1.ComboBoxBackColor.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Regular)
            Options1.BackColor = System.Drawing.ColorTranslator.FromHtml(Options1.ComboBoxBackColor.Text)

        End If

        If Options1.FontStyleTextBox.Text = "Italic" Then

            Options1.IDTextBox.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Italic)
            Options1.FontNameTextBox.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Italic)
            Options1.FontNameTextBox.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Italic)
            Options1.FontSizeTextBox.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Italic)
            Options1.FontStyleTextBox.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Italic)
            Options1.FontColorTextBox.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Italic)

            Options1.IDLabel.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Italic)
            Options1.FontNameLabel.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Italic)
            Options1.FontStyleLabel.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Italic)
            Options1.FontSizeLabel.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Italic)
            Options1.FontColorLabel.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Italic)
            Options1.BackColorLabel.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Italic)
            Options1.ButtonChangeFonts.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Italic)

            Options1.ComboBoxBackColor.Font = New Font(Options1.FontNameTextBox.Text, FontSizeOf(Options1.FontSizeTextBox.Text), FontStyle.Italic)
            Options1.BackColor = System.Drawing.ColorTranslator.FromHtml(Options1.ComboBoxBackColor.Text)

        End If

    End Sub
    ''' <summary>
    ''' Same scheme for the help screen. Only the settings fields, their labels and ButtonWebSite
    ''' are refonted; no lists or check boxes are touched.
    ''' </summary>
    Public Sub ChangeHELPParse1FontsAndColors()

        ' Unlike Options1, HELPParse1 has its own Back_ColorTextBox, and its back colour is read
        ' from there.
        If HELPParse1.FontStyleTextBox.Text = "Bold" Then

            HELPParse1.IDTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Bold)
            HELPParse1.FontNameTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Bold)
            HELPParse1.FontNameTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Bold)
            HELPParse1.FontSizeTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Bold)
            HELPParse1.FontStyleTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Bold)
            HELPParse1.FontColorTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Bold)
            ' Back_ColorTextBox is refonted before its text is read at the end of the block; the
            ' font change leaves that text as it was.
            HELPParse1.Back_ColorTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Bold)

            HELPParse1.IDLabel.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Bold)
            HELPParse1.FontNameLabel.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Bold)
            HELPParse1.FontStyleLabel.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Bold)
            HELPParse1.FontSizeLabel.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Bold)
            HELPParse1.FontColorLabel.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Bold)
            HELPParse1.BackColorLabel.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Bold)
            HELPParse1.ButtonWebSite.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Bold)

            HELPParse1.BackColor = System.Drawing.ColorTranslator.FromHtml(HELPParse1.Back_ColorTextBox.Text)

        End If

        If HELPParse1.FontStyleTextBox.Text = "Regular" Then

            HELPParse1.IDTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Regular)
            HELPParse1.FontNameTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Regular)
            HELPParse1.FontNameTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Regular)
            HELPParse1.FontSizeTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Regular)
            HELPParse1.FontStyleTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Regular)
            HELPParse1.FontColorTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Regular)
            HELPParse1.Back_ColorTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Regular)

            HELPParse1.IDLabel.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Regular)
            HELPParse1.FontNameLabel.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Regular)
            HELPParse1.FontStyleLabel.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Regular)
            HELPParse1.FontSizeLabel.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Regular)
            HELPParse1.FontColorLabel.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Regular)
            HELPParse1.BackColorLabel.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Regular)
            HELPParse1.ButtonWebSite.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Regular)

            HELPParse1.BackColor = System.Drawing.ColorTranslator.FromHtml(HELPParse1.Back_ColorTextBox.Text)

        End If

        ' Italic is the last name tested. A style box holding anything else ends the routine with
        ' HELPParse1 untouched.
        If HELPParse1.FontStyleTextBox.Text = "Italic" Then

            HELPParse1.IDTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Italic)
            HELPParse1.FontNameTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Italic)
            HELPParse1.FontNameTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Italic)
            HELPParse1.FontSizeTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Italic)
            HELPParse1.FontStyleTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Italic)
            HELPParse1.FontColorTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Italic)
            HELPParse1.Back_ColorTextBox.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Italic)

            HELPParse1.IDLabel.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Italic)
            HELPParse1.FontNameLabel.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Italic)
            HELPParse1.FontStyleLabel.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Italic)
            HELPParse1.FontSizeLabel.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Italic)
            HELPParse1.FontColorLabel.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Italic)
            HELPParse1.BackColorLabel.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Italic)
            HELPParse1.ButtonWebSite.Font = New Font(HELPParse1.FontNameTextBox.Text, FontSizeOf(HELPParse1.FontSizeTextBox.Text), FontStyle.Italic)

            HELPParse1.BackColor = System.Drawing.ColorTranslator.FromHtml(HELPParse1.Back_ColorTextBox.Text)

        End If

    End Sub
    ''' <summary>
    ''' Sizes PARSE's panels, lists and progress bar from the primary screen's full Bounds, which
    ''' include the taskbar area, rather than from the form's size or the working area. Only widths
    ''' change in the two lower bands. The bands from 1600 up also set each list's Height to 144,
    ''' and the two tall-screen bands move PanelStats and PanelExcludeTopLevelDomains.
    ''' </summary>
    Public Function ScreenResolution() As String

        Dim Width As Integer
        Dim Height As Integer

        ' On a setup with several monitors this reads the primary screen, even when PARSE is shown
        ' on another one.
        Width = Windows.Forms.Screen.PrimaryScreen.Bounds.Width
        Height = Windows.Forms.Screen.PrimaryScreen.Bounds.Height

        ' The bands are tested in order with no early exit, so where two overlap the last matching
        ' block decides the sizes. Widths of 1100 or less match nothing and keep the designer
        ' layout. In this band the panels are 31 pixels narrower than the screen (1335 at 1366)
        ' and the lists and progress bar 4 pixels narrower than the panels.
        If Width > 1100 And Width <= 1366 Then
            PARSE.Panel1.Width = Width - 31
            PARSE.List1.Width = Width - 35
            PARSE.List2.Width = Width - 35
            PARSE.List3.Width = Width - 35
            PARSE.PanelExcludeTopLevelDomains.Width = Width - 31
            PARSE.PanelStats.Width = Width - 31
            PARSE.PanelHeader.Width = Width - 31
            PARSE.PanelTrackBar.Width = Width - 31
            PARSE.ProgressBar1.Width = Width - 35
        End If

        ' The sizes that the band above gives at 1366. 1366 itself falls in the earlier band, so
        ' the two never both apply.
        If Width > 1366 And Width < 1600 Then
            PARSE.Panel1.Width = 1335
            PARSE.List1.Width = 1331
            PARSE.List2.Width = 1331
            PARSE.List3.Width = 1331
            PARSE.PanelExcludeTopLevelDomains.Width = 1335
            PARSE.PanelStats.Width = 1335
            PARSE.PanelHeader.Width = 1335
            PARSE.PanelTrackBar.Width = 1335
            PARSE.ProgressBar1.Width = 1331
        End If

        ' From 1600 up the widths are fixed numbers, and the lists and progress bar match the
        ' panels exactly, with no 4-pixel margin. Example: a screen 1600 wide gives 1580 for all
        ' nine controls, 20 pixels short of the screen.
        If Width >= 1600 And Width < 1680 Then
            PARSE.Panel1.Width = 1580
            ' The colon joins two statements on one line. List heights are set only in this band
            ' and the wider ones, so below 1600 the lists keep their designer height.
            PARSE.List1.Width = 1580 : PARSE.List1.Height = 144
            PARSE.List2.Width = 1580 : PARSE.List2.Height = 144
            PARSE.List3.Width = 1580 : PARSE.List3.Height = 144
            PARSE.PanelExcludeTopLevelDomains.Width = 1580
            PARSE.PanelStats.Width = 1580
            PARSE.PanelHeader.Width = 1580
            PARSE.PanelTrackBar.Width = 1580
            PARSE.ProgressBar1.Width = 1580
        End If

        ' This band reaches past 1900, where the last band starts. At widths 1900 to 1910 with
        ' Height over 1000, the last block overrides it with 1880; with Height of 1000 or less
        ' those widths keep 1655. Widths above 1910 with Height of 1000 or less match no band and
        ' keep the designer sizes.
        If Width >= 1680 And Width <= 1910 Then
            PARSE.Panel1.Width = 1655
            PARSE.List1.Width = 1655 : PARSE.List1.Height = 144
            PARSE.List2.Width = 1655 : PARSE.List2.Height = 144
            PARSE.List3.Width = 1655 : PARSE.List3.Height = 144
            PARSE.PanelExcludeTopLevelDomains.Width = 1655
            PARSE.PanelStats.Width = 1655
            PARSE.PanelHeader.Width = 1655
            PARSE.PanelTrackBar.Width = 1655
            PARSE.ProgressBar1.Width = 1655
        End If

        ' This block overrides the band above on tall screens. At 1800 by 1050 the earlier block
        ' sets 1655, then this one resets every width to 1800. Widths of 1680 and 1900 themselves
        ' are excluded here, so a 1680 by 1050 screen keeps 1655.
        If Width > 1680 And Width < 1900 And Height > 1000 Then
            PARSE.Panel1.Width = 1800
            PARSE.List1.Width = 1800 : PARSE.List1.Height = 144
            PARSE.List2.Width = 1800 : PARSE.List2.Height = 144
            PARSE.List3.Width = 1800 : PARSE.List3.Height = 144
            PARSE.PanelExcludeTopLevelDomains.Width = 1800
            PARSE.PanelStats.Width = 1800
            PARSE.PanelHeader.Width = 1800
            PARSE.PanelTrackBar.Width = 1800
            PARSE.ProgressBar1.Width = 1800
            ' Moving PanelStats to y 800 and PanelExcludeTopLevelDomains to y 850 puts them 50
            ' pixels apart. The last block uses the same two points, and every other band leaves
            ' both panels at their designer positions.
            PARSE.PanelStats.Location = New Point(3, 800)
            PARSE.PanelExcludeTopLevelDomains.Location = New Point(3, 850)
        End If

        ' Example: 1920 by 1080 matches only this band, which gives controls 1880 wide and moves
        ' the two panels. Height must exceed 1000, so 1080 qualifies and exactly 1000 does not.
        If Width >= 1900 And Height > 1000 Then
            PARSE.Panel1.Width = 1880
            PARSE.List1.Width = 1880 : PARSE.List1.Height = 144
            PARSE.List2.Width = 1880 : PARSE.List2.Height = 144
            PARSE.List3.Width = 1880 : PARSE.List3.Height = 144
            PARSE.PanelExcludeTopLevelDomains.Width = 1880
            PARSE.PanelStats.Width = 1880
            PARSE.PanelHeader.Width = 1880
            PARSE.PanelTrackBar.Width = 1880
            PARSE.ProgressBar1.Width = 1880
            PARSE.PanelStats.Location = New Point(3, 800)
            PARSE.PanelExcludeTopLevelDomains.Location = New Point(3, 850)
        End If

    End Function
    ''' <summary>
    ''' Removes later copies of any List1 item that matches an earlier one once both are
    ''' upper-cased, keeping the first occurrence with its original casing. It then writes the three
    ''' list counts to PARSE's count labels. Each kept item is compared with every item after it,
    ''' about n²/2 comparisons for n items, which grows quickly with long lists.
    ''' </summary>
    Public Function RemoveDuplicates() As String

        ' i is the index of the item being kept, j scans the items after it, and found ends the
        ' loop once i has passed the last item.
        Dim i As Integer
        Dim j As Integer
        Dim found As Boolean

        found = False

        i = 0

        ' The test sits at the loop head, but found starts False, so the body runs once even for
        ' an empty List1. There the For below has a start below its end with a negative step, so
        ' it runs zero times; found then becomes True, and Items(0) is never read.
        Do Until found = True

            ' j walks from the end down to i + 1 so that RemoveAt(j) only shifts items already
            ' checked; counting upward would skip the item that slides into slot j. Example: a, B,
            ' A, b becomes a, B, b after i = 0 (A removed at j = 2), then a, B after i = 1 (b
            ' removed).
            For j = PARSE.List1.Items.Count - 1 To i + 1 Step -1

                ' UCase makes the match case-insensitive. Items are compared by their ToString
                ' text, so two different objects with the same text count as duplicates.
                If UCase(PARSE.List1.Items(i).ToString) = UCase(PARSE.List1.Items(j).ToString) Then

                    PARSE.List1.Items.RemoveAt(j)

                End If

            Next

            ' found is computed from the Count after this pass's removals, and removals only take
            ' items above i. So i always indexes an existing entry when Items(i) is read above,
            ' and the loop stops after the last surviving item.
            i += 1 : found = i > PARSE.List1.Items.Count - 1

        Loop

        ' REJECTS, CORRECTED and EXCLUDE receive the counts of List3, List1 and List2 in that
        ' pairing. Each Integer count becomes its decimal text when assigned to Text.
        PARSE.REJECTS.Text = PARSE.List3.Items.Count
        PARSE.CORRECTED.Text = PARSE.List1.Items.Count
        PARSE.EXCLUDE.Text = PARSE.List2.Items.Count

        ' When INIT holds text, CORRECTED is replaced by INIT minus the rejects count, not by
        ' List1's count after deduplication. Example: INIT "500" with 20 items in List3 gives
        ' "480" whatever List1 now holds. Convert.ToInt32 throws a FormatException if INIT holds
        ' text that is not a whole number. REJECTS was just written from a count, so its
        ' conversion succeeds.
        If PARSE.INIT.Text <> "" Then

            PARSE.CORRECTED.Text = Convert.ToInt32(PARSE.INIT.Text) - Convert.ToInt32(PARSE.REJECTS.Text)

        End If

    End Function

    ''' <summary>
    ''' The point size that a FontSize box holds, whole or fractional, such as "12" or "10.5". An
    ''' empty box, or one that holds no size above 0, gives the default size 10.
    ''' </summary>
    Public Function FontSizeOf(Text As String) As Single
        ' AndAlso stops CSng from running on non-numeric text, where it would throw an
        ' InvalidCastException. Examples: "12" gives 12, while "0", "-2" and "abc" all fall
        ' through to 10.
        If IsNumeric(Text) AndAlso CSng(Text) > 0 Then
            Return CSng(Text)
        End If
        ' Returning 10 instead of throwing keeps every New Font in the three routines valid, since
        ' a Font's size must be greater than 0.
        Return 10
    End Function

End Module
