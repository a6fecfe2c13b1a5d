<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizHoliday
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WizHoliday))
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblExplain = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lboxHolidaysNames = New System.Windows.Forms.ListBox()
        Me.bsHolidays = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSSetup = New FenlaLor.DSSetup()
        Me.btnDeleteHolidays = New System.Windows.Forms.Button()
        Me.btnEditHolidays = New System.Windows.Forms.Button()
        Me.btnAddHolidays = New System.Windows.Forms.Button()
        Me.taHolidays = New FenlaLor.DSSetupTableAdapters.tblHolidaysTableAdapter()
        Me.tamHolidays = New FenlaLor.DSSetupTableAdapters.TableAdapterManager()
        Me.taProfile = New FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter()
        Me.bsProfile = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblHelp = New System.Windows.Forms.LinkLabel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsHolidays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsProfile, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.FenlaLor.My.Resources.Resources.wizard2
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'lblExplain
        '
        Me.lblExplain.BackColor = System.Drawing.Color.Black
        Me.lblExplain.ForeColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.lblExplain, "lblExplain")
        Me.lblExplain.Name = "lblExplain"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Name = "Label4"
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
        'lboxHolidaysNames
        '
        Me.lboxHolidaysNames.DataSource = Me.bsHolidays
        Me.lboxHolidaysNames.DisplayMember = "NameHoliday"
        Me.lboxHolidaysNames.FormattingEnabled = True
        resources.ApplyResources(Me.lboxHolidaysNames, "lboxHolidaysNames")
        Me.lboxHolidaysNames.Name = "lboxHolidaysNames"
        '
        'bsHolidays
        '
        Me.bsHolidays.DataMember = "tblHolidays"
        Me.bsHolidays.DataSource = Me.DSSetup
        '
        'DSSetup
        '
        Me.DSSetup.DataSetName = "DSSetup"
        Me.DSSetup.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnDeleteHolidays
        '
        resources.ApplyResources(Me.btnDeleteHolidays, "btnDeleteHolidays")
        Me.btnDeleteHolidays.Name = "btnDeleteHolidays"
        Me.btnDeleteHolidays.UseVisualStyleBackColor = True
        '
        'btnEditHolidays
        '
        resources.ApplyResources(Me.btnEditHolidays, "btnEditHolidays")
        Me.btnEditHolidays.Name = "btnEditHolidays"
        Me.btnEditHolidays.UseVisualStyleBackColor = True
        '
        'btnAddHolidays
        '
        resources.ApplyResources(Me.btnAddHolidays, "btnAddHolidays")
        Me.btnAddHolidays.Name = "btnAddHolidays"
        Me.btnAddHolidays.UseVisualStyleBackColor = True
        '
        'taHolidays
        '
        Me.taHolidays.ClearBeforeFill = True
        '
        'tamHolidays
        '
        Me.tamHolidays.BackupDataSetBeforeUpdate = False
        Me.tamHolidays.tblAccessRightsCompanyTableAdapter = Nothing
        Me.tamHolidays.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.tamHolidays.tblAccessRightsLocationTableAdapter = Nothing
        Me.tamHolidays.tblAccessRightsShiftTableAdapter = Nothing
        Me.tamHolidays.tblAccessUsersTableAdapter = Nothing
        Me.tamHolidays.tblCompanyTableAdapter = Nothing
        Me.tamHolidays.tblDepartmentTableAdapter = Nothing
        Me.tamHolidays.tblHolidaysTableAdapter = Me.taHolidays
        Me.tamHolidays.tblJobTableAdapter = Nothing
        Me.tamHolidays.tblJuryTableAdapter = Nothing
        Me.tamHolidays.tblLocationTableAdapter = Nothing
        Me.tamHolidays.tblOvertimeTableAdapter = Nothing
        Me.tamHolidays.tblPayTypeTableAdapter = Nothing
        Me.tamHolidays.tblPersonTableAdapter = Nothing
        Me.tamHolidays.tblProfileTableAdapter = Me.taProfile
        Me.tamHolidays.tblPTOTableAdapter = Nothing
        Me.tamHolidays.tblShiftTableAdapter = Nothing
        Me.tamHolidays.tblSystemTableAdapter = Nothing
        Me.tamHolidays.tblTotalsTableAdapter = Nothing
        Me.tamHolidays.tblTransactionsTableAdapter = Nothing
        Me.tamHolidays.tblVacationTableAdapter = Nothing
        Me.tamHolidays.tblWarningsTableAdapter = Nothing
        Me.tamHolidays.UpdateOrder = FenlaLor.DSSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'taProfile
        '
        Me.taProfile.ClearBeforeFill = True
        '
        'bsProfile
        '
        Me.bsProfile.DataMember = "tblProfile"
        Me.bsProfile.DataSource = Me.DSSetup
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
        'WizHoliday
        '
        Me.AcceptButton = Me.btnNext
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.Controls.Add(Me.lblHelp)
        Me.Controls.Add(Me.lboxHolidaysNames)
        Me.Controls.Add(Me.btnDeleteHolidays)
        Me.Controls.Add(Me.btnEditHolidays)
        Me.Controls.Add(Me.btnAddHolidays)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblExplain)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WizHoliday"
        Me.ShowInTaskbar = False
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsHolidays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsProfile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblExplain As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lboxHolidaysNames As System.Windows.Forms.ListBox
    Friend WithEvents btnDeleteHolidays As System.Windows.Forms.Button
    Friend WithEvents btnEditHolidays As System.Windows.Forms.Button
    Friend WithEvents btnAddHolidays As System.Windows.Forms.Button
    Friend WithEvents DSSetup As FenlaLor.DSSetup
    Friend WithEvents bsHolidays As System.Windows.Forms.BindingSource
    Friend WithEvents taHolidays As FenlaLor.DSSetupTableAdapters.tblHolidaysTableAdapter
    Friend WithEvents tamHolidays As FenlaLor.DSSetupTableAdapters.TableAdapterManager
    Friend WithEvents taProfile As FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter
    Friend WithEvents bsProfile As System.Windows.Forms.BindingSource
    Friend WithEvents lblHelp As System.Windows.Forms.LinkLabel
End Class
