<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizWeekDef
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WizWeekDef))
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.rbSunday = New System.Windows.Forms.RadioButton()
        Me.rbSaturday = New System.Windows.Forms.RadioButton()
        Me.rbFriday = New System.Windows.Forms.RadioButton()
        Me.rbThursday = New System.Windows.Forms.RadioButton()
        Me.rbWednesday = New System.Windows.Forms.RadioButton()
        Me.rbTuesday = New System.Windows.Forms.RadioButton()
        Me.rbMonday = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblExplain = New System.Windows.Forms.Label()
        Me.lblHelp = New System.Windows.Forms.LinkLabel()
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
        'rbSunday
        '
        resources.ApplyResources(Me.rbSunday, "rbSunday")
        Me.rbSunday.Checked = True
        Me.rbSunday.Name = "rbSunday"
        Me.rbSunday.TabStop = True
        Me.rbSunday.UseVisualStyleBackColor = True
        '
        'rbSaturday
        '
        resources.ApplyResources(Me.rbSaturday, "rbSaturday")
        Me.rbSaturday.Name = "rbSaturday"
        Me.rbSaturday.UseVisualStyleBackColor = True
        '
        'rbFriday
        '
        resources.ApplyResources(Me.rbFriday, "rbFriday")
        Me.rbFriday.Name = "rbFriday"
        Me.rbFriday.UseVisualStyleBackColor = True
        '
        'rbThursday
        '
        resources.ApplyResources(Me.rbThursday, "rbThursday")
        Me.rbThursday.Name = "rbThursday"
        Me.rbThursday.UseVisualStyleBackColor = True
        '
        'rbWednesday
        '
        resources.ApplyResources(Me.rbWednesday, "rbWednesday")
        Me.rbWednesday.Name = "rbWednesday"
        Me.rbWednesday.UseVisualStyleBackColor = True
        '
        'rbTuesday
        '
        resources.ApplyResources(Me.rbTuesday, "rbTuesday")
        Me.rbTuesday.Name = "rbTuesday"
        Me.rbTuesday.UseVisualStyleBackColor = True
        '
        'rbMonday
        '
        resources.ApplyResources(Me.rbMonday, "rbMonday")
        Me.rbMonday.Name = "rbMonday"
        Me.rbMonday.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.wizard2
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Name = "Label4"
        '
        'lblExplain
        '
        Me.lblExplain.BackColor = System.Drawing.Color.Black
        Me.lblExplain.ForeColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.lblExplain, "lblExplain")
        Me.lblExplain.Name = "lblExplain"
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
        'WizWeekDef
        '
        Me.AcceptButton = Me.btnNext
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.Controls.Add(Me.lblHelp)
        Me.Controls.Add(Me.lblExplain)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.rbSunday)
        Me.Controls.Add(Me.rbSaturday)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.rbFriday)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.rbThursday)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.rbWednesday)
        Me.Controls.Add(Me.rbTuesday)
        Me.Controls.Add(Me.rbMonday)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WizWeekDef"
        Me.ShowInTaskbar = False
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents rbSunday As System.Windows.Forms.RadioButton
    Friend WithEvents rbSaturday As System.Windows.Forms.RadioButton
    Friend WithEvents rbFriday As System.Windows.Forms.RadioButton
    Friend WithEvents rbThursday As System.Windows.Forms.RadioButton
    Friend WithEvents rbWednesday As System.Windows.Forms.RadioButton
    Friend WithEvents rbTuesday As System.Windows.Forms.RadioButton
    Friend WithEvents rbMonday As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblExplain As System.Windows.Forms.Label
    Friend WithEvents lblHelp As System.Windows.Forms.LinkLabel
End Class
