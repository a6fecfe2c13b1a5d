<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaDayPart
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
        Me.lblPayrateName = New System.Windows.Forms.Label
        Me.txtPayrateName = New System.Windows.Forms.TextBox
        Me.lblMultiplier = New System.Windows.Forms.Label
        Me.lblMultiplierValue = New System.Windows.Forms.Label
        Me.lblAddition = New System.Windows.Forms.Label
        Me.nudAddition = New System.Windows.Forms.NumericUpDown
        Me.dgvDayParts = New System.Windows.Forms.DataGridView
        Me.colDay = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colEnable1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colStart1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colEnd1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colEnable2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colStart2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colEnd2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OK_Button = New System.Windows.Forms.Button
        Me.btnNone = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        CType(Me.nudAddition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDayParts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPayrateName
        '
        Me.lblPayrateName.Location = New System.Drawing.Point(12, 15)
        Me.lblPayrateName.Name = "lblPayrateName"
        Me.lblPayrateName.Size = New System.Drawing.Size(110, 20)
        Me.lblPayrateName.Text = "Day Part Name:"
        '
        'txtPayrateName
        '
        Me.txtPayrateName.Location = New System.Drawing.Point(128, 12)
        Me.txtPayrateName.MaxLength = 25
        Me.txtPayrateName.Name = "txtPayrateName"
        Me.txtPayrateName.Size = New System.Drawing.Size(180, 20)
        Me.txtPayrateName.TabIndex = 0
        '
        'lblMultiplier
        '
        Me.lblMultiplier.Location = New System.Drawing.Point(12, 42)
        Me.lblMultiplier.Name = "lblMultiplier"
        Me.lblMultiplier.Size = New System.Drawing.Size(110, 20)
        Me.lblMultiplier.Text = "Times Pay Rate:"
        '
        'lblMultiplierValue
        '
        Me.lblMultiplierValue.Location = New System.Drawing.Point(128, 42)
        Me.lblMultiplierValue.Name = "lblMultiplierValue"
        Me.lblMultiplierValue.Size = New System.Drawing.Size(60, 20)
        '
        'lblAddition
        '
        Me.lblAddition.Location = New System.Drawing.Point(200, 42)
        Me.lblAddition.Name = "lblAddition"
        Me.lblAddition.Size = New System.Drawing.Size(110, 20)
        Me.lblAddition.Text = "Plus per hour:"
        '
        'nudAddition
        '
        Me.nudAddition.DecimalPlaces = 2
        Me.nudAddition.Location = New System.Drawing.Point(316, 40)
        Me.nudAddition.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudAddition.Name = "nudAddition"
        Me.nudAddition.Size = New System.Drawing.Size(70, 20)
        Me.nudAddition.TabIndex = 1
        '
        'colDay
        '
        Me.colDay.HeaderText = "Day"
        Me.colDay.Name = "colDay"
        Me.colDay.ReadOnly = True
        Me.colDay.Width = 80
        '
        'colEnable1
        '
        Me.colEnable1.HeaderText = "Part 1"
        Me.colEnable1.Name = "colEnable1"
        Me.colEnable1.Width = 50
        '
        'colStart1
        '
        Me.colStart1.HeaderText = "Start"
        Me.colStart1.Name = "colStart1"
        Me.colStart1.Width = 60
        '
        'colEnd1
        '
        Me.colEnd1.HeaderText = "End"
        Me.colEnd1.Name = "colEnd1"
        Me.colEnd1.Width = 60
        '
        'colEnable2
        '
        Me.colEnable2.HeaderText = "Part 2"
        Me.colEnable2.Name = "colEnable2"
        Me.colEnable2.Width = 50
        '
        'colStart2
        '
        Me.colStart2.HeaderText = "Start"
        Me.colStart2.Name = "colStart2"
        Me.colStart2.Width = 60
        '
        'colEnd2
        '
        Me.colEnd2.HeaderText = "End"
        Me.colEnd2.Name = "colEnd2"
        Me.colEnd2.Width = 60
        '
        'dgvDayParts
        '
        Me.dgvDayParts.AllowUserToAddRows = False
        Me.dgvDayParts.AllowUserToDeleteRows = False
        Me.dgvDayParts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colDay, Me.colEnable1, Me.colStart1, Me.colEnd1, Me.colEnable2, Me.colStart2, Me.colEnd2})
        Me.dgvDayParts.Location = New System.Drawing.Point(12, 70)
        Me.dgvDayParts.Name = "dgvDayParts"
        Me.dgvDayParts.RowHeadersVisible = False
        Me.dgvDayParts.Size = New System.Drawing.Size(440, 220)
        Me.dgvDayParts.TabIndex = 2
        '
        'OK_Button
        '
        Me.OK_Button.Location = New System.Drawing.Point(215, 300)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 3
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'btnNone
        '
        Me.btnNone.Location = New System.Drawing.Point(296, 300)
        Me.btnNone.Name = "btnNone"
        Me.btnNone.Size = New System.Drawing.Size(75, 23)
        Me.btnNone.TabIndex = 4
        Me.btnNone.Text = "None"
        Me.btnNone.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(377, 300)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 5
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'DiaDayPart
        '
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(464, 335)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.btnNone)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.dgvDayParts)
        Me.Controls.Add(Me.nudAddition)
        Me.Controls.Add(Me.lblAddition)
        Me.Controls.Add(Me.lblMultiplierValue)
        Me.Controls.Add(Me.lblMultiplier)
        Me.Controls.Add(Me.txtPayrateName)
        Me.Controls.Add(Me.lblPayrateName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaDayPart"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Day Parts"
        CType(Me.nudAddition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDayParts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPayrateName As System.Windows.Forms.Label
    Friend WithEvents txtPayrateName As System.Windows.Forms.TextBox
    Friend WithEvents lblMultiplier As System.Windows.Forms.Label
    Friend WithEvents lblMultiplierValue As System.Windows.Forms.Label
    Friend WithEvents lblAddition As System.Windows.Forms.Label
    Friend WithEvents nudAddition As System.Windows.Forms.NumericUpDown
    Friend WithEvents dgvDayParts As System.Windows.Forms.DataGridView
    Friend WithEvents colDay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEnable1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colStart1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEnd1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEnable2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colStart2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEnd2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents btnNone As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
End Class
