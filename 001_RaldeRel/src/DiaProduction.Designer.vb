<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaProduction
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
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.LblStationName = New System.Windows.Forms.Label()
        Me.TxtStationName = New System.Windows.Forms.TextBox()
        Me.TxtCompanyName = New System.Windows.Forms.TextBox()
        Me.LblCompanyName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtMfgDate = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtUpDown = New System.Windows.Forms.NumericUpDown()
        CType(Me.TxtUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(33, 190)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "Create File"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(356, 192)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Close"
        '
        'LblStationName
        '
        Me.LblStationName.AutoSize = True
        Me.LblStationName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStationName.Location = New System.Drawing.Point(30, 99)
        Me.LblStationName.Name = "LblStationName"
        Me.LblStationName.Size = New System.Drawing.Size(82, 14)
        Me.LblStationName.TabIndex = 30
        Me.LblStationName.Text = "Station Name:"
        '
        'TxtStationName
        '
        Me.TxtStationName.Location = New System.Drawing.Point(46, 116)
        Me.TxtStationName.MaxLength = 16
        Me.TxtStationName.Name = "TxtStationName"
        Me.TxtStationName.Size = New System.Drawing.Size(192, 20)
        Me.TxtStationName.TabIndex = 29
        Me.TxtStationName.Text = "Job Site #1"
        '
        'TxtCompanyName
        '
        Me.TxtCompanyName.Location = New System.Drawing.Point(46, 76)
        Me.TxtCompanyName.MaxLength = 16
        Me.TxtCompanyName.Name = "TxtCompanyName"
        Me.TxtCompanyName.Size = New System.Drawing.Size(192, 20)
        Me.TxtCompanyName.TabIndex = 27
        Me.TxtCompanyName.Text = "Example Growers"
        '
        'LblCompanyName
        '
        Me.LblCompanyName.AutoSize = True
        Me.LblCompanyName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCompanyName.Location = New System.Drawing.Point(30, 59)
        Me.LblCompanyName.Name = "LblCompanyName"
        Me.LblCompanyName.Size = New System.Drawing.Size(96, 14)
        Me.LblCompanyName.TabIndex = 28
        Me.LblCompanyName.Text = "Company Name:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(30, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 14)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Serial Number:"
        '
        'TxtMfgDate
        '
        Me.TxtMfgDate.Location = New System.Drawing.Point(46, 156)
        Me.TxtMfgDate.MaxLength = 16
        Me.TxtMfgDate.Name = "TxtMfgDate"
        Me.TxtMfgDate.Size = New System.Drawing.Size(122, 20)
        Me.TxtMfgDate.TabIndex = 33
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(30, 139)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 14)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Manufacture Date:"
        '
        'TxtUpDown
        '
        Me.TxtUpDown.Location = New System.Drawing.Point(46, 36)
        Me.TxtUpDown.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.TxtUpDown.Name = "TxtUpDown"
        Me.TxtUpDown.Size = New System.Drawing.Size(72, 20)
        Me.TxtUpDown.TabIndex = 35
        Me.TxtUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DiaProduction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 227)
        Me.Controls.Add(Me.TxtUpDown)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtMfgDate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblStationName)
        Me.Controls.Add(Me.TxtStationName)
        Me.Controls.Add(Me.TxtCompanyName)
        Me.Controls.Add(Me.LblCompanyName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaProduction"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "New Production Station Setup"
        CType(Me.TxtUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents LblStationName As System.Windows.Forms.Label
    Friend WithEvents TxtStationName As System.Windows.Forms.TextBox
    Friend WithEvents TxtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents LblCompanyName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtMfgDate As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtUpDown As System.Windows.Forms.NumericUpDown

End Class
