<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPastBackup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPastBackup))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lstBackups = New System.Windows.Forms.ListBox
        Me.lblBackupDateHeader = New System.Windows.Forms.Label
        Me.lblBackupDate = New System.Windows.Forms.Label
        Me.btnBackup = New System.Windows.Forms.Button
        Me.lblPayPeriods = New System.Windows.Forms.Label
        Me.lstTimePeriods = New System.Windows.Forms.ListBox
        Me.lblCompanies = New System.Windows.Forms.Label
        Me.cboxCompanies = New System.Windows.Forms.ComboBox
        Me.fbdBackupLocation = New System.Windows.Forms.FolderBrowserDialog
        Me.lblBackupLoc = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(696, 450)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(83, 30)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Close"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lstBackups)
        Me.GroupBox1.Controls.Add(Me.lblBackupDateHeader)
        Me.GroupBox1.Controls.Add(Me.lblBackupDate)
        Me.GroupBox1.Controls.Add(Me.btnBackup)
        Me.GroupBox1.Controls.Add(Me.lblPayPeriods)
        Me.GroupBox1.Controls.Add(Me.lstTimePeriods)
        Me.GroupBox1.Controls.Add(Me.lblCompanies)
        Me.GroupBox1.Controls.Add(Me.cboxCompanies)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 82)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(762, 346)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(402, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 16)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Existing Backups:"
        '
        'lstBackups
        '
        Me.lstBackups.FormattingEnabled = True
        Me.lstBackups.HorizontalScrollbar = True
        Me.lstBackups.ItemHeight = 16
        Me.lstBackups.Location = New System.Drawing.Point(405, 92)
        Me.lstBackups.Name = "lstBackups"
        Me.lstBackups.Size = New System.Drawing.Size(318, 180)
        Me.lstBackups.TabIndex = 23
        '
        'lblBackupDateHeader
        '
        Me.lblBackupDateHeader.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBackupDateHeader.Location = New System.Drawing.Point(412, 284)
        Me.lblBackupDateHeader.Name = "lblBackupDateHeader"
        Me.lblBackupDateHeader.Size = New System.Drawing.Size(311, 16)
        Me.lblBackupDateHeader.TabIndex = 25
        Me.lblBackupDateHeader.Text = "The selected backup was performed on:"
        Me.lblBackupDateHeader.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblBackupDate
        '
        Me.lblBackupDate.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBackupDate.ForeColor = System.Drawing.Color.Red
        Me.lblBackupDate.Location = New System.Drawing.Point(415, 309)
        Me.lblBackupDate.Name = "lblBackupDate"
        Me.lblBackupDate.Size = New System.Drawing.Size(308, 16)
        Me.lblBackupDate.TabIndex = 24
        Me.lblBackupDate.Text = "January 31, 2000  12:00 pm"
        Me.lblBackupDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnBackup
        '
        Me.btnBackup.Location = New System.Drawing.Point(37, 289)
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.Size = New System.Drawing.Size(331, 30)
        Me.btnBackup.TabIndex = 17
        Me.btnBackup.Text = "Back up selected Time Period >>"
        Me.btnBackup.UseVisualStyleBackColor = True
        '
        'lblPayPeriods
        '
        Me.lblPayPeriods.AutoSize = True
        Me.lblPayPeriods.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayPeriods.Location = New System.Drawing.Point(34, 73)
        Me.lblPayPeriods.Name = "lblPayPeriods"
        Me.lblPayPeriods.Size = New System.Drawing.Size(174, 16)
        Me.lblPayPeriods.TabIndex = 16
        Me.lblPayPeriods.Text = "Select Time Period to back up:"
        '
        'lstTimePeriods
        '
        Me.lstTimePeriods.FormattingEnabled = True
        Me.lstTimePeriods.HorizontalScrollbar = True
        Me.lstTimePeriods.ItemHeight = 16
        Me.lstTimePeriods.Location = New System.Drawing.Point(37, 92)
        Me.lstTimePeriods.Name = "lstTimePeriods"
        Me.lstTimePeriods.Size = New System.Drawing.Size(331, 180)
        Me.lstTimePeriods.TabIndex = 15
        '
        'lblCompanies
        '
        Me.lblCompanies.AutoSize = True
        Me.lblCompanies.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanies.Location = New System.Drawing.Point(34, 21)
        Me.lblCompanies.Name = "lblCompanies"
        Me.lblCompanies.Size = New System.Drawing.Size(62, 16)
        Me.lblCompanies.TabIndex = 14
        Me.lblCompanies.Text = "Company:"
        '
        'cboxCompanies
        '
        Me.cboxCompanies.FormattingEnabled = True
        Me.cboxCompanies.Location = New System.Drawing.Point(37, 40)
        Me.cboxCompanies.Name = "cboxCompanies"
        Me.cboxCompanies.Size = New System.Drawing.Size(258, 24)
        Me.cboxCompanies.TabIndex = 13
        '
        'lblBackupLoc
        '
        Me.lblBackupLoc.BackColor = System.Drawing.Color.White
        Me.lblBackupLoc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBackupLoc.Location = New System.Drawing.Point(54, 42)
        Me.lblBackupLoc.Name = "lblBackupLoc"
        Me.lblBackupLoc.Size = New System.Drawing.Size(350, 22)
        Me.lblBackupLoc.TabIndex = 11
        Me.lblBackupLoc.Text = "C:\tpData\Backup"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(51, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 16)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Backup Location:"
        '
        'btnBrowse
        '
        Me.btnBrowse.FlatAppearance.BorderSize = 0
        Me.btnBrowse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowse.Image = My.Resources.Resources.OpenPL
        Me.btnBrowse.Location = New System.Drawing.Point(395, 40)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(31, 22)
        Me.btnBrowse.TabIndex = 12
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'FrmPastBackup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(797, 499)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.lblBackupLoc)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPastBackup"
        Me.Text = "Back Up Extracted Time Periods"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents fbdBackupLocation As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents lblCompanies As System.Windows.Forms.Label
    Friend WithEvents cboxCompanies As System.Windows.Forms.ComboBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents lblBackupLoc As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblPayPeriods As System.Windows.Forms.Label
    Friend WithEvents lstTimePeriods As System.Windows.Forms.ListBox
    Friend WithEvents btnBackup As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lstBackups As System.Windows.Forms.ListBox
    Friend WithEvents lblBackupDateHeader As System.Windows.Forms.Label
    Friend WithEvents lblBackupDate As System.Windows.Forms.Label
End Class
