<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeleteShiftOptions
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
        Me.bsTblShift = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblShift = New FenlaLor.DSSetupTableAdapters.tblShiftTableAdapter
        Me.tamDeleteShiftOptions = New FenlaLor.DSSetupTableAdapters.TableAdapterManager
        Me.txtProfileList = New System.Windows.Forms.TextBox
        Me.lblListForeignKeys = New System.Windows.Forms.Label
        Me.lblExplainButtons = New System.Windows.Forms.Label
        Me.btnDeleteAndSetDefault = New System.Windows.Forms.Button
        Me.btnAbortDeletion = New System.Windows.Forms.Button
        Me.taTblTransactions = New FenlaLor.DSSetupTableAdapters.tblTransactionsTableAdapter
        Me.bsTblTransactions = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblAccessRightsShift = New FenlaLor.DSSetupTableAdapters.tblAccessRightsShiftTableAdapter
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblShift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'bsTblShift
        '
        Me.bsTblShift.DataMember = "tblShift"
        Me.bsTblShift.DataSource = Me.dsSetup
        '
        'taTblShift
        '
        Me.taTblShift.ClearBeforeFill = True
        '
        'tamDeleteShiftOptions
        '
        Me.tamDeleteShiftOptions.BackupDataSetBeforeUpdate = False
        Me.tamDeleteShiftOptions.tblAccessRightsCompanyTableAdapter = Nothing
        Me.tamDeleteShiftOptions.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.tamDeleteShiftOptions.tblAccessRightsLocationTableAdapter = Nothing
        Me.tamDeleteShiftOptions.tblAccessRightsShiftTableAdapter = Nothing
        Me.tamDeleteShiftOptions.tblAccessUsersTableAdapter = Nothing
        Me.tamDeleteShiftOptions.tblCompanyTableAdapter = Nothing
        Me.tamDeleteShiftOptions.tblDepartmentTableAdapter = Nothing
        Me.tamDeleteShiftOptions.tblHolidaysTableAdapter = Nothing
        Me.tamDeleteShiftOptions.tblJobTableAdapter = Nothing
        Me.tamDeleteShiftOptions.tblJuryTableAdapter = Nothing
        Me.tamDeleteShiftOptions.tblLocationTableAdapter = Nothing
        Me.tamDeleteShiftOptions.tblOvertimeTableAdapter = Nothing
        Me.tamDeleteShiftOptions.tblPayTypeTableAdapter = Nothing
        Me.tamDeleteShiftOptions.tblPersonTableAdapter = Nothing
        Me.tamDeleteShiftOptions.tblProfileTableAdapter = Me.taTblProfile
        Me.tamDeleteShiftOptions.tblPTOTableAdapter = Nothing
        Me.tamDeleteShiftOptions.tblShiftTableAdapter = Me.taTblShift
        Me.tamDeleteShiftOptions.tblSystemTableAdapter = Nothing
        Me.tamDeleteShiftOptions.tblTotalsTableAdapter = Nothing
        Me.tamDeleteShiftOptions.tblTransactionsTableAdapter = Nothing
        Me.tamDeleteShiftOptions.tblVacationTableAdapter = Nothing
        Me.tamDeleteShiftOptions.tblWarningsTableAdapter = Nothing
        Me.tamDeleteShiftOptions.UpdateOrder = FenlaLor.DSSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'txtProfileList
        '
        Me.txtProfileList.BackColor = System.Drawing.Color.White
        Me.txtProfileList.Location = New System.Drawing.Point(39, 57)
        Me.txtProfileList.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtProfileList.Multiline = True
        Me.txtProfileList.Name = "txtProfileList"
        Me.txtProfileList.ReadOnly = True
        Me.txtProfileList.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtProfileList.Size = New System.Drawing.Size(177, 148)
        Me.txtProfileList.TabIndex = 14
        '
        'lblListForeignKeys
        '
        Me.lblListForeignKeys.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblListForeignKeys.Location = New System.Drawing.Point(22, 9)
        Me.lblListForeignKeys.Name = "lblListForeignKeys"
        Me.lblListForeignKeys.Size = New System.Drawing.Size(266, 44)
        Me.lblListForeignKeys.TabIndex = 13
        Me.lblListForeignKeys.Text = "The following Profiles are assigned to this shift."
        Me.lblListForeignKeys.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblExplainButtons
        '
        Me.lblExplainButtons.Location = New System.Drawing.Point(36, 227)
        Me.lblExplainButtons.Name = "lblExplainButtons"
        Me.lblExplainButtons.Size = New System.Drawing.Size(276, 68)
        Me.lblExplainButtons.TabIndex = 12
        Me.lblExplainButtons.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDeleteAndSetDefault
        '
        Me.btnDeleteAndSetDefault.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDeleteAndSetDefault.Location = New System.Drawing.Point(39, 317)
        Me.btnDeleteAndSetDefault.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnDeleteAndSetDefault.Name = "btnDeleteAndSetDefault"
        Me.btnDeleteAndSetDefault.Size = New System.Drawing.Size(80, 49)
        Me.btnDeleteAndSetDefault.TabIndex = 10
        Me.btnDeleteAndSetDefault.Text = "Delete/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set Defaults"
        '
        'btnAbortDeletion
        '
        Me.btnAbortDeletion.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAbortDeletion.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAbortDeletion.Location = New System.Drawing.Point(159, 317)
        Me.btnAbortDeletion.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAbortDeletion.Name = "btnAbortDeletion"
        Me.btnAbortDeletion.Size = New System.Drawing.Size(80, 49)
        Me.btnAbortDeletion.TabIndex = 11
        Me.btnAbortDeletion.Text = "Abort Deletion"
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
        'taTblAccessRightsShift
        '
        Me.taTblAccessRightsShift.ClearBeforeFill = True
        '
        'DeleteShiftOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(340, 392)
        Me.Controls.Add(Me.txtProfileList)
        Me.Controls.Add(Me.lblListForeignKeys)
        Me.Controls.Add(Me.lblExplainButtons)
        Me.Controls.Add(Me.btnDeleteAndSetDefault)
        Me.Controls.Add(Me.btnAbortDeletion)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "DeleteShiftOptions"
        Me.Text = "Delete a Shift Schedule."
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblShift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dsSetup As FenlaLor.DSSetup
    Friend WithEvents bsTblProfile As System.Windows.Forms.BindingSource
    Friend WithEvents taTblProfile As FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter
    Friend WithEvents bsTblShift As System.Windows.Forms.BindingSource
    Friend WithEvents taTblShift As FenlaLor.DSSetupTableAdapters.tblShiftTableAdapter
    Friend WithEvents tamDeleteShiftOptions As FenlaLor.DSSetupTableAdapters.TableAdapterManager
    Friend WithEvents txtProfileList As System.Windows.Forms.TextBox
    Friend WithEvents lblListForeignKeys As System.Windows.Forms.Label
    Friend WithEvents lblExplainButtons As System.Windows.Forms.Label
    Friend WithEvents btnDeleteAndSetDefault As System.Windows.Forms.Button
    Friend WithEvents btnAbortDeletion As System.Windows.Forms.Button
    Friend WithEvents taTblTransactions As FenlaLor.DSSetupTableAdapters.tblTransactionsTableAdapter
    Friend WithEvents bsTblTransactions As System.Windows.Forms.BindingSource
    Friend WithEvents taTblAccessRightsShift As FenlaLor.DSSetupTableAdapters.tblAccessRightsShiftTableAdapter
End Class
