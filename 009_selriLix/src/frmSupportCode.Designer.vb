<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSupportCode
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSupportCode))
        Me.txtSupportCode = New System.Windows.Forms.TextBox()
        Me.lblSave = New System.Windows.Forms.Label()
        Me.lblNotice1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblPhone = New System.Windows.Forms.Label()
        Me.lblPhoneNumber = New System.Windows.Forms.Label()
        Me.lblOnlinetext = New System.Windows.Forms.Label()
        Me.lblOnline = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblClose = New System.Windows.Forms.Label()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.picWeb = New System.Windows.Forms.PictureBox()
        Me.picPhone = New System.Windows.Forms.PictureBox()
        Me.picPurchase = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.picWeb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPurchase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSupportCode
        '
        Me.txtSupportCode.BackColor = System.Drawing.Color.White
        Me.txtSupportCode.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSupportCode.ForeColor = System.Drawing.Color.Black
        Me.txtSupportCode.Location = New System.Drawing.Point(28, 268)
        Me.txtSupportCode.Name = "txtSupportCode"
        Me.txtSupportCode.Size = New System.Drawing.Size(190, 26)
        Me.txtSupportCode.TabIndex = 2
        Me.txtSupportCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSave
        '
        Me.lblSave.AutoSize = True
        Me.lblSave.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSave.ForeColor = System.Drawing.Color.Navy
        Me.lblSave.Location = New System.Drawing.Point(233, 268)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(44, 22)
        Me.lblSave.TabIndex = 3
        Me.lblSave.Text = "Save"
        '
        'lblNotice1
        '
        Me.lblNotice1.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotice1.ForeColor = System.Drawing.Color.Red
        Me.lblNotice1.Location = New System.Drawing.Point(24, 315)
        Me.lblNotice1.Name = "lblNotice1"
        Me.lblNotice1.Size = New System.Drawing.Size(464, 29)
        Me.lblNotice1.TabIndex = 7
        Me.lblNotice1.Text = "You have 60 days remaining on your Support Agreement."
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(102, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(341, 26)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Purchase/Active Your Support Agreement"
        '
        'lblPhone
        '
        Me.lblPhone.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone.ForeColor = System.Drawing.Color.Navy
        Me.lblPhone.Location = New System.Drawing.Point(302, 108)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Size = New System.Drawing.Size(153, 26)
        Me.lblPhone.TabIndex = 19
        Me.lblPhone.Text = "Purchase by Phone:"
        '
        'lblPhoneNumber
        '
        Me.lblPhoneNumber.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhoneNumber.ForeColor = System.Drawing.Color.Navy
        Me.lblPhoneNumber.Location = New System.Drawing.Point(302, 134)
        Me.lblPhoneNumber.Name = "lblPhoneNumber"
        Me.lblPhoneNumber.Size = New System.Drawing.Size(153, 26)
        Me.lblPhoneNumber.TabIndex = 20
        Me.lblPhoneNumber.Text = "Call 555-010-0100"
        '
        'lblOnlinetext
        '
        Me.lblOnlinetext.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnlinetext.ForeColor = System.Drawing.Color.Navy
        Me.lblOnlinetext.Location = New System.Drawing.Point(81, 134)
        Me.lblOnlinetext.Name = "lblOnlinetext"
        Me.lblOnlinetext.Size = New System.Drawing.Size(153, 26)
        Me.lblOnlinetext.TabIndex = 23
        Me.lblOnlinetext.Text = "Click the icon at left"
        '
        'lblOnline
        '
        Me.lblOnline.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOnline.ForeColor = System.Drawing.Color.Navy
        Me.lblOnline.Location = New System.Drawing.Point(81, 108)
        Me.lblOnline.Name = "lblOnline"
        Me.lblOnline.Size = New System.Drawing.Size(153, 26)
        Me.lblOnline.TabIndex = 22
        Me.lblOnline.Text = "Purchase online:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(24, 214)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(341, 51)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "After purchasing, enter the activation code" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for your Sup" & _
            "port Agreement, then click Save:"
        '
        'lblClose
        '
        Me.lblClose.AutoSize = True
        Me.lblClose.Font = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClose.ForeColor = System.Drawing.Color.Navy
        Me.lblClose.Location = New System.Drawing.Point(538, 351)
        Me.lblClose.Name = "lblClose"
        Me.lblClose.Size = New System.Drawing.Size(48, 22)
        Me.lblClose.TabIndex = 25
        Me.lblClose.Text = "Close"
        '
        'lblLine
        '
        Me.lblLine.BackColor = System.Drawing.Color.Navy
        Me.lblLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLine.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblLine.ForeColor = System.Drawing.Color.Navy
        Me.lblLine.Location = New System.Drawing.Point(28, 190)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(403, 2)
        Me.lblLine.TabIndex = 26
        '
        'picWeb
        '
        Me.picWeb.Image = My.Resources.Resources.OnlineIcon
        Me.picWeb.Location = New System.Drawing.Point(28, 108)
        Me.picWeb.Name = "picWeb"
        Me.picWeb.Size = New System.Drawing.Size(47, 47)
        Me.picWeb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picWeb.TabIndex = 21
        Me.picWeb.TabStop = False
        '
        'picPhone
        '
        Me.picPhone.Image = My.Resources.Resources.PhoneIcon
        Me.picPhone.Location = New System.Drawing.Point(249, 108)
        Me.picPhone.Name = "picPhone"
        Me.picPhone.Size = New System.Drawing.Size(47, 47)
        Me.picPhone.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picPhone.TabIndex = 18
        Me.picPhone.TabStop = False
        '
        'picPurchase
        '
        Me.picPurchase.Image = My.Resources.Resources.PurchaseIcon
        Me.picPurchase.Location = New System.Drawing.Point(33, 29)
        Me.picPurchase.Name = "picPurchase"
        Me.picPurchase.Size = New System.Drawing.Size(54, 39)
        Me.picPurchase.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picPurchase.TabIndex = 16
        Me.picPurchase.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.clock2
        Me.PictureBox1.Location = New System.Drawing.Point(485, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(154, 394)
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'FrmSupportCode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(635, 392)
        Me.Controls.Add(Me.lblLine)
        Me.Controls.Add(Me.lblClose)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblOnlinetext)
        Me.Controls.Add(Me.lblOnline)
        Me.Controls.Add(Me.picWeb)
        Me.Controls.Add(Me.lblPhoneNumber)
        Me.Controls.Add(Me.lblPhone)
        Me.Controls.Add(Me.picPhone)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.picPurchase)
        Me.Controls.Add(Me.lblNotice1)
        Me.Controls.Add(Me.lblSave)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtSupportCode)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmSupportCode"
        Me.Text = "ZalvaRex Support Utility"
        CType(Me.picWeb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPurchase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSupportCode As System.Windows.Forms.TextBox
    Friend WithEvents lblSave As System.Windows.Forms.Label
    Friend WithEvents lblNotice1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents picPurchase As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblPhone As System.Windows.Forms.Label
    Friend WithEvents picPhone As System.Windows.Forms.PictureBox
    Friend WithEvents lblPhoneNumber As System.Windows.Forms.Label
    Friend WithEvents lblOnlinetext As System.Windows.Forms.Label
    Friend WithEvents lblOnline As System.Windows.Forms.Label
    Friend WithEvents picWeb As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblClose As System.Windows.Forms.Label
    Friend WithEvents lblLine As System.Windows.Forms.Label
End Class
