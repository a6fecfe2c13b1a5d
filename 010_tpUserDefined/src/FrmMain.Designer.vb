<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.tabExportDef = New System.Windows.Forms.TabControl()
        Me.tabName = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFileExtension = New System.Windows.Forms.TextBox()
        Me.lblFileName = New System.Windows.Forms.Label()
        Me.txtFileName = New System.Windows.Forms.TextBox()
        Me.lblFileLocation = New System.Windows.Forms.Label()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.txtFileLocation = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbtab = New System.Windows.Forms.RadioButton()
        Me.rbComa = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblExportName = New System.Windows.Forms.Label()
        Me.txtExportName = New System.Windows.Forms.TextBox()
        Me.lblDefinitions = New System.Windows.Forms.Label()
        Me.cboxDefinitions = New System.Windows.Forms.ComboBox()
        Me.rbModify = New System.Windows.Forms.RadioButton()
        Me.rbNew = New System.Windows.Forms.RadioButton()
        Me.TabFields = New System.Windows.Forms.TabPage()
        Me.chkSuppressIgnore = New System.Windows.Forms.CheckBox()
        Me.gboxTimeFormat = New System.Windows.Forms.GroupBox()
        Me.rbHoursMinutes = New System.Windows.Forms.RadioButton()
        Me.rbHundredths = New System.Windows.Forms.RadioButton()
        Me.rbMinutes = New System.Windows.Forms.RadioButton()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.btnAddField = New System.Windows.Forms.Button()
        Me.lblIncluded = New System.Windows.Forms.Label()
        Me.dgvIncluded = New System.Windows.Forms.DataGridView()
        Me.colIndex2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFieldName2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDescription2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblAvailable = New System.Windows.Forms.Label()
        Me.dgvAvailable = New System.Windows.Forms.DataGridView()
        Me.colIndex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colField1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chkHeader = New System.Windows.Forms.CheckBox()
        Me.gBoxInfoType = New System.Windows.Forms.GroupBox()
        Me.rbProfile = New System.Windows.Forms.RadioButton()
        Me.rbTrans = New System.Windows.Forms.RadioButton()
        Me.rbSummary = New System.Windows.Forms.RadioButton()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.fbdFileLocation = New System.Windows.Forms.FolderBrowserDialog()
        Me.DstpData = New tpUserDefined.dstpData()
        Me.taSystem = New tpUserDefined.dstpDataTableAdapters.tblSystemTableAdapter()
        Me.TableAdapterManager = New tpUserDefined.dstpDataTableAdapters.TableAdapterManager()
        Me.tabExportDef.SuspendLayout()
        Me.tabName.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabFields.SuspendLayout()
        Me.gboxTimeFormat.SuspendLayout()
        CType(Me.dgvIncluded, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAvailable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gBoxInfoType.SuspendLayout()
        CType(Me.DstpData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabExportDef
        '
        Me.tabExportDef.Controls.Add(Me.tabName)
        Me.tabExportDef.Controls.Add(Me.TabFields)
        Me.tabExportDef.Location = New System.Drawing.Point(0, 0)
        Me.tabExportDef.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabExportDef.Name = "tabExportDef"
        Me.tabExportDef.SelectedIndex = 0
        Me.tabExportDef.Size = New System.Drawing.Size(651, 530)
        Me.tabExportDef.TabIndex = 0
        '
        'tabName
        '
        Me.tabName.Controls.Add(Me.Label1)
        Me.tabName.Controls.Add(Me.txtFileExtension)
        Me.tabName.Controls.Add(Me.lblFileName)
        Me.tabName.Controls.Add(Me.txtFileName)
        Me.tabName.Controls.Add(Me.lblFileLocation)
        Me.tabName.Controls.Add(Me.btnBrowse)
        Me.tabName.Controls.Add(Me.txtFileLocation)
        Me.tabName.Controls.Add(Me.GroupBox2)
        Me.tabName.Controls.Add(Me.GroupBox1)
        Me.tabName.Location = New System.Drawing.Point(4, 25)
        Me.tabName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabName.Name = "tabName"
        Me.tabName.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabName.Size = New System.Drawing.Size(643, 501)
        Me.tabName.TabIndex = 0
        Me.tabName.Text = "File Setup"
        Me.tabName.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(483, 285)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 16)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Default File Extension:"
        '
        'txtFileExtension
        '
        Me.txtFileExtension.Location = New System.Drawing.Point(486, 305)
        Me.txtFileExtension.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFileExtension.Name = "txtFileExtension"
        Me.txtFileExtension.Size = New System.Drawing.Size(46, 20)
        Me.txtFileExtension.TabIndex = 10
        Me.txtFileExtension.Text = ".csv"
        Me.txtFileExtension.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblFileName
        '
        Me.lblFileName.AutoSize = True
        Me.lblFileName.Location = New System.Drawing.Point(284, 285)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(98, 16)
        Me.lblFileName.TabIndex = 9
        Me.lblFileName.Text = "Default File Name:"
        '
        'txtFileName
        '
        Me.txtFileName.Location = New System.Drawing.Point(287, 305)
        Me.txtFileName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.Size = New System.Drawing.Size(138, 20)
        Me.txtFileName.TabIndex = 8
        Me.txtFileName.Text = "Export"
        '
        'lblFileLocation
        '
        Me.lblFileLocation.AutoSize = True
        Me.lblFileLocation.Location = New System.Drawing.Point(284, 222)
        Me.lblFileLocation.Name = "lblFileLocation"
        Me.lblFileLocation.Size = New System.Drawing.Size(132, 16)
        Me.lblFileLocation.TabIndex = 7
        Me.lblFileLocation.Text = "Default Export Location:"
        '
        'btnBrowse
        '
        Me.btnBrowse.Font = New System.Drawing.Font("Trebuchet MS", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowse.Location = New System.Drawing.Point(561, 241)
        Me.btnBrowse.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(51, 21)
        Me.btnBrowse.TabIndex = 6
        Me.btnBrowse.Text = "Browse"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'txtFileLocation
        '
        Me.txtFileLocation.Location = New System.Drawing.Point(287, 242)
        Me.txtFileLocation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFileLocation.Name = "txtFileLocation"
        Me.txtFileLocation.Size = New System.Drawing.Size(268, 20)
        Me.txtFileLocation.TabIndex = 5
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbtab)
        Me.GroupBox2.Controls.Add(Me.rbComa)
        Me.GroupBox2.Location = New System.Drawing.Point(30, 215)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(192, 138)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "File Type"
        '
        'rbtab
        '
        Me.rbtab.AutoSize = True
        Me.rbtab.Location = New System.Drawing.Point(31, 80)
        Me.rbtab.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbtab.Name = "rbtab"
        Me.rbtab.Size = New System.Drawing.Size(96, 17)
        Me.rbtab.TabIndex = 1
        Me.rbtab.Text = "Tab Seperated"
        Me.rbtab.UseVisualStyleBackColor = True
        '
        'rbComa
        '
        Me.rbComa.AutoSize = True
        Me.rbComa.Checked = True
        Me.rbComa.Location = New System.Drawing.Point(31, 41)
        Me.rbComa.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbComa.Name = "rbComa"
        Me.rbComa.Size = New System.Drawing.Size(112, 17)
        Me.rbComa.TabIndex = 0
        Me.rbComa.TabStop = True
        Me.rbComa.Text = "Comma Seperated"
        Me.rbComa.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblExportName)
        Me.GroupBox1.Controls.Add(Me.txtExportName)
        Me.GroupBox1.Controls.Add(Me.lblDefinitions)
        Me.GroupBox1.Controls.Add(Me.cboxDefinitions)
        Me.GroupBox1.Controls.Add(Me.rbModify)
        Me.GroupBox1.Controls.Add(Me.rbNew)
        Me.GroupBox1.Location = New System.Drawing.Point(30, 23)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(596, 169)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'lblExportName
        '
        Me.lblExportName.AutoSize = True
        Me.lblExportName.Location = New System.Drawing.Point(53, 74)
        Me.lblExportName.Name = "lblExportName"
        Me.lblExportName.Size = New System.Drawing.Size(76, 16)
        Me.lblExportName.TabIndex = 5
        Me.lblExportName.Text = "Export Name:"
        '
        'txtExportName
        '
        Me.txtExportName.Location = New System.Drawing.Point(56, 94)
        Me.txtExportName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtExportName.Name = "txtExportName"
        Me.txtExportName.Size = New System.Drawing.Size(172, 20)
        Me.txtExportName.TabIndex = 4
        '
        'lblDefinitions
        '
        Me.lblDefinitions.AutoSize = True
        Me.lblDefinitions.Location = New System.Drawing.Point(307, 76)
        Me.lblDefinitions.Name = "lblDefinitions"
        Me.lblDefinitions.Size = New System.Drawing.Size(88, 16)
        Me.lblDefinitions.TabIndex = 3
        Me.lblDefinitions.Text = "Defined Exports"
        Me.lblDefinitions.Visible = False
        '
        'cboxDefinitions
        '
        Me.cboxDefinitions.FormattingEnabled = True
        Me.cboxDefinitions.Location = New System.Drawing.Point(308, 98)
        Me.cboxDefinitions.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboxDefinitions.Name = "cboxDefinitions"
        Me.cboxDefinitions.Size = New System.Drawing.Size(243, 24)
        Me.cboxDefinitions.TabIndex = 2
        Me.cboxDefinitions.Visible = False
        '
        'rbModify
        '
        Me.rbModify.AutoSize = True
        Me.rbModify.Location = New System.Drawing.Point(272, 38)
        Me.rbModify.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbModify.Name = "rbModify"
        Me.rbModify.Size = New System.Drawing.Size(175, 17)
        Me.rbModify.TabIndex = 1
        Me.rbModify.Text = "Modify Existing Export Definition"
        Me.rbModify.UseVisualStyleBackColor = True
        '
        'rbNew
        '
        Me.rbNew.AutoSize = True
        Me.rbNew.Checked = True
        Me.rbNew.Location = New System.Drawing.Point(31, 38)
        Me.rbNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbNew.Name = "rbNew"
        Me.rbNew.Size = New System.Drawing.Size(161, 17)
        Me.rbNew.TabIndex = 0
        Me.rbNew.TabStop = True
        Me.rbNew.Text = "Create New Export Definition"
        Me.rbNew.UseVisualStyleBackColor = True
        '
        'TabFields
        '
        Me.TabFields.Controls.Add(Me.chkSuppressIgnore)
        Me.TabFields.Controls.Add(Me.gboxTimeFormat)
        Me.TabFields.Controls.Add(Me.btnRemove)
        Me.TabFields.Controls.Add(Me.btnAddField)
        Me.TabFields.Controls.Add(Me.lblIncluded)
        Me.TabFields.Controls.Add(Me.dgvIncluded)
        Me.TabFields.Controls.Add(Me.lblAvailable)
        Me.TabFields.Controls.Add(Me.dgvAvailable)
        Me.TabFields.Controls.Add(Me.chkHeader)
        Me.TabFields.Controls.Add(Me.gBoxInfoType)
        Me.TabFields.Location = New System.Drawing.Point(4, 25)
        Me.TabFields.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabFields.Name = "TabFields"
        Me.TabFields.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabFields.Size = New System.Drawing.Size(643, 501)
        Me.TabFields.TabIndex = 1
        Me.TabFields.Text = "Field Selection"
        Me.TabFields.UseVisualStyleBackColor = True
        '
        'chkSuppressIgnore
        '
        Me.chkSuppressIgnore.AutoSize = True
        Me.chkSuppressIgnore.Location = New System.Drawing.Point(165, 108)
        Me.chkSuppressIgnore.Name = "chkSuppressIgnore"
        Me.chkSuppressIgnore.Size = New System.Drawing.Size(173, 17)
        Me.chkSuppressIgnore.TabIndex = 10
        Me.chkSuppressIgnore.Text = "Suppress Ignored Transactions"
        Me.chkSuppressIgnore.UseVisualStyleBackColor = True
        '
        'gboxTimeFormat
        '
        Me.gboxTimeFormat.Controls.Add(Me.rbHoursMinutes)
        Me.gboxTimeFormat.Controls.Add(Me.rbHundredths)
        Me.gboxTimeFormat.Controls.Add(Me.rbMinutes)
        Me.gboxTimeFormat.Location = New System.Drawing.Point(440, 17)
        Me.gboxTimeFormat.Name = "gboxTimeFormat"
        Me.gboxTimeFormat.Size = New System.Drawing.Size(183, 110)
        Me.gboxTimeFormat.TabIndex = 9
        Me.gboxTimeFormat.TabStop = False
        Me.gboxTimeFormat.Text = "Time Format"
        '
        'rbHoursMinutes
        '
        Me.rbHoursMinutes.AutoSize = True
        Me.rbHoursMinutes.Location = New System.Drawing.Point(17, 71)
        Me.rbHoursMinutes.Name = "rbHoursMinutes"
        Me.rbHoursMinutes.Size = New System.Drawing.Size(114, 17)
        Me.rbHoursMinutes.TabIndex = 6
        Me.rbHoursMinutes.Text = "Hours and Minutes"
        Me.rbHoursMinutes.UseVisualStyleBackColor = True
        '
        'rbHundredths
        '
        Me.rbHundredths.AutoSize = True
        Me.rbHundredths.Location = New System.Drawing.Point(17, 45)
        Me.rbHundredths.Name = "rbHundredths"
        Me.rbHundredths.Size = New System.Drawing.Size(133, 17)
        Me.rbHundredths.TabIndex = 5
        Me.rbHundredths.Text = "Hundredths of an Hour"
        Me.rbHundredths.UseVisualStyleBackColor = True
        '
        'rbMinutes
        '
        Me.rbMinutes.AutoSize = True
        Me.rbMinutes.Checked = True
        Me.rbMinutes.Location = New System.Drawing.Point(17, 19)
        Me.rbMinutes.Name = "rbMinutes"
        Me.rbMinutes.Size = New System.Drawing.Size(86, 17)
        Me.rbMinutes.TabIndex = 4
        Me.rbMinutes.TabStop = True
        Me.rbMinutes.Text = "Minutes Only"
        Me.rbMinutes.UseVisualStyleBackColor = True
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(274, 250)
        Me.btnRemove.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(78, 27)
        Me.btnRemove.TabIndex = 8
        Me.btnRemove.Text = "<< Remove"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'btnAddField
        '
        Me.btnAddField.Location = New System.Drawing.Point(274, 204)
        Me.btnAddField.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAddField.Name = "btnAddField"
        Me.btnAddField.Size = New System.Drawing.Size(78, 27)
        Me.btnAddField.TabIndex = 7
        Me.btnAddField.Text = "Add >>"
        Me.btnAddField.UseVisualStyleBackColor = True
        '
        'lblIncluded
        '
        Me.lblIncluded.AutoSize = True
        Me.lblIncluded.Location = New System.Drawing.Point(393, 148)
        Me.lblIncluded.Name = "lblIncluded"
        Me.lblIncluded.Size = New System.Drawing.Size(81, 16)
        Me.lblIncluded.TabIndex = 6
        Me.lblIncluded.Text = "Included Fields"
        '
        'dgvIncluded
        '
        Me.dgvIncluded.AllowUserToAddRows = False
        Me.dgvIncluded.AllowUserToDeleteRows = False
        Me.dgvIncluded.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvIncluded.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colIndex2, Me.colField, Me.colFieldName2, Me.colDescription2})
        Me.dgvIncluded.Location = New System.Drawing.Point(396, 167)
        Me.dgvIncluded.Name = "dgvIncluded"
        Me.dgvIncluded.ReadOnly = True
        Me.dgvIncluded.RowHeadersVisible = False
        Me.dgvIncluded.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvIncluded.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvIncluded.Size = New System.Drawing.Size(206, 311)
        Me.dgvIncluded.TabIndex = 5
        '
        'colIndex2
        '
        Me.colIndex2.HeaderText = "Index"
        Me.colIndex2.Name = "colIndex2"
        Me.colIndex2.ReadOnly = True
        Me.colIndex2.Visible = False
        '
        'colField
        '
        Me.colField.HeaderText = "Field"
        Me.colField.Name = "colField"
        Me.colField.ReadOnly = True
        Me.colField.Visible = False
        '
        'colFieldName2
        '
        Me.colFieldName2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colFieldName2.HeaderText = "Field Name"
        Me.colFieldName2.Name = "colFieldName2"
        Me.colFieldName2.ReadOnly = True
        '
        'colDescription2
        '
        Me.colDescription2.HeaderText = "Description"
        Me.colDescription2.Name = "colDescription2"
        Me.colDescription2.ReadOnly = True
        Me.colDescription2.Visible = False
        '
        'lblAvailable
        '
        Me.lblAvailable.AutoSize = True
        Me.lblAvailable.Location = New System.Drawing.Point(24, 148)
        Me.lblAvailable.Name = "lblAvailable"
        Me.lblAvailable.Size = New System.Drawing.Size(82, 16)
        Me.lblAvailable.TabIndex = 4
        Me.lblAvailable.Text = "Available Fields"
        '
        'dgvAvailable
        '
        Me.dgvAvailable.AllowUserToAddRows = False
        Me.dgvAvailable.AllowUserToDeleteRows = False
        Me.dgvAvailable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAvailable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colIndex, Me.colField1, Me.colFieldName, Me.colDescription})
        Me.dgvAvailable.Location = New System.Drawing.Point(26, 167)
        Me.dgvAvailable.Name = "dgvAvailable"
        Me.dgvAvailable.ReadOnly = True
        Me.dgvAvailable.RowHeadersVisible = False
        Me.dgvAvailable.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvAvailable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAvailable.Size = New System.Drawing.Size(207, 311)
        Me.dgvAvailable.TabIndex = 2
        '
        'colIndex
        '
        Me.colIndex.HeaderText = "Index"
        Me.colIndex.Name = "colIndex"
        Me.colIndex.ReadOnly = True
        Me.colIndex.Visible = False
        '
        'colField1
        '
        Me.colField1.HeaderText = "Field"
        Me.colField1.Name = "colField1"
        Me.colField1.ReadOnly = True
        Me.colField1.Visible = False
        '
        'colFieldName
        '
        Me.colFieldName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colFieldName.FillWeight = 125.0!
        Me.colFieldName.HeaderText = "Field Name"
        Me.colFieldName.Name = "colFieldName"
        Me.colFieldName.ReadOnly = True
        '
        'colDescription
        '
        Me.colDescription.HeaderText = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.ReadOnly = True
        Me.colDescription.Visible = False
        '
        'chkHeader
        '
        Me.chkHeader.Location = New System.Drawing.Point(27, 105)
        Me.chkHeader.Name = "chkHeader"
        Me.chkHeader.Size = New System.Drawing.Size(118, 20)
        Me.chkHeader.TabIndex = 1
        Me.chkHeader.Text = "Include Header"
        Me.chkHeader.UseVisualStyleBackColor = True
        '
        'gBoxInfoType
        '
        Me.gBoxInfoType.Controls.Add(Me.rbProfile)
        Me.gBoxInfoType.Controls.Add(Me.rbTrans)
        Me.gBoxInfoType.Controls.Add(Me.rbSummary)
        Me.gBoxInfoType.Location = New System.Drawing.Point(15, 17)
        Me.gBoxInfoType.Name = "gBoxInfoType"
        Me.gBoxInfoType.Size = New System.Drawing.Size(416, 74)
        Me.gBoxInfoType.TabIndex = 0
        Me.gBoxInfoType.TabStop = False
        Me.gBoxInfoType.Text = "Information Type"
        '
        'rbProfile
        '
        Me.rbProfile.Location = New System.Drawing.Point(303, 28)
        Me.rbProfile.Name = "rbProfile"
        Me.rbProfile.Size = New System.Drawing.Size(107, 20)
        Me.rbProfile.TabIndex = 3
        Me.rbProfile.Text = "Profile Detail"
        Me.rbProfile.UseVisualStyleBackColor = True
        '
        'rbTrans
        '
        Me.rbTrans.Checked = True
        Me.rbTrans.Location = New System.Drawing.Point(12, 28)
        Me.rbTrans.Name = "rbTrans"
        Me.rbTrans.Size = New System.Drawing.Size(118, 20)
        Me.rbTrans.TabIndex = 2
        Me.rbTrans.TabStop = True
        Me.rbTrans.Text = "Transaction Detail"
        Me.rbTrans.UseVisualStyleBackColor = True
        '
        'rbSummary
        '
        Me.rbSummary.Location = New System.Drawing.Point(150, 28)
        Me.rbSummary.Name = "rbSummary"
        Me.rbSummary.Size = New System.Drawing.Size(133, 20)
        Me.rbSummary.TabIndex = 1
        Me.rbSummary.Text = "Transaction Summary"
        Me.rbSummary.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(419, 542)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(78, 27)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(529, 542)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(78, 27)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'DstpData
        '
        Me.DstpData.DataSetName = "dstpData"
        Me.DstpData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taSystem
        '
        Me.taSystem.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tblSystemTableAdapter = Me.taSystem
        Me.TableAdapterManager.UpdateOrder = tpUserDefined.dstpDataTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(648, 581)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.tabExportDef)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.Text = "ZalvaRex User Defined Export"
        Me.tabExportDef.ResumeLayout(False)
        Me.tabName.ResumeLayout(False)
        Me.tabName.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabFields.ResumeLayout(False)
        Me.TabFields.PerformLayout()
        Me.gboxTimeFormat.ResumeLayout(False)
        Me.gboxTimeFormat.PerformLayout()
        CType(Me.dgvIncluded, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAvailable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gBoxInfoType.ResumeLayout(False)
        CType(Me.DstpData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabExportDef As System.Windows.Forms.TabControl
    Friend WithEvents tabName As System.Windows.Forms.TabPage
    Friend WithEvents TabFields As System.Windows.Forms.TabPage
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents cboxDefinitions As System.Windows.Forms.ComboBox
    Friend WithEvents rbModify As System.Windows.Forms.RadioButton
    Friend WithEvents rbNew As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblExportName As System.Windows.Forms.Label
    Friend WithEvents txtExportName As System.Windows.Forms.TextBox
    Friend WithEvents lblDefinitions As System.Windows.Forms.Label
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents txtFileLocation As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtab As System.Windows.Forms.RadioButton
    Friend WithEvents rbComa As System.Windows.Forms.RadioButton
    Friend WithEvents fbdFileLocation As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents lblFileName As System.Windows.Forms.Label
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents lblFileLocation As System.Windows.Forms.Label
    Friend WithEvents gBoxInfoType As System.Windows.Forms.GroupBox
    Friend WithEvents rbProfile As System.Windows.Forms.RadioButton
    Friend WithEvents rbTrans As System.Windows.Forms.RadioButton
    Friend WithEvents rbSummary As System.Windows.Forms.RadioButton
    Friend WithEvents dgvAvailable As System.Windows.Forms.DataGridView
    Friend WithEvents chkHeader As System.Windows.Forms.CheckBox
    Friend WithEvents lblAvailable As System.Windows.Forms.Label
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnAddField As System.Windows.Forms.Button
    Friend WithEvents lblIncluded As System.Windows.Forms.Label
    Friend WithEvents dgvIncluded As System.Windows.Forms.DataGridView
    Friend WithEvents gboxTimeFormat As System.Windows.Forms.GroupBox
    Friend WithEvents rbHoursMinutes As System.Windows.Forms.RadioButton
    Friend WithEvents rbHundredths As System.Windows.Forms.RadioButton
    Friend WithEvents rbMinutes As System.Windows.Forms.RadioButton
    Friend WithEvents colIndex As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colField1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colIndex2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colField As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFieldName2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDescription2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFileExtension As System.Windows.Forms.TextBox
    Friend WithEvents chkSuppressIgnore As System.Windows.Forms.CheckBox
    Friend WithEvents DstpData As tpUserDefined.dstpData
    Friend WithEvents taSystem As tpUserDefined.dstpDataTableAdapters.tblSystemTableAdapter
    Friend WithEvents TableAdapterManager As tpUserDefined.dstpDataTableAdapters.TableAdapterManager

End Class
