<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizRounding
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WizRounding))
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnPrev = New System.Windows.Forms.Button
        Me.gbRoundingMinutes = New System.Windows.Forms.GroupBox
        Me.cboxRoundingMinutes = New System.Windows.Forms.ComboBox
        Me.gbRoundingType = New System.Windows.Forms.GroupBox
        Me.rbRoundingNo = New System.Windows.Forms.RadioButton
        Me.rbRoundingYes = New System.Windows.Forms.RadioButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblExplain = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblHelp = New System.Windows.Forms.LinkLabel
        Me.gbRoundingMinutes.SuspendLayout()
        Me.gbRoundingType.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        resources.ApplyResources(Me.btnOK, "btnOK")
        Me.btnOK.Name = "btnOK"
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
        'gbRoundingMinutes
        '
        Me.gbRoundingMinutes.Controls.Add(Me.cboxRoundingMinutes)
        resources.ApplyResources(Me.gbRoundingMinutes, "gbRoundingMinutes")
        Me.gbRoundingMinutes.Name = "gbRoundingMinutes"
        Me.gbRoundingMinutes.TabStop = False
        '
        'cboxRoundingMinutes
        '
        Me.cboxRoundingMinutes.FormattingEnabled = True
        Me.cboxRoundingMinutes.Items.AddRange(New Object() {resources.GetString("cboxRoundingMinutes.Items"), resources.GetString("cboxRoundingMinutes.Items1"), resources.GetString("cboxRoundingMinutes.Items2"), resources.GetString("cboxRoundingMinutes.Items3"), resources.GetString("cboxRoundingMinutes.Items4"), resources.GetString("cboxRoundingMinutes.Items5"), resources.GetString("cboxRoundingMinutes.Items6"), resources.GetString("cboxRoundingMinutes.Items7"), resources.GetString("cboxRoundingMinutes.Items8"), resources.GetString("cboxRoundingMinutes.Items9"), resources.GetString("cboxRoundingMinutes.Items10"), resources.GetString("cboxRoundingMinutes.Items11"), resources.GetString("cboxRoundingMinutes.Items12"), resources.GetString("cboxRoundingMinutes.Items13"), resources.GetString("cboxRoundingMinutes.Items14"), resources.GetString("cboxRoundingMinutes.Items15"), resources.GetString("cboxRoundingMinutes.Items16"), resources.GetString("cboxRoundingMinutes.Items17"), resources.GetString("cboxRoundingMinutes.Items18"), resources.GetString("cboxRoundingMinutes.Items19"), resources.GetString("cboxRoundingMinutes.Items20"), resources.GetString("cboxRoundingMinutes.Items21"), resources.GetString("cboxRoundingMinutes.Items22"), resources.GetString("cboxRoundingMinutes.Items23"), resources.GetString("cboxRoundingMinutes.Items24"), resources.GetString("cboxRoundingMinutes.Items25"), resources.GetString("cboxRoundingMinutes.Items26"), resources.GetString("cboxRoundingMinutes.Items27"), resources.GetString("cboxRoundingMinutes.Items28"), resources.GetString("cboxRoundingMinutes.Items29")})
        resources.ApplyResources(Me.cboxRoundingMinutes, "cboxRoundingMinutes")
        Me.cboxRoundingMinutes.Name = "cboxRoundingMinutes"
        '
        'gbRoundingType
        '
        Me.gbRoundingType.Controls.Add(Me.rbRoundingNo)
        Me.gbRoundingType.Controls.Add(Me.gbRoundingMinutes)
        Me.gbRoundingType.Controls.Add(Me.rbRoundingYes)
        resources.ApplyResources(Me.gbRoundingType, "gbRoundingType")
        Me.gbRoundingType.Name = "gbRoundingType"
        Me.gbRoundingType.TabStop = False
        '
        'rbRoundingNo
        '
        resources.ApplyResources(Me.rbRoundingNo, "rbRoundingNo")
        Me.rbRoundingNo.Name = "rbRoundingNo"
        Me.rbRoundingNo.UseVisualStyleBackColor = True
        '
        'rbRoundingYes
        '
        resources.ApplyResources(Me.rbRoundingYes, "rbRoundingYes")
        Me.rbRoundingYes.Checked = True
        Me.rbRoundingYes.Name = "rbRoundingYes"
        Me.rbRoundingYes.TabStop = True
        Me.rbRoundingYes.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.wizard3
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'lblExplain
        '
        Me.lblExplain.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.lblExplain, "lblExplain")
        Me.lblExplain.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblExplain.Name = "lblExplain"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Name = "Label4"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Name = "Label1"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Name = "Label5"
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
        'WizRounding
        '
        Me.AcceptButton = Me.btnOK
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.Controls.Add(Me.lblHelp)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblExplain)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.gbRoundingType)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WizRounding"
        Me.ShowInTaskbar = False
        Me.gbRoundingMinutes.ResumeLayout(False)
        Me.gbRoundingType.ResumeLayout(False)
        Me.gbRoundingType.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents gbRoundingMinutes As System.Windows.Forms.GroupBox
    Friend WithEvents cboxRoundingMinutes As System.Windows.Forms.ComboBox
    Friend WithEvents gbRoundingType As System.Windows.Forms.GroupBox
    Friend WithEvents rbRoundingNo As System.Windows.Forms.RadioButton
    Friend WithEvents rbRoundingYes As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblExplain As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblHelp As System.Windows.Forms.LinkLabel
End Class
