<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddOrEditPerson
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
        Me.lblFirstName = New System.Windows.Forms.Label
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.lblMiddleName = New System.Windows.Forms.Label
        Me.txtMiddleName = New System.Windows.Forms.TextBox
        Me.lblLastName = New System.Windows.Forms.Label
        Me.txtLastName = New System.Windows.Forms.TextBox
        Me.lblNameLong = New System.Windows.Forms.Label
        Me.txtNameLong = New System.Windows.Forms.TextBox
        Me.lblAddress = New System.Windows.Forms.Label
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.lblPhone = New System.Windows.Forms.Label
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.lblSSN = New System.Windows.Forms.Label
        Me.txtSSN = New System.Windows.Forms.TextBox
        Me.btnQuitSave = New System.Windows.Forms.Button
        Me.btnQuitCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblFirstName
        '
        Me.lblFirstName.Location = New System.Drawing.Point(12, 15)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(90, 20)
        Me.lblFirstName.Text = "First Name:"
        '
        'txtFirstName
        '
        Me.txtFirstName.Location = New System.Drawing.Point(108, 12)
        Me.txtFirstName.MaxLength = 25
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(220, 20)
        Me.txtFirstName.TabIndex = 0
        '
        'lblMiddleName
        '
        Me.lblMiddleName.Location = New System.Drawing.Point(12, 43)
        Me.lblMiddleName.Name = "lblMiddleName"
        Me.lblMiddleName.Size = New System.Drawing.Size(90, 20)
        Me.lblMiddleName.Text = "Middle Name:"
        '
        'txtMiddleName
        '
        Me.txtMiddleName.Location = New System.Drawing.Point(108, 40)
        Me.txtMiddleName.MaxLength = 25
        Me.txtMiddleName.Name = "txtMiddleName"
        Me.txtMiddleName.Size = New System.Drawing.Size(220, 20)
        Me.txtMiddleName.TabIndex = 1
        '
        'lblLastName
        '
        Me.lblLastName.Location = New System.Drawing.Point(12, 71)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(90, 20)
        Me.lblLastName.Text = "Last Name:"
        '
        'txtLastName
        '
        Me.txtLastName.Location = New System.Drawing.Point(108, 68)
        Me.txtLastName.MaxLength = 25
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(220, 20)
        Me.txtLastName.TabIndex = 2
        '
        'lblNameLong
        '
        Me.lblNameLong.Location = New System.Drawing.Point(12, 99)
        Me.lblNameLong.Name = "lblNameLong"
        Me.lblNameLong.Size = New System.Drawing.Size(90, 20)
        Me.lblNameLong.Text = "Long Name:"
        '
        'txtNameLong
        '
        Me.txtNameLong.Location = New System.Drawing.Point(108, 96)
        Me.txtNameLong.MaxLength = 75
        Me.txtNameLong.Name = "txtNameLong"
        Me.txtNameLong.Size = New System.Drawing.Size(220, 20)
        Me.txtNameLong.TabIndex = 3
        '
        'lblAddress
        '
        Me.lblAddress.Location = New System.Drawing.Point(12, 127)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(90, 20)
        Me.lblAddress.Text = "Address:"
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(108, 124)
        Me.txtAddress.MaxLength = 255
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(220, 20)
        Me.txtAddress.TabIndex = 4
        '
        'lblPhone
        '
        Me.lblPhone.Location = New System.Drawing.Point(12, 155)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Size = New System.Drawing.Size(90, 20)
        Me.lblPhone.Text = "Phone:"
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(108, 152)
        Me.txtPhone.MaxLength = 20
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(220, 20)
        Me.txtPhone.TabIndex = 5
        '
        'lblSSN
        '
        Me.lblSSN.Location = New System.Drawing.Point(12, 183)
        Me.lblSSN.Name = "lblSSN"
        Me.lblSSN.Size = New System.Drawing.Size(90, 20)
        Me.lblSSN.Text = "SSN:"
        '
        'txtSSN
        '
        Me.txtSSN.Location = New System.Drawing.Point(108, 180)
        Me.txtSSN.MaxLength = 15
        Me.txtSSN.Name = "txtSSN"
        Me.txtSSN.Size = New System.Drawing.Size(220, 20)
        Me.txtSSN.TabIndex = 6
        '
        'btnQuitSave
        '
        Me.btnQuitSave.Location = New System.Drawing.Point(172, 214)
        Me.btnQuitSave.Name = "btnQuitSave"
        Me.btnQuitSave.Size = New System.Drawing.Size(75, 23)
        Me.btnQuitSave.TabIndex = 7
        Me.btnQuitSave.Text = "Save"
        Me.btnQuitSave.UseVisualStyleBackColor = True
        '
        'btnQuitCancel
        '
        Me.btnQuitCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitCancel.Location = New System.Drawing.Point(253, 214)
        Me.btnQuitCancel.Name = "btnQuitCancel"
        Me.btnQuitCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnQuitCancel.TabIndex = 8
        Me.btnQuitCancel.Text = "Cancel"
        Me.btnQuitCancel.UseVisualStyleBackColor = True
        '
        'AddOrEditPerson
        '
        Me.CancelButton = Me.btnQuitCancel
        Me.ClientSize = New System.Drawing.Size(342, 248)
        Me.Controls.Add(Me.btnQuitCancel)
        Me.Controls.Add(Me.btnQuitSave)
        Me.Controls.Add(Me.txtFirstName)
        Me.Controls.Add(Me.lblFirstName)
        Me.Controls.Add(Me.txtMiddleName)
        Me.Controls.Add(Me.lblMiddleName)
        Me.Controls.Add(Me.txtLastName)
        Me.Controls.Add(Me.lblLastName)
        Me.Controls.Add(Me.txtNameLong)
        Me.Controls.Add(Me.lblNameLong)
        Me.Controls.Add(Me.txtAddress)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Me.lblPhone)
        Me.Controls.Add(Me.txtSSN)
        Me.Controls.Add(Me.lblSSN)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddOrEditPerson"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Person"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFirstName As System.Windows.Forms.Label
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents lblMiddleName As System.Windows.Forms.Label
    Friend WithEvents txtMiddleName As System.Windows.Forms.TextBox
    Friend WithEvents lblLastName As System.Windows.Forms.Label
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents lblNameLong As System.Windows.Forms.Label
    Friend WithEvents txtNameLong As System.Windows.Forms.TextBox
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblPhone As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents lblSSN As System.Windows.Forms.Label
    Friend WithEvents txtSSN As System.Windows.Forms.TextBox
    Friend WithEvents btnQuitSave As System.Windows.Forms.Button
    Friend WithEvents btnQuitCancel As System.Windows.Forms.Button
End Class
