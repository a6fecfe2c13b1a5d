<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaDateTime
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.DTPTime = New System.Windows.Forms.DateTimePicker
        Me.Label7 = New System.Windows.Forms.Label
        Me.RBCurrentDateTime = New System.Windows.Forms.RadioButton
        Me.RBAhead = New System.Windows.Forms.RadioButton
        Me.DTPDate = New System.Windows.Forms.DateTimePicker
        Me.LblNow = New System.Windows.Forms.Label
        Me.TimerCurrent = New System.Windows.Forms.Timer(Me.components)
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(309, 190)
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
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(329, 144)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 14)
        Me.Label10.TabIndex = 120
        Me.Label10.Text = "Time:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(119, 147)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 14)
        Me.Label9.TabIndex = 119
        Me.Label9.Text = "Date:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(91, 86)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 14)
        Me.Label8.TabIndex = 118
        Me.Label8.Text = "PC Clock:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DTPTime
        '
        Me.DTPTime.CustomFormat = "h:mm tt"
        Me.DTPTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPTime.Location = New System.Drawing.Point(382, 144)
        Me.DTPTime.Name = "DTPTime"
        Me.DTPTime.ShowUpDown = True
        Me.DTPTime.Size = New System.Drawing.Size(73, 20)
        Me.DTPTime.TabIndex = 117
        Me.DTPTime.Value = New Date(2007, 6, 22, 0, 59, 0, 0)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(277, 14)
        Me.Label7.TabIndex = 116
        Me.Label7.Text = "Select the meathod for setting the date and time:"
        '
        'RBCurrentDateTime
        '
        Me.RBCurrentDateTime.AutoSize = True
        Me.RBCurrentDateTime.Checked = True
        Me.RBCurrentDateTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBCurrentDateTime.Location = New System.Drawing.Point(29, 59)
        Me.RBCurrentDateTime.Name = "RBCurrentDateTime"
        Me.RBCurrentDateTime.Size = New System.Drawing.Size(392, 18)
        Me.RBCurrentDateTime.TabIndex = 112
        Me.RBCurrentDateTime.TabStop = True
        Me.RBCurrentDateTime.Text = "Set the date and time of the stations clock to match this PCs clock."
        Me.RBCurrentDateTime.UseVisualStyleBackColor = True
        '
        'RBAhead
        '
        Me.RBAhead.AutoSize = True
        Me.RBAhead.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBAhead.Location = New System.Drawing.Point(29, 120)
        Me.RBAhead.Name = "RBAhead"
        Me.RBAhead.Size = New System.Drawing.Size(426, 18)
        Me.RBAhead.TabIndex = 113
        Me.RBAhead.TabStop = True
        Me.RBAhead.Text = "Set the date and time of the stations clock to the date and time indicated."
        Me.RBAhead.UseVisualStyleBackColor = True
        '
        'DTPDate
        '
        Me.DTPDate.CustomFormat = "MMMM d, yyyy"
        Me.DTPDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPDate.Location = New System.Drawing.Point(159, 144)
        Me.DTPDate.Name = "DTPDate"
        Me.DTPDate.Size = New System.Drawing.Size(130, 20)
        Me.DTPDate.TabIndex = 115
        '
        'LblNow
        '
        Me.LblNow.AutoSize = True
        Me.LblNow.BackColor = System.Drawing.Color.White
        Me.LblNow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblNow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNow.ForeColor = System.Drawing.Color.Blue
        Me.LblNow.Location = New System.Drawing.Point(159, 84)
        Me.LblNow.Name = "LblNow"
        Me.LblNow.Size = New System.Drawing.Size(120, 16)
        Me.LblNow.TabIndex = 114
        Me.LblNow.Text = "Sep 22, 2007  3:00pm"
        '
        'TimerCurrent
        '
        Me.TimerCurrent.Enabled = True
        Me.TimerCurrent.Interval = 1000
        '
        'DiaDateTime
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(475, 231)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DTPTime)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.RBCurrentDateTime)
        Me.Controls.Add(Me.RBAhead)
        Me.Controls.Add(Me.DTPDate)
        Me.Controls.Add(Me.LblNow)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaDateTime"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Set Date and Time"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DTPTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RBCurrentDateTime As System.Windows.Forms.RadioButton
    Friend WithEvents RBAhead As System.Windows.Forms.RadioButton
    Friend WithEvents DTPDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents LblNow As System.Windows.Forms.Label
    Friend WithEvents TimerCurrent As System.Windows.Forms.Timer

End Class
