<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditAdministrator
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblNote = New System.Windows.Forms.Label
        Me.lblReenter = New System.Windows.Forms.Label
        Me.txtPassword2 = New System.Windows.Forms.TextBox
        Me.lblLoginName = New System.Windows.Forms.Label
        Me.lblAdminTitle = New System.Windows.Forms.Label
        Me.lblPassword = New System.Windows.Forms.Label
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnQuitSave = New System.Windows.Forms.Button
        Me.DsCurrent = New tpConvert2.dsCurrent
        Me.taTblAccessUsers = New tpConvert2.dsCurrentTableAdapters.tblAccessUsersTableAdapter
        Me.GroupBox1.SuspendLayout()
        CType(Me.DsCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblNote)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(325, 64)
        Me.GroupBox1.TabIndex = 1016
        Me.GroupBox1.TabStop = False
        '
        'lblNote
        '
        Me.lblNote.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNote.Location = New System.Drawing.Point(16, 16)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(291, 33)
        Me.lblNote.TabIndex = 1005
        Me.lblNote.Text = "Please enter a password that will be used by the administrator of this system."
        '
        'lblReenter
        '
        Me.lblReenter.AutoSize = True
        Me.lblReenter.Location = New System.Drawing.Point(52, 169)
        Me.lblReenter.Name = "lblReenter"
        Me.lblReenter.Size = New System.Drawing.Size(106, 16)
        Me.lblReenter.TabIndex = 1015
        Me.lblReenter.Text = "Re-Enter Password:"
        '
        'txtPassword2
        '
        Me.txtPassword2.Location = New System.Drawing.Point(161, 165)
        Me.txtPassword2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPassword2.MaxLength = 255
        Me.txtPassword2.Name = "txtPassword2"
        Me.txtPassword2.Size = New System.Drawing.Size(117, 20)
        Me.txtPassword2.TabIndex = 1009
        '
        'lblLoginName
        '
        Me.lblLoginName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLoginName.Location = New System.Drawing.Point(161, 93)
        Me.lblLoginName.Name = "lblLoginName"
        Me.lblLoginName.Size = New System.Drawing.Size(94, 16)
        Me.lblLoginName.TabIndex = 1014
        Me.lblLoginName.Text = "Administrator"
        '
        'lblAdminTitle
        '
        Me.lblAdminTitle.AutoSize = True
        Me.lblAdminTitle.Location = New System.Drawing.Point(90, 93)
        Me.lblAdminTitle.Name = "lblAdminTitle"
        Me.lblAdminTitle.Size = New System.Drawing.Size(65, 16)
        Me.lblAdminTitle.TabIndex = 1013
        Me.lblAdminTitle.Text = "User Login:"
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Location = New System.Drawing.Point(99, 131)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(59, 16)
        Me.lblPassword.TabIndex = 1012
        Me.lblPassword.Text = "Password:"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(161, 127)
        Me.txtPassword.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPassword.MaxLength = 255
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(117, 20)
        Me.txtPassword.TabIndex = 1008
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnCancel.CausesValidation = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCancel.Location = New System.Drawing.Point(192, 218)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(86, 28)
        Me.btnCancel.TabIndex = 1011
        Me.btnCancel.Text = "Cancel"
        '
        'btnQuitSave
        '
        Me.btnQuitSave.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnQuitSave.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnQuitSave.Location = New System.Drawing.Point(84, 218)
        Me.btnQuitSave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnQuitSave.Name = "btnQuitSave"
        Me.btnQuitSave.Size = New System.Drawing.Size(86, 28)
        Me.btnQuitSave.TabIndex = 1010
        Me.btnQuitSave.Text = "Save"
        '
        'DsCurrent
        '
        Me.DsCurrent.DataSetName = "dsCurrent"
        Me.DsCurrent.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taTblAccessUsers
        '
        Me.taTblAccessUsers.ClearBeforeFill = True
        '
        'EditAdministrator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(360, 280)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblReenter)
        Me.Controls.Add(Me.txtPassword2)
        Me.Controls.Add(Me.lblLoginName)
        Me.Controls.Add(Me.lblAdminTitle)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnQuitSave)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "EditAdministrator"
        Me.Text = "Set Administrative Password"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DsCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents lblReenter As System.Windows.Forms.Label
    Friend WithEvents txtPassword2 As System.Windows.Forms.TextBox
    Friend WithEvents lblLoginName As System.Windows.Forms.Label
    Friend WithEvents lblAdminTitle As System.Windows.Forms.Label
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnQuitSave As System.Windows.Forms.Button
    Friend WithEvents DsCurrent As tpConvert2.dsCurrent
    Friend WithEvents taTblAccessUsers As tpConvert2.dsCurrentTableAdapters.tblAccessUsersTableAdapter
End Class
