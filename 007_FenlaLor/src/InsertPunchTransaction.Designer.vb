<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InsertPunchTransaction
    Inherits InsertTimeAmountSuperClass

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
        Me.lblNameLong = New System.Windows.Forms.Label
        Me.cboxProfileNameLong = New System.Windows.Forms.ComboBox
        Me.lblDate = New System.Windows.Forms.Label
        Me.lblDateValue = New System.Windows.Forms.Label
        Me.lblCalendar = New System.Windows.Forms.Label
        Me.lblTransTime = New System.Windows.Forms.Label
        Me.dtpTransTime = New System.Windows.Forms.DateTimePicker
        Me.rbIn = New System.Windows.Forms.RadioButton
        Me.rbOut = New System.Windows.Forms.RadioButton
        Me.lblDollarAmount = New System.Windows.Forms.Label
        Me.nudDollarAmount = New System.Windows.Forms.NumericUpDown
        Me.lblPtrCompany = New System.Windows.Forms.Label
        Me.cboxPtrCompany = New System.Windows.Forms.ComboBox
        Me.lblPtrLocation = New System.Windows.Forms.Label
        Me.cboxPtrLocation = New System.Windows.Forms.ComboBox
        Me.lblPtrDepartment = New System.Windows.Forms.Label
        Me.cboxPtrDepartment = New System.Windows.Forms.ComboBox
        Me.lblPtrShift = New System.Windows.Forms.Label
        Me.cboxPtrShift = New System.Windows.Forms.ComboBox
        Me.lblPtrStation = New System.Windows.Forms.Label
        Me.cboxPtrStation = New System.Windows.Forms.ComboBox
        Me.lblNote = New System.Windows.Forms.Label
        Me.txtNote = New System.Windows.Forms.TextBox
        Me.btnQuitSave = New System.Windows.Forms.Button
        Me.btnQuitCancel = New System.Windows.Forms.Button
        CType(Me.nudDollarAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblNameLong
        '
        Me.lblNameLong.Location = New System.Drawing.Point(12, 15)
        Me.lblNameLong.Name = "lblNameLong"
        Me.lblNameLong.Size = New System.Drawing.Size(90, 20)
        Me.lblNameLong.TabIndex = 0
        Me.lblNameLong.Text = "Employee:"
        '
        'cboxProfileNameLong
        '
        Me.cboxProfileNameLong.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxProfileNameLong.Location = New System.Drawing.Point(108, 12)
        Me.cboxProfileNameLong.Name = "cboxProfileNameLong"
        Me.cboxProfileNameLong.Size = New System.Drawing.Size(240, 21)
        Me.cboxProfileNameLong.TabIndex = 1
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(12, 44)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(90, 20)
        Me.lblDate.TabIndex = 2
        Me.lblDate.Text = "Date:"
        '
        'lblDateValue
        '
        Me.lblDateValue.Location = New System.Drawing.Point(108, 44)
        Me.lblDateValue.Name = "lblDateValue"
        Me.lblDateValue.Size = New System.Drawing.Size(100, 20)
        Me.lblDateValue.TabIndex = 3
        Me.lblDateValue.Text = ""
        '
        'lblCalendar
        '
        Me.lblCalendar.ForeColor = System.Drawing.Color.Blue
        Me.lblCalendar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCalendar.Location = New System.Drawing.Point(214, 44)
        Me.lblCalendar.Name = "lblCalendar"
        Me.lblCalendar.Size = New System.Drawing.Size(80, 20)
        Me.lblCalendar.TabIndex = 4
        Me.lblCalendar.Text = "Calendar..."
        '
        'lblTransTime
        '
        Me.lblTransTime.Location = New System.Drawing.Point(12, 72)
        Me.lblTransTime.Name = "lblTransTime"
        Me.lblTransTime.Size = New System.Drawing.Size(90, 20)
        Me.lblTransTime.TabIndex = 5
        Me.lblTransTime.Text = "Time:"
        '
        'dtpTransTime
        '
        Me.dtpTransTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTransTime.CustomFormat = "h:mm tt"
        Me.dtpTransTime.ShowUpDown = True
        Me.dtpTransTime.Location = New System.Drawing.Point(108, 70)
        Me.dtpTransTime.Name = "dtpTransTime"
        Me.dtpTransTime.Size = New System.Drawing.Size(100, 20)
        Me.dtpTransTime.TabIndex = 6
        '
        'rbIn
        '
        Me.rbIn.Location = New System.Drawing.Point(220, 70)
        Me.rbIn.Name = "rbIn"
        Me.rbIn.Size = New System.Drawing.Size(55, 20)
        Me.rbIn.TabIndex = 7
        Me.rbIn.Text = "IN"
        '
        'rbOut
        '
        Me.rbOut.Location = New System.Drawing.Point(280, 70)
        Me.rbOut.Name = "rbOut"
        Me.rbOut.Size = New System.Drawing.Size(60, 20)
        Me.rbOut.TabIndex = 8
        Me.rbOut.Text = "OUT"
        '
        'lblDollarAmount
        '
        Me.lblDollarAmount.Location = New System.Drawing.Point(12, 100)
        Me.lblDollarAmount.Name = "lblDollarAmount"
        Me.lblDollarAmount.Size = New System.Drawing.Size(90, 20)
        Me.lblDollarAmount.TabIndex = 9
        Me.lblDollarAmount.Text = "Amount:"
        '
        'nudDollarAmount
        '
        Me.nudDollarAmount.DecimalPlaces = 2
        Me.nudDollarAmount.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudDollarAmount.Minimum = New Decimal(New Integer() {100000, 0, 0, -2147483648})
        Me.nudDollarAmount.Location = New System.Drawing.Point(108, 98)
        Me.nudDollarAmount.Name = "nudDollarAmount"
        Me.nudDollarAmount.Size = New System.Drawing.Size(100, 20)
        Me.nudDollarAmount.TabIndex = 10
        '
        'lblPtrCompany
        '
        Me.lblPtrCompany.Location = New System.Drawing.Point(12, 128)
        Me.lblPtrCompany.Name = "lblPtrCompany"
        Me.lblPtrCompany.Size = New System.Drawing.Size(90, 20)
        Me.lblPtrCompany.TabIndex = 11
        Me.lblPtrCompany.Text = "Company:"
        '
        'cboxPtrCompany
        '
        Me.cboxPtrCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPtrCompany.Location = New System.Drawing.Point(108, 125)
        Me.cboxPtrCompany.Name = "cboxPtrCompany"
        Me.cboxPtrCompany.Size = New System.Drawing.Size(240, 21)
        Me.cboxPtrCompany.TabIndex = 12
        '
        'lblPtrLocation
        '
        Me.lblPtrLocation.Location = New System.Drawing.Point(12, 156)
        Me.lblPtrLocation.Name = "lblPtrLocation"
        Me.lblPtrLocation.Size = New System.Drawing.Size(90, 20)
        Me.lblPtrLocation.TabIndex = 13
        Me.lblPtrLocation.Text = "Location:"
        '
        'cboxPtrLocation
        '
        Me.cboxPtrLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPtrLocation.Location = New System.Drawing.Point(108, 153)
        Me.cboxPtrLocation.Name = "cboxPtrLocation"
        Me.cboxPtrLocation.Size = New System.Drawing.Size(240, 21)
        Me.cboxPtrLocation.TabIndex = 14
        '
        'lblPtrDepartment
        '
        Me.lblPtrDepartment.Location = New System.Drawing.Point(12, 184)
        Me.lblPtrDepartment.Name = "lblPtrDepartment"
        Me.lblPtrDepartment.Size = New System.Drawing.Size(90, 20)
        Me.lblPtrDepartment.TabIndex = 15
        Me.lblPtrDepartment.Text = "Department:"
        '
        'cboxPtrDepartment
        '
        Me.cboxPtrDepartment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPtrDepartment.Location = New System.Drawing.Point(108, 181)
        Me.cboxPtrDepartment.Name = "cboxPtrDepartment"
        Me.cboxPtrDepartment.Size = New System.Drawing.Size(240, 21)
        Me.cboxPtrDepartment.TabIndex = 16
        '
        'lblPtrShift
        '
        Me.lblPtrShift.Location = New System.Drawing.Point(12, 212)
        Me.lblPtrShift.Name = "lblPtrShift"
        Me.lblPtrShift.Size = New System.Drawing.Size(90, 20)
        Me.lblPtrShift.TabIndex = 17
        Me.lblPtrShift.Text = "Shift:"
        '
        'cboxPtrShift
        '
        Me.cboxPtrShift.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxPtrShift.Location = New System.Drawing.Point(108, 209)
        Me.cboxPtrShift.Name = "cboxPtrShift"
        Me.cboxPtrShift.Size = New System.Drawing.Size(240, 21)
        Me.cboxPtrShift.TabIndex = 18
        '
        'lblPtrStation
        '
        Me.lblPtrStation.Location = New System.Drawing.Point(12, 240)
        Me.lblPtrStation.Name = "lblPtrStation"
        Me.lblPtrStation.Size = New System.Drawing.Size(90, 20)
        Me.lblPtrStation.TabIndex = 19
        Me.lblPtrStation.Text = "Station:"
        '
        'cboxPtrStation
        '
        Me.cboxPtrStation.Location = New System.Drawing.Point(108, 237)
        Me.cboxPtrStation.Name = "cboxPtrStation"
        Me.cboxPtrStation.Size = New System.Drawing.Size(240, 21)
        Me.cboxPtrStation.TabIndex = 20
        '
        'lblNote
        '
        Me.lblNote.Location = New System.Drawing.Point(12, 268)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(90, 20)
        Me.lblNote.TabIndex = 21
        Me.lblNote.Text = "Note:"
        '
        'txtNote
        '
        Me.txtNote.MaxLength = 255
        Me.txtNote.Location = New System.Drawing.Point(108, 265)
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(240, 20)
        Me.txtNote.TabIndex = 22
        '
        'btnQuitSave
        '
        Me.btnQuitSave.UseVisualStyleBackColor = True
        Me.btnQuitSave.Location = New System.Drawing.Point(192, 298)
        Me.btnQuitSave.Name = "btnQuitSave"
        Me.btnQuitSave.Size = New System.Drawing.Size(75, 23)
        Me.btnQuitSave.TabIndex = 23
        Me.btnQuitSave.Text = "Save"
        '
        'btnQuitCancel
        '
        Me.btnQuitCancel.UseVisualStyleBackColor = True
        Me.btnQuitCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitCancel.Location = New System.Drawing.Point(273, 298)
        Me.btnQuitCancel.Name = "btnQuitCancel"
        Me.btnQuitCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnQuitCancel.TabIndex = 24
        Me.btnQuitCancel.Text = "Cancel"
        '
        'InsertPunchTransaction
        '
        Me.CancelButton = Me.btnQuitCancel
        Me.ClientSize = New System.Drawing.Size(362, 333)
        Me.Controls.Add(Me.btnQuitCancel)
        Me.Controls.Add(Me.btnQuitSave)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.cboxPtrStation)
        Me.Controls.Add(Me.lblPtrStation)
        Me.Controls.Add(Me.cboxPtrShift)
        Me.Controls.Add(Me.lblPtrShift)
        Me.Controls.Add(Me.cboxPtrDepartment)
        Me.Controls.Add(Me.lblPtrDepartment)
        Me.Controls.Add(Me.cboxPtrLocation)
        Me.Controls.Add(Me.lblPtrLocation)
        Me.Controls.Add(Me.cboxPtrCompany)
        Me.Controls.Add(Me.lblPtrCompany)
        Me.Controls.Add(Me.nudDollarAmount)
        Me.Controls.Add(Me.lblDollarAmount)
        Me.Controls.Add(Me.rbOut)
        Me.Controls.Add(Me.rbIn)
        Me.Controls.Add(Me.dtpTransTime)
        Me.Controls.Add(Me.lblTransTime)
        Me.Controls.Add(Me.lblCalendar)
        Me.Controls.Add(Me.lblDateValue)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.cboxProfileNameLong)
        Me.Controls.Add(Me.lblNameLong)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InsertPunchTransaction"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Insert a Transaction"
        CType(Me.nudDollarAmount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblNameLong As System.Windows.Forms.Label
    Friend WithEvents cboxProfileNameLong As System.Windows.Forms.ComboBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblDateValue As System.Windows.Forms.Label
    Friend WithEvents lblCalendar As System.Windows.Forms.Label
    Friend WithEvents lblTransTime As System.Windows.Forms.Label
    Friend WithEvents dtpTransTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents rbIn As System.Windows.Forms.RadioButton
    Friend WithEvents rbOut As System.Windows.Forms.RadioButton
    Friend WithEvents lblDollarAmount As System.Windows.Forms.Label
    Friend WithEvents nudDollarAmount As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPtrCompany As System.Windows.Forms.Label
    Friend WithEvents cboxPtrCompany As System.Windows.Forms.ComboBox
    Friend WithEvents lblPtrLocation As System.Windows.Forms.Label
    Friend WithEvents cboxPtrLocation As System.Windows.Forms.ComboBox
    Friend WithEvents lblPtrDepartment As System.Windows.Forms.Label
    Friend WithEvents cboxPtrDepartment As System.Windows.Forms.ComboBox
    Friend WithEvents lblPtrShift As System.Windows.Forms.Label
    Friend WithEvents cboxPtrShift As System.Windows.Forms.ComboBox
    Friend WithEvents lblPtrStation As System.Windows.Forms.Label
    Friend WithEvents cboxPtrStation As System.Windows.Forms.ComboBox
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents btnQuitSave As System.Windows.Forms.Button
    Friend WithEvents btnQuitCancel As System.Windows.Forms.Button
End Class
