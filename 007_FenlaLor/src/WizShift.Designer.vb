<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizShift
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WizShift))
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnPrev = New System.Windows.Forms.Button
        Me.lblExplain = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lboxShiftNames = New System.Windows.Forms.ListBox
        Me.bsShift = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSSetup = New FenlaLor.DSSetup
        Me.btnDeleteShift = New System.Windows.Forms.Button
        Me.btnEditShift = New System.Windows.Forms.Button
        Me.btnAddShift = New System.Windows.Forms.Button
        Me.taShift = New FenlaLor.DSSetupTableAdapters.tblShiftTableAdapter
        Me.tamShift = New FenlaLor.DSSetupTableAdapters.TableAdapterManager
        Me.lblHelp = New System.Windows.Forms.LinkLabel
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsShift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNext
        '
        resources.ApplyResources(Me.btnNext, "btnNext")
        Me.btnNext.Name = "btnNext"
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Name = "btnCancel"
        '
        'btnPrev
        '
        resources.ApplyResources(Me.btnPrev, "btnPrev")
        Me.btnPrev.DialogResult = System.Windows.Forms.DialogResult.Retry
        Me.btnPrev.Name = "btnPrev"
        '
        'lblExplain
        '
        Me.lblExplain.BackColor = System.Drawing.Color.Black
        Me.lblExplain.ForeColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.lblExplain, "lblExplain")
        Me.lblExplain.Name = "lblExplain"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.wizard2
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'lboxShiftNames
        '
        Me.lboxShiftNames.DataSource = Me.bsShift
        Me.lboxShiftNames.DisplayMember = "NameShift"
        Me.lboxShiftNames.FormattingEnabled = True
        resources.ApplyResources(Me.lboxShiftNames, "lboxShiftNames")
        Me.lboxShiftNames.Name = "lboxShiftNames"
        '
        'bsShift
        '
        Me.bsShift.DataMember = "tblShift"
        Me.bsShift.DataSource = Me.DSSetup
        '
        'DSSetup
        '
        Me.DSSetup.DataSetName = "DSSetup"
        Me.DSSetup.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnDeleteShift
        '
        resources.ApplyResources(Me.btnDeleteShift, "btnDeleteShift")
        Me.btnDeleteShift.Name = "btnDeleteShift"
        Me.btnDeleteShift.UseVisualStyleBackColor = True
        '
        'btnEditShift
        '
        resources.ApplyResources(Me.btnEditShift, "btnEditShift")
        Me.btnEditShift.Name = "btnEditShift"
        Me.btnEditShift.UseVisualStyleBackColor = True
        '
        'btnAddShift
        '
        resources.ApplyResources(Me.btnAddShift, "btnAddShift")
        Me.btnAddShift.Name = "btnAddShift"
        Me.btnAddShift.UseVisualStyleBackColor = True
        '
        'taShift
        '
        Me.taShift.ClearBeforeFill = True
        '
        'tamShift
        '
        Me.tamShift.BackupDataSetBeforeUpdate = False
        Me.tamShift.tblAccessRightsCompanyTableAdapter = Nothing
        Me.tamShift.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.tamShift.tblAccessRightsLocationTableAdapter = Nothing
        Me.tamShift.tblAccessRightsShiftTableAdapter = Nothing
        Me.tamShift.tblAccessUsersTableAdapter = Nothing
        Me.tamShift.tblCompanyTableAdapter = Nothing
        Me.tamShift.tblDayPartsTableAdapter = Nothing
        Me.tamShift.tblDepartmentTableAdapter = Nothing
        Me.tamShift.tblHolidaysTableAdapter = Nothing
        Me.tamShift.tblJobTableAdapter = Nothing
        Me.tamShift.tblJuryTableAdapter = Nothing
        Me.tamShift.tblLocationTableAdapter = Nothing
        Me.tamShift.tblOvertimeTableAdapter = Nothing
        Me.tamShift.tblPayTypeTableAdapter = Nothing
        Me.tamShift.tblPersonTableAdapter = Nothing
        Me.tamShift.tblProfileTableAdapter = Nothing
        Me.tamShift.tblPTOTableAdapter = Nothing
        Me.tamShift.tblShiftTableAdapter = Me.taShift
        Me.tamShift.tblSystemTableAdapter = Nothing
        Me.tamShift.tblTotalsTableAdapter = Nothing
        Me.tamShift.tblTransactionsTableAdapter = Nothing
        Me.tamShift.tblVacationTableAdapter = Nothing
        Me.tamShift.tblWarningsTableAdapter = Nothing
        Me.tamShift.UpdateOrder = FenlaLor.DSSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'lblHelp
        '
        resources.ApplyResources(Me.lblHelp, "lblHelp")
        Me.lblHelp.BackColor = System.Drawing.Color.Black
        Me.lblHelp.LinkColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.TabStop = True
        Me.lblHelp.VisitedLinkColor = System.Drawing.Color.WhiteSmoke
        '
        'WizShift
        '
        Me.AcceptButton = Me.btnNext
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.Controls.Add(Me.lblHelp)
        Me.Controls.Add(Me.lboxShiftNames)
        Me.Controls.Add(Me.btnDeleteShift)
        Me.Controls.Add(Me.btnEditShift)
        Me.Controls.Add(Me.btnAddShift)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblExplain)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WizShift"
        Me.ShowInTaskbar = False
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsShift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSSetup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents lblExplain As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lboxShiftNames As System.Windows.Forms.ListBox
    Friend WithEvents btnDeleteShift As System.Windows.Forms.Button
    Friend WithEvents btnEditShift As System.Windows.Forms.Button
    Friend WithEvents btnAddShift As System.Windows.Forms.Button
    Friend WithEvents DSSetup As FenlaLor.DSSetup
    Friend WithEvents bsShift As System.Windows.Forms.BindingSource
    Friend WithEvents taShift As FenlaLor.DSSetupTableAdapters.tblShiftTableAdapter
    Friend WithEvents tamShift As FenlaLor.DSSetupTableAdapters.TableAdapterManager
    Friend WithEvents lblHelp As System.Windows.Forms.LinkLabel
End Class
