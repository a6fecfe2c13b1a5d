<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPastRestore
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPastRestore))
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblBackupDateHeader = New System.Windows.Forms.Label()
        Me.lblBackupDate = New System.Windows.Forms.Label()
        Me.lstBackups = New System.Windows.Forms.ListBox()
        Me.btnRestore = New System.Windows.Forms.Button()
        Me.lblBackupLoc = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.fbdBackupLocation = New System.Windows.Forms.FolderBrowserDialog()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(153, 416)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(80, 30)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 16)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Backup:"
        '
        'lblBackupDateHeader
        '
        Me.lblBackupDateHeader.AutoSize = True
        Me.lblBackupDateHeader.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBackupDateHeader.Location = New System.Drawing.Point(89, 307)
        Me.lblBackupDateHeader.Name = "lblBackupDateHeader"
        Me.lblBackupDateHeader.Size = New System.Drawing.Size(229, 16)
        Me.lblBackupDateHeader.TabIndex = 27
        Me.lblBackupDateHeader.Text = "The selected backup was performed on:"
        '
        'lblBackupDate
        '
        Me.lblBackupDate.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBackupDate.ForeColor = System.Drawing.Color.Red
        Me.lblBackupDate.Location = New System.Drawing.Point(72, 331)
        Me.lblBackupDate.Name = "lblBackupDate"
        Me.lblBackupDate.Size = New System.Drawing.Size(258, 16)
        Me.lblBackupDate.TabIndex = 26
        Me.lblBackupDate.Text = "January 31, 2000  12:00 pm"
        Me.lblBackupDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lstBackups
        '
        Me.lstBackups.FormattingEnabled = True
        Me.lstBackups.HorizontalScrollbar = True
        Me.lstBackups.ItemHeight = 16
        Me.lstBackups.Location = New System.Drawing.Point(27, 115)
        Me.lstBackups.Name = "lstBackups"
        Me.lstBackups.Size = New System.Drawing.Size(350, 180)
        Me.lstBackups.TabIndex = 24
        '
        'btnRestore
        '
        Me.btnRestore.Location = New System.Drawing.Point(27, 361)
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.Size = New System.Drawing.Size(350, 30)
        Me.btnRestore.TabIndex = 23
        Me.btnRestore.Text = "Restore from selected backup"
        Me.btnRestore.UseVisualStyleBackColor = True
        '
        'lblBackupLoc
        '
        Me.lblBackupLoc.BackColor = System.Drawing.Color.White
        Me.lblBackupLoc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBackupLoc.Location = New System.Drawing.Point(27, 44)
        Me.lblBackupLoc.Name = "lblBackupLoc"
        Me.lblBackupLoc.Size = New System.Drawing.Size(329, 22)
        Me.lblBackupLoc.TabIndex = 30
        Me.lblBackupLoc.Text = "C:\tpData\Backup"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(24, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(122, 16)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Location of Backups:"
        '
        'btnBrowse
        '
        Me.btnBrowse.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnBrowse.FlatAppearance.BorderSize = 0
        Me.btnBrowse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowse.Image = My.Resources.Resources.OpenPL
        Me.btnBrowse.Location = New System.Drawing.Point(351, 36)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(40, 35)
        Me.btnBrowse.TabIndex = 31
        Me.btnBrowse.UseVisualStyleBackColor = False
        '
        'FrmPastRestore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(401, 470)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.lblBackupLoc)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblBackupDateHeader)
        Me.Controls.Add(Me.lblBackupDate)
        Me.Controls.Add(Me.lstBackups)
        Me.Controls.Add(Me.btnRestore)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPastRestore"
        Me.Text = "Restore Extracted Time Periods"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblBackupDateHeader As System.Windows.Forms.Label
    Friend WithEvents lblBackupDate As System.Windows.Forms.Label
    Friend WithEvents lstBackups As System.Windows.Forms.ListBox
    Friend WithEvents btnRestore As System.Windows.Forms.Button
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents lblBackupLoc As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents fbdBackupLocation As System.Windows.Forms.FolderBrowserDialog
End Class
