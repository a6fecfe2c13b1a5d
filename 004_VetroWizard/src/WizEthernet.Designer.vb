<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizEthernet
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
        Me.picVetro = New System.Windows.Forms.PictureBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblText = New System.Windows.Forms.Label()
        Me.lblStation = New System.Windows.Forms.Label()
        Me.rbDHCP = New System.Windows.Forms.RadioButton()
        Me.rbStatic = New System.Windows.Forms.RadioButton()
        Me.lblIPAddress = New System.Windows.Forms.Label()
        Me.txtIPAddress = New System.Windows.Forms.TextBox()
        Me.lblSubnetMask = New System.Windows.Forms.Label()
        Me.txtSubnetMask = New System.Windows.Forms.TextBox()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.picVetro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picVetro
        '
        Me.picVetro.Image = My.Resources.Resources.Vetro_icon4_32
        Me.picVetro.Location = New System.Drawing.Point(12, 12)
        Me.picVetro.Name = "picVetro"
        Me.picVetro.Size = New System.Drawing.Size(32, 32)
        Me.picVetro.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picVetro.TabIndex = 0
        Me.picVetro.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(56, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(424, 24)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "Network Settings"
        '
        'lblText
        '
        Me.lblText.Location = New System.Drawing.Point(56, 42)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(424, 32)
        Me.lblText.TabIndex = 2
        Me.lblText.Text = "Choose how the new station gets its IP address on the network."
        '
        'lblStation
        '
        Me.lblStation.Location = New System.Drawing.Point(56, 78)
        Me.lblStation.Name = "lblStation"
        Me.lblStation.Size = New System.Drawing.Size(424, 20)
        Me.lblStation.TabIndex = 3
        '
        'rbDHCP
        '
        Me.rbDHCP.Checked = True
        Me.rbDHCP.Location = New System.Drawing.Point(56, 104)
        Me.rbDHCP.Name = "rbDHCP"
        Me.rbDHCP.Size = New System.Drawing.Size(424, 20)
        Me.rbDHCP.TabIndex = 4
        Me.rbDHCP.Text = "Obtain an IP address automatically (DHCP)"
        Me.rbDHCP.UseVisualStyleBackColor = True
        '
        'rbStatic
        '
        Me.rbStatic.Location = New System.Drawing.Point(56, 128)
        Me.rbStatic.Name = "rbStatic"
        Me.rbStatic.Size = New System.Drawing.Size(424, 20)
        Me.rbStatic.TabIndex = 5
        Me.rbStatic.Text = "Use this IP address:"
        Me.rbStatic.UseVisualStyleBackColor = True
        '
        'lblIPAddress
        '
        Me.lblIPAddress.Location = New System.Drawing.Point(76, 156)
        Me.lblIPAddress.Name = "lblIPAddress"
        Me.lblIPAddress.Size = New System.Drawing.Size(100, 20)
        Me.lblIPAddress.TabIndex = 6
        Me.lblIPAddress.Text = "IP Address:"
        '
        'txtIPAddress
        '
        Me.txtIPAddress.Location = New System.Drawing.Point(180, 154)
        Me.txtIPAddress.MaxLength = 15
        Me.txtIPAddress.Name = "txtIPAddress"
        Me.txtIPAddress.Size = New System.Drawing.Size(120, 20)
        Me.txtIPAddress.TabIndex = 7
        '
        'lblSubnetMask
        '
        Me.lblSubnetMask.Location = New System.Drawing.Point(76, 182)
        Me.lblSubnetMask.Name = "lblSubnetMask"
        Me.lblSubnetMask.Size = New System.Drawing.Size(100, 20)
        Me.lblSubnetMask.TabIndex = 8
        Me.lblSubnetMask.Text = "Subnet Mask:"
        '
        'txtSubnetMask
        '
        Me.txtSubnetMask.Location = New System.Drawing.Point(180, 180)
        Me.txtSubnetMask.MaxLength = 15
        Me.txtSubnetMask.Name = "txtSubnetMask"
        Me.txtSubnetMask.Size = New System.Drawing.Size(120, 20)
        Me.txtSubnetMask.TabIndex = 9
        '
        'lblPassword
        '
        Me.lblPassword.Location = New System.Drawing.Point(56, 218)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(120, 20)
        Me.lblPassword.TabIndex = 10
        Me.lblPassword.Text = "Station password:"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(180, 216)
        Me.txtPassword.MaxLength = 6
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(80, 20)
        Me.txtPassword.TabIndex = 11
        '
        'btnBack
        '
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Retry
        Me.btnBack.Location = New System.Drawing.Point(220, 290)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(80, 26)
        Me.btnBack.TabIndex = 12
        Me.btnBack.Text = "< Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(310, 290)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(80, 26)
        Me.btnNext.TabIndex = 13
        Me.btnNext.Text = "Next >"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(400, 290)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 26)
        Me.btnCancel.TabIndex = 14
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'WizEthernet
        '
        Me.AcceptButton = Me.btnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(494, 328)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.txtSubnetMask)
        Me.Controls.Add(Me.lblSubnetMask)
        Me.Controls.Add(Me.txtIPAddress)
        Me.Controls.Add(Me.lblIPAddress)
        Me.Controls.Add(Me.rbStatic)
        Me.Controls.Add(Me.rbDHCP)
        Me.Controls.Add(Me.lblStation)
        Me.Controls.Add(Me.lblText)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.picVetro)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WizEthernet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vetro Setup Wizard"
        CType(Me.picVetro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picVetro As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents lblStation As System.Windows.Forms.Label
    Friend WithEvents rbDHCP As System.Windows.Forms.RadioButton
    Friend WithEvents rbStatic As System.Windows.Forms.RadioButton
    Friend WithEvents lblIPAddress As System.Windows.Forms.Label
    Friend WithEvents txtIPAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblSubnetMask As System.Windows.Forms.Label
    Friend WithEvents txtSubnetMask As System.Windows.Forms.TextBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
