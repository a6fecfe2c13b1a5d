<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUSBDrive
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
        Me.lblDrive = New System.Windows.Forms.Label()
        Me.cboxDrives = New System.Windows.Forms.ComboBox()
        Me.lblStation = New System.Windows.Forms.Label()
        Me.txtStation = New System.Windows.Forms.TextBox()
        Me.lblCompany = New System.Windows.Forms.Label()
        Me.txtCompany = New System.Windows.Forms.TextBox()
        Me.btnInitialize = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblDrive
        '
        Me.lblDrive.Location = New System.Drawing.Point(12, 15)
        Me.lblDrive.Name = "lblDrive"
        Me.lblDrive.Size = New System.Drawing.Size(100, 20)
        Me.lblDrive.Text = "USB Drive:"
        '
        'cboxDrives
        '
        Me.cboxDrives.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxDrives.Location = New System.Drawing.Point(118, 12)
        Me.cboxDrives.Name = "cboxDrives"
        Me.cboxDrives.Size = New System.Drawing.Size(200, 21)
        Me.cboxDrives.TabIndex = 0
        '
        'lblStation
        '
        Me.lblStation.Location = New System.Drawing.Point(12, 45)
        Me.lblStation.Name = "lblStation"
        Me.lblStation.Size = New System.Drawing.Size(100, 20)
        Me.lblStation.Text = "Station Name:"
        '
        'txtStation
        '
        Me.txtStation.Location = New System.Drawing.Point(118, 42)
        Me.txtStation.MaxLength = 17
        Me.txtStation.Name = "txtStation"
        Me.txtStation.Size = New System.Drawing.Size(200, 20)
        Me.txtStation.TabIndex = 1
        '
        'lblCompany
        '
        Me.lblCompany.Location = New System.Drawing.Point(12, 75)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(100, 20)
        Me.lblCompany.Text = "Company Name:"
        '
        'txtCompany
        '
        Me.txtCompany.Location = New System.Drawing.Point(118, 72)
        Me.txtCompany.MaxLength = 17
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.Size = New System.Drawing.Size(200, 20)
        Me.txtCompany.TabIndex = 2
        '
        'btnInitialize
        '
        Me.btnInitialize.Location = New System.Drawing.Point(162, 108)
        Me.btnInitialize.Name = "btnInitialize"
        Me.btnInitialize.Size = New System.Drawing.Size(75, 25)
        Me.btnInitialize.TabIndex = 3
        Me.btnInitialize.Text = "Initialize"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(243, 108)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        '
        'FrmUSBDrive
        '
        Me.AcceptButton = Me.btnInitialize
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(334, 145)
        Me.Controls.Add(Me.lblDrive)
        Me.Controls.Add(Me.cboxDrives)
        Me.Controls.Add(Me.lblStation)
        Me.Controls.Add(Me.txtStation)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.txtCompany)
        Me.Controls.Add(Me.btnInitialize)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmUSBDrive"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Initialize USB Drive"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDrive As System.Windows.Forms.Label
    Friend WithEvents cboxDrives As System.Windows.Forms.ComboBox
    Friend WithEvents lblStation As System.Windows.Forms.Label
    Friend WithEvents txtStation As System.Windows.Forms.TextBox
    Friend WithEvents lblCompany As System.Windows.Forms.Label
    Friend WithEvents txtCompany As System.Windows.Forms.TextBox
    Friend WithEvents btnInitialize As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
