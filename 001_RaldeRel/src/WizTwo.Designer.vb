<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizTwo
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
        Me.components = New System.ComponentModel.Container
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.DTPTime = New System.Windows.Forms.DateTimePicker
        Me.Label7 = New System.Windows.Forms.Label
        Me.RBCurrentDateTime = New System.Windows.Forms.RadioButton
        Me.RBAhead = New System.Windows.Forms.RadioButton
        Me.DTPDate = New System.Windows.Forms.DateTimePicker
        Me.LblNow = New System.Windows.Forms.Label
        Me.BtnPrev = New System.Windows.Forms.Button
        Me.BtnNext = New System.Windows.Forms.Button
        Me.LblWizTitle = New System.Windows.Forms.Label
        Me.TimerCurrent = New System.Windows.Forms.Timer(Me.components)
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(327, 272)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 14)
        Me.Label10.TabIndex = 111
        Me.Label10.Text = "Time:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(104, 276)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 14)
        Me.Label9.TabIndex = 110
        Me.Label9.Text = "Date:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(79, 187)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 14)
        Me.Label8.TabIndex = 109
        Me.Label8.Text = "PC Clock:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DTPTime
        '
        Me.DTPTime.CustomFormat = "h:mm tt"
        Me.DTPTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPTime.Location = New System.Drawing.Point(380, 272)
        Me.DTPTime.Name = "DTPTime"
        Me.DTPTime.ShowUpDown = True
        Me.DTPTime.Size = New System.Drawing.Size(73, 20)
        Me.DTPTime.TabIndex = 108
        Me.DTPTime.Value = New Date(2007, 6, 22, 0, 59, 0, 0)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 118)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(271, 14)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "Select the method for setting the date and time."
        '
        'RBCurrentDateTime
        '
        Me.RBCurrentDateTime.AutoSize = True
        Me.RBCurrentDateTime.BackColor = System.Drawing.Color.Transparent
        Me.RBCurrentDateTime.Checked = True
        Me.RBCurrentDateTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBCurrentDateTime.Location = New System.Drawing.Point(27, 164)
        Me.RBCurrentDateTime.Name = "RBCurrentDateTime"
        Me.RBCurrentDateTime.Size = New System.Drawing.Size(392, 18)
        Me.RBCurrentDateTime.TabIndex = 19
        Me.RBCurrentDateTime.TabStop = True
        Me.RBCurrentDateTime.Text = "Set the date and time of the stations clock to match this PCs clock."
        Me.RBCurrentDateTime.UseVisualStyleBackColor = False
        '
        'RBAhead
        '
        Me.RBAhead.AutoSize = True
        Me.RBAhead.BackColor = System.Drawing.Color.Transparent
        Me.RBAhead.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBAhead.Location = New System.Drawing.Point(27, 248)
        Me.RBAhead.Name = "RBAhead"
        Me.RBAhead.Size = New System.Drawing.Size(426, 18)
        Me.RBAhead.TabIndex = 20
        Me.RBAhead.TabStop = True
        Me.RBAhead.Text = "Set the date and time of the stations clock to the date and time indicated."
        Me.RBAhead.UseVisualStyleBackColor = False
        '
        'DTPDate
        '
        Me.DTPDate.CustomFormat = "MMMM d, yyyy"
        Me.DTPDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPDate.Location = New System.Drawing.Point(157, 272)
        Me.DTPDate.Name = "DTPDate"
        Me.DTPDate.Size = New System.Drawing.Size(130, 20)
        Me.DTPDate.TabIndex = 23
        '
        'LblNow
        '
        Me.LblNow.BackColor = System.Drawing.Color.White
        Me.LblNow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblNow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNow.ForeColor = System.Drawing.Color.Blue
        Me.LblNow.Location = New System.Drawing.Point(157, 185)
        Me.LblNow.Name = "LblNow"
        Me.LblNow.Size = New System.Drawing.Size(130, 16)
        Me.LblNow.TabIndex = 22
        Me.LblNow.Text = "Sep 22, 2007  3:00pm"
        Me.LblNow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnPrev
        '
        Me.BtnPrev.Location = New System.Drawing.Point(272, 370)
        Me.BtnPrev.Name = "BtnPrev"
        Me.BtnPrev.Size = New System.Drawing.Size(73, 22)
        Me.BtnPrev.TabIndex = 113
        Me.BtnPrev.Text = "<< Prev"
        Me.BtnPrev.UseVisualStyleBackColor = True
        '
        'BtnNext
        '
        Me.BtnNext.Location = New System.Drawing.Point(368, 370)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(73, 22)
        Me.BtnNext.TabIndex = 112
        Me.BtnNext.Text = "Next >>"
        Me.BtnNext.UseVisualStyleBackColor = True
        '
        'LblWizTitle
        '
        Me.LblWizTitle.AutoSize = True
        Me.LblWizTitle.BackColor = System.Drawing.Color.Transparent
        Me.LblWizTitle.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblWizTitle.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LblWizTitle.Location = New System.Drawing.Point(499, 20)
        Me.LblWizTitle.Name = "LblWizTitle"
        Me.LblWizTitle.Size = New System.Drawing.Size(74, 24)
        Me.LblWizTitle.TabIndex = 114
        Me.LblWizTitle.Text = "Step 2"
        '
        'TimerCurrent
        '
        Me.TimerCurrent.Enabled = True
        Me.TimerCurrent.Interval = 1000
        '
        'BtnCancel
        '
        Me.BtnCancel.Location = New System.Drawing.Point(27, 370)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(73, 22)
        Me.BtnCancel.TabIndex = 115
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'WizTwo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.RaldeRel.My.Resources.Resources.watermark3
        Me.ClientSize = New System.Drawing.Size(600, 420)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.LblWizTitle)
        Me.Controls.Add(Me.BtnPrev)
        Me.Controls.Add(Me.BtnNext)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.RBCurrentDateTime)
        Me.Controls.Add(Me.DTPTime)
        Me.Controls.Add(Me.RBAhead)
        Me.Controls.Add(Me.LblNow)
        Me.Controls.Add(Me.DTPDate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "WizTwo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add Station Wizard"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DTPTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RBCurrentDateTime As System.Windows.Forms.RadioButton
    Friend WithEvents RBAhead As System.Windows.Forms.RadioButton
    Friend WithEvents DTPDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents LblNow As System.Windows.Forms.Label
    Friend WithEvents BtnPrev As System.Windows.Forms.Button
    Friend WithEvents BtnNext As System.Windows.Forms.Button
    Friend WithEvents LblWizTitle As System.Windows.Forms.Label
    Friend WithEvents TimerCurrent As System.Windows.Forms.Timer
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
End Class
