<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeleteOvertimeOptions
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
        Me.dsSetup = New FenlaLor.DSSetup()
        Me.bsTblOvertime = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTblPaytype = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTblOvertime = New FenlaLor.DSSetupTableAdapters.tblOvertimeTableAdapter()
        Me.taTblPayType = New FenlaLor.DSSetupTableAdapters.tblPayTypeTableAdapter()
        Me.tamDeleteOvertimeOptions = New FenlaLor.DSSetupTableAdapters.TableAdapterManager()
        Me.txtPayTypeList = New System.Windows.Forms.TextBox()
        Me.lblListForeignKeys = New System.Windows.Forms.Label()
        Me.lblExplainButtons = New System.Windows.Forms.Label()
        Me.btnDeleteAndSetDefault = New System.Windows.Forms.Button()
        Me.btnAbortDeletion = New System.Windows.Forms.Button()
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblOvertime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTblPaytype, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dsSetup
        '
        Me.dsSetup.DataSetName = "DSSetup"
        Me.dsSetup.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsTblOvertime
        '
        Me.bsTblOvertime.DataMember = "tblOvertime"
        Me.bsTblOvertime.DataSource = Me.dsSetup
        '
        'bsTblPaytype
        '
        Me.bsTblPaytype.DataMember = "tblPayType"
        Me.bsTblPaytype.DataSource = Me.dsSetup
        '
        'taTblOvertime
        '
        Me.taTblOvertime.ClearBeforeFill = True
        '
        'taTblPayType
        '
        Me.taTblPayType.ClearBeforeFill = True
        '
        'tamDeleteOvertimeOptions
        '
        Me.tamDeleteOvertimeOptions.BackupDataSetBeforeUpdate = False
        Me.tamDeleteOvertimeOptions.tblAccessRightsCompanyTableAdapter = Nothing
        Me.tamDeleteOvertimeOptions.tblAccessRightsDepartmentTableAdapter = Nothing
        Me.tamDeleteOvertimeOptions.tblAccessRightsLocationTableAdapter = Nothing
        Me.tamDeleteOvertimeOptions.tblAccessRightsShiftTableAdapter = Nothing
        Me.tamDeleteOvertimeOptions.tblAccessUsersTableAdapter = Nothing
        Me.tamDeleteOvertimeOptions.tblCompanyTableAdapter = Nothing
        Me.tamDeleteOvertimeOptions.tblDepartmentTableAdapter = Nothing
        Me.tamDeleteOvertimeOptions.tblHolidaysTableAdapter = Nothing
        Me.tamDeleteOvertimeOptions.tblJobTableAdapter = Nothing
        Me.tamDeleteOvertimeOptions.tblJuryTableAdapter = Nothing
        Me.tamDeleteOvertimeOptions.tblLocationTableAdapter = Nothing
        Me.tamDeleteOvertimeOptions.tblOvertimeTableAdapter = Me.taTblOvertime
        Me.tamDeleteOvertimeOptions.tblPayTypeTableAdapter = Me.taTblPayType
        Me.tamDeleteOvertimeOptions.tblPersonTableAdapter = Nothing
        Me.tamDeleteOvertimeOptions.tblProfileTableAdapter = Nothing
        Me.tamDeleteOvertimeOptions.tblPTOTableAdapter = Nothing
        Me.tamDeleteOvertimeOptions.tblShiftTableAdapter = Nothing
        Me.tamDeleteOvertimeOptions.tblSystemTableAdapter = Nothing
        Me.tamDeleteOvertimeOptions.tblTotalsTableAdapter = Nothing
        Me.tamDeleteOvertimeOptions.tblTransactionsTableAdapter = Nothing
        Me.tamDeleteOvertimeOptions.tblVacationTableAdapter = Nothing
        Me.tamDeleteOvertimeOptions.UpdateOrder = FenlaLor.DSSetupTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'txtPayTypeList
        '
        Me.txtPayTypeList.Location = New System.Drawing.Point(96, 89)
        Me.txtPayTypeList.Multiline = True
        Me.txtPayTypeList.Name = "txtPayTypeList"
        Me.txtPayTypeList.ReadOnly = True
        Me.txtPayTypeList.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtPayTypeList.Size = New System.Drawing.Size(177, 121)
        Me.txtPayTypeList.TabIndex = 14
        '
        'lblListForeignKeys
        '
        Me.lblListForeignKeys.Location = New System.Drawing.Point(107, 26)
        Me.lblListForeignKeys.Name = "lblListForeignKeys"
        Me.lblListForeignKeys.Size = New System.Drawing.Size(146, 45)
        Me.lblListForeignKeys.TabIndex = 13
        Me.lblListForeignKeys.Text = "The following Pay Type Schedules have this Overtime Schedule selected:"
        Me.lblListForeignKeys.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblExplainButtons
        '
        Me.lblExplainButtons.Location = New System.Drawing.Point(56, 237)
        Me.lblExplainButtons.Name = "lblExplainButtons"
        Me.lblExplainButtons.Size = New System.Drawing.Size(276, 55)
        Me.lblExplainButtons.TabIndex = 12
        Me.lblExplainButtons.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDeleteAndSetDefault
        '
        Me.btnDeleteAndSetDefault.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDeleteAndSetDefault.Location = New System.Drawing.Point(78, 314)
        Me.btnDeleteAndSetDefault.Name = "btnDeleteAndSetDefault"
        Me.btnDeleteAndSetDefault.Size = New System.Drawing.Size(80, 40)
        Me.btnDeleteAndSetDefault.TabIndex = 10
        Me.btnDeleteAndSetDefault.Text = "Delete/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set Defaults"
        '
        'btnAbortDeletion
        '
        Me.btnAbortDeletion.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAbortDeletion.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAbortDeletion.Location = New System.Drawing.Point(223, 314)
        Me.btnAbortDeletion.Name = "btnAbortDeletion"
        Me.btnAbortDeletion.Size = New System.Drawing.Size(80, 40)
        Me.btnAbortDeletion.TabIndex = 11
        Me.btnAbortDeletion.Text = "Abort Deletion"
        '
        'DeleteOvertimeOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(389, 380)
        Me.Controls.Add(Me.txtPayTypeList)
        Me.Controls.Add(Me.lblListForeignKeys)
        Me.Controls.Add(Me.lblExplainButtons)
        Me.Controls.Add(Me.btnDeleteAndSetDefault)
        Me.Controls.Add(Me.btnAbortDeletion)
        Me.Name = "DeleteOvertimeOptions"
        Me.Text = "Delete Overtime Policy Options"
        CType(Me.dsSetup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblOvertime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTblPaytype, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dsSetup As FenlaLor.DSSetup
    Friend WithEvents bsTblOvertime As System.Windows.Forms.BindingSource
    Friend WithEvents bsTblPaytype As System.Windows.Forms.BindingSource
    Friend WithEvents taTblOvertime As FenlaLor.DSSetupTableAdapters.tblOvertimeTableAdapter
    Friend WithEvents taTblPayType As FenlaLor.DSSetupTableAdapters.tblPayTypeTableAdapter
    Friend WithEvents tamDeleteOvertimeOptions As FenlaLor.DSSetupTableAdapters.TableAdapterManager
    Friend WithEvents txtPayTypeList As System.Windows.Forms.TextBox
    Friend WithEvents lblListForeignKeys As System.Windows.Forms.Label
    Friend WithEvents lblExplainButtons As System.Windows.Forms.Label
    Friend WithEvents btnDeleteAndSetDefault As System.Windows.Forms.Button
    Friend WithEvents btnAbortDeletion As System.Windows.Forms.Button
End Class
