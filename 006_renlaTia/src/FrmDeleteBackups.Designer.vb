<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDeleteBackups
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDeleteBackups))
        Me.btnClose = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.lstBackups = New System.Windows.Forms.ListBox
        Me.lblBackupDateHeader = New System.Windows.Forms.Label
        Me.lblBackupDate = New System.Windows.Forms.Label
        Me.lblBackupLoc = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.fbdBackup = New System.Windows.Forms.FolderBrowserDialog
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(146, 418)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(83, 35)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(23, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 16)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Existing Backups:"
        '
        'lstBackups
        '
        Me.lstBackups.FormattingEnabled = True
        Me.lstBackups.HorizontalScrollbar = True
        Me.lstBackups.ItemHeight = 16
        Me.lstBackups.Location = New System.Drawing.Point(26, 107)
        Me.lstBackups.Name = "lstBackups"
        Me.lstBackups.Size = New System.Drawing.Size(318, 180)
        Me.lstBackups.TabIndex = 27
        '
        'lblBackupDateHeader
        '
        Me.lblBackupDateHeader.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBackupDateHeader.Location = New System.Drawing.Point(33, 299)
        Me.lblBackupDateHeader.Name = "lblBackupDateHeader"
        Me.lblBackupDateHeader.Size = New System.Drawing.Size(311, 16)
        Me.lblBackupDateHeader.TabIndex = 29
        Me.lblBackupDateHeader.Text = "The selected backup was performed on:"
        Me.lblBackupDateHeader.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblBackupDate
        '
        Me.lblBackupDate.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBackupDate.ForeColor = System.Drawing.Color.Red
        Me.lblBackupDate.Location = New System.Drawing.Point(36, 324)
        Me.lblBackupDate.Name = "lblBackupDate"
        Me.lblBackupDate.Size = New System.Drawing.Size(308, 16)
        Me.lblBackupDate.TabIndex = 28
        Me.lblBackupDate.Text = "January 31, 2000  12:00 pm"
        Me.lblBackupDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBackupLoc
        '
        Me.lblBackupLoc.BackColor = System.Drawing.Color.White
        Me.lblBackupLoc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBackupLoc.Location = New System.Drawing.Point(26, 43)
        Me.lblBackupLoc.Name = "lblBackupLoc"
        Me.lblBackupLoc.Size = New System.Drawing.Size(284, 22)
        Me.lblBackupLoc.TabIndex = 32
        Me.lblBackupLoc.Text = "C:\tpData\Backup"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(23, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 16)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Backup Location:"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDelete.Location = New System.Drawing.Point(31, 351)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(305, 38)
        Me.btnDelete.TabIndex = 41
        Me.btnDelete.Text = "Delete selected Backup file"
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'btnBrowse
        '
        Me.btnBrowse.FlatAppearance.BorderSize = 0
        Me.btnBrowse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowse.Image = My.Resources.Resources.OpenPL
        Me.btnBrowse.Location = New System.Drawing.Point(313, 42)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(31, 22)
        Me.btnBrowse.TabIndex = 33
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'FrmDeleteBackups
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 465)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.lblBackupLoc)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lstBackups)
        Me.Controls.Add(Me.lblBackupDateHeader)
        Me.Controls.Add(Me.lblBackupDate)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmDeleteBackups"
        Me.Text = "Delete Backup Files"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lstBackups As System.Windows.Forms.ListBox
    Friend WithEvents lblBackupDateHeader As System.Windows.Forms.Label
    Friend WithEvents lblBackupDate As System.Windows.Forms.Label
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents lblBackupLoc As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents fbdBackup As System.Windows.Forms.FolderBrowserDialog

End Class
