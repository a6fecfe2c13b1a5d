<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaSecretAddStation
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TxtStationName = New System.Windows.Forms.TextBox()
        Me.LblStationName = New System.Windows.Forms.Label()
        Me.LblSerialNumber = New System.Windows.Forms.Label()
        Me.TxtSerialNumber = New System.Windows.Forms.TextBox()
        Me.LblCompanyName = New System.Windows.Forms.Label()
        Me.TxtCompanyName = New System.Windows.Forms.TextBox()
        Me.LblMfgDate = New System.Windows.Forms.Label()
        Me.TxtMfgDate = New System.Windows.Forms.TextBox()
        Me.LblFirmwareVersion = New System.Windows.Forms.Label()
        Me.TxtFirmwareVersion = New System.Windows.Forms.TextBox()
        Me.LblResetDate = New System.Windows.Forms.Label()
        Me.TxtResetDate = New System.Windows.Forms.TextBox()
        Me.LblLastImportDate = New System.Windows.Forms.Label()
        Me.TxtLastImportDate = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(277, 286)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'TxtStationName
        '
        Me.TxtStationName.Location = New System.Drawing.Point(164, 34)
        Me.TxtStationName.Name = "TxtStationName"
        Me.TxtStationName.Size = New System.Drawing.Size(183, 20)
        Me.TxtStationName.TabIndex = 1
        '
        'LblStationName
        '
        Me.LblStationName.AutoSize = True
        Me.LblStationName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStationName.Location = New System.Drawing.Point(76, 37)
        Me.LblStationName.Name = "LblStationName"
        Me.LblStationName.Size = New System.Drawing.Size(82, 14)
        Me.LblStationName.TabIndex = 2
        Me.LblStationName.Text = "Station Name:"
        Me.LblStationName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblSerialNumber
        '
        Me.LblSerialNumber.AutoSize = True
        Me.LblSerialNumber.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSerialNumber.Location = New System.Drawing.Point(70, 63)
        Me.LblSerialNumber.Name = "LblSerialNumber"
        Me.LblSerialNumber.Size = New System.Drawing.Size(88, 14)
        Me.LblSerialNumber.TabIndex = 4
        Me.LblSerialNumber.Text = "Serial Number:"
        Me.LblSerialNumber.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TxtSerialNumber
        '
        Me.TxtSerialNumber.Location = New System.Drawing.Point(164, 60)
        Me.TxtSerialNumber.Name = "TxtSerialNumber"
        Me.TxtSerialNumber.Size = New System.Drawing.Size(183, 20)
        Me.TxtSerialNumber.TabIndex = 3
        '
        'LblCompanyName
        '
        Me.LblCompanyName.AutoSize = True
        Me.LblCompanyName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCompanyName.Location = New System.Drawing.Point(62, 89)
        Me.LblCompanyName.Name = "LblCompanyName"
        Me.LblCompanyName.Size = New System.Drawing.Size(96, 14)
        Me.LblCompanyName.TabIndex = 6
        Me.LblCompanyName.Text = "Company Name:"
        Me.LblCompanyName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TxtCompanyName
        '
        Me.TxtCompanyName.Location = New System.Drawing.Point(164, 86)
        Me.TxtCompanyName.Name = "TxtCompanyName"
        Me.TxtCompanyName.Size = New System.Drawing.Size(183, 20)
        Me.TxtCompanyName.TabIndex = 5
        '
        'LblMfgDate
        '
        Me.LblMfgDate.AutoSize = True
        Me.LblMfgDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMfgDate.Location = New System.Drawing.Point(100, 115)
        Me.LblMfgDate.Name = "LblMfgDate"
        Me.LblMfgDate.Size = New System.Drawing.Size(58, 14)
        Me.LblMfgDate.TabIndex = 8
        Me.LblMfgDate.Text = "Mfg Date:"
        Me.LblMfgDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TxtMfgDate
        '
        Me.TxtMfgDate.Location = New System.Drawing.Point(164, 112)
        Me.TxtMfgDate.Name = "TxtMfgDate"
        Me.TxtMfgDate.Size = New System.Drawing.Size(183, 20)
        Me.TxtMfgDate.TabIndex = 7
        '
        'LblFirmwareVersion
        '
        Me.LblFirmwareVersion.AutoSize = True
        Me.LblFirmwareVersion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFirmwareVersion.Location = New System.Drawing.Point(48, 141)
        Me.LblFirmwareVersion.Name = "LblFirmwareVersion"
        Me.LblFirmwareVersion.Size = New System.Drawing.Size(110, 14)
        Me.LblFirmwareVersion.TabIndex = 10
        Me.LblFirmwareVersion.Text = "Firmware Version:"
        Me.LblFirmwareVersion.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TxtFirmwareVersion
        '
        Me.TxtFirmwareVersion.Location = New System.Drawing.Point(164, 138)
        Me.TxtFirmwareVersion.Name = "TxtFirmwareVersion"
        Me.TxtFirmwareVersion.Size = New System.Drawing.Size(183, 20)
        Me.TxtFirmwareVersion.TabIndex = 9
        '
        'LblResetDate
        '
        Me.LblResetDate.AutoSize = True
        Me.LblResetDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResetDate.Location = New System.Drawing.Point(89, 169)
        Me.LblResetDate.Name = "LblResetDate"
        Me.LblResetDate.Size = New System.Drawing.Size(69, 14)
        Me.LblResetDate.TabIndex = 12
        Me.LblResetDate.Text = "Reset Date:"
        Me.LblResetDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TxtResetDate
        '
        Me.TxtResetDate.Location = New System.Drawing.Point(164, 166)
        Me.TxtResetDate.Name = "TxtResetDate"
        Me.TxtResetDate.Size = New System.Drawing.Size(183, 20)
        Me.TxtResetDate.TabIndex = 11
        '
        'LblLastImportDate
        '
        Me.LblLastImportDate.AutoSize = True
        Me.LblLastImportDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLastImportDate.Location = New System.Drawing.Point(57, 198)
        Me.LblLastImportDate.Name = "LblLastImportDate"
        Me.LblLastImportDate.Size = New System.Drawing.Size(101, 14)
        Me.LblLastImportDate.TabIndex = 14
        Me.LblLastImportDate.Text = "Last Import Date:"
        Me.LblLastImportDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TxtLastImportDate
        '
        Me.TxtLastImportDate.Location = New System.Drawing.Point(164, 195)
        Me.TxtLastImportDate.Name = "TxtLastImportDate"
        Me.TxtLastImportDate.Size = New System.Drawing.Size(183, 20)
        Me.TxtLastImportDate.TabIndex = 13
        '
        'DiaSecretAddStation
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(435, 327)
        Me.Controls.Add(Me.LblLastImportDate)
        Me.Controls.Add(Me.TxtLastImportDate)
        Me.Controls.Add(Me.LblResetDate)
        Me.Controls.Add(Me.TxtResetDate)
        Me.Controls.Add(Me.LblFirmwareVersion)
        Me.Controls.Add(Me.TxtFirmwareVersion)
        Me.Controls.Add(Me.LblMfgDate)
        Me.Controls.Add(Me.TxtMfgDate)
        Me.Controls.Add(Me.LblCompanyName)
        Me.Controls.Add(Me.TxtCompanyName)
        Me.Controls.Add(Me.LblSerialNumber)
        Me.Controls.Add(Me.TxtSerialNumber)
        Me.Controls.Add(Me.LblStationName)
        Me.Controls.Add(Me.TxtStationName)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaSecretAddStation"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DiaSecretAddStation"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TxtStationName As System.Windows.Forms.TextBox
    Friend WithEvents LblStationName As System.Windows.Forms.Label
    Friend WithEvents LblSerialNumber As System.Windows.Forms.Label
    Friend WithEvents TxtSerialNumber As System.Windows.Forms.TextBox
    Friend WithEvents LblCompanyName As System.Windows.Forms.Label
    Friend WithEvents TxtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents LblMfgDate As System.Windows.Forms.Label
    Friend WithEvents TxtMfgDate As System.Windows.Forms.TextBox
    Friend WithEvents LblFirmwareVersion As System.Windows.Forms.Label
    Friend WithEvents TxtFirmwareVersion As System.Windows.Forms.TextBox
    Friend WithEvents LblResetDate As System.Windows.Forms.Label
    Friend WithEvents TxtResetDate As System.Windows.Forms.TextBox
    Friend WithEvents LblLastImportDate As System.Windows.Forms.Label
    Friend WithEvents TxtLastImportDate As System.Windows.Forms.TextBox

End Class
