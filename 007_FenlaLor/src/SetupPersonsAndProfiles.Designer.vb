<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupPersonsAndProfiles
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetupPersonsAndProfiles))
        Me.btnEditProfile = New System.Windows.Forms.Button()
        Me.btnDeleteProfile = New System.Windows.Forms.Button()
        Me.tvProfiles = New System.Windows.Forms.TreeView()
        Me.ilImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAddNewPerson = New System.Windows.Forms.Button()
        Me.btnEditPerson = New System.Windows.Forms.Button()
        Me.btnQuit = New System.Windows.Forms.Button()
        Me.btnDeletePerson = New System.Windows.Forms.Button()
        Me.panAddProfiles = New System.Windows.Forms.Panel()
        Me.dsSetup = New FenlaLor.DSSetup()
        Me.bsTblPerson = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblPerson = New FenlaLor.DSSetupTableAdapters.tblPersonTableAdapter()
        Me.bsTblProfile = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblProfile = New FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter()
        Me.tamSetupPersonsAndProfiles = New FenlaLor.DSSetupTableAdapters.TableAdapterManager()
        Me.bsTblTransactions = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblTransactions = New FenlaLor.DSSetupTableAdapters.tblTransactionsTableAdapter()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ilLargeIcon = New System.Windows.Forms.ImageList(Me.components)
        Me.gboxProfile = New System.Windows.Forms.GroupBox()
        Me.btnAddNewPayrollProfile = New System.Windows.Forms.Button()
        Me.btnAddNewJobtaskingProfile = New System.Windows.Forms.Button()
        Me.btnAddNewLockProfile = New System.Windows.Forms.Button()
        Me.panAddProfiles.SuspendLayout()
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblPerson, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxProfile.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnEditProfile
        '
        Me.btnEditProfile.Enabled = False
        Me.btnEditProfile.Location = New System.Drawing.Point(21, 183)
        Me.btnEditProfile.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnEditProfile.Name = "btnEditProfile"
        Me.btnEditProfile.Size = New System.Drawing.Size(164, 35)
        Me.btnEditProfile.TabIndex = 8
        Me.btnEditProfile.Text = "Edit Profile"
        Me.btnEditProfile.UseVisualStyleBackColor = True
        '
        'btnDeleteProfile
        '
        Me.btnDeleteProfile.Enabled = False
        Me.btnDeleteProfile.Location = New System.Drawing.Point(21, 237)
        Me.btnDeleteProfile.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnDeleteProfile.Name = "btnDeleteProfile"
        Me.btnDeleteProfile.Size = New System.Drawing.Size(164, 35)
        Me.btnDeleteProfile.TabIndex = 9
        Me.btnDeleteProfile.Text = "Delete Profile"
        Me.btnDeleteProfile.UseVisualStyleBackColor = True
        '
        'tvProfiles
        '
        Me.tvProfiles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tvProfiles.ImageIndex = 3
        Me.tvProfiles.ImageList = Me.ilImages
        Me.tvProfiles.Location = New System.Drawing.Point(21, 23)
        Me.tvProfiles.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tvProfiles.Name = "tvProfiles"
        Me.tvProfiles.SelectedImageIndex = 0
        Me.tvProfiles.Size = New System.Drawing.Size(173, 454)
        Me.tvProfiles.TabIndex = 1
        '
        'ilImages
        '
        Me.ilImages.ImageStream = CType(resources.GetObject("ilImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilImages.TransparentColor = System.Drawing.Color.Transparent
        Me.ilImages.Images.SetKeyName(0, "Person.ico")
        Me.ilImages.Images.SetKeyName(1, "Payroll Profile.ico")
        Me.ilImages.Images.SetKeyName(2, "Job Profile.ico")
        Me.ilImages.Images.SetKeyName(3, "key Profile.ico")
        '
        'btnAddNewPerson
        '
        Me.btnAddNewPerson.Location = New System.Drawing.Point(222, 23)
        Me.btnAddNewPerson.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAddNewPerson.Name = "btnAddNewPerson"
        Me.btnAddNewPerson.Size = New System.Drawing.Size(124, 38)
        Me.btnAddNewPerson.TabIndex = 0
        Me.btnAddNewPerson.Text = "Add Person"
        Me.btnAddNewPerson.UseVisualStyleBackColor = True
        '
        'btnEditPerson
        '
        Me.btnEditPerson.Enabled = False
        Me.btnEditPerson.Location = New System.Drawing.Point(222, 69)
        Me.btnEditPerson.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnEditPerson.Name = "btnEditPerson"
        Me.btnEditPerson.Size = New System.Drawing.Size(124, 38)
        Me.btnEditPerson.TabIndex = 3
        Me.btnEditPerson.Text = "Edit Person"
        Me.btnEditPerson.UseVisualStyleBackColor = True
        '
        'btnQuit
        '
        Me.btnQuit.Location = New System.Drawing.Point(162, 497)
        Me.btnQuit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(124, 28)
        Me.btnQuit.TabIndex = 999
        Me.btnQuit.Text = "Close"
        Me.btnQuit.UseVisualStyleBackColor = True
        '
        'btnDeletePerson
        '
        Me.btnDeletePerson.Enabled = False
        Me.btnDeletePerson.Location = New System.Drawing.Point(222, 117)
        Me.btnDeletePerson.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnDeletePerson.Name = "btnDeletePerson"
        Me.btnDeletePerson.Size = New System.Drawing.Size(124, 38)
        Me.btnDeletePerson.TabIndex = 2
        Me.btnDeletePerson.Text = "Delete Person"
        Me.btnDeletePerson.UseVisualStyleBackColor = True
        '
        'panAddProfiles
        '
        Me.panAddProfiles.BackColor = System.Drawing.Color.Transparent
        Me.panAddProfiles.Controls.Add(Me.btnAddNewPayrollProfile)
        Me.panAddProfiles.Controls.Add(Me.btnAddNewJobtaskingProfile)
        Me.panAddProfiles.Controls.Add(Me.btnAddNewLockProfile)
        Me.panAddProfiles.Enabled = False
        Me.panAddProfiles.Location = New System.Drawing.Point(6, 20)
        Me.panAddProfiles.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.panAddProfiles.Name = "panAddProfiles"
        Me.panAddProfiles.Size = New System.Drawing.Size(193, 155)
        Me.panAddProfiles.TabIndex = 184
        Me.panAddProfiles.TabStop = True
        '
        'dsSetup
        '
        Me.dsSetup.DataSetName = "DSSetup"
        Me.dsSetup.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsTblPerson
        '
        Me.bsTblPerson.DataMember = "tblPerson"
        Me.bsTblPerson.DataSource = Me.dsSetup
        '
        'taTblPerson
        '
        Me.taTblPerson.ClearBeforeFill = True
        '
        'bsTblProfile
        '
        Me.bsTblProfile.DataMember = "tblProfile"
        Me.bsTblProfile.DataSource = Me.dsSetup
        '
        'taTblProfile
        '
        Me.taTblProfile.ClearBeforeFill = True
        '
        'tamSetupPersonsAndProfiles
        '
        Me.tamSetupPersonsAndProfiles.BackupDataSetBeforeUpdate = False
        Me.tamSetupPersonsAndProfiles.tblAccessRightsCompanyTableAdapter = Nothing
        Me.tamSetupPersonsAndProfiles.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.tamSetupPersonsAndProfiles.tblAccessRightsLocationTableAdapter = Nothing
        Me.tamSetupPersonsAndProfiles.tblAccessRightsShiftTableAdapter = Nothing
        Me.tamSetupPersonsAndProfiles.tblAccessUsersTableAdapter = Nothing
        Me.tamSetupPersonsAndProfiles.tblCompanyTableAdapter = Nothing
        Me.tamSetupPersonsAndProfiles.tblDepartmentTableAdapter = Nothing
        Me.tamSetupPersonsAndProfiles.tblHolidaysTableAdapter = Nothing
        Me.tamSetupPersonsAndProfiles.tblJobTableAdapter = Nothing
        Me.tamSetupPersonsAndProfiles.tblJuryTableAdapter = Nothing
        Me.tamSetupPersonsAndProfiles.tblLocationTableAdapter = Nothing
        Me.tamSetupPersonsAndProfiles.tblOvertimeTableAdapter = Nothing
        Me.tamSetupPersonsAndProfiles.tblPayTypeTableAdapter = Nothing
        Me.tamSetupPersonsAndProfiles.tblPersonTableAdapter = Me.taTblPerson
        Me.tamSetupPersonsAndProfiles.tblProfileTableAdapter = Me.taTblProfile
        Me.tamSetupPersonsAndProfiles.tblPTOTableAdapter = Nothing
        Me.tamSetupPersonsAndProfiles.tblShiftTableAdapter = Nothing
        Me.tamSetupPersonsAndProfiles.tblSystemTableAdapter = Nothing
        Me.tamSetupPersonsAndProfiles.tblTotalsTableAdapter = Nothing
        Me.tamSetupPersonsAndProfiles.tblTransactionsTableAdapter = Nothing
        Me.tamSetupPersonsAndProfiles.tblVacationTableAdapter = Nothing
        Me.tamSetupPersonsAndProfiles.UpdateOrder = FenlaLor.DSSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'bsTblTransactions
        '
        Me.bsTblTransactions.DataMember = "tblTransactions"
        Me.bsTblTransactions.DataSource = Me.dsSetup
        '
        'taTblTransactions
        '
        Me.taTblTransactions.ClearBeforeFill = True
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'ilLargeIcon
        '
        Me.ilLargeIcon.ImageStream = CType(resources.GetObject("ilLargeIcon.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilLargeIcon.TransparentColor = System.Drawing.SystemColors.ButtonFace
        Me.ilLargeIcon.Images.SetKeyName(0, "Person.ico")
        Me.ilLargeIcon.Images.SetKeyName(1, "Payroll Profile.ico")
        Me.ilLargeIcon.Images.SetKeyName(2, "Job Profile.ico")
        Me.ilLargeIcon.Images.SetKeyName(3, "key Profile.ico")
        '
        'gboxProfile
        '
        Me.gboxProfile.Controls.Add(Me.panAddProfiles)
        Me.gboxProfile.Controls.Add(Me.btnDeleteProfile)
        Me.gboxProfile.Controls.Add(Me.btnEditProfile)
        Me.gboxProfile.Location = New System.Drawing.Point(226, 181)
        Me.gboxProfile.Name = "gboxProfile"
        Me.gboxProfile.Size = New System.Drawing.Size(224, 296)
        Me.gboxProfile.TabIndex = 1000
        Me.gboxProfile.TabStop = False
        Me.gboxProfile.Text = "Profile Setup"
        '
        'btnAddNewPayrollProfile
        '
        Me.btnAddNewPayrollProfile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAddNewPayrollProfile.ImageKey = "Payroll Profile.ico"
        Me.btnAddNewPayrollProfile.ImageList = Me.ilLargeIcon
        Me.btnAddNewPayrollProfile.Location = New System.Drawing.Point(15, 13)
        Me.btnAddNewPayrollProfile.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAddNewPayrollProfile.Name = "btnAddNewPayrollProfile"
        Me.btnAddNewPayrollProfile.Size = New System.Drawing.Size(164, 38)
        Me.btnAddNewPayrollProfile.TabIndex = 5
        Me.btnAddNewPayrollProfile.Text = "Add Payroll Profile"
        Me.btnAddNewPayrollProfile.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAddNewPayrollProfile.UseVisualStyleBackColor = True
        '
        'btnAddNewJobtaskingProfile
        '
        Me.btnAddNewJobtaskingProfile.ImageIndex = 2
        Me.btnAddNewJobtaskingProfile.ImageList = Me.ilLargeIcon
        Me.btnAddNewJobtaskingProfile.Location = New System.Drawing.Point(15, 59)
        Me.btnAddNewJobtaskingProfile.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAddNewJobtaskingProfile.Name = "btnAddNewJobtaskingProfile"
        Me.btnAddNewJobtaskingProfile.Size = New System.Drawing.Size(164, 36)
        Me.btnAddNewJobtaskingProfile.TabIndex = 6
        Me.btnAddNewJobtaskingProfile.Text = "Add Job Tracking Profile"
        Me.btnAddNewJobtaskingProfile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAddNewJobtaskingProfile.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAddNewJobtaskingProfile.UseVisualStyleBackColor = True
        '
        'btnAddNewLockProfile
        '
        Me.btnAddNewLockProfile.ImageIndex = 3
        Me.btnAddNewLockProfile.ImageList = Me.ilLargeIcon
        Me.btnAddNewLockProfile.Location = New System.Drawing.Point(15, 107)
        Me.btnAddNewLockProfile.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAddNewLockProfile.Name = "btnAddNewLockProfile"
        Me.btnAddNewLockProfile.Size = New System.Drawing.Size(164, 35)
        Me.btnAddNewLockProfile.TabIndex = 7
        Me.btnAddNewLockProfile.Text = "Add Lock Profile"
        Me.btnAddNewLockProfile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAddNewLockProfile.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAddNewLockProfile.UseVisualStyleBackColor = True
        '
        'SetupPersonsAndProfiles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(471, 550)
        Me.Controls.Add(Me.btnDeletePerson)
        Me.Controls.Add(Me.gboxProfile)
        Me.Controls.Add(Me.btnQuit)
        Me.Controls.Add(Me.btnEditPerson)
        Me.Controls.Add(Me.btnAddNewPerson)
        Me.Controls.Add(Me.tvProfiles)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetupPersonsAndProfiles"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Setup Persons and Profiles"
        Me.panAddProfiles.ResumeLayout(False)
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblPerson, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxProfile.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnAddNewPayrollProfile As System.Windows.Forms.Button
    Friend WithEvents btnEditProfile As System.Windows.Forms.Button
    Friend WithEvents btnDeleteProfile As System.Windows.Forms.Button
    Friend WithEvents tvProfiles As System.Windows.Forms.TreeView
    Friend WithEvents btnAddNewPerson As System.Windows.Forms.Button
    Friend WithEvents btnAddNewJobtaskingProfile As System.Windows.Forms.Button
    Friend WithEvents btnAddNewLockProfile As System.Windows.Forms.Button
    Friend WithEvents btnEditPerson As System.Windows.Forms.Button
    Friend WithEvents dsSetup As FenlaLor.DSSetup
    Friend WithEvents bsTblPerson As System.Windows.Forms.BindingSource
    Friend WithEvents taTblPerson As FenlaLor.DSSetupTableAdapters.tblPersonTableAdapter
    Friend WithEvents bsTblProfile As System.Windows.Forms.BindingSource
    Friend WithEvents taTblProfile As FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents btnDeletePerson As System.Windows.Forms.Button
    Friend WithEvents tamSetupPersonsAndProfiles As FenlaLor.DSSetupTableAdapters.TableAdapterManager
    Friend WithEvents ilImages As System.Windows.Forms.ImageList
    Friend WithEvents panAddProfiles As System.Windows.Forms.Panel
    Friend WithEvents bsTblTransactions As System.Windows.Forms.BindingSource
    Friend WithEvents taTblTransactions As FenlaLor.DSSetupTableAdapters.tblTransactionsTableAdapter
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ilLargeIcon As System.Windows.Forms.ImageList
    Friend WithEvents gboxProfile As System.Windows.Forms.GroupBox
End Class
