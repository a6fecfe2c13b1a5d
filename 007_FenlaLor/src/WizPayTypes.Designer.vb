<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizPayTypes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WizPayTypes))
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnPrev = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblExplain = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lboxPayTypeNames = New System.Windows.Forms.ListBox
        Me.bsPayType = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSSetup = New FenlaLor.DSSetup
        Me.btnDeletePayType = New System.Windows.Forms.Button
        Me.btnEditPayType = New System.Windows.Forms.Button
        Me.btnAddPayType = New System.Windows.Forms.Button
        Me.taPayType = New FenlaLor.DSSetupTableAdapters.tblPayTypeTableAdapter
        Me.tamPayType = New FenlaLor.DSSetupTableAdapters.TableAdapterManager
        Me.taProfile = New FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter
        Me.lblHelp = New System.Windows.Forms.LinkLabel
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPayType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNext
        '
        resources.ApplyResources(Me.btnNext, "btnNext")
        Me.btnNext.DialogResult = System.Windows.Forms.DialogResult.OK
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
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Name = "Label4"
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
        'lboxPayTypeNames
        '
        Me.lboxPayTypeNames.DataSource = Me.bsPayType
        Me.lboxPayTypeNames.DisplayMember = "NamePayType"
        Me.lboxPayTypeNames.FormattingEnabled = True
        resources.ApplyResources(Me.lboxPayTypeNames, "lboxPayTypeNames")
        Me.lboxPayTypeNames.Name = "lboxPayTypeNames"
        '
        'bsPayType
        '
        Me.bsPayType.DataMember = "tblPayType"
        Me.bsPayType.DataSource = Me.DSSetup
        '
        'DSSetup
        '
        Me.DSSetup.DataSetName = "DSSetup"
        Me.DSSetup.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnDeletePayType
        '
        resources.ApplyResources(Me.btnDeletePayType, "btnDeletePayType")
        Me.btnDeletePayType.Name = "btnDeletePayType"
        Me.btnDeletePayType.UseVisualStyleBackColor = True
        '
        'btnEditPayType
        '
        resources.ApplyResources(Me.btnEditPayType, "btnEditPayType")
        Me.btnEditPayType.Name = "btnEditPayType"
        Me.btnEditPayType.UseVisualStyleBackColor = True
        '
        'btnAddPayType
        '
        resources.ApplyResources(Me.btnAddPayType, "btnAddPayType")
        Me.btnAddPayType.Name = "btnAddPayType"
        Me.btnAddPayType.UseVisualStyleBackColor = True
        '
        'taPayType
        '
        Me.taPayType.ClearBeforeFill = True
        '
        'tamPayType
        '
        Me.tamPayType.BackupDataSetBeforeUpdate = False
        Me.tamPayType.tblAccessRightsCompanyTableAdapter = Nothing
        Me.tamPayType.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.tamPayType.tblAccessRightsLocationTableAdapter = Nothing
        Me.tamPayType.tblAccessRightsShiftTableAdapter = Nothing
        Me.tamPayType.tblAccessUsersTableAdapter = Nothing
        Me.tamPayType.tblCompanyTableAdapter = Nothing
        Me.tamPayType.tblDayPartsTableAdapter = Nothing
        Me.tamPayType.tblDepartmentTableAdapter = Nothing
        Me.tamPayType.tblHolidaysTableAdapter = Nothing
        Me.tamPayType.tblJobTableAdapter = Nothing
        Me.tamPayType.tblJuryTableAdapter = Nothing
        Me.tamPayType.tblLocationTableAdapter = Nothing
        Me.tamPayType.tblOvertimeTableAdapter = Nothing
        Me.tamPayType.tblPayTypeTableAdapter = Me.taPayType
        Me.tamPayType.tblPersonTableAdapter = Nothing
        Me.tamPayType.tblProfileTableAdapter = Me.taProfile
        Me.tamPayType.tblPTOTableAdapter = Nothing
        Me.tamPayType.tblShiftTableAdapter = Nothing
        Me.tamPayType.tblSystemTableAdapter = Nothing
        Me.tamPayType.tblTotalsTableAdapter = Nothing
        Me.tamPayType.tblTransactionsTableAdapter = Nothing
        Me.tamPayType.tblVacationTableAdapter = Nothing
        Me.tamPayType.tblWarningsTableAdapter = Nothing
        Me.tamPayType.UpdateOrder = FenlaLor.DSSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'taProfile
        '
        Me.taProfile.ClearBeforeFill = True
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
        'WizPayTypes
        '
        Me.AcceptButton = Me.btnNext
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.Controls.Add(Me.lblHelp)
        Me.Controls.Add(Me.lboxPayTypeNames)
        Me.Controls.Add(Me.btnDeletePayType)
        Me.Controls.Add(Me.btnEditPayType)
        Me.Controls.Add(Me.btnAddPayType)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblExplain)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WizPayTypes"
        Me.ShowInTaskbar = False
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPayType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSSetup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblExplain As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lboxPayTypeNames As System.Windows.Forms.ListBox
    Friend WithEvents btnDeletePayType As System.Windows.Forms.Button
    Friend WithEvents btnEditPayType As System.Windows.Forms.Button
    Friend WithEvents btnAddPayType As System.Windows.Forms.Button
    Friend WithEvents DSSetup As FenlaLor.DSSetup
    Friend WithEvents bsPayType As System.Windows.Forms.BindingSource
    Friend WithEvents taPayType As FenlaLor.DSSetupTableAdapters.tblPayTypeTableAdapter
    Friend WithEvents tamPayType As FenlaLor.DSSetupTableAdapters.TableAdapterManager
    Friend WithEvents taProfile As FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter
    Friend WithEvents lblHelp As System.Windows.Forms.LinkLabel
End Class
