<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeleteCompanyOptions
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
        Me.dsSetup = New FenlaLor.DSSetup
        Me.bsTblProfile = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblProfile = New FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter
        Me.taTblTransactions = New FenlaLor.DSSetupTableAdapters.tblTransactionsTableAdapter
        Me.bsTblTransactions = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTblCompany = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblCompany = New FenlaLor.DSSetupTableAdapters.tblCompanyTableAdapter
        Me.tamDeleteCompanyOptions = New FenlaLor.DSSetupTableAdapters.TableAdapterManager
        Me.txtProfileList = New System.Windows.Forms.TextBox
        Me.lblListForeignKeys = New System.Windows.Forms.Label
        Me.lblExplainButtons = New System.Windows.Forms.Label
        Me.btnDeleteAndSetDefault = New System.Windows.Forms.Button
        Me.btnAbortDeletion = New System.Windows.Forms.Button
        Me.taTblAccessRightsCompany = New FenlaLor.DSSetupTableAdapters.tblAccessRightsCompanyTableAdapter
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dsSetup
        '
        Me.dsSetup.DataSetName = "DSSetup"
        Me.dsSetup.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'taTblTransactions
        '
        Me.taTblTransactions.ClearBeforeFill = True
        '
        'bsTblTransactions
        '
        Me.bsTblTransactions.DataMember = "tblTransactions"
        Me.bsTblTransactions.DataSource = Me.dsSetup
        '
        'bsTblCompany
        '
        Me.bsTblCompany.DataMember = "tblCompany"
        Me.bsTblCompany.DataSource = Me.dsSetup
        '
        'taTblCompany
        '
        Me.taTblCompany.ClearBeforeFill = True
        '
        'tamDeleteCompanyOptions
        '
        Me.tamDeleteCompanyOptions.BackupDataSetBeforeUpdate = False
        Me.tamDeleteCompanyOptions.tblAccessRightsCompanyTableAdapter = Nothing
        Me.tamDeleteCompanyOptions.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.tamDeleteCompanyOptions.tblAccessRightsLocationTableAdapter = Nothing
        Me.tamDeleteCompanyOptions.tblAccessRightsShiftTableAdapter = Nothing
        Me.tamDeleteCompanyOptions.tblAccessUsersTableAdapter = Nothing
        Me.tamDeleteCompanyOptions.tblCompanyTableAdapter = Me.taTblCompany
        Me.tamDeleteCompanyOptions.tblDepartmentTableAdapter = Nothing
        Me.tamDeleteCompanyOptions.tblHolidaysTableAdapter = Nothing
        Me.tamDeleteCompanyOptions.tblJobTableAdapter = Nothing
        Me.tamDeleteCompanyOptions.tblJuryTableAdapter = Nothing
        Me.tamDeleteCompanyOptions.tblLocationTableAdapter = Nothing
        Me.tamDeleteCompanyOptions.tblOvertimeTableAdapter = Nothing
        Me.tamDeleteCompanyOptions.tblPayTypeTableAdapter = Nothing
        Me.tamDeleteCompanyOptions.tblPersonTableAdapter = Nothing
        Me.tamDeleteCompanyOptions.tblProfileTableAdapter = Me.taTblProfile
        Me.tamDeleteCompanyOptions.tblPTOTableAdapter = Nothing
        Me.tamDeleteCompanyOptions.tblShiftTableAdapter = Nothing
        Me.tamDeleteCompanyOptions.tblSystemTableAdapter = Nothing
        Me.tamDeleteCompanyOptions.tblTotalsTableAdapter = Nothing
        Me.tamDeleteCompanyOptions.tblTransactionsTableAdapter = Nothing
        Me.tamDeleteCompanyOptions.tblVacationTableAdapter = Nothing
        Me.tamDeleteCompanyOptions.UpdateOrder = FenlaLor.DSSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'txtProfileList
        '
        Me.txtProfileList.Location = New System.Drawing.Point(96, 89)
        Me.txtProfileList.Multiline = True
        Me.txtProfileList.Name = "txtProfileList"
        Me.txtProfileList.ReadOnly = True
        Me.txtProfileList.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtProfileList.Size = New System.Drawing.Size(177, 121)
        Me.txtProfileList.TabIndex = 19
        '
        'lblListForeignKeys
        '
        Me.lblListForeignKeys.Location = New System.Drawing.Point(107, 26)
        Me.lblListForeignKeys.Name = "lblListForeignKeys"
        Me.lblListForeignKeys.Size = New System.Drawing.Size(146, 45)
        Me.lblListForeignKeys.TabIndex = 18
        Me.lblListForeignKeys.Text = "The following Profiles have this Pay Type selected:"
        Me.lblListForeignKeys.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblExplainButtons
        '
        Me.lblExplainButtons.Location = New System.Drawing.Point(56, 237)
        Me.lblExplainButtons.Name = "lblExplainButtons"
        Me.lblExplainButtons.Size = New System.Drawing.Size(276, 55)
        Me.lblExplainButtons.TabIndex = 17
        Me.lblExplainButtons.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDeleteAndSetDefault
        '
        Me.btnDeleteAndSetDefault.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDeleteAndSetDefault.Location = New System.Drawing.Point(78, 314)
        Me.btnDeleteAndSetDefault.Name = "btnDeleteAndSetDefault"
        Me.btnDeleteAndSetDefault.Size = New System.Drawing.Size(80, 40)
        Me.btnDeleteAndSetDefault.TabIndex = 15
        Me.btnDeleteAndSetDefault.Text = "Delete/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set Defaults"
        '
        'btnAbortDeletion
        '
        Me.btnAbortDeletion.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAbortDeletion.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAbortDeletion.Location = New System.Drawing.Point(223, 314)
        Me.btnAbortDeletion.Name = "btnAbortDeletion"
        Me.btnAbortDeletion.Size = New System.Drawing.Size(80, 40)
        Me.btnAbortDeletion.TabIndex = 16
        Me.btnAbortDeletion.Text = "Abort Deletion"
        '
        'taTblAccessRightsCompany
        '
        Me.taTblAccessRightsCompany.ClearBeforeFill = True
        '
        'DeleteCompanyOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(389, 380)
        Me.Controls.Add(Me.txtProfileList)
        Me.Controls.Add(Me.lblListForeignKeys)
        Me.Controls.Add(Me.lblExplainButtons)
        Me.Controls.Add(Me.btnDeleteAndSetDefault)
        Me.Controls.Add(Me.btnAbortDeletion)
        Me.Name = "DeleteCompanyOptions"
        Me.Text = "Delete Company Options"
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblCompany, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dsSetup As FenlaLor.DSSetup
    Friend WithEvents bsTblProfile As System.Windows.Forms.BindingSource
    Friend WithEvents taTblProfile As FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter
    Friend WithEvents taTblTransactions As FenlaLor.DSSetupTableAdapters.tblTransactionsTableAdapter
    Friend WithEvents bsTblTransactions As System.Windows.Forms.BindingSource
    Friend WithEvents bsTblCompany As System.Windows.Forms.BindingSource
    Friend WithEvents taTblCompany As FenlaLor.DSSetupTableAdapters.tblCompanyTableAdapter
    Friend WithEvents tamDeleteCompanyOptions As FenlaLor.DSSetupTableAdapters.TableAdapterManager
    Friend WithEvents txtProfileList As System.Windows.Forms.TextBox
    Friend WithEvents lblListForeignKeys As System.Windows.Forms.Label
    Friend WithEvents lblExplainButtons As System.Windows.Forms.Label
    Friend WithEvents btnDeleteAndSetDefault As System.Windows.Forms.Button
    Friend WithEvents btnAbortDeletion As System.Windows.Forms.Button
    Friend WithEvents taTblAccessRightsCompany As FenlaLor.DSSetupTableAdapters.tblAccessRightsCompanyTableAdapter
End Class
