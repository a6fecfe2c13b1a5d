<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddOrEditHolidays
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
        Me.lblHolidayName = New System.Windows.Forms.Label
        Me.txtHolidayName = New System.Windows.Forms.TextBox
        Me.chkScheduleHours = New System.Windows.Forms.CheckBox
        Me.chkBirthday = New System.Windows.Forms.CheckBox
        Me.nudBirthdayHours = New System.Windows.Forms.NumericUpDown
        Me.dgvDates = New System.Windows.Forms.DataGridView
        Me.colNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colHours = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnQuitSave = New System.Windows.Forms.Button
        Me.btnQuitCancel = New System.Windows.Forms.Button
        CType(Me.nudBirthdayHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHolidayName
        '
        Me.lblHolidayName.Location = New System.Drawing.Point(12, 15)
        Me.lblHolidayName.Name = "lblHolidayName"
        Me.lblHolidayName.Size = New System.Drawing.Size(100, 20)
        Me.lblHolidayName.Text = "Schedule Name:"
        '
        'txtHolidayName
        '
        Me.txtHolidayName.Location = New System.Drawing.Point(118, 12)
        Me.txtHolidayName.MaxLength = 30
        Me.txtHolidayName.Name = "txtHolidayName"
        Me.txtHolidayName.Size = New System.Drawing.Size(200, 20)
        Me.txtHolidayName.TabIndex = 0
        '
        'chkScheduleHours
        '
        Me.chkScheduleHours.Location = New System.Drawing.Point(12, 40)
        Me.chkScheduleHours.Name = "chkScheduleHours"
        Me.chkScheduleHours.Size = New System.Drawing.Size(306, 20)
        Me.chkScheduleHours.TabIndex = 1
        Me.chkScheduleHours.Text = "Pay the hours of the profile's shift on a holiday"
        Me.chkScheduleHours.UseVisualStyleBackColor = True
        '
        'chkBirthday
        '
        Me.chkBirthday.Location = New System.Drawing.Point(12, 64)
        Me.chkBirthday.Name = "chkBirthday"
        Me.chkBirthday.Size = New System.Drawing.Size(200, 20)
        Me.chkBirthday.TabIndex = 2
        Me.chkBirthday.Text = "Birthday is a holiday, hours:"
        Me.chkBirthday.UseVisualStyleBackColor = True
        '
        'nudBirthdayHours
        '
        Me.nudBirthdayHours.DecimalPlaces = 2
        Me.nudBirthdayHours.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.nudBirthdayHours.Location = New System.Drawing.Point(218, 64)
        Me.nudBirthdayHours.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nudBirthdayHours.Name = "nudBirthdayHours"
        Me.nudBirthdayHours.Size = New System.Drawing.Size(60, 20)
        Me.nudBirthdayHours.TabIndex = 3
        Me.nudBirthdayHours.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'colNumber
        '
        Me.colNumber.HeaderText = "#"
        Me.colNumber.Name = "colNumber"
        Me.colNumber.ReadOnly = True
        Me.colNumber.Width = 30
        '
        'colDate
        '
        Me.colDate.HeaderText = "Date"
        Me.colDate.Name = "colDate"
        Me.colDate.Width = 120
        '
        'colHours
        '
        Me.colHours.HeaderText = "Hours"
        Me.colHours.Name = "colHours"
        Me.colHours.Width = 70
        '
        'dgvDates
        '
        Me.dgvDates.AllowUserToAddRows = False
        Me.dgvDates.AllowUserToDeleteRows = False
        Me.dgvDates.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colNumber, Me.colDate, Me.colHours})
        Me.dgvDates.Location = New System.Drawing.Point(12, 92)
        Me.dgvDates.Name = "dgvDates"
        Me.dgvDates.RowHeadersVisible = False
        Me.dgvDates.Size = New System.Drawing.Size(306, 260)
        Me.dgvDates.TabIndex = 4
        '
        'btnQuitSave
        '
        Me.btnQuitSave.Location = New System.Drawing.Point(162, 362)
        Me.btnQuitSave.Name = "btnQuitSave"
        Me.btnQuitSave.Size = New System.Drawing.Size(75, 23)
        Me.btnQuitSave.TabIndex = 5
        Me.btnQuitSave.Text = "Save"
        Me.btnQuitSave.UseVisualStyleBackColor = True
        '
        'btnQuitCancel
        '
        Me.btnQuitCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitCancel.Location = New System.Drawing.Point(243, 362)
        Me.btnQuitCancel.Name = "btnQuitCancel"
        Me.btnQuitCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnQuitCancel.TabIndex = 6
        Me.btnQuitCancel.Text = "Cancel"
        Me.btnQuitCancel.UseVisualStyleBackColor = True
        '
        'AddOrEditHolidays
        '
        Me.CancelButton = Me.btnQuitCancel
        Me.ClientSize = New System.Drawing.Size(330, 397)
        Me.Controls.Add(Me.btnQuitCancel)
        Me.Controls.Add(Me.btnQuitSave)
        Me.Controls.Add(Me.dgvDates)
        Me.Controls.Add(Me.nudBirthdayHours)
        Me.Controls.Add(Me.chkBirthday)
        Me.Controls.Add(Me.chkScheduleHours)
        Me.Controls.Add(Me.txtHolidayName)
        Me.Controls.Add(Me.lblHolidayName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddOrEditHolidays"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Holiday Schedule"
        CType(Me.nudBirthdayHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHolidayName As System.Windows.Forms.Label
    Friend WithEvents txtHolidayName As System.Windows.Forms.TextBox
    Friend WithEvents chkScheduleHours As System.Windows.Forms.CheckBox
    Friend WithEvents chkBirthday As System.Windows.Forms.CheckBox
    Friend WithEvents nudBirthdayHours As System.Windows.Forms.NumericUpDown
    Friend WithEvents dgvDates As System.Windows.Forms.DataGridView
    Friend WithEvents colNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colHours As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnQuitSave As System.Windows.Forms.Button
    Friend WithEvents btnQuitCancel As System.Windows.Forms.Button
End Class
