Partial Class HELPParse1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DB1DataSet As ElveZo.DB1DataSet
    Friend WithEvents OptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OptionsTableAdapter As ElveZo.DB1DataSetTableAdapters.OptionsTableAdapter
    Friend WithEvents TableAdapterManager As ElveZo.DB1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents OptionsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents OptionsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BackColorLabel As System.Windows.Forms.Label
    Friend WithEvents FontColorLabel As System.Windows.Forms.Label
    Friend WithEvents FontStyleLabel As System.Windows.Forms.Label
    Friend WithEvents FontSizeLabel As System.Windows.Forms.Label
    Friend WithEvents FontNameLabel As System.Windows.Forms.Label
    Friend WithEvents Back_ColorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FontColorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FontStyleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FontSizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FontNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IDLabel As System.Windows.Forms.Label
    Private WithEvents richTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ButtonMail As System.Windows.Forms.Button
    Private WithEvents ButtonEula As System.Windows.Forms.Button
    Private WithEvents ButtonBack As System.Windows.Forms.Button
    Friend WithEvents ButtonWebSite As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HELPParse1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DB1DataSet = New ElveZo.DB1DataSet()
        Me.OptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OptionsTableAdapter = New ElveZo.DB1DataSetTableAdapters.OptionsTableAdapter()
        Me.TableAdapterManager = New ElveZo.DB1DataSetTableAdapters.TableAdapterManager()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.OptionsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.OptionsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.BackColorLabel = New System.Windows.Forms.Label()
        Me.FontColorLabel = New System.Windows.Forms.Label()
        Me.FontStyleLabel = New System.Windows.Forms.Label()
        Me.FontSizeLabel = New System.Windows.Forms.Label()
        Me.FontNameLabel = New System.Windows.Forms.Label()
        Me.Back_ColorTextBox = New System.Windows.Forms.TextBox()
        Me.FontColorTextBox = New System.Windows.Forms.TextBox()
        Me.FontStyleTextBox = New System.Windows.Forms.TextBox()
        Me.FontSizeTextBox = New System.Windows.Forms.TextBox()
        Me.FontNameTextBox = New System.Windows.Forms.TextBox()
        Me.IDLabel = New System.Windows.Forms.Label()
        Me.ButtonWebSite = New System.Windows.Forms.Button()
        Me.richTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ButtonMail = New System.Windows.Forms.Button()
        Me.ButtonEula = New System.Windows.Forms.Button()
        Me.ButtonBack = New System.Windows.Forms.Button()
        CType(Me.DB1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptionsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OptionsBindingNavigator.SuspendLayout()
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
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
        'OptionsBindingNavigatorSaveItem
        '
        Me.OptionsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OptionsBindingNavigatorSaveItem.Image = CType(resources.GetObject("OptionsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.OptionsBindingNavigatorSaveItem.Name = "OptionsBindingNavigatorSaveItem"
        Me.OptionsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.OptionsBindingNavigatorSaveItem.Text = "Save Data"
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
        Me.OptionsBindingNavigator.Size = New System.Drawing.Size(796, 25)
        Me.OptionsBindingNavigator.TabIndex = 19
        Me.OptionsBindingNavigator.Text = "BindingNavigator1"
        Me.OptionsBindingNavigator.Visible = False
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(998, 282)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IDTextBox.TabIndex = 20
        '
        'BackColorLabel
        '
        Me.BackColorLabel.AutoSize = True
        Me.BackColorLabel.Location = New System.Drawing.Point(904, 412)
        Me.BackColorLabel.Name = "BackColorLabel"
        Me.BackColorLabel.Size = New System.Drawing.Size(62, 14)
        Me.BackColorLabel.TabIndex = 56
        Me.BackColorLabel.Text = "Back Color:"
        '
        'FontColorLabel
        '
        Me.FontColorLabel.AutoSize = True
        Me.FontColorLabel.Location = New System.Drawing.Point(907, 386)
        Me.FontColorLabel.Name = "FontColorLabel"
        Me.FontColorLabel.Size = New System.Drawing.Size(59, 14)
        Me.FontColorLabel.TabIndex = 55
        Me.FontColorLabel.Text = "Font Color:"
        '
        'FontStyleLabel
        '
        Me.FontStyleLabel.AutoSize = True
        Me.FontStyleLabel.Location = New System.Drawing.Point(911, 360)
        Me.FontStyleLabel.Name = "FontStyleLabel"
        Me.FontStyleLabel.Size = New System.Drawing.Size(55, 14)
        Me.FontStyleLabel.TabIndex = 54
        Me.FontStyleLabel.Text = "Font Style"
        '
        'FontSizeLabel
        '
        Me.FontSizeLabel.AutoSize = True
        Me.FontSizeLabel.Location = New System.Drawing.Point(914, 333)
        Me.FontSizeLabel.Name = "FontSizeLabel"
        Me.FontSizeLabel.Size = New System.Drawing.Size(52, 14)
        Me.FontSizeLabel.TabIndex = 53
        Me.FontSizeLabel.Text = "Font Size"
        '
        'FontNameLabel
        '
        Me.FontNameLabel.AutoSize = True
        Me.FontNameLabel.Location = New System.Drawing.Point(905, 308)
        Me.FontNameLabel.Name = "FontNameLabel"
        Me.FontNameLabel.Size = New System.Drawing.Size(61, 14)
        Me.FontNameLabel.TabIndex = 52
        Me.FontNameLabel.Text = "Font Name:"
        '
        'Back_ColorTextBox
        '
        Me.Back_ColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "Back Color", True))
        Me.Back_ColorTextBox.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.Back_ColorTextBox.Location = New System.Drawing.Point(998, 412)
        Me.Back_ColorTextBox.Name = "Back_ColorTextBox"
        Me.Back_ColorTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Back_ColorTextBox.TabIndex = 51
        '
        'FontColorTextBox
        '
        Me.FontColorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "FontColor", True))
        Me.FontColorTextBox.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.FontColorTextBox.Location = New System.Drawing.Point(998, 386)
        Me.FontColorTextBox.Name = "FontColorTextBox"
        Me.FontColorTextBox.Size = New System.Drawing.Size(160, 24)
        Me.FontColorTextBox.TabIndex = 50
        '
        'FontStyleTextBox
        '
        Me.FontStyleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "FontStyle", True))
        Me.FontStyleTextBox.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.FontStyleTextBox.Location = New System.Drawing.Point(998, 360)
        Me.FontStyleTextBox.Name = "FontStyleTextBox"
        Me.FontStyleTextBox.Size = New System.Drawing.Size(160, 24)
        Me.FontStyleTextBox.TabIndex = 49
        '
        'FontSizeTextBox
        '
        Me.FontSizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "FontSize", True))
        Me.FontSizeTextBox.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.FontSizeTextBox.Location = New System.Drawing.Point(998, 334)
        Me.FontSizeTextBox.Name = "FontSizeTextBox"
        Me.FontSizeTextBox.Size = New System.Drawing.Size(160, 24)
        Me.FontSizeTextBox.TabIndex = 48
        '
        'FontNameTextBox
        '
        Me.FontNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OptionsBindingSource, "FontName", True))
        Me.FontNameTextBox.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.FontNameTextBox.Location = New System.Drawing.Point(998, 308)
        Me.FontNameTextBox.Name = "FontNameTextBox"
        Me.FontNameTextBox.Size = New System.Drawing.Size(160, 24)
        Me.FontNameTextBox.TabIndex = 47
        '
        'IDLabel
        '
        Me.IDLabel.AutoSize = True
        Me.IDLabel.Location = New System.Drawing.Point(950, 280)
        Me.IDLabel.Name = "IDLabel"
        Me.IDLabel.Size = New System.Drawing.Size(16, 14)
        Me.IDLabel.TabIndex = 57
        Me.IDLabel.Text = "ID"
        '
        'ButtonWebSite
        '
        Me.ButtonWebSite.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonWebSite.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWebSite.Location = New System.Drawing.Point(12, 12)
        Me.ButtonWebSite.Name = "ButtonWebSite"
        Me.ButtonWebSite.Size = New System.Drawing.Size(230, 28)
        Me.ButtonWebSite.TabIndex = 58
        Me.ButtonWebSite.Text = "www.AllaVan.Biz"
        Me.ButtonWebSite.UseVisualStyleBackColor = False
        '
        'richTextBox1
        '
        Me.richTextBox1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.richTextBox1.Location = New System.Drawing.Point(12, 58)
        Me.richTextBox1.Name = "richTextBox1"
        Me.richTextBox1.Size = New System.Drawing.Size(1159, 638)
        Me.richTextBox1.TabIndex = 149
        Me.richTextBox1.Text = resources.GetString("richTextBox1.Text")
        '
        'ButtonMail
        '
        Me.ButtonMail.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonMail.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.ButtonMail.Location = New System.Drawing.Point(262, 12)
        Me.ButtonMail.Name = "ButtonMail"
        Me.ButtonMail.Size = New System.Drawing.Size(230, 28)
        Me.ButtonMail.TabIndex = 150
        Me.ButtonMail.Text = "info@AllaVan.Biz"
        Me.ButtonMail.UseVisualStyleBackColor = False
        '
        'ButtonEula
        '
        Me.ButtonEula.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonEula.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ButtonEula.Location = New System.Drawing.Point(516, 12)
        Me.ButtonEula.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonEula.Name = "ButtonEula"
        Me.ButtonEula.Size = New System.Drawing.Size(230, 28)
        Me.ButtonEula.TabIndex = 151
        Me.ButtonEula.Text = "EULA"
        Me.ButtonEula.UseVisualStyleBackColor = False
        '
        'ButtonBack
        '
        Me.ButtonBack.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonBack.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ButtonBack.Location = New System.Drawing.Point(769, 12)
        Me.ButtonBack.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonBack.Name = "ButtonBack"
        Me.ButtonBack.Size = New System.Drawing.Size(230, 28)
        Me.ButtonBack.TabIndex = 152
        Me.ButtonBack.Text = "Back"
        Me.ButtonBack.UseVisualStyleBackColor = False
        '
        'HELPParse1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Beige
        Me.ClientSize = New System.Drawing.Size(1197, 708)
        Me.Controls.Add(Me.ButtonBack)
        Me.Controls.Add(Me.ButtonEula)
        Me.Controls.Add(Me.ButtonMail)
        Me.Controls.Add(Me.richTextBox1)
        Me.Controls.Add(Me.ButtonWebSite)
        Me.Controls.Add(Me.IDLabel)
        Me.Controls.Add(Me.BackColorLabel)
        Me.Controls.Add(Me.FontColorLabel)
        Me.Controls.Add(Me.FontStyleLabel)
        Me.Controls.Add(Me.FontSizeLabel)
        Me.Controls.Add(Me.FontNameLabel)
        Me.Controls.Add(Me.Back_ColorTextBox)
        Me.Controls.Add(Me.FontColorTextBox)
        Me.Controls.Add(Me.FontStyleTextBox)
        Me.Controls.Add(Me.FontSizeTextBox)
        Me.Controls.Add(Me.FontNameTextBox)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(Me.OptionsBindingNavigator)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(81, 121)
        Me.Name = "HELPParse1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Help"
        CType(Me.DB1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptionsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OptionsBindingNavigator.ResumeLayout(False)
        Me.OptionsBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
