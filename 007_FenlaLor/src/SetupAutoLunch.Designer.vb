<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupAutoLunch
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTimeBeforeAutoLunch = New System.Windows.Forms.Label
        Me.nudTimeBeforeAutoLunch = New System.Windows.Forms.NumericUpDown
        Me.chkAllowMultiple = New System.Windows.Forms.CheckBox
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        CType(Me.nudTimeBeforeAutoLunch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTimeBeforeAutoLunch
        '
        Me.lblTimeBeforeAutoLunch.Location = New System.Drawing.Point(12, 15)
        Me.lblTimeBeforeAutoLunch.Name = "lblTimeBeforeAutoLunch"
        Me.lblTimeBeforeAutoLunch.Size = New System.Drawing.Size(220, 20)
        Me.lblTimeBeforeAutoLunch.Text = "Hours worked before an auto lunch:"
        '
        'nudTimeBeforeAutoLunch
        '
        Me.nudTimeBeforeAutoLunch.DecimalPlaces = 2
        Me.nudTimeBeforeAutoLunch.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.nudTimeBeforeAutoLunch.Location = New System.Drawing.Point(238, 13)
        Me.nudTimeBeforeAutoLunch.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nudTimeBeforeAutoLunch.Name = "nudTimeBeforeAutoLunch"
        Me.nudTimeBeforeAutoLunch.Size = New System.Drawing.Size(60, 20)
        Me.nudTimeBeforeAutoLunch.TabIndex = 0
        '
        'chkAllowMultiple
        '
        Me.chkAllowMultiple.Location = New System.Drawing.Point(12, 45)
        Me.chkAllowMultiple.Name = "chkAllowMultiple"
        Me.chkAllowMultiple.Size = New System.Drawing.Size(286, 20)
        Me.chkAllowMultiple.TabIndex = 1
        Me.chkAllowMultiple.Text = "Allow more than one auto lunch in a day"
        Me.chkAllowMultiple.UseVisualStyleBackColor = True
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(142, 80)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 2
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(223, 80)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 3
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'SetupAutoLunch
        '
        Me.AcceptButton = Me.OK_Button
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(310, 115)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.chkAllowMultiple)
        Me.Controls.Add(Me.nudTimeBeforeAutoLunch)
        Me.Controls.Add(Me.lblTimeBeforeAutoLunch)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetupAutoLunch"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Auto Lunch Setup"
        CType(Me.nudTimeBeforeAutoLunch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTimeBeforeAutoLunch As System.Windows.Forms.Label
    Friend WithEvents nudTimeBeforeAutoLunch As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkAllowMultiple As System.Windows.Forms.CheckBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
