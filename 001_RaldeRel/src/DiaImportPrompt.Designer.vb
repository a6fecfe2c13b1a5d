<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaImportPrompt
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
        Me.components = New System.ComponentModel.Container()
        Me.BtnImport = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ChkLstFiles = New System.Windows.Forms.CheckedListBox()
        Me.LblInstruction = New System.Windows.Forms.Label()
        Me.BtnDeselectAll = New System.Windows.Forms.Button()
        Me.BtnSelectAll = New System.Windows.Forms.Button()
        Me.TimerWatch = New System.Windows.Forms.Timer(Me.components)
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.DsProfile = New RaldeRel.dsProfile()
        Me.taProTrans = New RaldeRel.dsProfileTableAdapters.tblTransactionsTableAdapter()
        Me.TPDataSet = New RaldeRel.TPDataSet()
        Me.taProfile = New RaldeRel.TPDataSetTableAdapters.tblProfileTableAdapter()
        Me.taTrans = New RaldeRel.TPDataSetTableAdapters.tblTransactionsTableAdapter()
        Me.taShift = New RaldeRel.TPDataSetTableAdapters.tblShiftTableAdapter()
        Me.taCompany = New RaldeRel.TPDataSetTableAdapters.tblCompanyTableAdapter()
        Me.pbarDataImport = New System.Windows.Forms.ProgressBar()
        Me.lblProgTitle = New System.Windows.Forms.Label()
        Me.pnlProgress = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DsProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TPDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlProgress.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnImport
        '
        Me.BtnImport.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnImport.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnImport.Location = New System.Drawing.Point(108, 3)
        Me.BtnImport.Name = "BtnImport"
        Me.BtnImport.Size = New System.Drawing.Size(84, 23)
        Me.BtnImport.TabIndex = 1
        Me.BtnImport.Text = "Continue >>"
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCancel.Location = New System.Drawing.Point(7, 3)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(86, 23)
        Me.BtnCancel.TabIndex = 0
        Me.BtnCancel.Text = "Cancel"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.BtnCancel, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.BtnImport, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(244, 370)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(200, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(41, 123)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(295, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Select 'Continue >>' to begin importing files."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChkLstFiles
        '
        Me.ChkLstFiles.CheckOnClick = True
        Me.ChkLstFiles.FormattingEnabled = True
        Me.ChkLstFiles.HorizontalScrollbar = True
        Me.ChkLstFiles.Location = New System.Drawing.Point(41, 154)
        Me.ChkLstFiles.Name = "ChkLstFiles"
        Me.ChkLstFiles.Size = New System.Drawing.Size(193, 169)
        Me.ChkLstFiles.TabIndex = 3
        '
        'LblInstruction
        '
        Me.LblInstruction.BackColor = System.Drawing.Color.Transparent
        Me.LblInstruction.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInstruction.Location = New System.Drawing.Point(271, 154)
        Me.LblInstruction.Name = "LblInstruction"
        Me.LblInstruction.Size = New System.Drawing.Size(183, 38)
        Me.LblInstruction.TabIndex = 4
        Me.LblInstruction.Text = "Uncheck any files that you do not want to import at this time."
        '
        'BtnDeselectAll
        '
        Me.BtnDeselectAll.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDeselectAll.Location = New System.Drawing.Point(275, 218)
        Me.BtnDeselectAll.Name = "BtnDeselectAll"
        Me.BtnDeselectAll.Size = New System.Drawing.Size(64, 17)
        Me.BtnDeselectAll.TabIndex = 5
        Me.BtnDeselectAll.Text = "Deselect All"
        Me.BtnDeselectAll.UseVisualStyleBackColor = True
        '
        'BtnSelectAll
        '
        Me.BtnSelectAll.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSelectAll.Location = New System.Drawing.Point(274, 195)
        Me.BtnSelectAll.Name = "BtnSelectAll"
        Me.BtnSelectAll.Size = New System.Drawing.Size(65, 17)
        Me.BtnSelectAll.TabIndex = 6
        Me.BtnSelectAll.Text = "Select All"
        Me.BtnSelectAll.UseVisualStyleBackColor = True
        '
        'TimerWatch
        '
        Me.TimerWatch.Enabled = True
        Me.TimerWatch.Interval = 500
        '
        'LblTitle
        '
        Me.LblTitle.AutoSize = True
        Me.LblTitle.BackColor = System.Drawing.Color.Transparent
        Me.LblTitle.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.ForeColor = System.Drawing.Color.White
        Me.LblTitle.Location = New System.Drawing.Point(273, 25)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(117, 22)
        Me.LblTitle.TabIndex = 7
        Me.LblTitle.Text = "Data Import"
        '
        'DsProfile
        '
        Me.DsProfile.DataSetName = "dsProfile"
        Me.DsProfile.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taProTrans
        '
        Me.taProTrans.ClearBeforeFill = True
        '
        'TPDataSet
        '
        Me.TPDataSet.DataSetName = "TPDataSet"
        Me.TPDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taProfile
        '
        Me.taProfile.ClearBeforeFill = True
        '
        'taTrans
        '
        Me.taTrans.ClearBeforeFill = True
        '
        'taShift
        '
        Me.taShift.ClearBeforeFill = True
        '
        'taCompany
        '
        Me.taCompany.ClearBeforeFill = True
        '
        'pbarDataImport
        '
        Me.pbarDataImport.Location = New System.Drawing.Point(43, 37)
        Me.pbarDataImport.Name = "pbarDataImport"
        Me.pbarDataImport.Size = New System.Drawing.Size(260, 10)
        Me.pbarDataImport.TabIndex = 8
        '
        'lblProgTitle
        '
        Me.lblProgTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblProgTitle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgTitle.Location = New System.Drawing.Point(40, 17)
        Me.lblProgTitle.Name = "lblProgTitle"
        Me.lblProgTitle.Size = New System.Drawing.Size(263, 17)
        Me.lblProgTitle.TabIndex = 9
        Me.lblProgTitle.Text = "File Name"
        Me.lblProgTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlProgress
        '
        Me.pnlProgress.BackColor = System.Drawing.Color.Silver
        Me.pnlProgress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlProgress.Controls.Add(Me.lblProgTitle)
        Me.pnlProgress.Controls.Add(Me.pbarDataImport)
        Me.pnlProgress.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlProgress.Location = New System.Drawing.Point(178, 185)
        Me.pnlProgress.Name = "pnlProgress"
        Me.pnlProgress.Size = New System.Drawing.Size(333, 82)
        Me.pnlProgress.TabIndex = 10
        Me.pnlProgress.Visible = False
        '
        'DiaImportPrompt
        '
        Me.AcceptButton = Me.BtnImport
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.watermark3
        Me.CancelButton = Me.BtnCancel
        Me.ClientSize = New System.Drawing.Size(598, 425)
        Me.Controls.Add(Me.pnlProgress)
        Me.Controls.Add(Me.LblTitle)
        Me.Controls.Add(Me.BtnSelectAll)
        Me.Controls.Add(Me.BtnDeselectAll)
        Me.Controls.Add(Me.LblInstruction)
        Me.Controls.Add(Me.ChkLstFiles)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaImportPrompt"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DsProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TPDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlProgress.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnImport As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ChkLstFiles As System.Windows.Forms.CheckedListBox
    Friend WithEvents LblInstruction As System.Windows.Forms.Label
    Friend WithEvents BtnDeselectAll As System.Windows.Forms.Button
    Friend WithEvents BtnSelectAll As System.Windows.Forms.Button
    Friend WithEvents TimerWatch As System.Windows.Forms.Timer
    Friend WithEvents LblTitle As System.Windows.Forms.Label
    Friend WithEvents TPDataSet As RaldeRel.TPDataSet
    Friend WithEvents taProfile As RaldeRel.TPDataSetTableAdapters.tblProfileTableAdapter
    Friend WithEvents taTrans As RaldeRel.TPDataSetTableAdapters.tblTransactionsTableAdapter
    Friend WithEvents taShift As RaldeRel.TPDataSetTableAdapters.tblShiftTableAdapter
    Friend WithEvents DsProfile As RaldeRel.dsProfile
    Friend WithEvents taProTrans As RaldeRel.dsProfileTableAdapters.tblTransactionsTableAdapter
    Friend WithEvents taCompany As RaldeRel.TPDataSetTableAdapters.tblCompanyTableAdapter
    Friend WithEvents pbarDataImport As System.Windows.Forms.ProgressBar
    Friend WithEvents lblProgTitle As System.Windows.Forms.Label
    Friend WithEvents pnlProgress As System.Windows.Forms.Panel
End Class
