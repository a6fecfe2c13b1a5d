<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaSetWarnings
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
        Me.dgvWarnings = New System.Windows.Forms.DataGridView
        Me.colName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colEnable = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colValue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colColor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        CType(Me.dgvWarnings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colName
        '
        Me.colName.HeaderText = "Warn when"
        Me.colName.Name = "colName"
        Me.colName.ReadOnly = True
        Me.colName.Width = 130
        '
        'colEnable
        '
        Me.colEnable.HeaderText = "On"
        Me.colEnable.Name = "colEnable"
        Me.colEnable.Width = 40
        '
        'colValue
        '
        Me.colValue.HeaderText = "Hours over"
        Me.colValue.Name = "colValue"
        Me.colValue.Width = 80
        '
        'colColor
        '
        Me.colColor.HeaderText = "Colour"
        Me.colColor.Name = "colColor"
        Me.colColor.ReadOnly = True
        Me.colColor.Width = 60
        '
        'dgvWarnings
        '
        Me.dgvWarnings.AllowUserToAddRows = False
        Me.dgvWarnings.AllowUserToDeleteRows = False
        Me.dgvWarnings.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colName, Me.colEnable, Me.colValue, Me.colColor})
        Me.dgvWarnings.Location = New System.Drawing.Point(12, 12)
        Me.dgvWarnings.Name = "dgvWarnings"
        Me.dgvWarnings.RowHeadersVisible = False
        Me.dgvWarnings.Size = New System.Drawing.Size(330, 220)
        Me.dgvWarnings.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(186, 242)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 1
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(267, 242)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 2
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'DiaSetWarnings
        '
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(354, 277)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.dgvWarnings)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaSetWarnings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Warnings"
        CType(Me.dgvWarnings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvWarnings As System.Windows.Forms.DataGridView
    Friend WithEvents colName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEnable As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colValue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colColor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
