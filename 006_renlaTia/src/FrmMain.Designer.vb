<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.btnBackupCurrent = New System.Windows.Forms.Button
        Me.btnRestoreCurrent = New System.Windows.Forms.Button
        Me.btnBackupPast = New System.Windows.Forms.Button
        Me.btnRestorePast = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.DsLogin = New renlaTia.dsLogin
        Me.taAccessUsers = New renlaTia.dsLoginTableAdapters.tblAccessUsersTableAdapter
        Me.btnPastDelete = New System.Windows.Forms.Button
        Me.btnCurrentDelete = New System.Windows.Forms.Button
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBackupCurrent
        '
        Me.btnBackupCurrent.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnBackupCurrent.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackupCurrent.Location = New System.Drawing.Point(38, 25)
        Me.btnBackupCurrent.Name = "btnBackupCurrent"
        Me.btnBackupCurrent.Size = New System.Drawing.Size(228, 41)
        Me.btnBackupCurrent.TabIndex = 0
        Me.btnBackupCurrent.Text = "Back Up Current Transactions..."
        Me.btnBackupCurrent.UseVisualStyleBackColor = False
        '
        'btnRestoreCurrent
        '
        Me.btnRestoreCurrent.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnRestoreCurrent.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRestoreCurrent.Location = New System.Drawing.Point(38, 72)
        Me.btnRestoreCurrent.Name = "btnRestoreCurrent"
        Me.btnRestoreCurrent.Size = New System.Drawing.Size(228, 41)
        Me.btnRestoreCurrent.TabIndex = 1
        Me.btnRestoreCurrent.Text = "Restore Current Transactions..."
        Me.btnRestoreCurrent.UseVisualStyleBackColor = False
        '
        'btnBackupPast
        '
        Me.btnBackupPast.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBackupPast.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackupPast.Location = New System.Drawing.Point(38, 139)
        Me.btnBackupPast.Name = "btnBackupPast"
        Me.btnBackupPast.Size = New System.Drawing.Size(228, 41)
        Me.btnBackupPast.TabIndex = 2
        Me.btnBackupPast.Text = "Back Up Extracted Time Periods..."
        Me.btnBackupPast.UseVisualStyleBackColor = False
        '
        'btnRestorePast
        '
        Me.btnRestorePast.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRestorePast.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRestorePast.Location = New System.Drawing.Point(38, 186)
        Me.btnRestorePast.Name = "btnRestorePast"
        Me.btnRestorePast.Size = New System.Drawing.Size(228, 41)
        Me.btnRestorePast.TabIndex = 3
        Me.btnRestorePast.Text = "Restore Extracted Time Periods..."
        Me.btnRestorePast.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(107, 380)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(92, 34)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'DsLogin
        '
        Me.DsLogin.DataSetName = "dsLogin"
        Me.DsLogin.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taAccessUsers
        '
        Me.taAccessUsers.ClearBeforeFill = True
        '
        'btnPastDelete
        '
        Me.btnPastDelete.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnPastDelete.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnPastDelete.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPastDelete.Location = New System.Drawing.Point(38, 301)
        Me.btnPastDelete.Name = "btnPastDelete"
        Me.btnPastDelete.Size = New System.Drawing.Size(228, 41)
        Me.btnPastDelete.TabIndex = 5
        Me.btnPastDelete.Text = "Delete Extracted Time Periods..."
        Me.btnPastDelete.UseVisualStyleBackColor = False
        '
        'btnCurrentDelete
        '
        Me.btnCurrentDelete.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCurrentDelete.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCurrentDelete.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCurrentDelete.Location = New System.Drawing.Point(38, 254)
        Me.btnCurrentDelete.Name = "btnCurrentDelete"
        Me.btnCurrentDelete.Size = New System.Drawing.Size(228, 41)
        Me.btnCurrentDelete.TabIndex = 6
        Me.btnCurrentDelete.Text = "Delete Backup Files..."
        Me.btnCurrentDelete.UseVisualStyleBackColor = False
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 435)
        Me.Controls.Add(Me.btnCurrentDelete)
        Me.Controls.Add(Me.btnPastDelete)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnRestorePast)
        Me.Controls.Add(Me.btnBackupPast)
        Me.Controls.Add(Me.btnRestoreCurrent)
        Me.Controls.Add(Me.btnBackupCurrent)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Backup/Restore Utility"
        CType(Me.DsLogin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnBackupCurrent As System.Windows.Forms.Button
    Friend WithEvents btnRestoreCurrent As System.Windows.Forms.Button
    Friend WithEvents btnBackupPast As System.Windows.Forms.Button
    Friend WithEvents btnRestorePast As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents DsLogin As renlaTia.dsLogin
    Friend WithEvents taAccessUsers As renlaTia.dsLoginTableAdapters.tblAccessUsersTableAdapter
    Friend WithEvents btnPastDelete As System.Windows.Forms.Button
    Friend WithEvents btnCurrentDelete As System.Windows.Forms.Button
End Class
