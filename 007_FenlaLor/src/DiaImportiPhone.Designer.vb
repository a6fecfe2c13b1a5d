<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaImportiPhone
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
        Me.btnClose = New System.Windows.Forms.Button
        Me.txtImportLocation = New System.Windows.Forms.TextBox
        Me.lblImportLocation = New System.Windows.Forms.Label
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.fbdLocation = New System.Windows.Forms.FolderBrowserDialog
        Me.btnImport = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.pbarImport = New System.Windows.Forms.ProgressBar
        Me.lblClockName = New System.Windows.Forms.Label
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.Location = New System.Drawing.Point(451, 249)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 29)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'txtImportLocation
        '
        Me.txtImportLocation.Location = New System.Drawing.Point(159, 70)
        Me.txtImportLocation.Name = "txtImportLocation"
        Me.txtImportLocation.Size = New System.Drawing.Size(307, 20)
        Me.txtImportLocation.TabIndex = 1
        '
        'lblImportLocation
        '
        Me.lblImportLocation.AutoSize = True
        Me.lblImportLocation.Location = New System.Drawing.Point(139, 49)
        Me.lblImportLocation.Name = "lblImportLocation"
        Me.lblImportLocation.Size = New System.Drawing.Size(93, 16)
        Me.lblImportLocation.TabIndex = 2
        Me.lblImportLocation.Text = "Import Location:"
        '
        'btnBrowse
        '
        Me.btnBrowse.Font = New System.Drawing.Font("Trebuchet MS", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowse.Location = New System.Drawing.Point(472, 67)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(54, 23)
        Me.btnBrowse.TabIndex = 3
        Me.btnBrowse.Text = "Browse"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'btnImport
        '
        Me.btnImport.Location = New System.Drawing.Point(238, 181)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(140, 35)
        Me.btnImport.TabIndex = 4
        Me.btnImport.Text = "Import iPhone Files..."
        Me.btnImport.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.smart_phone_icon_image
        Me.PictureBox2.Location = New System.Drawing.Point(26, 30)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(89, 94)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'pbarImport
        '
        Me.pbarImport.Location = New System.Drawing.Point(164, 150)
        Me.pbarImport.Name = "pbarImport"
        Me.pbarImport.Size = New System.Drawing.Size(290, 12)
        Me.pbarImport.TabIndex = 8
        '
        'lblClockName
        '
        Me.lblClockName.Font = New System.Drawing.Font("Trebuchet MS", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClockName.Location = New System.Drawing.Point(235, 112)
        Me.lblClockName.Name = "lblClockName"
        Me.lblClockName.Size = New System.Drawing.Size(139, 28)
        Me.lblClockName.TabIndex = 7
        Me.lblClockName.Text = "Production Time Clock"
        '
        'DiaImportiPhone
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(558, 300)
        Me.Controls.Add(Me.pbarImport)
        Me.Controls.Add(Me.lblClockName)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.lblImportLocation)
        Me.Controls.Add(Me.txtImportLocation)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "DiaImportiPhone"
        Me.Text = "Get iPhone Transactions"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents txtImportLocation As System.Windows.Forms.TextBox
    Friend WithEvents lblImportLocation As System.Windows.Forms.Label
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents fbdLocation As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbarImport As System.Windows.Forms.ProgressBar
    Friend WithEvents lblClockName As System.Windows.Forms.Label
End Class
