<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeleteLocationOptions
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
        Me.bsTblLocation = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblLocation = New FenlaLor.DSSetupTableAdapters.tblLocationTableAdapter
        Me.tamDeleteLocationOptions = New FenlaLor.DSSetupTableAdapters.TableAdapterManager
        Me.txtProfileList = New System.Windows.Forms.TextBox
        Me.lblListForeignKeys = New System.Windows.Forms.Label
        Me.lblExplainButtons = New System.Windows.Forms.Label
        Me.btnDeleteAndSetDefault = New System.Windows.Forms.Button
        Me.btnAbortDeletion = New System.Windows.Forms.Button
        Me.taTblAccessRightsLocation = New FenlaLor.DSSetupTableAdapters.tblAccessRightsLocationTableAdapter
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblLocation, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'bsTblLocation
        '
        Me.bsTblLocation.DataMember = "tblLocation"
        Me.bsTblLocation.DataSource = Me.dsSetup
        '
        'taTblLocation
        '
        Me.taTblLocation.ClearBeforeFill = True
        '
        'tamDeleteLocationOptions
        '
        Me.tamDeleteLocationOptions.BackupDataSetBeforeUpdate = False
        Me.tamDeleteLocationOptions.tblAccessRightsCompanyTableAdapter = Nothing
        Me.tamDeleteLocationOptions.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.tamDeleteLocationOptions.tblAccessRightsLocationTableAdapter = Nothing
        Me.tamDeleteLocationOptions.tblAccessRightsShiftTableAdapter = Nothing
        Me.tamDeleteLocationOptions.tblAccessUsersTableAdapter = Nothing
        Me.tamDeleteLocationOptions.tblCompanyTableAdapter = Nothing
        Me.tamDeleteLocationOptions.tblDepartmentTableAdapter = Nothing
        Me.tamDeleteLocationOptions.tblHolidaysTableAdapter = Nothing
        Me.tamDeleteLocationOptions.tblJobTableAdapter = Nothing
        Me.tamDeleteLocationOptions.tblJuryTableAdapter = Nothing
        Me.tamDeleteLocationOptions.tblLocationTableAdapter = Me.taTblLocation
        Me.tamDeleteLocationOptions.tblOvertimeTableAdapter = Nothing
        Me.tamDeleteLocationOptions.tblPayTypeTableAdapter = Nothing
        Me.tamDeleteLocationOptions.tblPersonTableAdapter = Nothing
        Me.tamDeleteLocationOptions.tblProfileTableAdapter = Me.taTblProfile
        Me.tamDeleteLocationOptions.tblPTOTableAdapter = Nothing
        Me.tamDeleteLocationOptions.tblShiftTableAdapter = Nothing
        Me.tamDeleteLocationOptions.tblSystemTableAdapter = Nothing
        Me.tamDeleteLocationOptions.tblTotalsTableAdapter = Nothing
        Me.tamDeleteLocationOptions.tblTransactionsTableAdapter = Me.taTblTransactions
        Me.tamDeleteLocationOptions.tblVacationTableAdapter = Nothing
        Me.tamDeleteLocationOptions.UpdateOrder = FenlaLor.DSSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'txtProfileList
        '
        Me.txtProfileList.Location = New System.Drawing.Point(96, 89)
        Me.txtProfileList.Multiline = True
        Me.txtProfileList.Name = "txtProfileList"
        Me.txtProfileList.ReadOnly = True
        Me.txtProfileList.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtProfileList.Size = New System.Drawing.Size(177, 121)
        Me.txtProfileList.TabIndex = 24
        '
        'lblListForeignKeys
        '
        Me.lblListForeignKeys.Location = New System.Drawing.Point(107, 26)
        Me.lblListForeignKeys.Name = "lblListForeignKeys"
        Me.lblListForeignKeys.Size = New System.Drawing.Size(146, 45)
        Me.lblListForeignKeys.TabIndex = 23
        Me.lblListForeignKeys.Text = "The following Profiles have this Pay Type selected:"
        Me.lblListForeignKeys.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblExplainButtons
        '
        Me.lblExplainButtons.Location = New System.Drawing.Point(56, 237)
        Me.lblExplainButtons.Name = "lblExplainButtons"
        Me.lblExplainButtons.Size = New System.Drawing.Size(276, 55)
        Me.lblExplainButtons.TabIndex = 22
        Me.lblExplainButtons.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDeleteAndSetDefault
        '
        Me.btnDeleteAndSetDefault.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDeleteAndSetDefault.Location = New System.Drawing.Point(78, 314)
        Me.btnDeleteAndSetDefault.Name = "btnDeleteAndSetDefault"
        Me.btnDeleteAndSetDefault.Size = New System.Drawing.Size(80, 40)
        Me.btnDeleteAndSetDefault.TabIndex = 20
        Me.btnDeleteAndSetDefault.Text = "Delete/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set Defaults"
        '
        'btnAbortDeletion
        '
        Me.btnAbortDeletion.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAbortDeletion.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAbortDeletion.Location = New System.Drawing.Point(223, 314)
        Me.btnAbortDeletion.Name = "btnAbortDeletion"
        Me.btnAbortDeletion.Size = New System.Drawing.Size(80, 40)
        Me.btnAbortDeletion.TabIndex = 21
        Me.btnAbortDeletion.Text = "Abort Deletion"
        '
        'taTblAccessRightsLocation
        '
        Me.taTblAccessRightsLocation.ClearBeforeFill = True
        '
        'DeleteLocationOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(389, 380)
        Me.Controls.Add(Me.txtProfileList)
        Me.Controls.Add(Me.lblListForeignKeys)
        Me.Controls.Add(Me.lblExplainButtons)
        Me.Controls.Add(Me.btnDeleteAndSetDefault)
        Me.Controls.Add(Me.btnAbortDeletion)
        Me.Name = "DeleteLocationOptions"
        Me.Text = "Delete Location Options"
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblLocation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dsSetup As FenlaLor.DSSetup
    Friend WithEvents bsTblProfile As System.Windows.Forms.BindingSource
    Friend WithEvents taTblProfile As FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter
    Friend WithEvents taTblTransactions As FenlaLor.DSSetupTableAdapters.tblTransactionsTableAdapter
    Friend WithEvents bsTblTransactions As System.Windows.Forms.BindingSource
    Friend WithEvents bsTblLocation As System.Windows.Forms.BindingSource
    Friend WithEvents taTblLocation As FenlaLor.DSSetupTableAdapters.tblLocationTableAdapter
    Friend WithEvents tamDeleteLocationOptions As FenlaLor.DSSetupTableAdapters.TableAdapterManager
    Friend WithEvents txtProfileList As System.Windows.Forms.TextBox
    Friend WithEvents lblListForeignKeys As System.Windows.Forms.Label
    Friend WithEvents lblExplainButtons As System.Windows.Forms.Label
    Friend WithEvents btnDeleteAndSetDefault As System.Windows.Forms.Button
    Friend WithEvents btnAbortDeletion As System.Windows.Forms.Button
    Friend WithEvents taTblAccessRightsLocation As FenlaLor.DSSetupTableAdapters.tblAccessRightsLocationTableAdapter
End Class
