<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeletePayTypeOptions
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
        Me.txtProfileList = New System.Windows.Forms.TextBox()
        Me.lblListForeignKeys = New System.Windows.Forms.Label()
        Me.lblExplainButtons = New System.Windows.Forms.Label()
        Me.btnDeleteAndSetDefault = New System.Windows.Forms.Button()
        Me.btnAbortDeletion = New System.Windows.Forms.Button()
        Me.dsSetup = New FenlaLor.DSSetup()
        Me.bsTblProfile = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblProfile = New FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter()
        Me.bsPayType = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblPayType = New FenlaLor.DSSetupTableAdapters.tblPayTypeTableAdapter()
        Me.tamDeletePayTypeOptions = New FenlaLor.DSSetupTableAdapters.TableAdapterManager()
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPayType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtProfileList
        '
        Me.txtProfileList.Location = New System.Drawing.Point(96, 89)
        Me.txtProfileList.Multiline = True
        Me.txtProfileList.Name = "txtProfileList"
        Me.txtProfileList.ReadOnly = True
        Me.txtProfileList.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtProfileList.Size = New System.Drawing.Size(177, 121)
        Me.txtProfileList.TabIndex = 9
        '
        'lblListForeignKeys
        '
        Me.lblListForeignKeys.Location = New System.Drawing.Point(107, 26)
        Me.lblListForeignKeys.Name = "lblListForeignKeys"
        Me.lblListForeignKeys.Size = New System.Drawing.Size(146, 45)
        Me.lblListForeignKeys.TabIndex = 8
        Me.lblListForeignKeys.Text = "The following Profiles have this Pay Type selected:"
        Me.lblListForeignKeys.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblExplainButtons
        '
        Me.lblExplainButtons.Location = New System.Drawing.Point(56, 237)
        Me.lblExplainButtons.Name = "lblExplainButtons"
        Me.lblExplainButtons.Size = New System.Drawing.Size(276, 55)
        Me.lblExplainButtons.TabIndex = 7
        Me.lblExplainButtons.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDeleteAndSetDefault
        '
        Me.btnDeleteAndSetDefault.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDeleteAndSetDefault.Location = New System.Drawing.Point(78, 314)
        Me.btnDeleteAndSetDefault.Name = "btnDeleteAndSetDefault"
        Me.btnDeleteAndSetDefault.Size = New System.Drawing.Size(80, 40)
        Me.btnDeleteAndSetDefault.TabIndex = 5
        Me.btnDeleteAndSetDefault.Text = "Delete/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set Defaults"
        '
        'btnAbortDeletion
        '
        Me.btnAbortDeletion.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAbortDeletion.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAbortDeletion.Location = New System.Drawing.Point(223, 314)
        Me.btnAbortDeletion.Name = "btnAbortDeletion"
        Me.btnAbortDeletion.Size = New System.Drawing.Size(80, 40)
        Me.btnAbortDeletion.TabIndex = 6
        Me.btnAbortDeletion.Text = "Abort Deletion"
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
        'bsPayType
        '
        Me.bsPayType.DataMember = "tblPayType"
        Me.bsPayType.DataSource = Me.dsSetup
        '
        'taTblPayType
        '
        Me.taTblPayType.ClearBeforeFill = True
        '
        'tamDeletePayTypeOptions
        '
        Me.tamDeletePayTypeOptions.BackupDataSetBeforeUpdate = False
        Me.tamDeletePayTypeOptions.tblAccessRightsCompanyTableAdapter = Nothing
        Me.tamDeletePayTypeOptions.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.tamDeletePayTypeOptions.tblAccessRightsLocationTableAdapter = Nothing
        Me.tamDeletePayTypeOptions.tblAccessRightsShiftTableAdapter = Nothing
        Me.tamDeletePayTypeOptions.tblAccessUsersTableAdapter = Nothing
        Me.tamDeletePayTypeOptions.tblCompanyTableAdapter = Nothing
        Me.tamDeletePayTypeOptions.tblDepartmentTableAdapter = Nothing
        Me.tamDeletePayTypeOptions.tblHolidaysTableAdapter = Nothing
        Me.tamDeletePayTypeOptions.tblJobTableAdapter = Nothing
        Me.tamDeletePayTypeOptions.tblJuryTableAdapter = Nothing
        Me.tamDeletePayTypeOptions.tblLocationTableAdapter = Nothing
        Me.tamDeletePayTypeOptions.tblOvertimeTableAdapter = Nothing
        Me.tamDeletePayTypeOptions.tblPayTypeTableAdapter = Me.taTblPayType
        Me.tamDeletePayTypeOptions.tblPersonTableAdapter = Nothing
        Me.tamDeletePayTypeOptions.tblProfileTableAdapter = Me.taTblProfile
        Me.tamDeletePayTypeOptions.tblPTOTableAdapter = Nothing
        Me.tamDeletePayTypeOptions.tblShiftTableAdapter = Nothing
        Me.tamDeletePayTypeOptions.tblSystemTableAdapter = Nothing
        Me.tamDeletePayTypeOptions.tblTotalsTableAdapter = Nothing
        Me.tamDeletePayTypeOptions.tblTransactionsTableAdapter = Nothing
        Me.tamDeletePayTypeOptions.tblVacationTableAdapter = Nothing
        Me.tamDeletePayTypeOptions.UpdateOrder = FenlaLor.DSSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DeletePayTypeOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(389, 380)
        Me.Controls.Add(Me.txtProfileList)
        Me.Controls.Add(Me.lblListForeignKeys)
        Me.Controls.Add(Me.lblExplainButtons)
        Me.Controls.Add(Me.btnDeleteAndSetDefault)
        Me.Controls.Add(Me.btnAbortDeletion)
        Me.Name = "DeletePayTypeOptions"
        Me.Text = "Delete Pay Type Options"
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPayType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dsSetup As FenlaLor.DSSetup
    Friend WithEvents bsTblProfile As System.Windows.Forms.BindingSource
    Friend WithEvents taTblProfile As FenlaLor.DSSetupTableAdapters.tblProfileTableAdapter
    Friend WithEvents bsPayType As System.Windows.Forms.BindingSource
    Friend WithEvents taTblPayType As FenlaLor.DSSetupTableAdapters.tblPayTypeTableAdapter
    Friend WithEvents tamDeletePayTypeOptions As FenlaLor.DSSetupTableAdapters.TableAdapterManager
    Friend WithEvents txtProfileList As System.Windows.Forms.TextBox
    Friend WithEvents lblListForeignKeys As System.Windows.Forms.Label
    Friend WithEvents lblExplainButtons As System.Windows.Forms.Label
    Friend WithEvents btnDeleteAndSetDefault As System.Windows.Forms.Button
    Friend WithEvents btnAbortDeletion As System.Windows.Forms.Button
End Class
