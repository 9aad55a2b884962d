<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Options1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Options1))
        Me.DB1DataSet = New ElveZo.DB1DataSet()
        Me.OptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OptionsTableAdapter = New ElveZo.DB1DataSetTableAdapters.OptionsTableAdapter()
        Me.TableAdapterManager = New ElveZo.DB1DataSetTableAdapters.TableAdapterManager()
        Me.OptionsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.OptionsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.FontNameTextBox = New System.Windows.Forms.TextBox()
        Me.FontSizeTextBox = New System.Windows.Forms.TextBox()
        Me.FontStyleTextBox = New System.Windows.Forms.TextBox()
        Me.FontColorTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonChangeFonts = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FontNameLabel = New System.Windows.Forms.Label()
        Me.FontSizeLabel = New System.Windows.Forms.Label()
        Me.FontStyleLabel = New System.Windows.Forms.Label()
        Me.IDLabel = New System.Windows.Forms.Label()
        Me.FontColorLabel = New System.Windows.Forms.Label()
        Me.BackColorLabel = New System.Windows.Forms.Label()
        Me.ComboBoxBackColor = New System.Windows.Forms.ComboBox()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ResetToDefaultButton = New System.Windows.Forms.Button()
        Me.PanelExcludeTopLevelDomains = New System.Windows.Forms.Panel()
        Me.CheckBoxRemoveDuplicates = New System.Windows.Forms.CheckBox()
        Me.CheckBoxInternational = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CheckBoxUs = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGov = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEdu = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptionsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsBindingNavigator.SuspendLayout()
        Me.PanelExcludeTopLevelDomains.SuspendLayout()
        Me.SuspendLayout()
        '
        'DB1DataSet
        '
        Me.DB1DataSet.DataSetName = "DB1DataSet"
        Me.DB1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OptionsBindingSource
        '
        Me.OptionsBindingSource.DataMember = "Options"
        Me.OptionsBindingSource.DataSource = Me.DB1DataSet
        '
        'OptionsTableAdapter
        '
        Me.OptionsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.OptionsTableAdapter = Me.OptionsTableAdapter
        Me.TableAdapterManager.UpdateOrder = ElveZo.DB1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'OptionsBindingNavigator
        '
        Me.OptionsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.OptionsBindingNavigator.BindingSource = Me.OptionsBindingSource
        Me.OptionsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.OptionsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.OptionsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.OptionsBindingNavigatorSaveItem})
        Me.OptionsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.OptionsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.OptionsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.OptionsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.OptionsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.OptionsBindingNavigator.Name = "OptionsBindingNavigator"
        Me.OptionsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.OptionsBindingNavigator.Size = New System.Drawing.Size(1110, 25)
        Me.OptionsBindingNavigator.TabIndex = 0
        Me.OptionsBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'OptionsBindingNavigatorSaveItem
        '
        Me.OptionsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OptionsBindingNavigatorSaveItem.Image = CType(resources.GetObject("OptionsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.OptionsBindingNavigatorSaveItem.Name = "OptionsBindingNavigatorSaveItem"
        Me.OptionsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.OptionsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "ID", True))
        Me.IDTextBox.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.IDTextBox.Location = New System.Drawing.Point(473, 30)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(100, 23)
        Me.IDTextBox.TabIndex = 2
        '
        'FontNameTextBox
        '
        Me.FontNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "FontName", True))
        Me.FontNameTextBox.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.FontNameTextBox.Location = New System.Drawing.Point(473, 56)
        Me.FontNameTextBox.Name = "FontNameTextBox"
        Me.FontNameTextBox.Size = New System.Drawing.Size(260, 23)
        Me.FontNameTextBox.TabIndex = 4
        '
        'FontSizeTextBox
        '
        Me.FontSizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "FontSize", True))
        Me.FontSizeTextBox.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.FontSizeTextBox.Location = New System.Drawing.Point(473, 82)
        Me.FontSizeTextBox.Name = "FontSizeTextBox"
        Me.FontSizeTextBox.Size = New System.Drawing.Size(260, 23)
        Me.FontSizeTextBox.TabIndex = 6
        '
        'FontStyleTextBox
        '
        Me.FontStyleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "FontStyle", True))
        Me.FontStyleTextBox.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.FontStyleTextBox.Location = New System.Drawing.Point(473, 108)
        Me.FontStyleTextBox.Name = "FontStyleTextBox"
        Me.FontStyleTextBox.Size = New System.Drawing.Size(260, 23)
        Me.FontStyleTextBox.TabIndex = 8
        '
        'FontColorTextBox
        '
        Me.FontColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "FontColor", True))
        Me.FontColorTextBox.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.FontColorTextBox.Location = New System.Drawing.Point(473, 134)
        Me.FontColorTextBox.Name = "FontColorTextBox"
        Me.FontColorTextBox.Size = New System.Drawing.Size(260, 23)
        Me.FontColorTextBox.TabIndex = 10
        '
        'ButtonChangeFonts
        '
        Me.ButtonChangeFonts.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ButtonChangeFonts.Location = New System.Drawing.Point(752, 52)
        Me.ButtonChangeFonts.Name = "ButtonChangeFonts"
        Me.ButtonChangeFonts.Size = New System.Drawing.Size(260, 26)
        Me.ButtonChangeFonts.TabIndex = 13
        Me.ButtonChangeFonts.Text = "Change &Fonts Name, Size and Color"
        Me.ButtonChangeFonts.UseVisualStyleBackColor = True
        '
        'FontNameLabel
        '
        Me.FontNameLabel.AutoSize = True
        Me.FontNameLabel.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FontNameLabel.Location = New System.Drawing.Point(366, 63)
        Me.FontNameLabel.Name = "FontNameLabel"
        Me.FontNameLabel.Size = New System.Drawing.Size(72, 15)
        Me.FontNameLabel.TabIndex = 16
        Me.FontNameLabel.Text = "Font Name:"
        '
        'FontSizeLabel
        '
        Me.FontSizeLabel.AutoSize = True
        Me.FontSizeLabel.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.FontSizeLabel.Location = New System.Drawing.Point(366, 88)
        Me.FontSizeLabel.Name = "FontSizeLabel"
        Me.FontSizeLabel.Size = New System.Drawing.Size(60, 15)
        Me.FontSizeLabel.TabIndex = 17
        Me.FontSizeLabel.Text = "Font Size:"
        '
        'FontStyleLabel
        '
        Me.FontStyleLabel.AutoSize = True
        Me.FontStyleLabel.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.FontStyleLabel.Location = New System.Drawing.Point(366, 115)
        Me.FontStyleLabel.Name = "FontStyleLabel"
        Me.FontStyleLabel.Size = New System.Drawing.Size(66, 15)
        Me.FontStyleLabel.TabIndex = 18
        Me.FontStyleLabel.Text = "Font Style:"
        '
        'IDLabel
        '
        Me.IDLabel.AutoSize = True
        Me.IDLabel.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.IDLabel.Location = New System.Drawing.Point(366, 37)
        Me.IDLabel.Name = "IDLabel"
        Me.IDLabel.Size = New System.Drawing.Size(22, 15)
        Me.IDLabel.TabIndex = 19
        Me.IDLabel.Text = "ID:"
        '
        'FontColorLabel
        '
        Me.FontColorLabel.AutoSize = True
        Me.FontColorLabel.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.FontColorLabel.Location = New System.Drawing.Point(366, 141)
        Me.FontColorLabel.Name = "FontColorLabel"
        Me.FontColorLabel.Size = New System.Drawing.Size(68, 15)
        Me.FontColorLabel.TabIndex = 20
        Me.FontColorLabel.Text = "Font Color:"
        '
        'BackColorLabel
        '
        Me.BackColorLabel.AutoSize = True
        Me.BackColorLabel.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.BackColorLabel.Location = New System.Drawing.Point(366, 167)
        Me.BackColorLabel.Name = "BackColorLabel"
        Me.BackColorLabel.Size = New System.Drawing.Size(67, 15)
        Me.BackColorLabel.TabIndex = 21
        Me.BackColorLabel.Text = "Back Color:"
        '
        'ComboBoxBackColor
        '
        Me.ComboBoxBackColor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "Back Color", True))
        Me.ComboBoxBackColor.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBoxBackColor.FormattingEnabled = True
        Me.ComboBoxBackColor.Location = New System.Drawing.Point(473, 160)
        Me.ComboBoxBackColor.Name = "ComboBoxBackColor"
        Me.ComboBoxBackColor.Size = New System.Drawing.Size(260, 23)
        Me.ComboBoxBackColor.TabIndex = 22
        '
        'ButtonSave
        '
        Me.ButtonSave.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ButtonSave.Location = New System.Drawing.Point(365, 263)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(110, 23)
        Me.ButtonSave.TabIndex = 23
        Me.ButtonSave.Text = "&Save"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ButtonCancel.Location = New System.Drawing.Point(515, 263)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(110, 23)
        Me.ButtonCancel.TabIndex = 24
        Me.ButtonCancel.Text = "&Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ResetToDefaultButton
        '
        Me.ResetToDefaultButton.BackColor = System.Drawing.Color.Beige
        Me.ResetToDefaultButton.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ResetToDefaultButton.Location = New System.Drawing.Point(670, 263)
        Me.ResetToDefaultButton.Name = "ResetToDefaultButton"
        Me.ResetToDefaultButton.Size = New System.Drawing.Size(125, 23)
        Me.ResetToDefaultButton.TabIndex = 140
        Me.ResetToDefaultButton.Text = "&Reset to Defaults"
        Me.ResetToDefaultButton.UseVisualStyleBackColor = False
        '
        'PanelExcludeTopLevelDomains
        '
        Me.PanelExcludeTopLevelDomains.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelExcludeTopLevelDomains.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.PanelExcludeTopLevelDomains.Controls.Add(Me.CheckBoxRemoveDuplicates)
        Me.PanelExcludeTopLevelDomains.Controls.Add(Me.CheckBoxInternational)
        Me.PanelExcludeTopLevelDomains.Controls.Add(Me.Label9)
        Me.PanelExcludeTopLevelDomains.Controls.Add(Me.CheckBoxUs)
        Me.PanelExcludeTopLevelDomains.Controls.Add(Me.CheckBoxGov)
        Me.PanelExcludeTopLevelDomains.Controls.Add(Me.CheckBoxEdu)
        Me.PanelExcludeTopLevelDomains.Controls.Add(Me.Label7)
        Me.PanelExcludeTopLevelDomains.Location = New System.Drawing.Point(12, 203)
        Me.PanelExcludeTopLevelDomains.Name = "PanelExcludeTopLevelDomains"
        Me.PanelExcludeTopLevelDomains.Size = New System.Drawing.Size(1076, 36)
        Me.PanelExcludeTopLevelDomains.TabIndex = 141
        '
        'CheckBoxRemoveDuplicates
        '
        Me.CheckBoxRemoveDuplicates.AutoSize = True
        Me.CheckBoxRemoveDuplicates.Checked = True
        Me.CheckBoxRemoveDuplicates.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxRemoveDuplicates.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.OptionsBindingSource, "RemoveDuplicates", True))
        Me.CheckBoxRemoveDuplicates.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBoxRemoveDuplicates.Location = New System.Drawing.Point(917, 11)
        Me.CheckBoxRemoveDuplicates.Name = "CheckBoxRemoveDuplicates"
        Me.CheckBoxRemoveDuplicates.Size = New System.Drawing.Size(130, 19)
        Me.CheckBoxRemoveDuplicates.TabIndex = 8
        Me.CheckBoxRemoveDuplicates.Text = "Remove Duplicates"
        Me.CheckBoxRemoveDuplicates.UseVisualStyleBackColor = True
        '
        'CheckBoxInternational
        '
        Me.CheckBoxInternational.AutoSize = True
        Me.CheckBoxInternational.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.OptionsBindingSource, "ExcludeInternational", True))
        Me.CheckBoxInternational.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBoxInternational.Location = New System.Drawing.Point(715, 11)
        Me.CheckBoxInternational.Name = "CheckBoxInternational"
        Me.CheckBoxInternational.Size = New System.Drawing.Size(176, 19)
        Me.CheckBoxInternational.TabIndex = 7
        Me.CheckBoxInternational.Text = "Example(.au, .br, .mx, .uk,...)"
        Me.CheckBoxInternational.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(457, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(222, 15)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Exclude international top level domains"
        '
        'CheckBoxUs
        '
        Me.CheckBoxUs.AutoSize = True
        Me.CheckBoxUs.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.OptionsBindingSource, "ExcludeUS", True))
        Me.CheckBoxUs.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBoxUs.Location = New System.Drawing.Point(396, 9)
        Me.CheckBoxUs.Name = "CheckBoxUs"
        Me.CheckBoxUs.Size = New System.Drawing.Size(43, 19)
        Me.CheckBoxUs.TabIndex = 3
        Me.CheckBoxUs.Text = ".US"
        Me.CheckBoxUs.UseVisualStyleBackColor = True
        '
        'CheckBoxGov
        '
        Me.CheckBoxGov.AutoSize = True
        Me.CheckBoxGov.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.OptionsBindingSource, "ExcludeGov", True))
        Me.CheckBoxGov.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBoxGov.Location = New System.Drawing.Point(335, 9)
        Me.CheckBoxGov.Name = "CheckBoxGov"
        Me.CheckBoxGov.Size = New System.Drawing.Size(50, 19)
        Me.CheckBoxGov.TabIndex = 2
        Me.CheckBoxGov.Text = ".Gov"
        Me.CheckBoxGov.UseVisualStyleBackColor = True
        '
        'CheckBoxEdu
        '
        Me.CheckBoxEdu.AutoSize = True
        Me.CheckBoxEdu.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.OptionsBindingSource, "ExcludeEdu", True))
        Me.CheckBoxEdu.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBoxEdu.Location = New System.Drawing.Point(273, 7)
        Me.CheckBoxEdu.Name = "CheckBoxEdu"
        Me.CheckBoxEdu.Size = New System.Drawing.Size(51, 22)
        Me.CheckBoxEdu.TabIndex = 1
        Me.CheckBoxEdu.Text = ".EDU"
        Me.CheckBoxEdu.UseCompatibleTextRendering = True
        Me.CheckBoxEdu.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(7, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(226, 15)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Exclude the following top level domains."
        '
        'Options1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(1110, 298)
        Me.Controls.Add(Me.PanelExcludeTopLevelDomains)
        Me.Controls.Add(Me.ResetToDefaultButton)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ComboBoxBackColor)
        Me.Controls.Add(Me.BackColorLabel)
        Me.Controls.Add(Me.FontColorLabel)
        Me.Controls.Add(Me.IDLabel)
        Me.Controls.Add(Me.FontStyleLabel)
        Me.Controls.Add(Me.FontSizeLabel)
        Me.Controls.Add(Me.FontNameLabel)
        Me.Controls.Add(Me.ButtonChangeFonts)
        Me.Controls.Add(Me.FontColorTextBox)
        Me.Controls.Add(Me.FontStyleTextBox)
        Me.Controls.Add(Me.FontSizeTextBox)
        Me.Controls.Add(Me.FontNameTextBox)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.OptionsBindingNavigator)
        Me.Name = "Options1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tools"
        CType(Me.DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptionsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsBindingNavigator.ResumeLayout(False)
        Me.OptionsBindingNavigator.PerformLayout()
        Me.PanelExcludeTopLevelDomains.ResumeLayout(False)
        Me.PanelExcludeTopLevelDomains.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DB1DataSet As DB1DataSet
    Friend WithEvents OptionsBindingSource As BindingSource
    Friend WithEvents OptionsTableAdapter As DB1DataSetTableAdapters.OptionsTableAdapter
    Friend WithEvents TableAdapterManager As DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents OptionsBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents OptionsBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents IDTextBox As TextBox
    Friend WithEvents FontNameTextBox As TextBox
    Friend WithEvents FontSizeTextBox As TextBox
    Friend WithEvents FontStyleTextBox As TextBox
    Friend WithEvents FontColorTextBox As TextBox
    Friend WithEvents ButtonChangeFonts As Button
    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents FontNameLabel As Label
    Friend WithEvents FontSizeLabel As Label
    Friend WithEvents FontStyleLabel As Label
    Friend WithEvents IDLabel As Label
    Friend WithEvents FontColorLabel As Label
    Friend WithEvents BackColorLabel As Label
    Friend WithEvents ComboBoxBackColor As ComboBox
    Friend WithEvents ButtonSave As Button
    Friend WithEvents ButtonCancel As Button
    Private WithEvents ResetToDefaultButton As Button
    Friend WithEvents PanelExcludeTopLevelDomains As Panel
    Private WithEvents CheckBoxRemoveDuplicates As CheckBox
    Friend WithEvents CheckBoxInternational As CheckBox
    Friend WithEvents Label9 As Label
    Friend WithEvents CheckBoxUs As CheckBox
    Friend WithEvents CheckBoxGov As CheckBox
    Friend WithEvents CheckBoxEdu As CheckBox
    Friend WithEvents Label7 As Label
End Class
