<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAbout
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents LblProductName As System.Windows.Forms.Label
    Friend WithEvents LblWarning As System.Windows.Forms.Label
    Friend WithEvents LblCopyright As System.Windows.Forms.Label
    Friend WithEvents LblLicence As System.Windows.Forms.Label
    Friend WithEvents LblName As System.Windows.Forms.Label
    Friend WithEvents LblCompany As System.Windows.Forms.Label
    Friend WithEvents LblSerial As System.Windows.Forms.Label
    Friend WithEvents PicDebug As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LblDataPath As System.Windows.Forms.Label
    Friend WithEvents lblEdition As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents LblAppPath As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAbout))
        Me.BtnClose = New System.Windows.Forms.Button
        Me.LblProductName = New System.Windows.Forms.Label
        Me.LblWarning = New System.Windows.Forms.Label
        Me.LblCopyright = New System.Windows.Forms.Label
        Me.LblLicence = New System.Windows.Forms.Label
        Me.LblName = New System.Windows.Forms.Label
        Me.LblCompany = New System.Windows.Forms.Label
        Me.LblSerial = New System.Windows.Forms.Label
        Me.PicDebug = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LblAppPath = New System.Windows.Forms.Label
        Me.LblDataPath = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblEdition = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        CType(Me.PicDebug, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.BtnClose, "BtnClose")
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'LblProductName
        '
        Me.LblProductName.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.LblProductName, "LblProductName")
        Me.LblProductName.ForeColor = System.Drawing.Color.White
        Me.LblProductName.Name = "LblProductName"
        '
        'LblWarning
        '
        Me.LblWarning.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.LblWarning, "LblWarning")
        Me.LblWarning.Name = "LblWarning"
        '
        'LblCopyright
        '
        Me.LblCopyright.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.LblCopyright, "LblCopyright")
        Me.LblCopyright.Name = "LblCopyright"
        '
        'LblLicence
        '
        Me.LblLicence.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.LblLicence, "LblLicence")
        Me.LblLicence.Name = "LblLicence"
        '
        'LblName
        '
        Me.LblName.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.LblName, "LblName")
        Me.LblName.Name = "LblName"
        '
        'LblCompany
        '
        Me.LblCompany.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.LblCompany, "LblCompany")
        Me.LblCompany.Name = "LblCompany"
        '
        'LblSerial
        '
        Me.LblSerial.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.LblSerial, "LblSerial")
        Me.LblSerial.Name = "LblSerial"
        '
        'PicDebug
        '
        Me.PicDebug.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.PicDebug, "PicDebug")
        Me.PicDebug.Name = "PicDebug"
        Me.PicDebug.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.LblAppPath)
        Me.Panel1.Controls.Add(Me.LblDataPath)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'LblAppPath
        '
        resources.ApplyResources(Me.LblAppPath, "LblAppPath")
        Me.LblAppPath.Name = "LblAppPath"
        '
        'LblDataPath
        '
        resources.ApplyResources(Me.LblDataPath, "LblDataPath")
        Me.LblDataPath.Name = "LblDataPath"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'lblEdition
        '
        Me.lblEdition.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.lblEdition, "lblEdition")
        Me.lblEdition.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblEdition.Name = "lblEdition"
        '
        'lblVersion
        '
        resources.ApplyResources(Me.lblVersion, "lblVersion")
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Name = "lblVersion"
        '
        'FrmAbout
        '
        Me.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblEdition)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PicDebug)
        Me.Controls.Add(Me.LblSerial)
        Me.Controls.Add(Me.LblCompany)
        Me.Controls.Add(Me.LblName)
        Me.Controls.Add(Me.LblLicence)
        Me.Controls.Add(Me.LblCopyright)
        Me.Controls.Add(Me.LblWarning)
        Me.Controls.Add(Me.LblProductName)
        Me.Controls.Add(Me.BtnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmAbout"
        CType(Me.PicDebug, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
