<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAboutZalvaRex
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents LblApplication As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LblAppPath As System.Windows.Forms.Label
    Friend WithEvents LblDataPath As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblSerial As System.Windows.Forms.Label
    Friend WithEvents LblCompany As System.Windows.Forms.Label
    Friend WithEvents LblName As System.Windows.Forms.Label
    Friend WithEvents LblLicence As System.Windows.Forms.Label
    Friend WithEvents LblCopyright As System.Windows.Forms.Label
    Friend WithEvents LblWarning As System.Windows.Forms.Label
    Friend WithEvents LblVersionNumber As System.Windows.Forms.Label
    Friend WithEvents BtnClose As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAboutZalvaRex))
        Me.LblApplication = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LblAppPath = New System.Windows.Forms.Label
        Me.LblDataPath = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LblSerial = New System.Windows.Forms.Label
        Me.LblCompany = New System.Windows.Forms.Label
        Me.LblName = New System.Windows.Forms.Label
        Me.LblLicence = New System.Windows.Forms.Label
        Me.LblCopyright = New System.Windows.Forms.Label
        Me.LblWarning = New System.Windows.Forms.Label
        Me.LblVersionNumber = New System.Windows.Forms.Label
        Me.BtnClose = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblApplication
        '
        Me.LblApplication.BackColor = System.Drawing.Color.Transparent
        Me.LblApplication.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.LblApplication.ForeColor = System.Drawing.Color.White
        Me.LblApplication.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblApplication.Location = New System.Drawing.Point(164, 9)
        Me.LblApplication.Name = "LblApplication"
        Me.LblApplication.Size = New System.Drawing.Size(224, 32)
        Me.LblApplication.TabIndex = 4
        Me.LblApplication.Text = "Application"
        Me.LblApplication.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.LblAppPath)
        Me.Panel1.Controls.Add(Me.LblDataPath)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(24, 198)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(489, 48)
        Me.Panel1.TabIndex = 23
        '
        'LblAppPath
        '
        Me.LblAppPath.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblAppPath.Location = New System.Drawing.Point(134, 24)
        Me.LblAppPath.Name = "LblAppPath"
        Me.LblAppPath.Size = New System.Drawing.Size(275, 16)
        Me.LblAppPath.TabIndex = 3
        Me.LblAppPath.Text = "C:\Program Files\ZalvaRex Corp"
        '
        'LblDataPath
        '
        Me.LblDataPath.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblDataPath.Location = New System.Drawing.Point(134, 8)
        Me.LblDataPath.Name = "LblDataPath"
        Me.LblDataPath.Size = New System.Drawing.Size(275, 16)
        Me.LblDataPath.TabIndex = 2
        Me.LblDataPath.Text = "C:\ZalvaRex"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Application Path:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Data Path:"
        '
        'LblSerial
        '
        Me.LblSerial.BackColor = System.Drawing.Color.Transparent
        Me.LblSerial.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblSerial.Location = New System.Drawing.Point(161, 120)
        Me.LblSerial.Name = "LblSerial"
        Me.LblSerial.Size = New System.Drawing.Size(216, 16)
        Me.LblSerial.TabIndex = 22
        Me.LblSerial.Text = "Serial No:"
        '
        'LblCompany
        '
        Me.LblCompany.BackColor = System.Drawing.Color.Transparent
        Me.LblCompany.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblCompany.Location = New System.Drawing.Point(161, 88)
        Me.LblCompany.Name = "LblCompany"
        Me.LblCompany.Size = New System.Drawing.Size(248, 16)
        Me.LblCompany.TabIndex = 21
        Me.LblCompany.Text = "Company"
        '
        'LblName
        '
        Me.LblName.BackColor = System.Drawing.Color.Transparent
        Me.LblName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblName.Location = New System.Drawing.Point(161, 104)
        Me.LblName.Name = "LblName"
        Me.LblName.Size = New System.Drawing.Size(248, 16)
        Me.LblName.TabIndex = 20
        Me.LblName.Text = "Sam Sample"
        '
        'LblLicence
        '
        Me.LblLicence.BackColor = System.Drawing.Color.Transparent
        Me.LblLicence.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LblLicence.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblLicence.Location = New System.Drawing.Point(161, 72)
        Me.LblLicence.Name = "LblLicence"
        Me.LblLicence.Size = New System.Drawing.Size(200, 16)
        Me.LblLicence.TabIndex = 19
        Me.LblLicence.Text = "This product is licensed to:"
        '
        'LblCopyright
        '
        Me.LblCopyright.BackColor = System.Drawing.Color.Transparent
        Me.LblCopyright.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.LblCopyright.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblCopyright.Location = New System.Drawing.Point(76, 260)
        Me.LblCopyright.Name = "LblCopyright"
        Me.LblCopyright.Size = New System.Drawing.Size(333, 16)
        Me.LblCopyright.TabIndex = 18
        Me.LblCopyright.Text = "Copyright © 2007  ZalvaRex Corporation"
        Me.LblCopyright.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LblWarning
        '
        Me.LblWarning.BackColor = System.Drawing.Color.Transparent
        Me.LblWarning.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold)
        Me.LblWarning.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblWarning.Location = New System.Drawing.Point(22, 293)
        Me.LblWarning.Name = "LblWarning"
        Me.LblWarning.Size = New System.Drawing.Size(507, 45)
        Me.LblWarning.TabIndex = 17
        Me.LblWarning.Text = resources.GetString("LblWarning.Text")
        '
        'LblVersionNumber
        '
        Me.LblVersionNumber.BackColor = System.Drawing.Color.Transparent
        Me.LblVersionNumber.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LblVersionNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblVersionNumber.Location = New System.Drawing.Point(164, 179)
        Me.LblVersionNumber.Name = "LblVersionNumber"
        Me.LblVersionNumber.Size = New System.Drawing.Size(213, 16)
        Me.LblVersionNumber.TabIndex = 16
        Me.LblVersionNumber.Text = "0.00"
        Me.LblVersionNumber.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.LightGray
        Me.BtnClose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnClose.Location = New System.Drawing.Point(441, 260)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(72, 24)
        Me.BtnClose.TabIndex = 15
        Me.BtnClose.Text = "OK"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'FrmAboutZalvaRex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(541, 346)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LblSerial)
        Me.Controls.Add(Me.LblCompany)
        Me.Controls.Add(Me.LblName)
        Me.Controls.Add(Me.LblLicence)
        Me.Controls.Add(Me.LblCopyright)
        Me.Controls.Add(Me.LblWarning)
        Me.Controls.Add(Me.LblVersionNumber)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.LblApplication)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MinimizeBox = False
        Me.Name = "FrmAboutZalvaRex"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
