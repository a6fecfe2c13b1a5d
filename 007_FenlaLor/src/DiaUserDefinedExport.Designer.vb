<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaUserDefinedExport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiaUserDefinedExport))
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
        Me.btnDelete = New System.Windows.Forms.Button()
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
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.fbdFileLocation = New System.Windows.Forms.FolderBrowserDialog()
        Me.tabExportDef.SuspendLayout()
        Me.tabName.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabFields.SuspendLayout()
        Me.gboxTimeFormat.SuspendLayout()
        CType(Me.dgvIncluded, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAvailable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gBoxInfoType.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabExportDef
        '
        Me.tabExportDef.Controls.Add(Me.tabName)
        Me.tabExportDef.Controls.Add(Me.TabFields)
        resources.ApplyResources(Me.tabExportDef, "tabExportDef")
        Me.tabExportDef.Name = "tabExportDef"
        Me.tabExportDef.SelectedIndex = 0
        '
        'tabName
        '
        Me.tabName.BackColor = System.Drawing.Color.White
        Me.tabName.Controls.Add(Me.Label1)
        Me.tabName.Controls.Add(Me.txtFileExtension)
        Me.tabName.Controls.Add(Me.lblFileName)
        Me.tabName.Controls.Add(Me.txtFileName)
        Me.tabName.Controls.Add(Me.lblFileLocation)
        Me.tabName.Controls.Add(Me.btnBrowse)
        Me.tabName.Controls.Add(Me.txtFileLocation)
        Me.tabName.Controls.Add(Me.GroupBox2)
        Me.tabName.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.tabName, "tabName")
        Me.tabName.Name = "tabName"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'txtFileExtension
        '
        resources.ApplyResources(Me.txtFileExtension, "txtFileExtension")
        Me.txtFileExtension.Name = "txtFileExtension"
        '
        'lblFileName
        '
        resources.ApplyResources(Me.lblFileName, "lblFileName")
        Me.lblFileName.Name = "lblFileName"
        '
        'txtFileName
        '
        resources.ApplyResources(Me.txtFileName, "txtFileName")
        Me.txtFileName.Name = "txtFileName"
        '
        'lblFileLocation
        '
        resources.ApplyResources(Me.lblFileLocation, "lblFileLocation")
        Me.lblFileLocation.Name = "lblFileLocation"
        '
        'btnBrowse
        '
        resources.ApplyResources(Me.btnBrowse, "btnBrowse")
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'txtFileLocation
        '
        resources.ApplyResources(Me.txtFileLocation, "txtFileLocation")
        Me.txtFileLocation.Name = "txtFileLocation"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rbtab)
        Me.GroupBox2.Controls.Add(Me.rbComa)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'rbtab
        '
        resources.ApplyResources(Me.rbtab, "rbtab")
        Me.rbtab.Name = "rbtab"
        Me.rbtab.UseVisualStyleBackColor = True
        '
        'rbComa
        '
        resources.ApplyResources(Me.rbComa, "rbComa")
        Me.rbComa.Checked = True
        Me.rbComa.Name = "rbComa"
        Me.rbComa.TabStop = True
        Me.rbComa.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnDelete)
        Me.GroupBox1.Controls.Add(Me.lblExportName)
        Me.GroupBox1.Controls.Add(Me.txtExportName)
        Me.GroupBox1.Controls.Add(Me.lblDefinitions)
        Me.GroupBox1.Controls.Add(Me.cboxDefinitions)
        Me.GroupBox1.Controls.Add(Me.rbModify)
        Me.GroupBox1.Controls.Add(Me.rbNew)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'btnDelete
        '
        resources.ApplyResources(Me.btnDelete, "btnDelete")
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'lblExportName
        '
        resources.ApplyResources(Me.lblExportName, "lblExportName")
        Me.lblExportName.Name = "lblExportName"
        '
        'txtExportName
        '
        resources.ApplyResources(Me.txtExportName, "txtExportName")
        Me.txtExportName.Name = "txtExportName"
        '
        'lblDefinitions
        '
        resources.ApplyResources(Me.lblDefinitions, "lblDefinitions")
        Me.lblDefinitions.Name = "lblDefinitions"
        '
        'cboxDefinitions
        '
        Me.cboxDefinitions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxDefinitions.FormattingEnabled = True
        resources.ApplyResources(Me.cboxDefinitions, "cboxDefinitions")
        Me.cboxDefinitions.Name = "cboxDefinitions"
        '
        'rbModify
        '
        resources.ApplyResources(Me.rbModify, "rbModify")
        Me.rbModify.Name = "rbModify"
        Me.rbModify.UseVisualStyleBackColor = True
        '
        'rbNew
        '
        resources.ApplyResources(Me.rbNew, "rbNew")
        Me.rbNew.Checked = True
        Me.rbNew.Name = "rbNew"
        Me.rbNew.TabStop = True
        Me.rbNew.UseVisualStyleBackColor = True
        '
        'TabFields
        '
        Me.TabFields.BackColor = System.Drawing.Color.White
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
        resources.ApplyResources(Me.TabFields, "TabFields")
        Me.TabFields.Name = "TabFields"
        '
        'chkSuppressIgnore
        '
        resources.ApplyResources(Me.chkSuppressIgnore, "chkSuppressIgnore")
        Me.chkSuppressIgnore.Name = "chkSuppressIgnore"
        Me.chkSuppressIgnore.UseVisualStyleBackColor = True
        '
        'gboxTimeFormat
        '
        Me.gboxTimeFormat.Controls.Add(Me.rbHoursMinutes)
        Me.gboxTimeFormat.Controls.Add(Me.rbHundredths)
        Me.gboxTimeFormat.Controls.Add(Me.rbMinutes)
        resources.ApplyResources(Me.gboxTimeFormat, "gboxTimeFormat")
        Me.gboxTimeFormat.Name = "gboxTimeFormat"
        Me.gboxTimeFormat.TabStop = False
        '
        'rbHoursMinutes
        '
        resources.ApplyResources(Me.rbHoursMinutes, "rbHoursMinutes")
        Me.rbHoursMinutes.Name = "rbHoursMinutes"
        Me.rbHoursMinutes.UseVisualStyleBackColor = True
        '
        'rbHundredths
        '
        resources.ApplyResources(Me.rbHundredths, "rbHundredths")
        Me.rbHundredths.Name = "rbHundredths"
        Me.rbHundredths.UseVisualStyleBackColor = True
        '
        'rbMinutes
        '
        resources.ApplyResources(Me.rbMinutes, "rbMinutes")
        Me.rbMinutes.Checked = True
        Me.rbMinutes.Name = "rbMinutes"
        Me.rbMinutes.TabStop = True
        Me.rbMinutes.UseVisualStyleBackColor = True
        '
        'btnRemove
        '
        resources.ApplyResources(Me.btnRemove, "btnRemove")
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'btnAddField
        '
        resources.ApplyResources(Me.btnAddField, "btnAddField")
        Me.btnAddField.Name = "btnAddField"
        Me.btnAddField.UseVisualStyleBackColor = True
        '
        'lblIncluded
        '
        resources.ApplyResources(Me.lblIncluded, "lblIncluded")
        Me.lblIncluded.Name = "lblIncluded"
        '
        'dgvIncluded
        '
        Me.dgvIncluded.AllowUserToAddRows = False
        Me.dgvIncluded.AllowUserToDeleteRows = False
        Me.dgvIncluded.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvIncluded.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colIndex2, Me.colField, Me.colFieldName2, Me.colDescription2})
        resources.ApplyResources(Me.dgvIncluded, "dgvIncluded")
        Me.dgvIncluded.Name = "dgvIncluded"
        Me.dgvIncluded.ReadOnly = True
        Me.dgvIncluded.RowHeadersVisible = False
        Me.dgvIncluded.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'colIndex2
        '
        resources.ApplyResources(Me.colIndex2, "colIndex2")
        Me.colIndex2.Name = "colIndex2"
        Me.colIndex2.ReadOnly = True
        '
        'colField
        '
        resources.ApplyResources(Me.colField, "colField")
        Me.colField.Name = "colField"
        Me.colField.ReadOnly = True
        '
        'colFieldName2
        '
        Me.colFieldName2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        resources.ApplyResources(Me.colFieldName2, "colFieldName2")
        Me.colFieldName2.Name = "colFieldName2"
        Me.colFieldName2.ReadOnly = True
        '
        'colDescription2
        '
        resources.ApplyResources(Me.colDescription2, "colDescription2")
        Me.colDescription2.Name = "colDescription2"
        Me.colDescription2.ReadOnly = True
        '
        'lblAvailable
        '
        resources.ApplyResources(Me.lblAvailable, "lblAvailable")
        Me.lblAvailable.Name = "lblAvailable"
        '
        'dgvAvailable
        '
        Me.dgvAvailable.AllowUserToAddRows = False
        Me.dgvAvailable.AllowUserToDeleteRows = False
        Me.dgvAvailable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAvailable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colIndex, Me.colField1, Me.colFieldName, Me.colDescription})
        resources.ApplyResources(Me.dgvAvailable, "dgvAvailable")
        Me.dgvAvailable.Name = "dgvAvailable"
        Me.dgvAvailable.ReadOnly = True
        Me.dgvAvailable.RowHeadersVisible = False
        Me.dgvAvailable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'colIndex
        '
        resources.ApplyResources(Me.colIndex, "colIndex")
        Me.colIndex.Name = "colIndex"
        Me.colIndex.ReadOnly = True
        '
        'colField1
        '
        resources.ApplyResources(Me.colField1, "colField1")
        Me.colField1.Name = "colField1"
        Me.colField1.ReadOnly = True
        '
        'colFieldName
        '
        Me.colFieldName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colFieldName.FillWeight = 125.0!
        resources.ApplyResources(Me.colFieldName, "colFieldName")
        Me.colFieldName.Name = "colFieldName"
        Me.colFieldName.ReadOnly = True
        '
        'colDescription
        '
        resources.ApplyResources(Me.colDescription, "colDescription")
        Me.colDescription.Name = "colDescription"
        Me.colDescription.ReadOnly = True
        '
        'chkHeader
        '
        resources.ApplyResources(Me.chkHeader, "chkHeader")
        Me.chkHeader.Name = "chkHeader"
        Me.chkHeader.UseVisualStyleBackColor = True
        '
        'gBoxInfoType
        '
        Me.gBoxInfoType.Controls.Add(Me.rbProfile)
        Me.gBoxInfoType.Controls.Add(Me.rbTrans)
        Me.gBoxInfoType.Controls.Add(Me.rbSummary)
        resources.ApplyResources(Me.gBoxInfoType, "gBoxInfoType")
        Me.gBoxInfoType.Name = "gBoxInfoType"
        Me.gBoxInfoType.TabStop = False
        '
        'rbProfile
        '
        resources.ApplyResources(Me.rbProfile, "rbProfile")
        Me.rbProfile.Name = "rbProfile"
        Me.rbProfile.UseVisualStyleBackColor = True
        '
        'rbTrans
        '
        Me.rbTrans.Checked = True
        resources.ApplyResources(Me.rbTrans, "rbTrans")
        Me.rbTrans.Name = "rbTrans"
        Me.rbTrans.TabStop = True
        Me.rbTrans.UseVisualStyleBackColor = True
        '
        'rbSummary
        '
        resources.ApplyResources(Me.rbSummary, "rbSummary")
        Me.rbSummary.Name = "rbSummary"
        Me.rbSummary.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        resources.ApplyResources(Me.btnSave, "btnSave")
        Me.btnSave.Name = "btnSave"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'DiaUserDefinedExport
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.tabExportDef)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "DiaUserDefinedExport"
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
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabExportDef As System.Windows.Forms.TabControl
    Friend WithEvents tabName As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFileExtension As System.Windows.Forms.TextBox
    Friend WithEvents lblFileName As System.Windows.Forms.Label
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents lblFileLocation As System.Windows.Forms.Label
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents txtFileLocation As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtab As System.Windows.Forms.RadioButton
    Friend WithEvents rbComa As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblExportName As System.Windows.Forms.Label
    Friend WithEvents txtExportName As System.Windows.Forms.TextBox
    Friend WithEvents lblDefinitions As System.Windows.Forms.Label
    Friend WithEvents cboxDefinitions As System.Windows.Forms.ComboBox
    Friend WithEvents rbModify As System.Windows.Forms.RadioButton
    Friend WithEvents rbNew As System.Windows.Forms.RadioButton
    Friend WithEvents TabFields As System.Windows.Forms.TabPage
    Friend WithEvents chkSuppressIgnore As System.Windows.Forms.CheckBox
    Friend WithEvents gboxTimeFormat As System.Windows.Forms.GroupBox
    Friend WithEvents rbHoursMinutes As System.Windows.Forms.RadioButton
    Friend WithEvents rbHundredths As System.Windows.Forms.RadioButton
    Friend WithEvents rbMinutes As System.Windows.Forms.RadioButton
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnAddField As System.Windows.Forms.Button
    Friend WithEvents lblIncluded As System.Windows.Forms.Label
    Friend WithEvents dgvIncluded As System.Windows.Forms.DataGridView
    Friend WithEvents colIndex2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colField As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFieldName2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDescription2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblAvailable As System.Windows.Forms.Label
    Friend WithEvents dgvAvailable As System.Windows.Forms.DataGridView
    Friend WithEvents colIndex As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colField1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFieldName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkHeader As System.Windows.Forms.CheckBox
    Friend WithEvents gBoxInfoType As System.Windows.Forms.GroupBox
    Friend WithEvents rbProfile As System.Windows.Forms.RadioButton
    Friend WithEvents rbTrans As System.Windows.Forms.RadioButton
    Friend WithEvents rbSummary As System.Windows.Forms.RadioButton
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents fbdFileLocation As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents btnDelete As System.Windows.Forms.Button
End Class
