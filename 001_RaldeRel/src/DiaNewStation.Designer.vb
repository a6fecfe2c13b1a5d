<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaNewStation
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
        Me.BtnNext = New System.Windows.Forms.Button
        Me.LblHeader = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LblStationName = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LblStnID = New System.Windows.Forms.Label
        Me.LblCompanyName = New System.Windows.Forms.Label
        Me.LblStnName = New System.Windows.Forms.Label
        Me.TimerUSB = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LblTitle = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnNext
        '
        Me.BtnNext.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.BtnNext.Location = New System.Drawing.Point(205, 366)
        Me.BtnNext.Name = "BtnNext"
        Me.BtnNext.Size = New System.Drawing.Size(73, 22)
        Me.BtnNext.TabIndex = 12
        Me.BtnNext.Text = "OK"
        Me.BtnNext.UseVisualStyleBackColor = True
        '
        'LblHeader
        '
        Me.LblHeader.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHeader.Location = New System.Drawing.Point(80, 126)
        Me.LblHeader.Name = "LblHeader"
        Me.LblHeader.Size = New System.Drawing.Size(370, 37)
        Me.LblHeader.TabIndex = 15
        Me.LblHeader.Text = "Congratulations the following new station has been successfully added to the syste" & _
            "m."
        Me.LblHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(131, 207)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 14)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Station ID:"
        '
        'LblStationName
        '
        Me.LblStationName.AutoSize = True
        Me.LblStationName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStationName.Location = New System.Drawing.Point(131, 265)
        Me.LblStationName.Name = "LblStationName"
        Me.LblStationName.Size = New System.Drawing.Size(82, 14)
        Me.LblStationName.TabIndex = 21
        Me.LblStationName.Text = "Station Name:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(131, 236)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 14)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Company Name:"
        '
        'LblStnID
        '
        Me.LblStnID.AutoSize = True
        Me.LblStnID.Location = New System.Drawing.Point(249, 210)
        Me.LblStnID.Name = "LblStnID"
        Me.LblStnID.Size = New System.Drawing.Size(64, 13)
        Me.LblStnID.TabIndex = 22
        Me.LblStnID.Text = "2830-00123"
        '
        'LblCompanyName
        '
        Me.LblCompanyName.AutoSize = True
        Me.LblCompanyName.Location = New System.Drawing.Point(249, 236)
        Me.LblCompanyName.Name = "LblCompanyName"
        Me.LblCompanyName.Size = New System.Drawing.Size(107, 13)
        Me.LblCompanyName.TabIndex = 23
        Me.LblCompanyName.Text = "Harbor Works Ltd"
        '
        'LblStnName
        '
        Me.LblStnName.AutoSize = True
        Me.LblStnName.Location = New System.Drawing.Point(249, 265)
        Me.LblStnName.Name = "LblStnName"
        Me.LblStnName.Size = New System.Drawing.Size(61, 13)
        Me.LblStnName.TabIndex = 24
        Me.LblStnName.Text = "Job Site #1"
        '
        'TimerUSB
        '
        Me.TimerUSB.Enabled = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.RaldeRel.My.Resources.Resources.icon_extreme_small_transBG
        Me.PictureBox1.Location = New System.Drawing.Point(17, 126)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(57, 66)
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'LblTitle
        '
        Me.LblTitle.AutoSize = True
        Me.LblTitle.BackColor = System.Drawing.Color.Transparent
        Me.LblTitle.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.ForeColor = System.Drawing.Color.White
        Me.LblTitle.Location = New System.Drawing.Point(275, 27)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(117, 22)
        Me.LblTitle.TabIndex = 26
        Me.LblTitle.Text = "Add Station"
        '
        'DiaNewStation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = Global.RaldeRel.My.Resources.Resources.watermark3
        Me.ClientSize = New System.Drawing.Size(598, 423)
        Me.Controls.Add(Me.LblTitle)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LblStnName)
        Me.Controls.Add(Me.LblCompanyName)
        Me.Controls.Add(Me.LblStnID)
        Me.Controls.Add(Me.LblStationName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblHeader)
        Me.Controls.Add(Me.BtnNext)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaNewStation"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "New Station"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnNext As System.Windows.Forms.Button
    Friend WithEvents LblHeader As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LblStationName As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblStnID As System.Windows.Forms.Label
    Friend WithEvents LblCompanyName As System.Windows.Forms.Label
    Friend WithEvents LblStnName As System.Windows.Forms.Label
    Friend WithEvents TimerUSB As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LblTitle As System.Windows.Forms.Label

End Class
