Partial Class PARSE
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PARSE))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.List3 = New System.Windows.Forms.ListBox()
        Me.List2 = New System.Windows.Forms.ListBox()
        Me.List1 = New System.Windows.Forms.ListBox()
        Me.EXCLUDE = New System.Windows.Forms.Label()
        Me.CORRECTED = New System.Windows.Forms.Label()
        Me.REJECTS = New System.Windows.Forms.Label()
        Me.INIT = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonEditExclusionList = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PanelExcludeTopLevelDomains = New System.Windows.Forms.Panel()
        Me.CheckBoxRemoveDuplicates = New System.Windows.Forms.CheckBox()
        Me.OptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DB1DataSet = New ElveZo.DB1DataSet()
        Me.CheckBoxInternational = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CheckBoxUs = New System.Windows.Forms.CheckBox()
        Me.CheckBoxGov = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEdu = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.ButtonHelp = New System.Windows.Forms.Button()
        Me.ButtonOptions = New System.Windows.Forms.Button()
        Me.ButtonClear = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonCorrect = New System.Windows.Forms.Button()
        Me.ButtonOpen = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.PanelTrackBar = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBoxSaveRejects = New System.Windows.Forms.PictureBox()
        Me.PanelStats = New System.Windows.Forms.Panel()
        Me.ExecutionTimeLabel = New System.Windows.Forms.Label()
        Me.ExecutionTimeCounterLabel = New System.Windows.Forms.Label()
        Me.ButtonRemoveDuplicates = New System.Windows.Forms.Button()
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
        Me.Back_ColorTextBox = New System.Windows.Forms.TextBox()
        Me.BackColorLabel = New System.Windows.Forms.Label()
        Me.FontColorLabel = New System.Windows.Forms.Label()
        Me.IDLabel = New System.Windows.Forms.Label()
        Me.FontStyleLabel = New System.Windows.Forms.Label()
        Me.FontSizeLabel = New System.Windows.Forms.Label()
        Me.FontNameLabel = New System.Windows.Forms.Label()
        Me.OptionsTableAdapter = New ElveZo.DB1DataSetTableAdapters.OptionsTableAdapter()
        Me.TableAdapterManager = New ElveZo.DB1DataSetTableAdapters.TableAdapterManager()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelExcludeTopLevelDomains.SuspendLayout()
        CType(Me.OptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHeader.SuspendLayout()
        Me.PanelTrackBar.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBoxSaveRejects, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelStats.SuspendLayout()
        CType(Me.OptionsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TrackBar1.Location = New System.Drawing.Point(3, 3)
        Me.TrackBar1.Maximum = 98
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(1060, 45)
        Me.TrackBar1.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.TrackBar1, "Email address maximum width.")
        Me.TrackBar1.Value = 45
        '
        'List3
        '
        Me.List3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.List3.Cursor = System.Windows.Forms.Cursors.Default
        Me.List3.Font = New System.Drawing.Font("Times New Roman", 10.25!, System.Drawing.FontStyle.Bold)
        Me.List3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List3.HorizontalScrollbar = True
        Me.List3.ItemHeight = 17
        Me.List3.Location = New System.Drawing.Point(3, 412)
        Me.List3.Name = "List3"
        Me.List3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List3.Size = New System.Drawing.Size(1059, 140)
        Me.List3.TabIndex = 5
        '
        'List2
        '
        Me.List2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.List2.Cursor = System.Windows.Forms.Cursors.Default
        Me.List2.Font = New System.Drawing.Font("Times New Roman", 10.25!, System.Drawing.FontStyle.Bold)
        Me.List2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List2.HorizontalScrollbar = True
        Me.List2.ItemHeight = 17
        Me.List2.Location = New System.Drawing.Point(3, 227)
        Me.List2.Name = "List2"
        Me.List2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List2.Size = New System.Drawing.Size(1056, 140)
        Me.List2.TabIndex = 2
        '
        'List1
        '
        Me.List1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.List1.Cursor = System.Windows.Forms.Cursors.Default
        Me.List1.Font = New System.Drawing.Font("Times New Roman", 10.25!, System.Drawing.FontStyle.Bold)
        Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List1.HorizontalScrollbar = True
        Me.List1.ItemHeight = 17
        Me.List1.Location = New System.Drawing.Point(3, 51)
        Me.List1.Name = "List1"
        Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List1.Size = New System.Drawing.Size(1056, 140)
        Me.List1.TabIndex = 1
        '
        'EXCLUDE
        '
        Me.EXCLUDE.BackColor = System.Drawing.Color.LightSteelBlue
        Me.EXCLUDE.Cursor = System.Windows.Forms.Cursors.Default
        Me.EXCLUDE.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EXCLUDE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EXCLUDE.Location = New System.Drawing.Point(516, 210)
        Me.EXCLUDE.Name = "EXCLUDE"
        Me.EXCLUDE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EXCLUDE.Size = New System.Drawing.Size(73, 17)
        Me.EXCLUDE.TabIndex = 15
        '
        'CORRECTED
        '
        Me.CORRECTED.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CORRECTED.Cursor = System.Windows.Forms.Cursors.Default
        Me.CORRECTED.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CORRECTED.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CORRECTED.Location = New System.Drawing.Point(770, 13)
        Me.CORRECTED.Name = "CORRECTED"
        Me.CORRECTED.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CORRECTED.Size = New System.Drawing.Size(80, 17)
        Me.CORRECTED.TabIndex = 14
        '
        'REJECTS
        '
        Me.REJECTS.BackColor = System.Drawing.Color.LightSteelBlue
        Me.REJECTS.Cursor = System.Windows.Forms.Cursors.Default
        Me.REJECTS.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.REJECTS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.REJECTS.Location = New System.Drawing.Point(465, 13)
        Me.REJECTS.Name = "REJECTS"
        Me.REJECTS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.REJECTS.Size = New System.Drawing.Size(80, 17)
        Me.REJECTS.TabIndex = 13
        '
        'INIT
        '
        Me.INIT.BackColor = System.Drawing.Color.LightSteelBlue
        Me.INIT.Cursor = System.Windows.Forms.Cursors.Default
        Me.INIT.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INIT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.INIT.Location = New System.Drawing.Point(177, 13)
        Me.INIT.Name = "INIT"
        Me.INIT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.INIT.Size = New System.Drawing.Size(80, 17)
        Me.INIT.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Beige
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(575, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(195, 17)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Number of correct records"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Beige
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(287, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(177, 17)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Number of reject records"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Beige
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(4, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(174, 17)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Number of initial records"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label3.Location = New System.Drawing.Point(314, 202)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(196, 25)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Exclusion List"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label2.Location = New System.Drawing.Point(314, 384)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(190, 25)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = " Rejects"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label1.Location = New System.Drawing.Point(318, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(208, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = " Initial List - > Corrected List"
        '
        'ButtonEditExclusionList
        '
        Me.ButtonEditExclusionList.BackColor = System.Drawing.Color.MidnightBlue
        Me.ButtonEditExclusionList.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEditExclusionList.ForeColor = System.Drawing.Color.White
        Me.ButtonEditExclusionList.Location = New System.Drawing.Point(3, 199)
        Me.ButtonEditExclusionList.Name = "ButtonEditExclusionList"
        Me.ButtonEditExclusionList.Size = New System.Drawing.Size(196, 25)
        Me.ButtonEditExclusionList.TabIndex = 23
        Me.ButtonEditExclusionList.Text = "Edit Exclusion List"
        Me.ButtonEditExclusionList.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PanelExcludeTopLevelDomains
        '
        Me.PanelExcludeTopLevelDomains.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelExcludeTopLevelDomains.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelExcludeTopLevelDomains.Controls.Add(Me.CheckBoxRemoveDuplicates)
        Me.PanelExcludeTopLevelDomains.Controls.Add(Me.CheckBoxInternational)
        Me.PanelExcludeTopLevelDomains.Controls.Add(Me.Label9)
        Me.PanelExcludeTopLevelDomains.Controls.Add(Me.CheckBoxUs)
        Me.PanelExcludeTopLevelDomains.Controls.Add(Me.CheckBoxGov)
        Me.PanelExcludeTopLevelDomains.Controls.Add(Me.CheckBoxEdu)
        Me.PanelExcludeTopLevelDomains.Controls.Add(Me.Label7)
        Me.PanelExcludeTopLevelDomains.Location = New System.Drawing.Point(9, 708)
        Me.PanelExcludeTopLevelDomains.Name = "PanelExcludeTopLevelDomains"
        Me.PanelExcludeTopLevelDomains.Size = New System.Drawing.Size(1062, 36)
        Me.PanelExcludeTopLevelDomains.TabIndex = 29
        '
        'CheckBoxRemoveDuplicates
        '
        Me.CheckBoxRemoveDuplicates.AutoSize = True
        Me.CheckBoxRemoveDuplicates.Checked = True
        Me.CheckBoxRemoveDuplicates.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxRemoveDuplicates.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.OptionsBindingSource, "RemoveDuplicates", True))
        Me.CheckBoxRemoveDuplicates.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.CheckBoxRemoveDuplicates.Location = New System.Drawing.Point(945, 11)
        Me.CheckBoxRemoveDuplicates.Name = "CheckBoxRemoveDuplicates"
        Me.CheckBoxRemoveDuplicates.Size = New System.Drawing.Size(136, 20)
        Me.CheckBoxRemoveDuplicates.TabIndex = 8
        Me.CheckBoxRemoveDuplicates.Text = "Remove Duplicates"
        Me.CheckBoxRemoveDuplicates.UseVisualStyleBackColor = True
        '
        'OptionsBindingSource
        '
        Me.OptionsBindingSource.DataMember = "Options"
        Me.OptionsBindingSource.DataSource = Me.DB1DataSet
        '
        'DB1DataSet
        '
        Me.DB1DataSet.DataSetName = "DB1DataSet"
        Me.DB1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CheckBoxInternational
        '
        Me.CheckBoxInternational.AutoSize = True
        Me.CheckBoxInternational.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.OptionsBindingSource, "ExcludeInternational", True))
        Me.CheckBoxInternational.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.CheckBoxInternational.Location = New System.Drawing.Point(718, 11)
        Me.CheckBoxInternational.Name = "CheckBoxInternational"
        Me.CheckBoxInternational.Size = New System.Drawing.Size(201, 20)
        Me.CheckBoxInternational.TabIndex = 7
        Me.CheckBoxInternational.Text = "Example (.au, .br, .mx, .uk ...)"
        Me.CheckBoxInternational.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 10.25!)
        Me.Label9.Location = New System.Drawing.Point(449, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(227, 16)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Exclude international top level domains"
        '
        'CheckBoxUs
        '
        Me.CheckBoxUs.AutoSize = True
        Me.CheckBoxUs.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.OptionsBindingSource, "ExcludeUS", True))
        Me.CheckBoxUs.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.CheckBoxUs.Location = New System.Drawing.Point(395, 11)
        Me.CheckBoxUs.Name = "CheckBoxUs"
        Me.CheckBoxUs.Size = New System.Drawing.Size(48, 20)
        Me.CheckBoxUs.TabIndex = 3
        Me.CheckBoxUs.Text = ".US"
        Me.CheckBoxUs.UseVisualStyleBackColor = True
        '
        'CheckBoxGov
        '
        Me.CheckBoxGov.AutoSize = True
        Me.CheckBoxGov.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.OptionsBindingSource, "ExcludeGov", True))
        Me.CheckBoxGov.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.CheckBoxGov.Location = New System.Drawing.Point(334, 11)
        Me.CheckBoxGov.Name = "CheckBoxGov"
        Me.CheckBoxGov.Size = New System.Drawing.Size(55, 20)
        Me.CheckBoxGov.TabIndex = 2
        Me.CheckBoxGov.Text = ".Gov"
        Me.CheckBoxGov.UseVisualStyleBackColor = True
        '
        'CheckBoxEdu
        '
        Me.CheckBoxEdu.AutoSize = True
        Me.CheckBoxEdu.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.OptionsBindingSource, "ExcludeEdu", True))
        Me.CheckBoxEdu.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.CheckBoxEdu.Location = New System.Drawing.Point(270, 11)
        Me.CheckBoxEdu.Name = "CheckBoxEdu"
        Me.CheckBoxEdu.Size = New System.Drawing.Size(58, 20)
        Me.CheckBoxEdu.TabIndex = 1
        Me.CheckBoxEdu.Text = ".EDU"
        Me.CheckBoxEdu.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Label7.Location = New System.Drawing.Point(7, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(237, 16)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Exclude the following top level domains."
        '
        'PanelHeader
        '
        Me.PanelHeader.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelHeader.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.PanelHeader.Controls.Add(Me.ButtonHelp)
        Me.PanelHeader.Controls.Add(Me.ButtonOptions)
        Me.PanelHeader.Controls.Add(Me.ButtonClear)
        Me.PanelHeader.Controls.Add(Me.ButtonSave)
        Me.PanelHeader.Controls.Add(Me.ButtonCorrect)
        Me.PanelHeader.Controls.Add(Me.ButtonOpen)
        Me.PanelHeader.Location = New System.Drawing.Point(8, 2)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(1069, 94)
        Me.PanelHeader.TabIndex = 30
        '
        'ButtonHelp
        '
        Me.ButtonHelp.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonHelp.Image = CType(resources.GetObject("ButtonHelp.Image"), System.Drawing.Image)
        Me.ButtonHelp.Location = New System.Drawing.Point(861, 0)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.Size = New System.Drawing.Size(171, 91)
        Me.ButtonHelp.TabIndex = 34
        Me.ButtonHelp.UseVisualStyleBackColor = True
        '
        'ButtonOptions
        '
        Me.ButtonOptions.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonOptions.BackColor = System.Drawing.Color.Beige
        Me.ButtonOptions.Image = CType(resources.GetObject("ButtonOptions.Image"), System.Drawing.Image)
        Me.ButtonOptions.Location = New System.Drawing.Point(690, 0)
        Me.ButtonOptions.Name = "ButtonOptions"
        Me.ButtonOptions.Size = New System.Drawing.Size(171, 91)
        Me.ButtonOptions.TabIndex = 33
        Me.ButtonOptions.UseVisualStyleBackColor = False
        '
        'ButtonClear
        '
        Me.ButtonClear.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonClear.BackColor = System.Drawing.Color.Beige
        Me.ButtonClear.Image = CType(resources.GetObject("ButtonClear.Image"), System.Drawing.Image)
        Me.ButtonClear.Location = New System.Drawing.Point(519, 0)
        Me.ButtonClear.Name = "ButtonClear"
        Me.ButtonClear.Size = New System.Drawing.Size(171, 91)
        Me.ButtonClear.TabIndex = 32
        Me.ButtonClear.UseVisualStyleBackColor = False
        '
        'ButtonSave
        '
        Me.ButtonSave.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonSave.BackColor = System.Drawing.Color.Beige
        Me.ButtonSave.Image = CType(resources.GetObject("ButtonSave.Image"), System.Drawing.Image)
        Me.ButtonSave.Location = New System.Drawing.Point(348, 0)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(171, 91)
        Me.ButtonSave.TabIndex = 31
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'ButtonCorrect
        '
        Me.ButtonCorrect.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonCorrect.BackColor = System.Drawing.Color.Beige
        Me.ButtonCorrect.Image = CType(resources.GetObject("ButtonCorrect.Image"), System.Drawing.Image)
        Me.ButtonCorrect.Location = New System.Drawing.Point(177, 0)
        Me.ButtonCorrect.Name = "ButtonCorrect"
        Me.ButtonCorrect.Size = New System.Drawing.Size(171, 92)
        Me.ButtonCorrect.TabIndex = 30
        Me.ButtonCorrect.UseVisualStyleBackColor = False
        '
        'ButtonOpen
        '
        Me.ButtonOpen.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonOpen.BackColor = System.Drawing.Color.Beige
        Me.ButtonOpen.Image = CType(resources.GetObject("ButtonOpen.Image"), System.Drawing.Image)
        Me.ButtonOpen.Location = New System.Drawing.Point(2, 0)
        Me.ButtonOpen.Name = "ButtonOpen"
        Me.ButtonOpen.Size = New System.Drawing.Size(175, 94)
        Me.ButtonOpen.TabIndex = 29
        Me.ButtonOpen.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.Beige
        Me.ProgressBar1.Location = New System.Drawing.Point(3, 1)
        Me.ProgressBar1.Maximum = 500
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(1057, 21)
        Me.ProgressBar1.TabIndex = 29
        '
        'PanelTrackBar
        '
        Me.PanelTrackBar.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelTrackBar.BackColor = System.Drawing.Color.SeaGreen
        Me.PanelTrackBar.Controls.Add(Me.PictureBox1)
        Me.PanelTrackBar.Controls.Add(Me.ProgressBar1)
        Me.PanelTrackBar.Controls.Add(Me.Label10)
        Me.PanelTrackBar.Controls.Add(Me.Label1)
        Me.PanelTrackBar.Location = New System.Drawing.Point(8, 92)
        Me.PanelTrackBar.Name = "PanelTrackBar"
        Me.PanelTrackBar.Size = New System.Drawing.Size(1069, 47)
        Me.PanelTrackBar.TabIndex = 31
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.ProgressBar1
        Me.PictureBox1.Location = New System.Drawing.Point(545, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(132, 23)
        Me.PictureBox1.TabIndex = 30
        Me.PictureBox1.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Beige
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 29)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(199, 17)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Email address maximum width."
        '
        'Panel1
        '
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.TrackBar1)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.EXCLUDE)
        Me.Panel1.Controls.Add(Me.List1)
        Me.Panel1.Controls.Add(Me.PictureBoxSaveRejects)
        Me.Panel1.Controls.Add(Me.List2)
        Me.Panel1.Controls.Add(Me.ButtonEditExclusionList)
        Me.Panel1.Controls.Add(Me.List3)
        Me.Panel1.Location = New System.Drawing.Point(8, 142)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1069, 560)
        Me.Panel1.TabIndex = 32
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Label11.Location = New System.Drawing.Point(4, 34)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(1045, 14)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = resources.GetString("Label11.Text")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Beige
        Me.Label8.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(41, 384)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 16)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Save Rejects"
        '
        'PictureBoxSaveRejects
        '
        Me.PictureBoxSaveRejects.BackColor = System.Drawing.SystemColors.Desktop
        Me.PictureBoxSaveRejects.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSaveRejects.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBoxSaveRejects.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureBoxSaveRejects.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PictureBoxSaveRejects.Image = CType(resources.GetObject("PictureBoxSaveRejects.Image"), System.Drawing.Image)
        Me.PictureBoxSaveRejects.Location = New System.Drawing.Point(3, 373)
        Me.PictureBoxSaveRejects.Name = "PictureBoxSaveRejects"
        Me.PictureBoxSaveRejects.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureBoxSaveRejects.Size = New System.Drawing.Size(41, 41)
        Me.PictureBoxSaveRejects.TabIndex = 24
        Me.PictureBoxSaveRejects.TabStop = False
        '
        'PanelStats
        '
        Me.PanelStats.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelStats.BackColor = System.Drawing.Color.SeaGreen
        Me.PanelStats.Controls.Add(Me.ExecutionTimeLabel)
        Me.PanelStats.Controls.Add(Me.ExecutionTimeCounterLabel)
        Me.PanelStats.Controls.Add(Me.Label4)
        Me.PanelStats.Controls.Add(Me.Label5)
        Me.PanelStats.Controls.Add(Me.Label6)
        Me.PanelStats.Controls.Add(Me.INIT)
        Me.PanelStats.Controls.Add(Me.REJECTS)
        Me.PanelStats.Controls.Add(Me.CORRECTED)
        Me.PanelStats.Location = New System.Drawing.Point(9, 745)
        Me.PanelStats.Name = "PanelStats"
        Me.PanelStats.Size = New System.Drawing.Size(1069, 44)
        Me.PanelStats.TabIndex = 33
        '
        'ExecutionTimeLabel
        '
        Me.ExecutionTimeLabel.BackColor = System.Drawing.Color.Beige
        Me.ExecutionTimeLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExecutionTimeLabel.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExecutionTimeLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExecutionTimeLabel.Location = New System.Drawing.Point(877, 13)
        Me.ExecutionTimeLabel.Name = "ExecutionTimeLabel"
        Me.ExecutionTimeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExecutionTimeLabel.Size = New System.Drawing.Size(122, 17)
        Me.ExecutionTimeLabel.TabIndex = 19
        Me.ExecutionTimeLabel.Text = "Execution Time"
        Me.ExecutionTimeLabel.Visible = False
        '
        'ExecutionTimeCounterLabel
        '
        Me.ExecutionTimeCounterLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ExecutionTimeCounterLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ExecutionTimeCounterLabel.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExecutionTimeCounterLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ExecutionTimeCounterLabel.Location = New System.Drawing.Point(999, 13)
        Me.ExecutionTimeCounterLabel.Name = "ExecutionTimeCounterLabel"
        Me.ExecutionTimeCounterLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ExecutionTimeCounterLabel.Size = New System.Drawing.Size(102, 17)
        Me.ExecutionTimeCounterLabel.TabIndex = 20
        Me.ExecutionTimeCounterLabel.Visible = False
        '
        'ButtonRemoveDuplicates
        '
        Me.ButtonRemoveDuplicates.BackColor = System.Drawing.Color.MidnightBlue
        Me.ButtonRemoveDuplicates.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.ButtonRemoveDuplicates.ForeColor = System.Drawing.Color.White
        Me.ButtonRemoveDuplicates.Location = New System.Drawing.Point(1103, 331)
        Me.ButtonRemoveDuplicates.Name = "ButtonRemoveDuplicates"
        Me.ButtonRemoveDuplicates.Size = New System.Drawing.Size(166, 25)
        Me.ButtonRemoveDuplicates.TabIndex = 15
        Me.ButtonRemoveDuplicates.Text = "Remove Duplicates"
        Me.ButtonRemoveDuplicates.UseVisualStyleBackColor = False
        Me.ButtonRemoveDuplicates.Visible = False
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
        Me.OptionsBindingNavigator.Size = New System.Drawing.Size(1363, 25)
        Me.OptionsBindingNavigator.TabIndex = 34
        Me.OptionsBindingNavigator.Text = "BindingNavigator1"
        Me.OptionsBindingNavigator.Visible = False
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
        Me.IDTextBox.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.IDTextBox.Location = New System.Drawing.Point(1168, 161)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(10, 24)
        Me.IDTextBox.TabIndex = 35
        '
        'FontNameTextBox
        '
        Me.FontNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "FontName", True))
        Me.FontNameTextBox.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.FontNameTextBox.Location = New System.Drawing.Point(1168, 187)
        Me.FontNameTextBox.Name = "FontNameTextBox"
        Me.FontNameTextBox.Size = New System.Drawing.Size(10, 24)
        Me.FontNameTextBox.TabIndex = 36
        '
        'FontSizeTextBox
        '
        Me.FontSizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "FontSize", True))
        Me.FontSizeTextBox.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.FontSizeTextBox.Location = New System.Drawing.Point(1168, 213)
        Me.FontSizeTextBox.Name = "FontSizeTextBox"
        Me.FontSizeTextBox.Size = New System.Drawing.Size(10, 24)
        Me.FontSizeTextBox.TabIndex = 37
        '
        'FontStyleTextBox
        '
        Me.FontStyleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "FontStyle", True))
        Me.FontStyleTextBox.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.FontStyleTextBox.Location = New System.Drawing.Point(1168, 239)
        Me.FontStyleTextBox.Name = "FontStyleTextBox"
        Me.FontStyleTextBox.Size = New System.Drawing.Size(10, 24)
        Me.FontStyleTextBox.TabIndex = 38
        '
        'FontColorTextBox
        '
        Me.FontColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "FontColor", True))
        Me.FontColorTextBox.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.FontColorTextBox.Location = New System.Drawing.Point(1168, 265)
        Me.FontColorTextBox.Name = "FontColorTextBox"
        Me.FontColorTextBox.Size = New System.Drawing.Size(10, 24)
        Me.FontColorTextBox.TabIndex = 39
        '
        'Back_ColorTextBox
        '
        Me.Back_ColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "Back Color", True))
        Me.Back_ColorTextBox.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Back_ColorTextBox.Location = New System.Drawing.Point(1168, 291)
        Me.Back_ColorTextBox.Name = "Back_ColorTextBox"
        Me.Back_ColorTextBox.Size = New System.Drawing.Size(10, 24)
        Me.Back_ColorTextBox.TabIndex = 40
        '
        'BackColorLabel
        '
        Me.BackColorLabel.AutoSize = True
        Me.BackColorLabel.Location = New System.Drawing.Point(1100, 301)
        Me.BackColorLabel.Name = "BackColorLabel"
        Me.BackColorLabel.Size = New System.Drawing.Size(62, 14)
        Me.BackColorLabel.TabIndex = 46
        Me.BackColorLabel.Text = "Back Color:"
        Me.BackColorLabel.Visible = False
        '
        'FontColorLabel
        '
        Me.FontColorLabel.AutoSize = True
        Me.FontColorLabel.Location = New System.Drawing.Point(1104, 275)
        Me.FontColorLabel.Name = "FontColorLabel"
        Me.FontColorLabel.Size = New System.Drawing.Size(59, 14)
        Me.FontColorLabel.TabIndex = 45
        Me.FontColorLabel.Text = "Font Color:"
        Me.FontColorLabel.Visible = False
        '
        'IDLabel
        '
        Me.IDLabel.AutoSize = True
        Me.IDLabel.Location = New System.Drawing.Point(1141, 171)
        Me.IDLabel.Name = "IDLabel"
        Me.IDLabel.Size = New System.Drawing.Size(19, 14)
        Me.IDLabel.TabIndex = 44
        Me.IDLabel.Text = "ID:"
        Me.IDLabel.Visible = False
        '
        'FontStyleLabel
        '
        Me.FontStyleLabel.AutoSize = True
        Me.FontStyleLabel.Location = New System.Drawing.Point(1108, 249)
        Me.FontStyleLabel.Name = "FontStyleLabel"
        Me.FontStyleLabel.Size = New System.Drawing.Size(55, 14)
        Me.FontStyleLabel.TabIndex = 43
        Me.FontStyleLabel.Text = "Font Style"
        Me.FontStyleLabel.Visible = False
        '
        'FontSizeLabel
        '
        Me.FontSizeLabel.AutoSize = True
        Me.FontSizeLabel.Location = New System.Drawing.Point(1111, 222)
        Me.FontSizeLabel.Name = "FontSizeLabel"
        Me.FontSizeLabel.Size = New System.Drawing.Size(52, 14)
        Me.FontSizeLabel.TabIndex = 42
        Me.FontSizeLabel.Text = "Font Size"
        Me.FontSizeLabel.Visible = False
        '
        'FontNameLabel
        '
        Me.FontNameLabel.AutoSize = True
        Me.FontNameLabel.Location = New System.Drawing.Point(1100, 197)
        Me.FontNameLabel.Name = "FontNameLabel"
        Me.FontNameLabel.Size = New System.Drawing.Size(61, 14)
        Me.FontNameLabel.TabIndex = 41
        Me.FontNameLabel.Text = "Font Name:"
        Me.FontNameLabel.Visible = False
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
        'PARSE
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Beige
        Me.ClientSize = New System.Drawing.Size(1354, 809)
        Me.Controls.Add(Me.ButtonRemoveDuplicates)
        Me.Controls.Add(Me.OptionsBindingNavigator)
        Me.Controls.Add(Me.PanelStats)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelHeader)
        Me.Controls.Add(Me.PanelExcludeTopLevelDomains)
        Me.Controls.Add(Me.BackColorLabel)
        Me.Controls.Add(Me.FontColorLabel)
        Me.Controls.Add(Me.IDLabel)
        Me.Controls.Add(Me.FontStyleLabel)
        Me.Controls.Add(Me.FontSizeLabel)
        Me.Controls.Add(Me.FontNameLabel)
        Me.Controls.Add(Me.Back_ColorTextBox)
        Me.Controls.Add(Me.FontColorTextBox)
        Me.Controls.Add(Me.FontStyleTextBox)
        Me.Controls.Add(Me.FontSizeTextBox)
        Me.Controls.Add(Me.FontNameTextBox)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.PanelTrackBar)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(3, 22)
        Me.Name = "PARSE"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RightToLeftLayout = True
        Me.Text = "Correct Email 8.1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelExcludeTopLevelDomains.ResumeLayout(False)
        Me.PanelExcludeTopLevelDomains.PerformLayout()
        CType(Me.OptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelTrackBar.ResumeLayout(False)
        Me.PanelTrackBar.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBoxSaveRejects, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelStats.ResumeLayout(False)
        CType(Me.OptionsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsBindingNavigator.ResumeLayout(False)
        Me.OptionsBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
