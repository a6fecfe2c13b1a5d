Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCurrentRestore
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCurrentRestore))
        Me.lblBackupLoc = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblBackupDateHeader = New System.Windows.Forms.Label
        Me.lblBackupDate = New System.Windows.Forms.Label
        Me.lstBackups = New System.Windows.Forms.ListBox
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.fbdBackup = New System.Windows.Forms.FolderBrowserDialog
        Me.btnRestore = New System.Windows.Forms.Button
        Me.gboxWarning = New System.Windows.Forms.GroupBox
        Me.lblWarning = New System.Windows.Forms.Label
        Me.gboxWarning.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblBackupLoc
        '
        Me.lblBackupLoc.BackColor = System.Drawing.Color.White
        Me.lblBackupLoc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBackupLoc.Location = New System.Drawing.Point(34, 125)
        Me.lblBackupLoc.Name = "lblBackupLoc"
        Me.lblBackupLoc.Size = New System.Drawing.Size(300, 22)
        Me.lblBackupLoc.TabIndex = 33
        Me.lblBackupLoc.Text = "C:\tpData\Backup"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(31, 106)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(122, 16)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "Location of Backups:"
        '
        'btnBrowse
        '
        Me.btnBrowse.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnBrowse.FlatAppearance.BorderSize = 0
        Me.btnBrowse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowse.Image = My.Resources.Resources.OpenPL
        Me.btnBrowse.Location = New System.Drawing.Point(330, 114)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(40, 35)
        Me.btnBrowse.TabIndex = 34
        Me.btnBrowse.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(31, 167)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(171, 16)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Select Backup File to Restore:"
        '
        'lblBackupDateHeader
        '
        Me.lblBackupDateHeader.AutoSize = True
        Me.lblBackupDateHeader.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBackupDateHeader.Location = New System.Drawing.Point(81, 387)
        Me.lblBackupDateHeader.Name = "lblBackupDateHeader"
        Me.lblBackupDateHeader.Size = New System.Drawing.Size(229, 16)
        Me.lblBackupDateHeader.TabIndex = 37
        Me.lblBackupDateHeader.Text = "The selected backup was performed on:"
        '
        'lblBackupDate
        '
        Me.lblBackupDate.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBackupDate.ForeColor = System.Drawing.Color.Red
        Me.lblBackupDate.Location = New System.Drawing.Point(64, 414)
        Me.lblBackupDate.Name = "lblBackupDate"
        Me.lblBackupDate.Size = New System.Drawing.Size(258, 16)
        Me.lblBackupDate.TabIndex = 36
        Me.lblBackupDate.Text = "January 31, 2000  12:00 pm"
        Me.lblBackupDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lstBackups
        '
        Me.lstBackups.FormattingEnabled = True
        Me.lstBackups.HorizontalScrollbar = True
        Me.lstBackups.ItemHeight = 16
        Me.lstBackups.Location = New System.Drawing.Point(34, 186)
        Me.lstBackups.Name = "lstBackups"
        Me.lstBackups.Size = New System.Drawing.Size(305, 180)
        Me.lstBackups.TabIndex = 35
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(159, 498)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 28)
        Me.Cancel_Button.TabIndex = 39
        Me.Cancel_Button.Text = "Close"
        '
        'btnRestore
        '
        Me.btnRestore.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnRestore.Location = New System.Drawing.Point(34, 446)
        Me.btnRestore.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.Size = New System.Drawing.Size(305, 28)
        Me.btnRestore.TabIndex = 40
        Me.btnRestore.Text = "Restore Current Transactions from selected backup"
        '
        'gboxWarning
        '
        Me.gboxWarning.Controls.Add(Me.lblWarning)
        Me.gboxWarning.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxWarning.Location = New System.Drawing.Point(32, 16)
        Me.gboxWarning.Name = "gboxWarning"
        Me.gboxWarning.Size = New System.Drawing.Size(328, 78)
        Me.gboxWarning.TabIndex = 41
        Me.gboxWarning.TabStop = False
        Me.gboxWarning.Text = "Warning!"
        '
        'lblWarning
        '
        Me.lblWarning.ForeColor = System.Drawing.Color.Red
        Me.lblWarning.Location = New System.Drawing.Point(28, 23)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(294, 52)
        Me.lblWarning.TabIndex = 0
        Me.lblWarning.Text = "Restoring Current Transactions from a selected backup will result in the loss of " & _
            "data that was created since the selectd backup was performed."
        '
        'FrmCurrentRestore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(389, 540)
        Me.Controls.Add(Me.gboxWarning)
        Me.Controls.Add(Me.btnRestore)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblBackupDateHeader)
        Me.Controls.Add(Me.lblBackupDate)
        Me.Controls.Add(Me.lstBackups)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.lblBackupLoc)
        Me.Controls.Add(Me.Label8)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmCurrentRestore"
        Me.Text = "Restore Current Transactions"
        Me.gboxWarning.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents lblBackupLoc As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblBackupDateHeader As System.Windows.Forms.Label
    Friend WithEvents lblBackupDate As System.Windows.Forms.Label
    Friend WithEvents lstBackups As System.Windows.Forms.ListBox
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents fbdBackup As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents btnRestore As System.Windows.Forms.Button
    Friend WithEvents gboxWarning As System.Windows.Forms.GroupBox
    Friend WithEvents lblWarning As System.Windows.Forms.Label
End Class
