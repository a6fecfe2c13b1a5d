<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizMonthly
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WizMonthly))
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnPrev = New System.Windows.Forms.Button
        Me.lblNoonMidnight = New System.Windows.Forms.Label
        Me.dtpTime = New System.Windows.Forms.DateTimePicker
        Me.cboxSecond = New System.Windows.Forms.ComboBox
        Me.cboxFirst = New System.Windows.Forms.ComboBox
        Me.lblDayPeriodSecond = New System.Windows.Forms.Label
        Me.lblDayPeriodFirst = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblExplain = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblHelp = New System.Windows.Forms.LinkLabel
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNext
        '
        resources.ApplyResources(Me.btnNext, "btnNext")
        Me.btnNext.Name = "btnNext"
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Name = "btnCancel"
        '
        'btnPrev
        '
        resources.ApplyResources(Me.btnPrev, "btnPrev")
        Me.btnPrev.DialogResult = System.Windows.Forms.DialogResult.Retry
        Me.btnPrev.Name = "btnPrev"
        '
        'lblNoonMidnight
        '
        resources.ApplyResources(Me.lblNoonMidnight, "lblNoonMidnight")
        Me.lblNoonMidnight.Name = "lblNoonMidnight"
        '
        'dtpTime
        '
        resources.ApplyResources(Me.dtpTime, "dtpTime")
        Me.dtpTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTime.Name = "dtpTime"
        Me.dtpTime.ShowUpDown = True
        Me.dtpTime.Value = New Date(2008, 12, 11, 0, 0, 0, 0)
        '
        'cboxSecond
        '
        Me.cboxSecond.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxSecond.FormattingEnabled = True
        Me.cboxSecond.Items.AddRange(New Object() {resources.GetString("cboxSecond.Items"), resources.GetString("cboxSecond.Items1"), resources.GetString("cboxSecond.Items2"), resources.GetString("cboxSecond.Items3"), resources.GetString("cboxSecond.Items4"), resources.GetString("cboxSecond.Items5"), resources.GetString("cboxSecond.Items6"), resources.GetString("cboxSecond.Items7"), resources.GetString("cboxSecond.Items8"), resources.GetString("cboxSecond.Items9"), resources.GetString("cboxSecond.Items10"), resources.GetString("cboxSecond.Items11"), resources.GetString("cboxSecond.Items12"), resources.GetString("cboxSecond.Items13"), resources.GetString("cboxSecond.Items14"), resources.GetString("cboxSecond.Items15"), resources.GetString("cboxSecond.Items16"), resources.GetString("cboxSecond.Items17"), resources.GetString("cboxSecond.Items18"), resources.GetString("cboxSecond.Items19"), resources.GetString("cboxSecond.Items20"), resources.GetString("cboxSecond.Items21"), resources.GetString("cboxSecond.Items22"), resources.GetString("cboxSecond.Items23"), resources.GetString("cboxSecond.Items24"), resources.GetString("cboxSecond.Items25"), resources.GetString("cboxSecond.Items26"), resources.GetString("cboxSecond.Items27"), resources.GetString("cboxSecond.Items28")})
        resources.ApplyResources(Me.cboxSecond, "cboxSecond")
        Me.cboxSecond.Name = "cboxSecond"
        '
        'cboxFirst
        '
        Me.cboxFirst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboxFirst.FormattingEnabled = True
        Me.cboxFirst.Items.AddRange(New Object() {resources.GetString("cboxFirst.Items"), resources.GetString("cboxFirst.Items1"), resources.GetString("cboxFirst.Items2"), resources.GetString("cboxFirst.Items3"), resources.GetString("cboxFirst.Items4"), resources.GetString("cboxFirst.Items5"), resources.GetString("cboxFirst.Items6"), resources.GetString("cboxFirst.Items7"), resources.GetString("cboxFirst.Items8"), resources.GetString("cboxFirst.Items9"), resources.GetString("cboxFirst.Items10"), resources.GetString("cboxFirst.Items11"), resources.GetString("cboxFirst.Items12"), resources.GetString("cboxFirst.Items13"), resources.GetString("cboxFirst.Items14"), resources.GetString("cboxFirst.Items15"), resources.GetString("cboxFirst.Items16"), resources.GetString("cboxFirst.Items17"), resources.GetString("cboxFirst.Items18"), resources.GetString("cboxFirst.Items19"), resources.GetString("cboxFirst.Items20"), resources.GetString("cboxFirst.Items21"), resources.GetString("cboxFirst.Items22"), resources.GetString("cboxFirst.Items23"), resources.GetString("cboxFirst.Items24"), resources.GetString("cboxFirst.Items25"), resources.GetString("cboxFirst.Items26"), resources.GetString("cboxFirst.Items27"), resources.GetString("cboxFirst.Items28")})
        resources.ApplyResources(Me.cboxFirst, "cboxFirst")
        Me.cboxFirst.Name = "cboxFirst"
        '
        'lblDayPeriodSecond
        '
        resources.ApplyResources(Me.lblDayPeriodSecond, "lblDayPeriodSecond")
        Me.lblDayPeriodSecond.Name = "lblDayPeriodSecond"
        '
        'lblDayPeriodFirst
        '
        resources.ApplyResources(Me.lblDayPeriodFirst, "lblDayPeriodFirst")
        Me.lblDayPeriodFirst.Name = "lblDayPeriodFirst"
        '
        'lblTitle
        '
        resources.ApplyResources(Me.lblTitle, "lblTitle")
        Me.lblTitle.Name = "lblTitle"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'lblExplain
        '
        Me.lblExplain.BackColor = System.Drawing.Color.Black
        Me.lblExplain.ForeColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.lblExplain, "lblExplain")
        Me.lblExplain.Name = "lblExplain"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.wizard2
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'lblHelp
        '
        resources.ApplyResources(Me.lblHelp, "lblHelp")
        Me.lblHelp.BackColor = System.Drawing.Color.Black
        Me.lblHelp.LinkColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.TabStop = True
        Me.lblHelp.VisitedLinkColor = System.Drawing.Color.WhiteSmoke
        '
        'WizMonthly
        '
        Me.AcceptButton = Me.btnNext
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.Controls.Add(Me.lblHelp)
        Me.Controls.Add(Me.lblExplain)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.cboxSecond)
        Me.Controls.Add(Me.lblNoonMidnight)
        Me.Controls.Add(Me.cboxFirst)
        Me.Controls.Add(Me.lblDayPeriodSecond)
        Me.Controls.Add(Me.lblDayPeriodFirst)
        Me.Controls.Add(Me.dtpTime)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WizMonthly"
        Me.ShowInTaskbar = False
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents lblNoonMidnight As System.Windows.Forms.Label
    Friend WithEvents dtpTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboxSecond As System.Windows.Forms.ComboBox
    Friend WithEvents cboxFirst As System.Windows.Forms.ComboBox
    Friend WithEvents lblDayPeriodSecond As System.Windows.Forms.Label
    Friend WithEvents lblDayPeriodFirst As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblExplain As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblHelp As System.Windows.Forms.LinkLabel
End Class
