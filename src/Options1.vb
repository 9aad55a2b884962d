Public Class Options1
    Private Sub OptionsBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles OptionsBindingNavigatorSaveItem.Click
        ' Validate pushes the focused control's pending edit into its binding, and EndEdit commits
        ' the current row. Mono's Validate does nothing, so WriteFieldsToRow does its part.
        Me.Validate()
        WriteFieldsToRow()
        Me.OptionsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DB1DataSet)

    End Sub

    ' Mono's Validate does nothing and its EndEdit does not read the controls, so each binding
    ' writes its control's value to the row here: what is typed, ticked or picked, and what
    ' Reset to Defaults and Change Fonts put in the fields.
    Private Sub WriteFieldsToRow()
        For Each Field As Binding In Me.OptionsBindingSource.CurrencyManager.Bindings
            Field.WriteValue()
        Next
    End Sub

    Private Sub Options1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fill runs first so the bound controls have a row to show.
        Me.OptionsTableAdapter.Fill(Me.DB1DataSet.Options)
        'Formater le formulaire Options1
        ChangeOptions1FontsAndColors()

        'Populate the ComboBoxBackColor with the colour names
        Dim colorName As String
        Dim colors() As String = [Enum].GetNames(GetType(KnownColor))
        For Each colorName In colors
            ComboBoxBackColor.Items.Add(colorName)
        Next colorName
    End Sub

    Private Sub ButtonChangeFonts_Click(sender As Object, e As EventArgs) Handles ButtonChangeFonts.Click 'Change Fonts for Options1 Form
        'Set a font then set the new font to all the textbox, label on the form change the Fonts name and size.
        Dim aFontDialog As New FontDialog
        If aFontDialog.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        Else
            FontNameTextBox.Font = aFontDialog.Font
            ' Only the font name goes into a bound field; the size and style boxes take the new
            ' font for display only.
            FontNameTextBox.Text = aFontDialog.Font.Name
            FontSizeTextBox.Font = aFontDialog.Font
            FontStyleTextBox.Font = aFontDialog.Font
            FontColorTextBox.Font = aFontDialog.Font
            ButtonChangeFonts.Font = aFontDialog.Font
            ResetToDefaultButton.Font = aFontDialog.Font
            ComboBoxBackColor.Font = aFontDialog.Font
            Label7.Font = aFontDialog.Font
            CheckBoxEdu.Font = aFontDialog.Font
            CheckBoxGov.Font = aFontDialog.Font
            CheckBoxUs.Font = aFontDialog.Font
            Label9.Font = aFontDialog.Font
            CheckBoxInternational.Font = aFontDialog.Font
            CheckBoxRemoveDuplicates.Font = aFontDialog.Font
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        'Set a ColorDialog
        ColorDialog1.ShowDialog()
        BackColor = ColorDialog1.Color
    End Sub

    Private Sub ComboBoxBackColor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxBackColor.SelectedIndexChanged
        'Change the color selecting a color name in ComboBoxBackColor
        Me.BackColor = System.Drawing.ColorTranslator.FromHtml(ComboBoxBackColor.Text)
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        MsgBox("Before changes take effect you need to restart the program.")
        Me.Validate()
        WriteFieldsToRow()
        Me.OptionsBindingSource.EndEdit()
        Try
            Me.TableAdapterManager.UpdateAll(Me.DB1DataSet)
        Catch ex As Exception
            ' The screen stays open with the changes, so the user can try again or cancel.
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub ResetToDefaultButton_Click(sender As Object, e As EventArgs) Handles ResetToDefaultButton.Click
        FontNameTextBox.Text = "Calibri"
        FontSizeTextBox.Text = "10"
        FontColorTextBox.Text = "Black"
        ' The form colour is set directly, and ComboBoxBackColor.Text carries the value into the
        ' bound "Back Color" column once Save commits it.
        Me.BackColor = Color.FromName("SteelBlue")
        ComboBoxBackColor.Text = "SteelBlue"
    End Sub
End Class
