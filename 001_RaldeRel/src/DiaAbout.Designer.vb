<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaAbout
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiaAbout))
        Me.LabelProductName = New System.Windows.Forms.Label
        Me.LabelVersion = New System.Windows.Forms.Label
        Me.LabelCopyright = New System.Windows.Forms.Label
        Me.LabelCompanyName = New System.Windows.Forms.Label
        Me.OKButton = New System.Windows.Forms.Button
        Me.LblVersion = New System.Windows.Forms.Label
        Me.LblProductName = New System.Windows.Forms.Label
        Me.LblName = New System.Windows.Forms.Label
        Me.LblCopyright = New System.Windows.Forms.Label
        Me.LblBDoor = New System.Windows.Forms.Label
        Me.LblLicenseTo = New System.Windows.Forms.Label
        Me.LblWarning = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LblDataPathValue = New System.Windows.Forms.Label
        Me.LblAppPathValue = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LblAppPathTitle = New System.Windows.Forms.Label
        Me.LblCompany = New System.Windows.Forms.Label
        Me.LblSerial = New System.Windows.Forms.Label
        Me.lblEdition = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelProductName
        '
        Me.LabelProductName.BackColor = System.Drawing.Color.Transparent
        Me.LabelProductName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelProductName.Location = New System.Drawing.Point(28, 9)
        Me.LabelProductName.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelProductName.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelProductName.Name = "LabelProductName"
        Me.LabelProductName.Size = New System.Drawing.Size(0, 17)
        Me.LabelProductName.TabIndex = 1
        Me.LabelProductName.Text = "Product Name"
        Me.LabelProductName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelVersion
        '
        Me.LabelVersion.BackColor = System.Drawing.Color.Transparent
        Me.LabelVersion.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelVersion.Location = New System.Drawing.Point(92, 161)
        Me.LabelVersion.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelVersion.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(0, 17)
        Me.LabelVersion.TabIndex = 3
        Me.LabelVersion.Text = "Version"
        Me.LabelVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCopyright
        '
        Me.LabelCopyright.BackColor = System.Drawing.Color.Transparent
        Me.LabelCopyright.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelCopyright.Location = New System.Drawing.Point(92, 195)
        Me.LabelCopyright.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelCopyright.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelCopyright.Name = "LabelCopyright"
        Me.LabelCopyright.Size = New System.Drawing.Size(0, 17)
        Me.LabelCopyright.TabIndex = 4
        Me.LabelCopyright.Text = "Copyright"
        Me.LabelCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelCompanyName
        '
        Me.LabelCompanyName.BackColor = System.Drawing.Color.Transparent
        Me.LabelCompanyName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCompanyName.Location = New System.Drawing.Point(92, 133)
        Me.LabelCompanyName.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.LabelCompanyName.MaximumSize = New System.Drawing.Size(0, 17)
        Me.LabelCompanyName.Name = "LabelCompanyName"
        Me.LabelCompanyName.Size = New System.Drawing.Size(0, 17)
        Me.LabelCompanyName.TabIndex = 5
        Me.LabelCompanyName.Text = "Company Name"
        Me.LabelCompanyName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OKButton
        '
        Me.OKButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OKButton.Location = New System.Drawing.Point(497, 385)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 22)
        Me.OKButton.TabIndex = 7
        Me.OKButton.Text = "&OK"
        '
        'LblVersion
        '
        Me.LblVersion.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblVersion.BackColor = System.Drawing.Color.Transparent
        Me.LblVersion.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVersion.Location = New System.Drawing.Point(175, 199)
        Me.LblVersion.Name = "LblVersion"
        Me.LblVersion.Size = New System.Drawing.Size(282, 13)
        Me.LblVersion.TabIndex = 9
        Me.LblVersion.Text = "Version"
        Me.LblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblProductName
        '
        Me.LblProductName.BackColor = System.Drawing.Color.Transparent
        Me.LblProductName.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProductName.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LblProductName.Location = New System.Drawing.Point(178, 21)
        Me.LblProductName.Name = "LblProductName"
        Me.LblProductName.Size = New System.Drawing.Size(268, 24)
        Me.LblProductName.TabIndex = 10
        Me.LblProductName.Text = "Product Name"
        Me.LblProductName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LblName
        '
        Me.LblName.AutoSize = True
        Me.LblName.BackColor = System.Drawing.Color.Transparent
        Me.LblName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblName.Location = New System.Drawing.Point(201, 150)
        Me.LblName.Name = "LblName"
        Me.LblName.Size = New System.Drawing.Size(40, 13)
        Me.LblName.TabIndex = 11
        Me.LblName.Text = "Name"
        '
        'LblCopyright
        '
        Me.LblCopyright.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCopyright.BackColor = System.Drawing.Color.Transparent
        Me.LblCopyright.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCopyright.Location = New System.Drawing.Point(39, 293)
        Me.LblCopyright.Name = "LblCopyright"
        Me.LblCopyright.Size = New System.Drawing.Size(511, 13)
        Me.LblCopyright.TabIndex = 12
        Me.LblCopyright.Text = "Copyright"
        Me.LblCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblBDoor
        '
        Me.LblBDoor.BackColor = System.Drawing.Color.Transparent
        Me.LblBDoor.Location = New System.Drawing.Point(68, 9)
        Me.LblBDoor.Name = "LblBDoor"
        Me.LblBDoor.Size = New System.Drawing.Size(15, 21)
        Me.LblBDoor.TabIndex = 13
        '
        'LblLicenseTo
        '
        Me.LblLicenseTo.AutoSize = True
        Me.LblLicenseTo.BackColor = System.Drawing.Color.Transparent
        Me.LblLicenseTo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLicenseTo.Location = New System.Drawing.Point(175, 110)
        Me.LblLicenseTo.Name = "LblLicenseTo"
        Me.LblLicenseTo.Size = New System.Drawing.Size(182, 13)
        Me.LblLicenseTo.TabIndex = 14
        Me.LblLicenseTo.Text = "This product is licensed to:"
        '
        'LblWarning
        '
        Me.LblWarning.BackColor = System.Drawing.Color.Transparent
        Me.LblWarning.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblWarning.Location = New System.Drawing.Point(24, 316)
        Me.LblWarning.Name = "LblWarning"
        Me.LblWarning.Size = New System.Drawing.Size(548, 40)
        Me.LblWarning.TabIndex = 15
        Me.LblWarning.Text = resources.GetString("LblWarning.Text")
        Me.LblWarning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.LblDataPathValue)
        Me.GroupBox1.Controls.Add(Me.LblAppPathValue)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.LblAppPathTitle)
        Me.GroupBox1.Controls.Add(Me.LabelProductName)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 227)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(572, 53)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        '
        'LblDataPathValue
        '
        Me.LblDataPathValue.BackColor = System.Drawing.Color.Transparent
        Me.LblDataPathValue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDataPathValue.Location = New System.Drawing.Point(133, 31)
        Me.LblDataPathValue.Name = "LblDataPathValue"
        Me.LblDataPathValue.Size = New System.Drawing.Size(390, 13)
        Me.LblDataPathValue.TabIndex = 13
        Me.LblDataPathValue.Text = "Data path"
        '
        'LblAppPathValue
        '
        Me.LblAppPathValue.BackColor = System.Drawing.Color.Transparent
        Me.LblAppPathValue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAppPathValue.Location = New System.Drawing.Point(133, 14)
        Me.LblAppPathValue.Name = "LblAppPathValue"
        Me.LblAppPathValue.Size = New System.Drawing.Size(390, 13)
        Me.LblAppPathValue.TabIndex = 12
        Me.LblAppPathValue.Text = "Application Path"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Data Path:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblAppPathTitle
        '
        Me.LblAppPathTitle.AutoSize = True
        Me.LblAppPathTitle.BackColor = System.Drawing.Color.Transparent
        Me.LblAppPathTitle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAppPathTitle.Location = New System.Drawing.Point(12, 14)
        Me.LblAppPathTitle.Name = "LblAppPathTitle"
        Me.LblAppPathTitle.Size = New System.Drawing.Size(117, 13)
        Me.LblAppPathTitle.TabIndex = 10
        Me.LblAppPathTitle.Text = "Application Path:"
        Me.LblAppPathTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCompany
        '
        Me.LblCompany.AutoSize = True
        Me.LblCompany.BackColor = System.Drawing.Color.Transparent
        Me.LblCompany.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCompany.Location = New System.Drawing.Point(201, 133)
        Me.LblCompany.Name = "LblCompany"
        Me.LblCompany.Size = New System.Drawing.Size(62, 13)
        Me.LblCompany.TabIndex = 17
        Me.LblCompany.Text = "Company"
        '
        'LblSerial
        '
        Me.LblSerial.AutoSize = True
        Me.LblSerial.BackColor = System.Drawing.Color.Transparent
        Me.LblSerial.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSerial.Location = New System.Drawing.Point(201, 169)
        Me.LblSerial.Name = "LblSerial"
        Me.LblSerial.Size = New System.Drawing.Size(40, 13)
        Me.LblSerial.TabIndex = 18
        Me.LblSerial.Text = "Serial"
        '
        'lblEdition
        '
        Me.lblEdition.BackColor = System.Drawing.Color.Transparent
        Me.lblEdition.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEdition.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblEdition.Location = New System.Drawing.Point(182, 45)
        Me.lblEdition.Name = "lblEdition"
        Me.lblEdition.Size = New System.Drawing.Size(264, 24)
        Me.lblEdition.TabIndex = 20
        Me.lblEdition.Text = "Professional Edition"
        Me.lblEdition.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DiaAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.About_screen
        Me.ClientSize = New System.Drawing.Size(596, 424)
        Me.Controls.Add(Me.lblEdition)
        Me.Controls.Add(Me.LblSerial)
        Me.Controls.Add(Me.LblCompany)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LblWarning)
        Me.Controls.Add(Me.LblLicenseTo)
        Me.Controls.Add(Me.LblBDoor)
        Me.Controls.Add(Me.LblCopyright)
        Me.Controls.Add(Me.LblName)
        Me.Controls.Add(Me.LblProductName)
        Me.Controls.Add(Me.LblVersion)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.LabelCompanyName)
        Me.Controls.Add(Me.LabelCopyright)
        Me.Controls.Add(Me.LabelVersion)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaAbout"
        Me.Padding = New System.Windows.Forms.Padding(9)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DiaAbout"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelProductName As System.Windows.Forms.Label
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents LabelCopyright As System.Windows.Forms.Label
    Friend WithEvents LabelCompanyName As System.Windows.Forms.Label
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents LblVersion As System.Windows.Forms.Label
    Friend WithEvents LblProductName As System.Windows.Forms.Label
    Friend WithEvents LblName As System.Windows.Forms.Label
    Friend WithEvents LblCopyright As System.Windows.Forms.Label
    Friend WithEvents LblBDoor As System.Windows.Forms.Label
    Friend WithEvents LblLicenseTo As System.Windows.Forms.Label
    Friend WithEvents LblWarning As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LblDataPathValue As System.Windows.Forms.Label
    Friend WithEvents LblAppPathValue As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblAppPathTitle As System.Windows.Forms.Label
    Friend WithEvents LblCompany As System.Windows.Forms.Label
    Friend WithEvents LblSerial As System.Windows.Forms.Label
    Friend WithEvents lblEdition As System.Windows.Forms.Label

End Class
