<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizThree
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WizThree))
    Me.BtnNext = New System.Windows.Forms.Button
    Me.BtnPrev = New System.Windows.Forms.Button
    Me.BtnCancel = New System.Windows.Forms.Button
    Me.LblInfo = New System.Windows.Forms.Label
    Me.TimerUSBPresent = New System.Windows.Forms.Timer(Me.components)
    Me.CBoxDrives = New System.Windows.Forms.ComboBox
    Me.Label2 = New System.Windows.Forms.Label
    Me.PicUSB = New System.Windows.Forms.PictureBox
    Me.LblWizTitle = New System.Windows.Forms.Label
    CType(Me.PicUSB, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'BtnNext
    '
    Me.BtnNext.Location = New System.Drawing.Point(374, 373)
    Me.BtnNext.Name = "BtnNext"
    Me.BtnNext.Size = New System.Drawing.Size(73, 22)
    Me.BtnNext.TabIndex = 0
    Me.BtnNext.Text = "Next >>"
    Me.BtnNext.UseVisualStyleBackColor = True
    '
    'BtnPrev
    '
    Me.BtnPrev.Location = New System.Drawing.Point(295, 373)
    Me.BtnPrev.Name = "BtnPrev"
    Me.BtnPrev.Size = New System.Drawing.Size(73, 22)
    Me.BtnPrev.TabIndex = 1
    Me.BtnPrev.Text = "<< Prev"
    Me.BtnPrev.UseVisualStyleBackColor = True
    '
    'BtnCancel
    '
    Me.BtnCancel.Location = New System.Drawing.Point(30, 373)
    Me.BtnCancel.Name = "BtnCancel"
    Me.BtnCancel.Size = New System.Drawing.Size(73, 22)
    Me.BtnCancel.TabIndex = 2
    Me.BtnCancel.Text = "Cancel"
    Me.BtnCancel.UseVisualStyleBackColor = True
    '
    'LblInfo
    '
    Me.LblInfo.AutoSize = True
    Me.LblInfo.BackColor = System.Drawing.Color.Transparent
    Me.LblInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblInfo.Location = New System.Drawing.Point(27, 118)
    Me.LblInfo.Name = "LblInfo"
    Me.LblInfo.Size = New System.Drawing.Size(381, 14)
    Me.LblInfo.TabIndex = 3
    Me.LblInfo.Text = "Select the drive letter that contains the USB drive and click continue."
    '
    'TimerUSBPresent
    '
    Me.TimerUSBPresent.Enabled = True
    Me.TimerUSBPresent.Interval = 1000
    '
    'CBoxDrives
    '
    Me.CBoxDrives.FormattingEnabled = True
    Me.CBoxDrives.Location = New System.Drawing.Point(295, 175)
    Me.CBoxDrives.Name = "CBoxDrives"
    Me.CBoxDrives.Size = New System.Drawing.Size(75, 21)
    Me.CBoxDrives.TabIndex = 8
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.BackColor = System.Drawing.Color.Transparent
    Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(190, 177)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(99, 14)
    Me.Label2.TabIndex = 9
    Me.Label2.Text = "Select USB drive:"
    '
    'PicUSB
    '
    Me.PicUSB.BackColor = System.Drawing.Color.Transparent
    Me.PicUSB.Image = My.Resources.Resources.USB_icon_small
    Me.PicUSB.InitialImage = CType(resources.GetObject("PicUSB.InitialImage"), System.Drawing.Image)
    Me.PicUSB.Location = New System.Drawing.Point(65, 153)
    Me.PicUSB.Name = "PicUSB"
    Me.PicUSB.Size = New System.Drawing.Size(94, 72)
    Me.PicUSB.TabIndex = 4
    Me.PicUSB.TabStop = False
    '
    'LblWizTitle
    '
    Me.LblWizTitle.AutoSize = True
    Me.LblWizTitle.BackColor = System.Drawing.Color.Transparent
    Me.LblWizTitle.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblWizTitle.ForeColor = System.Drawing.Color.WhiteSmoke
    Me.LblWizTitle.Location = New System.Drawing.Point(495, 26)
    Me.LblWizTitle.Name = "LblWizTitle"
    Me.LblWizTitle.Size = New System.Drawing.Size(74, 24)
    Me.LblWizTitle.TabIndex = 115
    Me.LblWizTitle.Text = "Step 3"
    '
    'WizThree
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackgroundImage = My.Resources.Resources.watermark3
    Me.ClientSize = New System.Drawing.Size(599, 422)
    Me.Controls.Add(Me.LblWizTitle)
    Me.Controls.Add(Me.LblInfo)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.CBoxDrives)
    Me.Controls.Add(Me.PicUSB)
    Me.Controls.Add(Me.BtnCancel)
    Me.Controls.Add(Me.BtnPrev)
    Me.Controls.Add(Me.BtnNext)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "WizThree"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "Add Station Wizard"
    CType(Me.PicUSB, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

End Sub
    Friend WithEvents BtnNext As System.Windows.Forms.Button
    Friend WithEvents BtnPrev As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents LblInfo As System.Windows.Forms.Label
    Friend WithEvents PicUSB As System.Windows.Forms.PictureBox
    Friend WithEvents TimerUSBPresent As System.Windows.Forms.Timer
    Friend WithEvents CBoxDrives As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LblWizTitle As System.Windows.Forms.Label
End Class
