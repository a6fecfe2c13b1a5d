<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeleteHolidaysOptions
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
        Me.btnDeleteAndSetDefault = New System.Windows.Forms.Button
        Me.btnAbortDeletion = New System.Windows.Forms.Button
        Me.lblExplainButtons = New System.Windows.Forms.Label
        Me.lblListForeignKeys = New System.Windows.Forms.Label
        Me.txtProfileList = New System.Windows.Forms.TextBox
        Me.dsSetup = New FenlaLor.DSSetup
        Me.bsTblHolidays = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTblProfile = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblHolidays = New FenlaLor.DSSetupTableAdapters.tblHolidaysTableAdapter
        Me.taTblProfile = New FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter
        Me.tamDeleteHolidaysOptions = New FenlaLor.DSSetupTableAdapters.TableAdapterManager
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblHolidays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDeleteAndSetDefault
        '
        Me.btnDeleteAndSetDefault.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDeleteAndSetDefault.Location = New System.Drawing.Point(71, 297)
        Me.btnDeleteAndSetDefault.Name = "btnDeleteAndSetDefault"
        Me.btnDeleteAndSetDefault.Size = New System.Drawing.Size(80, 40)
        Me.btnDeleteAndSetDefault.TabIndex = 0
        Me.btnDeleteAndSetDefault.Text = "Delete/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set Defaults"
        '
        'btnAbortDeletion
        '
        Me.btnAbortDeletion.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAbortDeletion.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAbortDeletion.Location = New System.Drawing.Point(216, 297)
        Me.btnAbortDeletion.Name = "btnAbortDeletion"
        Me.btnAbortDeletion.Size = New System.Drawing.Size(80, 40)
        Me.btnAbortDeletion.TabIndex = 1
        Me.btnAbortDeletion.Text = "Abort Deletion"
        '
        'lblExplainButtons
        '
        Me.lblExplainButtons.Location = New System.Drawing.Point(49, 220)
        Me.lblExplainButtons.Name = "lblExplainButtons"
        Me.lblExplainButtons.Size = New System.Drawing.Size(276, 55)
        Me.lblExplainButtons.TabIndex = 2
        Me.lblExplainButtons.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblListForeignKeys
        '
        Me.lblListForeignKeys.Location = New System.Drawing.Point(100, 9)
        Me.lblListForeignKeys.Name = "lblListForeignKeys"
        Me.lblListForeignKeys.Size = New System.Drawing.Size(146, 45)
        Me.lblListForeignKeys.TabIndex = 3
        Me.lblListForeignKeys.Text = "The following Profiles have this Holiday Schedule selected:"
        Me.lblListForeignKeys.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtProfileList
        '
        Me.txtProfileList.Location = New System.Drawing.Point(89, 72)
        Me.txtProfileList.Multiline = True
        Me.txtProfileList.Name = "txtProfileList"
        Me.txtProfileList.ReadOnly = True
        Me.txtProfileList.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtProfileList.Size = New System.Drawing.Size(177, 121)
        Me.txtProfileList.TabIndex = 4
        '
        'dsSetup
        '
        Me.dsSetup.DataSetName = "DSSetup"
        Me.dsSetup.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsTblHolidays
        '
        Me.bsTblHolidays.DataMember = "tblHolidays"
        Me.bsTblHolidays.DataSource = Me.dsSetup
        '
        'bsTblProfile
        '
        Me.bsTblProfile.DataMember = "tblProfile"
        Me.bsTblProfile.DataSource = Me.dsSetup
        '
        'taTblHolidays
        '
        Me.taTblHolidays.ClearBeforeFill = True
        '
        'taTblProfile
        '
        Me.taTblProfile.ClearBeforeFill = True
        '
        'tamDeleteHolidaysOptions
        '
        Me.tamDeleteHolidaysOptions.BackupDataSetBeforeUpdate = False
        Me.tamDeleteHolidaysOptions.tblAccessRightsCompanyTableAdapter = Nothing
        Me.tamDeleteHolidaysOptions.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.tamDeleteHolidaysOptions.tblAccessRightsLocationTableAdapter = Nothing
        Me.tamDeleteHolidaysOptions.tblAccessRightsShiftTableAdapter = Nothing
        Me.tamDeleteHolidaysOptions.tblAccessUsersTableAdapter = Nothing
        Me.tamDeleteHolidaysOptions.tblCompanyTableAdapter = Nothing
        Me.tamDeleteHolidaysOptions.tblDepartmentTableAdapter = Nothing
        Me.tamDeleteHolidaysOptions.tblHolidaysTableAdapter = Me.taTblHolidays
        Me.tamDeleteHolidaysOptions.tblJobTableAdapter = Nothing
        Me.tamDeleteHolidaysOptions.tblJuryTableAdapter = Nothing
        Me.tamDeleteHolidaysOptions.tblLocationTableAdapter = Nothing
        Me.tamDeleteHolidaysOptions.tblOvertimeTableAdapter = Nothing
        Me.tamDeleteHolidaysOptions.tblPayTypeTableAdapter = Nothing
        Me.tamDeleteHolidaysOptions.tblPersonTableAdapter = Nothing
        Me.tamDeleteHolidaysOptions.tblProfileTableAdapter = Me.taTblProfile
        Me.tamDeleteHolidaysOptions.tblPTOTableAdapter = Nothing
        Me.tamDeleteHolidaysOptions.tblShiftTableAdapter = Nothing
        Me.tamDeleteHolidaysOptions.tblSystemTableAdapter = Nothing
        Me.tamDeleteHolidaysOptions.tblTotalsTableAdapter = Nothing
        Me.tamDeleteHolidaysOptions.tblTransactionsTableAdapter = Nothing
        Me.tamDeleteHolidaysOptions.tblVacationTableAdapter = Nothing
        Me.tamDeleteHolidaysOptions.UpdateOrder = FenlaLor.DSSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DeleteHolidaysOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(389, 380)
        Me.Controls.Add(Me.txtProfileList)
        Me.Controls.Add(Me.lblListForeignKeys)
        Me.Controls.Add(Me.lblExplainButtons)
        Me.Controls.Add(Me.btnDeleteAndSetDefault)
        Me.Controls.Add(Me.btnAbortDeletion)
        Me.Name = "DeleteHolidaysOptions"
        Me.Text = "Delete Holiday Schedule Options"
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblHolidays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnDeleteAndSetDefault As System.Windows.Forms.Button
    Friend WithEvents btnAbortDeletion As System.Windows.Forms.Button
    Friend WithEvents lblExplainButtons As System.Windows.Forms.Label
    Friend WithEvents lblListForeignKeys As System.Windows.Forms.Label
    Friend WithEvents dsSetup As FenlaLor.DSSetup
    Friend WithEvents bsTblHolidays As System.Windows.Forms.BindingSource
    Friend WithEvents bsTblProfile As System.Windows.Forms.BindingSource
    Friend WithEvents taTblHolidays As FenlaLor.DSSetupTableAdapters.tblHolidaysTableAdapter
    Friend WithEvents taTblProfile As FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter
    Friend WithEvents tamDeleteHolidaysOptions As FenlaLor.DSSetupTableAdapters.TableAdapterManager
    Friend WithEvents txtProfileList As System.Windows.Forms.TextBox
End Class
