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
        Me.lblNotice2 = New System.Windows.Forms.Label()
        Me.lblNotice1 = New System.Windows.Forms.Label()
        Me.lblPurchase = New System.Windows.Forms.Label()
        Me.lblTransfer = New System.Windows.Forms.Label()
        Me.lblRegister = New System.Windows.Forms.Label()
        Me.lblDatabase = New System.Windows.Forms.Label()
        Me.picDatabase = New System.Windows.Forms.PictureBox()
        Me.picRegister = New System.Windows.Forms.PictureBox()
        Me.picTransfer = New System.Windows.Forms.PictureBox()
        Me.picPurchase = New System.Windows.Forms.PictureBox()
        Me.picSystem = New System.Windows.Forms.PictureBox()
        Me.lblSystem = New System.Windows.Forms.Label()
        Me.lblClose = New System.Windows.Forms.Label()
        Me.lblUSBDrive = New System.Windows.Forms.Label()
        Me.picUSBInitialize = New System.Windows.Forms.PictureBox()
        CType(Me.picDatabase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRegister, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTransfer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPurchase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSystem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picUSBInitialize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNotice2
        '
        Me.lblNotice2.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotice2.Location = New System.Drawing.Point(29, 47)
        Me.lblNotice2.Name = "lblNotice2"
        Me.lblNotice2.Size = New System.Drawing.Size(545, 26)
        Me.lblNotice2.TabIndex = 14
        Me.lblNotice2.Text = "There are x day remaining."
        '
        'lblNotice1
        '
        Me.lblNotice1.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotice1.Location = New System.Drawing.Point(29, 24)
        Me.lblNotice1.Name = "lblNotice1"
        Me.lblNotice1.Size = New System.Drawing.Size(545, 23)
        Me.lblNotice1.TabIndex = 13
        Me.lblNotice1.Text = "Your ZalvaRex support agreement expires on January 1, 1900"
        '
        'lblPurchase
        '
        Me.lblPurchase.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPurchase.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblPurchase.Location = New System.Drawing.Point(103, 112)
        Me.lblPurchase.Name = "lblPurchase"
        Me.lblPurchase.Size = New System.Drawing.Size(150, 56)
        Me.lblPurchase.TabIndex = 21
        Me.lblPurchase.Text = "Purchase/Activate Support Agreement"
        '
        'lblTransfer
        '
        Me.lblTransfer.BackColor = System.Drawing.Color.Transparent
        Me.lblTransfer.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransfer.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblTransfer.Location = New System.Drawing.Point(336, 112)
        Me.lblTransfer.Name = "lblTransfer"
        Me.lblTransfer.Size = New System.Drawing.Size(128, 56)
        Me.lblTransfer.TabIndex = 23
        Me.lblTransfer.Text = "Transfer Data for Analysis"
        '
        'lblRegister
        '
        Me.lblRegister.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegister.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblRegister.Location = New System.Drawing.Point(103, 194)
        Me.lblRegister.Name = "lblRegister"
        Me.lblRegister.Size = New System.Drawing.Size(126, 56)
        Me.lblRegister.TabIndex = 25
        Me.lblRegister.Text = "Register Your Software"
        '
        'lblDatabase
        '
        Me.lblDatabase.BackColor = System.Drawing.Color.Transparent
        Me.lblDatabase.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDatabase.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblDatabase.Location = New System.Drawing.Point(338, 194)
        Me.lblDatabase.Name = "lblDatabase"
        Me.lblDatabase.Size = New System.Drawing.Size(126, 56)
        Me.lblDatabase.TabIndex = 27
        Me.lblDatabase.Text = "Database Maintenance"
        '
        'picDatabase
        '
        Me.picDatabase.Image = My.Resources.Resources.DatabaseIcon
        Me.picDatabase.Location = New System.Drawing.Point(258, 197)
        Me.picDatabase.Name = "picDatabase"
        Me.picDatabase.Size = New System.Drawing.Size(63, 57)
        Me.picDatabase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picDatabase.TabIndex = 26
        Me.picDatabase.TabStop = False
        '
        'picRegister
        '
        Me.picRegister.Image = My.Resources.Resources.RegisterIcon
        Me.picRegister.Location = New System.Drawing.Point(32, 197)
        Me.picRegister.Name = "picRegister"
        Me.picRegister.Size = New System.Drawing.Size(65, 53)
        Me.picRegister.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picRegister.TabIndex = 24
        Me.picRegister.TabStop = False
        '
        'picTransfer
        '
        Me.picTransfer.Image = My.Resources.Resources.TransferIcon
        Me.picTransfer.Location = New System.Drawing.Point(268, 112)
        Me.picTransfer.Name = "picTransfer"
        Me.picTransfer.Size = New System.Drawing.Size(53, 50)
        Me.picTransfer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTransfer.TabIndex = 22
        Me.picTransfer.TabStop = False
        '
        'picPurchase
        '
        Me.picPurchase.Image = My.Resources.Resources.PurchaseIcon
        Me.picPurchase.Location = New System.Drawing.Point(32, 112)
        Me.picPurchase.Name = "picPurchase"
        Me.picPurchase.Size = New System.Drawing.Size(54, 39)
        Me.picPurchase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picPurchase.TabIndex = 20
        Me.picPurchase.TabStop = False
        '
        'picSystem
        '
        Me.picSystem.Image = My.Resources.Resources.SystemIcon
        Me.picSystem.Location = New System.Drawing.Point(267, 283)
        Me.picSystem.Name = "picSystem"
        Me.picSystem.Size = New System.Drawing.Size(53, 53)
        Me.picSystem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSystem.TabIndex = 28
        Me.picSystem.TabStop = False
        '
        'lblSystem
        '
        Me.lblSystem.BackColor = System.Drawing.Color.Transparent
        Me.lblSystem.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSystem.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblSystem.Location = New System.Drawing.Point(336, 284)
        Me.lblSystem.Name = "lblSystem"
        Me.lblSystem.Size = New System.Drawing.Size(126, 56)
        Me.lblSystem.TabIndex = 29
        Me.lblSystem.Text = "System Information"
        '
        'lblClose
        '
        Me.lblClose.BackColor = System.Drawing.Color.Transparent
        Me.lblClose.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClose.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblClose.Location = New System.Drawing.Point(420, 354)
        Me.lblClose.Name = "lblClose"
        Me.lblClose.Size = New System.Drawing.Size(59, 24)
        Me.lblClose.TabIndex = 30
        Me.lblClose.Text = "Close"
        '
        'lblUSBDrive
        '
        Me.lblUSBDrive.BackColor = System.Drawing.Color.Transparent
        Me.lblUSBDrive.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUSBDrive.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblUSBDrive.Location = New System.Drawing.Point(103, 284)
        Me.lblUSBDrive.Name = "lblUSBDrive"
        Me.lblUSBDrive.Size = New System.Drawing.Size(103, 56)
        Me.lblUSBDrive.TabIndex = 31
        Me.lblUSBDrive.Text = "Initialize USB Drive"
        '
        'picUSBInitialize
        '
        Me.picUSBInitialize.Image = My.Resources.Resources.USBIcon2_copy
        Me.picUSBInitialize.Location = New System.Drawing.Point(25, 283)
        Me.picUSBInitialize.Name = "picUSBInitialize"
        Me.picUSBInitialize.Size = New System.Drawing.Size(72, 52)
        Me.picUSBInitialize.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picUSBInitialize.TabIndex = 32
        Me.picUSBInitialize.TabStop = False
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.SupportUtilityBox
        Me.ClientSize = New System.Drawing.Size(600, 403)
        Me.Controls.Add(Me.picUSBInitialize)
        Me.Controls.Add(Me.lblUSBDrive)
        Me.Controls.Add(Me.lblClose)
        Me.Controls.Add(Me.lblSystem)
        Me.Controls.Add(Me.picSystem)
        Me.Controls.Add(Me.lblDatabase)
        Me.Controls.Add(Me.picDatabase)
        Me.Controls.Add(Me.lblRegister)
        Me.Controls.Add(Me.picRegister)
        Me.Controls.Add(Me.lblTransfer)
        Me.Controls.Add(Me.picTransfer)
        Me.Controls.Add(Me.lblPurchase)
        Me.Controls.Add(Me.picPurchase)
        Me.Controls.Add(Me.lblNotice2)
        Me.Controls.Add(Me.lblNotice1)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmMain"
        Me.Text = "ZalvaRex Support Utility"
        CType(Me.picDatabase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRegister, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTransfer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPurchase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSystem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picUSBInitialize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblNotice2 As System.Windows.Forms.Label
    Friend WithEvents lblNotice1 As System.Windows.Forms.Label
    Friend WithEvents picPurchase As System.Windows.Forms.PictureBox
    Friend WithEvents lblPurchase As System.Windows.Forms.Label
    Friend WithEvents lblTransfer As System.Windows.Forms.Label
    Friend WithEvents picTransfer As System.Windows.Forms.PictureBox
    Friend WithEvents lblRegister As System.Windows.Forms.Label
    Friend WithEvents picRegister As System.Windows.Forms.PictureBox
    Friend WithEvents lblDatabase As System.Windows.Forms.Label
    Friend WithEvents picDatabase As System.Windows.Forms.PictureBox
    Friend WithEvents picSystem As System.Windows.Forms.PictureBox
    Friend WithEvents lblSystem As System.Windows.Forms.Label
    Friend WithEvents lblClose As System.Windows.Forms.Label
    Friend WithEvents lblUSBDrive As System.Windows.Forms.Label
    Friend WithEvents picUSBInitialize As System.Windows.Forms.PictureBox

End Class
