<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GetiButton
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
        Me.components = New System.ComponentModel.Container
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lbliButton = New System.Windows.Forms.Label
        Me.txtiButton = New System.Windows.Forms.TextBox
        Me.rbPurple = New System.Windows.Forms.RadioButton
        Me.rbGray = New System.Windows.Forms.RadioButton
        Me.rbYellow = New System.Windows.Forms.RadioButton
        Me.rbBlue = New System.Windows.Forms.RadioButton
        Me.rbRed = New System.Windows.Forms.RadioButton
        Me.rbBlack = New System.Windows.Forms.RadioButton
        Me.rbOrange = New System.Windows.Forms.RadioButton
        Me.rbGreen = New System.Windows.Forms.RadioButton
        Me.PicGray = New System.Windows.Forms.PictureBox
        Me.PicOrange = New System.Windows.Forms.PictureBox
        Me.PicPurple = New System.Windows.Forms.PictureBox
        Me.PicYellow = New System.Windows.Forms.PictureBox
        Me.PicBlue = New System.Windows.Forms.PictureBox
        Me.PicGreen = New System.Windows.Forms.PictureBox
        Me.PicRed = New System.Windows.Forms.PictureBox
        Me.PicBlack = New System.Windows.Forms.PictureBox
        Me.PicBlueDotStatus = New System.Windows.Forms.PictureBox
        Me.tmrGetiButton = New System.Windows.Forms.Timer(Me.components)
        Me.tmrFromStation = New System.Windows.Forms.Timer(Me.components)
        Me.lblInstructions = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.DSProfile = New FenlaLor.DSProfile
        Me.taProfile = New FenlaLor.DSProfileTableAdapters.tblProfileTableAdapter
        Me.lblNote1 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.picVetro = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PicLightBlue = New System.Windows.Forms.PictureBox
        Me.rbLightBlue = New System.Windows.Forms.RadioButton
        Me.PicTeal = New System.Windows.Forms.PictureBox
        Me.rbTeal = New System.Windows.Forms.RadioButton
        Me.PicPeach = New System.Windows.Forms.PictureBox
        Me.rbPeach = New System.Windows.Forms.RadioButton
        Me.PicBrown = New System.Windows.Forms.PictureBox
        Me.rbBrown = New System.Windows.Forms.RadioButton
        Me.picTap = New System.Windows.Forms.PictureBox
        Me.tmrTapWatch = New System.Windows.Forms.Timer(Me.components)
        Me.fswTap = New System.IO.FileSystemWatcher
        Me.btnTapMgr = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        CType(Me.PicGray, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOrange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPurple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicYellow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicRed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBlack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBlueDotStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSProfile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVetro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PicLightBlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicTeal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPeach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBrown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fswTap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnOK.Location = New System.Drawing.Point(352, 507)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(67, 28)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCancel.Location = New System.Drawing.Point(447, 507)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(67, 28)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        '
        'lbliButton
        '
        Me.lbliButton.AutoSize = True
        Me.lbliButton.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbliButton.Location = New System.Drawing.Point(168, 188)
        Me.lbliButton.Name = "lbliButton"
        Me.lbliButton.Size = New System.Drawing.Size(96, 16)
        Me.lbliButton.TabIndex = 40
        Me.lbliButton.Text = "iButton Number:"
        '
        'txtiButton
        '
        Me.txtiButton.Location = New System.Drawing.Point(183, 208)
        Me.txtiButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtiButton.Name = "txtiButton"
        Me.txtiButton.Size = New System.Drawing.Size(117, 20)
        Me.txtiButton.TabIndex = 39
        '
        'rbPurple
        '
        Me.rbPurple.AutoSize = True
        Me.rbPurple.Location = New System.Drawing.Point(184, 78)
        Me.rbPurple.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbPurple.Name = "rbPurple"
        Me.rbPurple.Size = New System.Drawing.Size(57, 20)
        Me.rbPurple.TabIndex = 38
        Me.rbPurple.Text = "Purple"
        Me.rbPurple.UseVisualStyleBackColor = True
        '
        'rbGray
        '
        Me.rbGray.AutoSize = True
        Me.rbGray.Location = New System.Drawing.Point(184, 151)
        Me.rbGray.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbGray.Name = "rbGray"
        Me.rbGray.Size = New System.Drawing.Size(50, 20)
        Me.rbGray.TabIndex = 37
        Me.rbGray.Text = "Gray"
        Me.rbGray.UseVisualStyleBackColor = True
        '
        'rbYellow
        '
        Me.rbYellow.AutoSize = True
        Me.rbYellow.Location = New System.Drawing.Point(184, 41)
        Me.rbYellow.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbYellow.Name = "rbYellow"
        Me.rbYellow.Size = New System.Drawing.Size(57, 20)
        Me.rbYellow.TabIndex = 36
        Me.rbYellow.Text = "Yellow"
        Me.rbYellow.UseVisualStyleBackColor = True
        '
        'rbBlue
        '
        Me.rbBlue.AutoSize = True
        Me.rbBlue.Location = New System.Drawing.Point(28, 152)
        Me.rbBlue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbBlue.Name = "rbBlue"
        Me.rbBlue.Size = New System.Drawing.Size(46, 20)
        Me.rbBlue.TabIndex = 35
        Me.rbBlue.Text = "Blue"
        Me.rbBlue.UseVisualStyleBackColor = True
        '
        'rbRed
        '
        Me.rbRed.AutoSize = True
        Me.rbRed.Location = New System.Drawing.Point(28, 77)
        Me.rbRed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbRed.Name = "rbRed"
        Me.rbRed.Size = New System.Drawing.Size(44, 20)
        Me.rbRed.TabIndex = 34
        Me.rbRed.Text = "Red"
        Me.rbRed.UseVisualStyleBackColor = True
        '
        'rbBlack
        '
        Me.rbBlack.AutoSize = True
        Me.rbBlack.Checked = True
        Me.rbBlack.Location = New System.Drawing.Point(28, 41)
        Me.rbBlack.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbBlack.Name = "rbBlack"
        Me.rbBlack.Size = New System.Drawing.Size(52, 20)
        Me.rbBlack.TabIndex = 33
        Me.rbBlack.TabStop = True
        Me.rbBlack.Text = "Black"
        Me.rbBlack.UseVisualStyleBackColor = True
        '
        'rbOrange
        '
        Me.rbOrange.AutoSize = True
        Me.rbOrange.Location = New System.Drawing.Point(184, 115)
        Me.rbOrange.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbOrange.Name = "rbOrange"
        Me.rbOrange.Size = New System.Drawing.Size(63, 20)
        Me.rbOrange.TabIndex = 32
        Me.rbOrange.Text = "Orange"
        Me.rbOrange.UseVisualStyleBackColor = True
        '
        'rbGreen
        '
        Me.rbGreen.AutoSize = True
        Me.rbGreen.Location = New System.Drawing.Point(28, 115)
        Me.rbGreen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbGreen.Name = "rbGreen"
        Me.rbGreen.Size = New System.Drawing.Size(56, 20)
        Me.rbGreen.TabIndex = 31
        Me.rbGreen.Text = "Green"
        Me.rbGreen.UseVisualStyleBackColor = True
        '
        'PicGray
        '
        Me.PicGray.Image = My.Resources.Resources.iButtonGray
        Me.PicGray.Location = New System.Drawing.Point(258, 146)
        Me.PicGray.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicGray.Name = "PicGray"
        Me.PicGray.Size = New System.Drawing.Size(72, 34)
        Me.PicGray.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGray.TabIndex = 50
        Me.PicGray.TabStop = False
        '
        'PicOrange
        '
        Me.PicOrange.Image = My.Resources.Resources.iButtonOrange
        Me.PicOrange.Location = New System.Drawing.Point(258, 108)
        Me.PicOrange.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicOrange.Name = "PicOrange"
        Me.PicOrange.Size = New System.Drawing.Size(72, 34)
        Me.PicOrange.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOrange.TabIndex = 49
        Me.PicOrange.TabStop = False
        '
        'PicPurple
        '
        Me.PicPurple.Image = My.Resources.Resources.iButtonPurple
        Me.PicPurple.Location = New System.Drawing.Point(258, 70)
        Me.PicPurple.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicPurple.Name = "PicPurple"
        Me.PicPurple.Size = New System.Drawing.Size(72, 34)
        Me.PicPurple.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPurple.TabIndex = 48
        Me.PicPurple.TabStop = False
        '
        'PicYellow
        '
        Me.PicYellow.Image = My.Resources.Resources.iButtonYellow
        Me.PicYellow.Location = New System.Drawing.Point(258, 33)
        Me.PicYellow.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicYellow.Name = "PicYellow"
        Me.PicYellow.Size = New System.Drawing.Size(72, 34)
        Me.PicYellow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicYellow.TabIndex = 47
        Me.PicYellow.TabStop = False
        '
        'PicBlue
        '
        Me.PicBlue.Image = My.Resources.Resources.iButtonBlue
        Me.PicBlue.Location = New System.Drawing.Point(89, 145)
        Me.PicBlue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicBlue.Name = "PicBlue"
        Me.PicBlue.Size = New System.Drawing.Size(72, 34)
        Me.PicBlue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBlue.TabIndex = 46
        Me.PicBlue.TabStop = False
        '
        'PicGreen
        '
        Me.PicGreen.Image = My.Resources.Resources.iButtonGreen
        Me.PicGreen.Location = New System.Drawing.Point(89, 108)
        Me.PicGreen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicGreen.Name = "PicGreen"
        Me.PicGreen.Size = New System.Drawing.Size(72, 34)
        Me.PicGreen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicGreen.TabIndex = 45
        Me.PicGreen.TabStop = False
        '
        'PicRed
        '
        Me.PicRed.Image = My.Resources.Resources.iButtonRed
        Me.PicRed.Location = New System.Drawing.Point(89, 71)
        Me.PicRed.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicRed.Name = "PicRed"
        Me.PicRed.Size = New System.Drawing.Size(72, 34)
        Me.PicRed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicRed.TabIndex = 44
        Me.PicRed.TabStop = False
        '
        'PicBlack
        '
        Me.PicBlack.Image = My.Resources.Resources.iButtonBlack
        Me.PicBlack.Location = New System.Drawing.Point(89, 34)
        Me.PicBlack.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicBlack.Name = "PicBlack"
        Me.PicBlack.Size = New System.Drawing.Size(72, 34)
        Me.PicBlack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBlack.TabIndex = 43
        Me.PicBlack.TabStop = False
        '
        'PicBlueDotStatus
        '
        Me.PicBlueDotStatus.Image = My.Resources.Resources.BlueDotNothing
        Me.PicBlueDotStatus.Location = New System.Drawing.Point(67, 161)
        Me.PicBlueDotStatus.Name = "PicBlueDotStatus"
        Me.PicBlueDotStatus.Size = New System.Drawing.Size(56, 108)
        Me.PicBlueDotStatus.TabIndex = 42
        Me.PicBlueDotStatus.TabStop = False
        '
        'tmrGetiButton
        '
        Me.tmrGetiButton.Enabled = True
        Me.tmrGetiButton.Interval = 1000
        '
        'tmrFromStation
        '
        Me.tmrFromStation.Interval = 500
        '
        'lblInstructions
        '
        Me.lblInstructions.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstructions.Location = New System.Drawing.Point(18, 114)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(397, 19)
        Me.lblInstructions.TabIndex = 52
        Me.lblInstructions.Text = "If you have a iButton Receptor tap the iButton to either receptor. "
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 133)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(314, 25)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "The iButton number will appear in the window below."
        '
        'DSProfile
        '
        Me.DSProfile.DataSetName = "DSProfile"
        Me.DSProfile.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taProfile
        '
        Me.taProfile.ClearBeforeFill = True
        '
        'lblNote1
        '
        Me.lblNote1.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNote1.Location = New System.Drawing.Point(63, 25)
        Me.lblNote1.Name = "lblNote1"
        Me.lblNote1.Size = New System.Drawing.Size(368, 23)
        Me.lblNote1.TabIndex = 54
        Me.lblNote1.Text = "If you have a Vetro clock you do not need to assign iButtons here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(114, 51)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(135, 16)
        Me.LinkLabel1.TabIndex = 55
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Click here to learn how..."
        '
        'picVetro
        '
        Me.picVetro.Image = My.Resources.Resources.Vetro_icon4_321
        Me.picVetro.Location = New System.Drawing.Point(14, 25)
        Me.picVetro.Name = "picVetro"
        Me.picVetro.Size = New System.Drawing.Size(32, 52)
        Me.picVetro.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picVetro.TabIndex = 58
        Me.picVetro.TabStop = False
        Me.picVetro.WaitOnLoad = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.picVetro)
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Controls.Add(Me.lblNote1)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(501, 93)
        Me.GroupBox1.TabIndex = 59
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Note:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PicLightBlue)
        Me.GroupBox2.Controls.Add(Me.rbLightBlue)
        Me.GroupBox2.Controls.Add(Me.PicTeal)
        Me.GroupBox2.Controls.Add(Me.rbTeal)
        Me.GroupBox2.Controls.Add(Me.PicPeach)
        Me.GroupBox2.Controls.Add(Me.rbPeach)
        Me.GroupBox2.Controls.Add(Me.PicBrown)
        Me.GroupBox2.Controls.Add(Me.rbBrown)
        Me.GroupBox2.Controls.Add(Me.PicGray)
        Me.GroupBox2.Controls.Add(Me.PicOrange)
        Me.GroupBox2.Controls.Add(Me.PicPurple)
        Me.GroupBox2.Controls.Add(Me.PicYellow)
        Me.GroupBox2.Controls.Add(Me.PicBlue)
        Me.GroupBox2.Controls.Add(Me.PicGreen)
        Me.GroupBox2.Controls.Add(Me.PicRed)
        Me.GroupBox2.Controls.Add(Me.PicBlack)
        Me.GroupBox2.Controls.Add(Me.rbPurple)
        Me.GroupBox2.Controls.Add(Me.rbGray)
        Me.GroupBox2.Controls.Add(Me.rbYellow)
        Me.GroupBox2.Controls.Add(Me.rbBlue)
        Me.GroupBox2.Controls.Add(Me.rbRed)
        Me.GroupBox2.Controls.Add(Me.rbBlack)
        Me.GroupBox2.Controls.Add(Me.rbOrange)
        Me.GroupBox2.Controls.Add(Me.rbGreen)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 287)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(512, 205)
        Me.GroupBox2.TabIndex = 60
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "What color is the keyfob?"
        '
        'PicLightBlue
        '
        Me.PicLightBlue.Image = My.Resources.Resources.iButtonLtBlue31
        Me.PicLightBlue.Location = New System.Drawing.Point(423, 146)
        Me.PicLightBlue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicLightBlue.Name = "PicLightBlue"
        Me.PicLightBlue.Size = New System.Drawing.Size(72, 34)
        Me.PicLightBlue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLightBlue.TabIndex = 58
        Me.PicLightBlue.TabStop = False
        '
        'rbLightBlue
        '
        Me.rbLightBlue.AutoSize = True
        Me.rbLightBlue.Location = New System.Drawing.Point(344, 154)
        Me.rbLightBlue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbLightBlue.Name = "rbLightBlue"
        Me.rbLightBlue.Size = New System.Drawing.Size(75, 20)
        Me.rbLightBlue.TabIndex = 57
        Me.rbLightBlue.Text = "Light Blue"
        Me.rbLightBlue.UseVisualStyleBackColor = True
        '
        'PicTeal
        '
        Me.PicTeal.Image = My.Resources.Resources.iButtonTeal31
        Me.PicTeal.Location = New System.Drawing.Point(423, 108)
        Me.PicTeal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicTeal.Name = "PicTeal"
        Me.PicTeal.Size = New System.Drawing.Size(72, 34)
        Me.PicTeal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTeal.TabIndex = 56
        Me.PicTeal.TabStop = False
        '
        'rbTeal
        '
        Me.rbTeal.AutoSize = True
        Me.rbTeal.Location = New System.Drawing.Point(344, 116)
        Me.rbTeal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbTeal.Name = "rbTeal"
        Me.rbTeal.Size = New System.Drawing.Size(46, 20)
        Me.rbTeal.TabIndex = 55
        Me.rbTeal.Text = "Teal"
        Me.rbTeal.UseVisualStyleBackColor = True
        '
        'PicPeach
        '
        Me.PicPeach.Image = My.Resources.Resources.iButtonPeach31
        Me.PicPeach.Location = New System.Drawing.Point(423, 70)
        Me.PicPeach.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicPeach.Name = "PicPeach"
        Me.PicPeach.Size = New System.Drawing.Size(72, 34)
        Me.PicPeach.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicPeach.TabIndex = 54
        Me.PicPeach.TabStop = False
        '
        'rbPeach
        '
        Me.rbPeach.AutoSize = True
        Me.rbPeach.Location = New System.Drawing.Point(344, 78)
        Me.rbPeach.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbPeach.Name = "rbPeach"
        Me.rbPeach.Size = New System.Drawing.Size(56, 20)
        Me.rbPeach.TabIndex = 53
        Me.rbPeach.Text = "Peach"
        Me.rbPeach.UseVisualStyleBackColor = True
        '
        'PicBrown
        '
        Me.PicBrown.Image = My.Resources.Resources.iButtonBrown31
        Me.PicBrown.Location = New System.Drawing.Point(423, 33)
        Me.PicBrown.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PicBrown.Name = "PicBrown"
        Me.PicBrown.Size = New System.Drawing.Size(72, 34)
        Me.PicBrown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBrown.TabIndex = 52
        Me.PicBrown.TabStop = False
        '
        'rbBrown
        '
        Me.rbBrown.AutoSize = True
        Me.rbBrown.Location = New System.Drawing.Point(344, 41)
        Me.rbBrown.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbBrown.Name = "rbBrown"
        Me.rbBrown.Size = New System.Drawing.Size(57, 20)
        Me.rbBrown.TabIndex = 51
        Me.rbBrown.Text = "Brown"
        Me.rbBrown.UseVisualStyleBackColor = True
        '
        'picTap
        '
        Me.picTap.Image = My.Resources.Resources.Tap_FadedForProfileScreen
        Me.picTap.Location = New System.Drawing.Point(398, 161)
        Me.picTap.Name = "picTap"
        Me.picTap.Size = New System.Drawing.Size(115, 94)
        Me.picTap.TabIndex = 61
        Me.picTap.TabStop = False
        '
        'tmrTapWatch
        '
        Me.tmrTapWatch.Interval = 2000
        '
        'fswTap
        '
        Me.fswTap.EnableRaisingEvents = True
        Me.fswTap.SynchronizingObject = Me
        '
        'btnTapMgr
        '
        Me.btnTapMgr.Font = New System.Drawing.Font("Trebuchet MS", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTapMgr.Location = New System.Drawing.Point(398, 261)
        Me.btnTapMgr.Name = "btnTapMgr"
        Me.btnTapMgr.Size = New System.Drawing.Size(115, 25)
        Me.btnTapMgr.TabIndex = 62
        Me.btnTapMgr.Text = "Start Tap Manager"
        Me.btnTapMgr.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Trebuchet MS", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Location = New System.Drawing.Point(306, 208)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(50, 21)
        Me.btnClear.TabIndex = 63
        Me.btnClear.Text = "Delete"
        Me.btnClear.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'GetiButton
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(542, 548)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnTapMgr)
        Me.Controls.Add(Me.picTap)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblInstructions)
        Me.Controls.Add(Me.PicBlueDotStatus)
        Me.Controls.Add(Me.lbliButton)
        Me.Controls.Add(Me.txtiButton)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GetiButton"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Get iButton"
        CType(Me.PicGray, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOrange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPurple, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicYellow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicRed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBlack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBlueDotStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSProfile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVetro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PicLightBlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicTeal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPeach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBrown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fswTap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents PicGray As System.Windows.Forms.PictureBox
    Friend WithEvents PicOrange As System.Windows.Forms.PictureBox
    Friend WithEvents PicPurple As System.Windows.Forms.PictureBox
    Friend WithEvents PicYellow As System.Windows.Forms.PictureBox
    Friend WithEvents PicBlue As System.Windows.Forms.PictureBox
    Friend WithEvents PicGreen As System.Windows.Forms.PictureBox
    Friend WithEvents PicRed As System.Windows.Forms.PictureBox
    Friend WithEvents PicBlack As System.Windows.Forms.PictureBox
    Friend WithEvents PicBlueDotStatus As System.Windows.Forms.PictureBox
    Friend WithEvents lbliButton As System.Windows.Forms.Label
    Friend WithEvents txtiButton As System.Windows.Forms.TextBox
    Friend WithEvents rbPurple As System.Windows.Forms.RadioButton
    Friend WithEvents rbGray As System.Windows.Forms.RadioButton
    Friend WithEvents rbYellow As System.Windows.Forms.RadioButton
    Friend WithEvents rbBlue As System.Windows.Forms.RadioButton
    Friend WithEvents rbRed As System.Windows.Forms.RadioButton
    Friend WithEvents rbBlack As System.Windows.Forms.RadioButton
    Friend WithEvents rbOrange As System.Windows.Forms.RadioButton
    Friend WithEvents rbGreen As System.Windows.Forms.RadioButton
    Friend WithEvents tmrGetiButton As System.Windows.Forms.Timer
    Friend WithEvents DSProfile As FenlaLor.DSProfile
    Friend WithEvents taProfile As FenlaLor.DSProfileTableAdapters.tblProfileTableAdapter
    Friend WithEvents tmrFromStation As System.Windows.Forms.Timer
    Friend WithEvents lblInstructions As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblNote1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents picVetro As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PicLightBlue As System.Windows.Forms.PictureBox
    Friend WithEvents rbLightBlue As System.Windows.Forms.RadioButton
    Friend WithEvents PicTeal As System.Windows.Forms.PictureBox
    Friend WithEvents rbTeal As System.Windows.Forms.RadioButton
    Friend WithEvents PicPeach As System.Windows.Forms.PictureBox
    Friend WithEvents rbPeach As System.Windows.Forms.RadioButton
    Friend WithEvents PicBrown As System.Windows.Forms.PictureBox
    Friend WithEvents rbBrown As System.Windows.Forms.RadioButton
    Friend WithEvents picTap As System.Windows.Forms.PictureBox
    Friend WithEvents tmrTapWatch As System.Windows.Forms.Timer
    Friend WithEvents fswTap As System.IO.FileSystemWatcher
    Friend WithEvents btnTapMgr As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
End Class
