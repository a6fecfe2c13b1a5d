<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSysInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSysInfo))
        Me.btnClose = New System.Windows.Forms.Button
        Me.lblCompanyHeader = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblVerCentral = New System.Windows.Forms.Label
        Me.lblVerPC = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblCompany = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.lblAddress = New System.Windows.Forms.Label
        Me.lblPhone = New System.Windows.Forms.Label
        Me.lblEmail = New System.Windows.Forms.Label
        Me.lblAppPath = New System.Windows.Forms.Label
        Me.lblDataPath = New System.Windows.Forms.Label
        Me.lblSerialNumber = New System.Windows.Forms.Label
        Me.lblSupportCode = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblRegistrationDate = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblSupportExpires = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblVerVetro = New System.Windows.Forms.Label
        Me.lblVerExtreme = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblVerStandard = New System.Windows.Forms.Label
        Me.lblCulture = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblTimeFormat = New System.Windows.Forms.Label
        Me.lblTimeHeader = New System.Windows.Forms.Label
        Me.lblDateFormat = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(223, 543)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(76, 25)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lblCompanyHeader
        '
        Me.lblCompanyHeader.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyHeader.Location = New System.Drawing.Point(28, 11)
        Me.lblCompanyHeader.Name = "lblCompanyHeader"
        Me.lblCompanyHeader.Size = New System.Drawing.Size(151, 18)
        Me.lblCompanyHeader.TabIndex = 1
        Me.lblCompanyHeader.Text = "Company:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 18)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Name:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(28, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(151, 18)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Address:"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(28, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(151, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Phone:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(28, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(151, 18)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Email:"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(28, 169)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(151, 18)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Application Path:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(28, 187)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(151, 18)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Data Path:"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(28, 219)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(151, 18)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Serial Number:"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(28, 271)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(151, 18)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Support Code:"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(31, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(151, 18)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "ZalvaRex Central:"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(31, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(151, 18)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "ZalvaRex PC:"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(31, 60)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(151, 18)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Vetro Data Manager:"
        '
        'lblVerCentral
        '
        Me.lblVerCentral.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerCentral.Location = New System.Drawing.Point(201, 24)
        Me.lblVerCentral.Name = "lblVerCentral"
        Me.lblVerCentral.Size = New System.Drawing.Size(151, 18)
        Me.lblVerCentral.TabIndex = 14
        Me.lblVerCentral.Text = "Not Installed"
        '
        'lblVerPC
        '
        Me.lblVerPC.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerPC.Location = New System.Drawing.Point(201, 42)
        Me.lblVerPC.Name = "lblVerPC"
        Me.lblVerPC.Size = New System.Drawing.Size(151, 18)
        Me.lblVerPC.TabIndex = 15
        Me.lblVerPC.Text = "Not Installed"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblVerStandard)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.lblVerExtreme)
        Me.GroupBox1.Controls.Add(Me.lblVerVetro)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.lblVerPC)
        Me.GroupBox1.Controls.Add(Me.lblVerCentral)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Location = New System.Drawing.Point(31, 321)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(462, 137)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Installed Products"
        '
        'lblCompany
        '
        Me.lblCompany.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompany.Location = New System.Drawing.Point(185, 11)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(299, 18)
        Me.lblCompany.TabIndex = 17
        Me.lblCompany.Text = "xxxx"
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(185, 29)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(315, 18)
        Me.lblName.TabIndex = 18
        Me.lblName.Text = "xxxx"
        '
        'lblAddress
        '
        Me.lblAddress.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.Location = New System.Drawing.Point(185, 47)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(299, 65)
        Me.lblAddress.TabIndex = 19
        Me.lblAddress.Text = "xxxx"
        '
        'lblPhone
        '
        Me.lblPhone.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone.Location = New System.Drawing.Point(185, 112)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Size = New System.Drawing.Size(299, 18)
        Me.lblPhone.TabIndex = 20
        Me.lblPhone.Text = "xxxx"
        '
        'lblEmail
        '
        Me.lblEmail.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmail.Location = New System.Drawing.Point(185, 130)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(299, 18)
        Me.lblEmail.TabIndex = 21
        Me.lblEmail.Text = "xxxx"
        '
        'lblAppPath
        '
        Me.lblAppPath.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAppPath.Location = New System.Drawing.Point(185, 169)
        Me.lblAppPath.Name = "lblAppPath"
        Me.lblAppPath.Size = New System.Drawing.Size(299, 18)
        Me.lblAppPath.TabIndex = 22
        Me.lblAppPath.Text = "xxxx"
        '
        'lblDataPath
        '
        Me.lblDataPath.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataPath.Location = New System.Drawing.Point(185, 187)
        Me.lblDataPath.Name = "lblDataPath"
        Me.lblDataPath.Size = New System.Drawing.Size(299, 18)
        Me.lblDataPath.TabIndex = 23
        Me.lblDataPath.Text = "xxxx"
        '
        'lblSerialNumber
        '
        Me.lblSerialNumber.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerialNumber.Location = New System.Drawing.Point(185, 219)
        Me.lblSerialNumber.Name = "lblSerialNumber"
        Me.lblSerialNumber.Size = New System.Drawing.Size(299, 18)
        Me.lblSerialNumber.TabIndex = 24
        Me.lblSerialNumber.Text = "xxxx"
        '
        'lblSupportCode
        '
        Me.lblSupportCode.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupportCode.Location = New System.Drawing.Point(185, 271)
        Me.lblSupportCode.Name = "lblSupportCode"
        Me.lblSupportCode.Size = New System.Drawing.Size(299, 18)
        Me.lblSupportCode.TabIndex = 25
        Me.lblSupportCode.Text = "xxxx"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(28, 237)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(151, 18)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Registration Date:"
        '
        'lblRegistrationDate
        '
        Me.lblRegistrationDate.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistrationDate.Location = New System.Drawing.Point(185, 237)
        Me.lblRegistrationDate.Name = "lblRegistrationDate"
        Me.lblRegistrationDate.Size = New System.Drawing.Size(299, 18)
        Me.lblRegistrationDate.TabIndex = 27
        Me.lblRegistrationDate.Text = "xxxx"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(28, 289)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(151, 18)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Support Expires:"
        '
        'lblSupportExpires
        '
        Me.lblSupportExpires.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupportExpires.Location = New System.Drawing.Point(185, 289)
        Me.lblSupportExpires.Name = "lblSupportExpires"
        Me.lblSupportExpires.Size = New System.Drawing.Size(299, 18)
        Me.lblSupportExpires.TabIndex = 29
        Me.lblSupportExpires.Text = "xxxx"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(31, 78)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(151, 18)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Extreme Data Manager:"
        '
        'lblVerVetro
        '
        Me.lblVerVetro.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerVetro.Location = New System.Drawing.Point(201, 60)
        Me.lblVerVetro.Name = "lblVerVetro"
        Me.lblVerVetro.Size = New System.Drawing.Size(151, 18)
        Me.lblVerVetro.TabIndex = 17
        Me.lblVerVetro.Text = "Not Installed"
        '
        'lblVerExtreme
        '
        Me.lblVerExtreme.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerExtreme.Location = New System.Drawing.Point(201, 78)
        Me.lblVerExtreme.Name = "lblVerExtreme"
        Me.lblVerExtreme.Size = New System.Drawing.Size(151, 18)
        Me.lblVerExtreme.TabIndex = 18
        Me.lblVerExtreme.Text = "Not Installed"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(31, 96)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(117, 18)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "ZalvaRex Standard:"
        '
        'lblVerStandard
        '
        Me.lblVerStandard.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerStandard.Location = New System.Drawing.Point(201, 96)
        Me.lblVerStandard.Name = "lblVerStandard"
        Me.lblVerStandard.Size = New System.Drawing.Size(151, 18)
        Me.lblVerStandard.TabIndex = 20
        Me.lblVerStandard.Text = "Not Installed"
        '
        'lblCulture
        '
        Me.lblCulture.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCulture.Location = New System.Drawing.Point(185, 472)
        Me.lblCulture.Name = "lblCulture"
        Me.lblCulture.Size = New System.Drawing.Size(299, 18)
        Me.lblCulture.TabIndex = 31
        Me.lblCulture.Text = "xxxx"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(28, 472)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(151, 18)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "Culture Setting:"
        '
        'lblTimeFormat
        '
        Me.lblTimeFormat.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeFormat.Location = New System.Drawing.Point(185, 490)
        Me.lblTimeFormat.Name = "lblTimeFormat"
        Me.lblTimeFormat.Size = New System.Drawing.Size(299, 18)
        Me.lblTimeFormat.TabIndex = 33
        Me.lblTimeFormat.Text = "xxxx"
        '
        'lblTimeHeader
        '
        Me.lblTimeHeader.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeHeader.Location = New System.Drawing.Point(28, 490)
        Me.lblTimeHeader.Name = "lblTimeHeader"
        Me.lblTimeHeader.Size = New System.Drawing.Size(151, 18)
        Me.lblTimeHeader.TabIndex = 32
        Me.lblTimeHeader.Text = "OS Time Format:"
        '
        'lblDateFormat
        '
        Me.lblDateFormat.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateFormat.Location = New System.Drawing.Point(185, 508)
        Me.lblDateFormat.Name = "lblDateFormat"
        Me.lblDateFormat.Size = New System.Drawing.Size(299, 18)
        Me.lblDateFormat.TabIndex = 35
        Me.lblDateFormat.Text = "xxxx"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(28, 508)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(151, 18)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "OS Date Format:"
        '
        'FrmSysInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(526, 582)
        Me.Controls.Add(Me.lblDateFormat)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.lblTimeFormat)
        Me.Controls.Add(Me.lblTimeHeader)
        Me.Controls.Add(Me.lblCulture)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.lblSupportExpires)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lblRegistrationDate)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblSupportCode)
        Me.Controls.Add(Me.lblSerialNumber)
        Me.Controls.Add(Me.lblDataPath)
        Me.Controls.Add(Me.lblAppPath)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.lblPhone)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblCompanyHeader)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmSysInfo"
        Me.Text = "System Information"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblCompanyHeader As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblVerCentral As System.Windows.Forms.Label
    Friend WithEvents lblVerPC As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCompany As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents lblPhone As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents lblAppPath As System.Windows.Forms.Label
    Friend WithEvents lblDataPath As System.Windows.Forms.Label
    Friend WithEvents lblSerialNumber As System.Windows.Forms.Label
    Friend WithEvents lblSupportCode As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblRegistrationDate As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblSupportExpires As System.Windows.Forms.Label
    Friend WithEvents lblVerExtreme As System.Windows.Forms.Label
    Friend WithEvents lblVerVetro As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblVerStandard As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblCulture As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblTimeFormat As System.Windows.Forms.Label
    Friend WithEvents lblTimeHeader As System.Windows.Forms.Label
    Friend WithEvents lblDateFormat As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
End Class
