<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaStnProperties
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
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblStnName = New System.Windows.Forms.Label()
        Me.LblSerialNumber = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblCompanyName = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LblFirmwareVersion = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LblMfgDate = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblBatteryDate = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LblImportDate = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LblTailValue = New System.Windows.Forms.Label()
        Me.LblTail = New System.Windows.Forms.Label()
        Me.LblHeadValue = New System.Windows.Forms.Label()
        Me.LblHead = New System.Windows.Forms.Label()
        Me.GrpQueue = New System.Windows.Forms.GroupBox()
        Me.TxtNote = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnAdvanced = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GrpQueue.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(294, 415)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(149, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Station Name:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblStnName
        '
        Me.LblStnName.AutoSize = True
        Me.LblStnName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStnName.Location = New System.Drawing.Point(260, 34)
        Me.LblStnName.Name = "LblStnName"
        Me.LblStnName.Size = New System.Drawing.Size(55, 14)
        Me.LblStnName.TabIndex = 2
        Me.LblStnName.Text = "Station #1"
        '
        'LblSerialNumber
        '
        Me.LblSerialNumber.AutoSize = True
        Me.LblSerialNumber.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSerialNumber.Location = New System.Drawing.Point(260, 57)
        Me.LblSerialNumber.Name = "LblSerialNumber"
        Me.LblSerialNumber.Size = New System.Drawing.Size(65, 14)
        Me.LblSerialNumber.TabIndex = 4
        Me.LblSerialNumber.Text = "2830-00000"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(161, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 14)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Serial Number:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblCompanyName
        '
        Me.LblCompanyName.AutoSize = True
        Me.LblCompanyName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCompanyName.Location = New System.Drawing.Point(260, 84)
        Me.LblCompanyName.Name = "LblCompanyName"
        Me.LblCompanyName.Size = New System.Drawing.Size(101, 14)
        Me.LblCompanyName.TabIndex = 6
        Me.LblCompanyName.Text = "Spectrum Company"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(161, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 14)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Owner:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblFirmwareVersion
        '
        Me.LblFirmwareVersion.AutoSize = True
        Me.LblFirmwareVersion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFirmwareVersion.Location = New System.Drawing.Point(260, 111)
        Me.LblFirmwareVersion.Name = "LblFirmwareVersion"
        Me.LblFirmwareVersion.Size = New System.Drawing.Size(42, 14)
        Me.LblFirmwareVersion.TabIndex = 8
        Me.LblFirmwareVersion.Text = "V00.00"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(123, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 14)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Firmware Version:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblMfgDate
        '
        Me.LblMfgDate.AutoSize = True
        Me.LblMfgDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMfgDate.Location = New System.Drawing.Point(260, 138)
        Me.LblMfgDate.Name = "LblMfgDate"
        Me.LblMfgDate.Size = New System.Drawing.Size(87, 14)
        Me.LblMfgDate.TabIndex = 10
        Me.LblMfgDate.Text = "August 30, 2000"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(123, 137)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 14)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Date of Manufacture:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblBatteryDate
        '
        Me.LblBatteryDate.AutoSize = True
        Me.LblBatteryDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBatteryDate.Location = New System.Drawing.Point(260, 164)
        Me.LblBatteryDate.Name = "LblBatteryDate"
        Me.LblBatteryDate.Size = New System.Drawing.Size(87, 14)
        Me.LblBatteryDate.TabIndex = 13
        Me.LblBatteryDate.Text = "August 30, 2000"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(21, 163)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(222, 15)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Date the batteries were last changed:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblImportDate
        '
        Me.LblImportDate.AutoSize = True
        Me.LblImportDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblImportDate.Location = New System.Drawing.Point(260, 189)
        Me.LblImportDate.Name = "LblImportDate"
        Me.LblImportDate.Size = New System.Drawing.Size(87, 14)
        Me.LblImportDate.TabIndex = 15
        Me.LblImportDate.Text = "August 30, 2000"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(86, 188)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(157, 14)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Date of last data import:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTailValue
        '
        Me.LblTailValue.AutoSize = True
        Me.LblTailValue.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTailValue.Location = New System.Drawing.Point(108, 27)
        Me.LblTailValue.Name = "LblTailValue"
        Me.LblTailValue.Size = New System.Drawing.Size(37, 14)
        Me.LblTailValue.TabIndex = 19
        Me.LblTailValue.Text = "00000"
        '
        'LblTail
        '
        Me.LblTail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTail.Location = New System.Drawing.Point(11, 27)
        Me.LblTail.Name = "LblTail"
        Me.LblTail.Size = New System.Drawing.Size(73, 14)
        Me.LblTail.TabIndex = 18
        Me.LblTail.Text = "Tail:"
        Me.LblTail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblHeadValue
        '
        Me.LblHeadValue.AutoSize = True
        Me.LblHeadValue.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeadValue.Location = New System.Drawing.Point(108, 12)
        Me.LblHeadValue.Name = "LblHeadValue"
        Me.LblHeadValue.Size = New System.Drawing.Size(37, 14)
        Me.LblHeadValue.TabIndex = 17
        Me.LblHeadValue.Text = "00000"
        '
        'LblHead
        '
        Me.LblHead.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHead.Location = New System.Drawing.Point(9, 12)
        Me.LblHead.Name = "LblHead"
        Me.LblHead.Size = New System.Drawing.Size(76, 15)
        Me.LblHead.TabIndex = 16
        Me.LblHead.Text = "Head:"
        Me.LblHead.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GrpQueue
        '
        Me.GrpQueue.Controls.Add(Me.LblTailValue)
        Me.GrpQueue.Controls.Add(Me.LblTail)
        Me.GrpQueue.Controls.Add(Me.LblHeadValue)
        Me.GrpQueue.Controls.Add(Me.LblHead)
        Me.GrpQueue.Location = New System.Drawing.Point(97, 402)
        Me.GrpQueue.Name = "GrpQueue"
        Me.GrpQueue.Size = New System.Drawing.Size(191, 47)
        Me.GrpQueue.TabIndex = 20
        Me.GrpQueue.TabStop = False
        Me.GrpQueue.Visible = False
        '
        'TxtNote
        '
        Me.TxtNote.AcceptsReturn = True
        Me.TxtNote.BackColor = System.Drawing.Color.White
        Me.TxtNote.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNote.Location = New System.Drawing.Point(51, 234)
        Me.TxtNote.MaxLength = 255
        Me.TxtNote.Multiline = True
        Me.TxtNote.Name = "TxtNote"
        Me.TxtNote.ReadOnly = True
        Me.TxtNote.Size = New System.Drawing.Size(310, 162)
        Me.TxtNote.TabIndex = 22
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(48, 217)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 14)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Notes:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnAdvanced
        '
        Me.BtnAdvanced.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnAdvanced.Location = New System.Drawing.Point(15, 414)
        Me.BtnAdvanced.Name = "BtnAdvanced"
        Me.BtnAdvanced.Size = New System.Drawing.Size(76, 23)
        Me.BtnAdvanced.TabIndex = 24
        Me.BtnAdvanced.Text = "Advanced..."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.icon_extreme_small_transBG
        Me.PictureBox1.Location = New System.Drawing.Point(21, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(52, 67)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'DiaStnProperties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(402, 456)
        Me.Controls.Add(Me.BtnAdvanced)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtNote)
        Me.Controls.Add(Me.GrpQueue)
        Me.Controls.Add(Me.LblImportDate)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LblBatteryDate)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LblMfgDate)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LblFirmwareVersion)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LblCompanyName)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LblSerialNumber)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LblStnName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaStnProperties"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Station Properties"
        Me.GrpQueue.ResumeLayout(False)
        Me.GrpQueue.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblStnName As System.Windows.Forms.Label
    Friend WithEvents LblSerialNumber As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblCompanyName As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LblFirmwareVersion As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LblMfgDate As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LblBatteryDate As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LblImportDate As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LblTailValue As System.Windows.Forms.Label
    Friend WithEvents LblTail As System.Windows.Forms.Label
    Friend WithEvents LblHeadValue As System.Windows.Forms.Label
    Friend WithEvents LblHead As System.Windows.Forms.Label
    Friend WithEvents GrpQueue As System.Windows.Forms.GroupBox
    Friend WithEvents TxtNote As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnAdvanced As System.Windows.Forms.Button
End Class
