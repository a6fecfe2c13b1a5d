<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizOT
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WizOT))
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnPrev = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblExplain = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.gbox40Hours = New System.Windows.Forms.GroupBox
        Me.rb40No = New System.Windows.Forms.RadioButton
        Me.rb40Yes = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.gbox8Hours = New System.Windows.Forms.GroupBox
        Me.rb8No = New System.Windows.Forms.RadioButton
        Me.rb8Yes = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.gboxHol = New System.Windows.Forms.GroupBox
        Me.rbHolNo = New System.Windows.Forms.RadioButton
        Me.rbHolYes = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.gboxVac = New System.Windows.Forms.GroupBox
        Me.rbVacNo = New System.Windows.Forms.RadioButton
        Me.rbVacYes = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.gboxSick = New System.Windows.Forms.GroupBox
        Me.rbSickNo = New System.Windows.Forms.RadioButton
        Me.rbSickYes = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnMore = New System.Windows.Forms.Button
        Me.DSTransaction = New FenlaLor.DSTransaction
        Me.taOT = New FenlaLor.DSTransactionTableAdapters.tblOvertimeTableAdapter
        Me.lblHelp = New System.Windows.Forms.LinkLabel
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbox40Hours.SuspendLayout()
        Me.gbox8Hours.SuspendLayout()
        Me.gboxHol.SuspendLayout()
        Me.gboxVac.SuspendLayout()
        Me.gboxSick.SuspendLayout()
        CType(Me.DSTransaction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnNext
        '
        resources.ApplyResources(Me.btnNext, "btnNext")
        Me.btnNext.DialogResult = System.Windows.Forms.DialogResult.OK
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
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.FenlaLor.My.Resources.Resources.wizard2
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'lblExplain
        '
        Me.lblExplain.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.lblExplain, "lblExplain")
        Me.lblExplain.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblExplain.Name = "lblExplain"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'gbox40Hours
        '
        Me.gbox40Hours.Controls.Add(Me.rb40No)
        Me.gbox40Hours.Controls.Add(Me.rb40Yes)
        Me.gbox40Hours.Controls.Add(Me.Label1)
        Me.gbox40Hours.FlatStyle = System.Windows.Forms.FlatStyle.System
        resources.ApplyResources(Me.gbox40Hours, "gbox40Hours")
        Me.gbox40Hours.Name = "gbox40Hours"
        Me.gbox40Hours.TabStop = False
        '
        'rb40No
        '
        resources.ApplyResources(Me.rb40No, "rb40No")
        Me.rb40No.Name = "rb40No"
        Me.rb40No.UseVisualStyleBackColor = True
        '
        'rb40Yes
        '
        resources.ApplyResources(Me.rb40Yes, "rb40Yes")
        Me.rb40Yes.Name = "rb40Yes"
        Me.rb40Yes.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'gbox8Hours
        '
        Me.gbox8Hours.Controls.Add(Me.rb8No)
        Me.gbox8Hours.Controls.Add(Me.rb8Yes)
        Me.gbox8Hours.Controls.Add(Me.Label2)
        Me.gbox8Hours.FlatStyle = System.Windows.Forms.FlatStyle.System
        resources.ApplyResources(Me.gbox8Hours, "gbox8Hours")
        Me.gbox8Hours.Name = "gbox8Hours"
        Me.gbox8Hours.TabStop = False
        '
        'rb8No
        '
        resources.ApplyResources(Me.rb8No, "rb8No")
        Me.rb8No.Name = "rb8No"
        Me.rb8No.UseVisualStyleBackColor = True
        '
        'rb8Yes
        '
        resources.ApplyResources(Me.rb8Yes, "rb8Yes")
        Me.rb8Yes.Name = "rb8Yes"
        Me.rb8Yes.UseVisualStyleBackColor = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'gboxHol
        '
        Me.gboxHol.Controls.Add(Me.rbHolNo)
        Me.gboxHol.Controls.Add(Me.rbHolYes)
        Me.gboxHol.Controls.Add(Me.Label4)
        Me.gboxHol.FlatStyle = System.Windows.Forms.FlatStyle.System
        resources.ApplyResources(Me.gboxHol, "gboxHol")
        Me.gboxHol.Name = "gboxHol"
        Me.gboxHol.TabStop = False
        '
        'rbHolNo
        '
        resources.ApplyResources(Me.rbHolNo, "rbHolNo")
        Me.rbHolNo.Name = "rbHolNo"
        Me.rbHolNo.UseVisualStyleBackColor = True
        '
        'rbHolYes
        '
        resources.ApplyResources(Me.rbHolYes, "rbHolYes")
        Me.rbHolYes.Name = "rbHolYes"
        Me.rbHolYes.UseVisualStyleBackColor = True
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'gboxVac
        '
        Me.gboxVac.Controls.Add(Me.rbVacNo)
        Me.gboxVac.Controls.Add(Me.rbVacYes)
        Me.gboxVac.Controls.Add(Me.Label5)
        Me.gboxVac.FlatStyle = System.Windows.Forms.FlatStyle.System
        resources.ApplyResources(Me.gboxVac, "gboxVac")
        Me.gboxVac.Name = "gboxVac"
        Me.gboxVac.TabStop = False
        '
        'rbVacNo
        '
        resources.ApplyResources(Me.rbVacNo, "rbVacNo")
        Me.rbVacNo.Name = "rbVacNo"
        Me.rbVacNo.UseVisualStyleBackColor = True
        '
        'rbVacYes
        '
        resources.ApplyResources(Me.rbVacYes, "rbVacYes")
        Me.rbVacYes.Name = "rbVacYes"
        Me.rbVacYes.UseVisualStyleBackColor = True
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'gboxSick
        '
        Me.gboxSick.Controls.Add(Me.rbSickNo)
        Me.gboxSick.Controls.Add(Me.rbSickYes)
        Me.gboxSick.Controls.Add(Me.Label6)
        Me.gboxSick.FlatStyle = System.Windows.Forms.FlatStyle.System
        resources.ApplyResources(Me.gboxSick, "gboxSick")
        Me.gboxSick.Name = "gboxSick"
        Me.gboxSick.TabStop = False
        '
        'rbSickNo
        '
        resources.ApplyResources(Me.rbSickNo, "rbSickNo")
        Me.rbSickNo.Name = "rbSickNo"
        Me.rbSickNo.UseVisualStyleBackColor = True
        '
        'rbSickYes
        '
        resources.ApplyResources(Me.rbSickYes, "rbSickYes")
        Me.rbSickYes.Name = "rbSickYes"
        Me.rbSickYes.UseVisualStyleBackColor = True
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'btnMore
        '
        resources.ApplyResources(Me.btnMore, "btnMore")
        Me.btnMore.Name = "btnMore"
        Me.btnMore.UseVisualStyleBackColor = True
        '
        'DSTransaction
        '
        Me.DSTransaction.DataSetName = "DSTransaction"
        Me.DSTransaction.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taOT
        '
        Me.taOT.ClearBeforeFill = True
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
        'WizOT
        '
        Me.AcceptButton = Me.btnNext
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.Controls.Add(Me.lblHelp)
        Me.Controls.Add(Me.btnMore)
        Me.Controls.Add(Me.gboxSick)
        Me.Controls.Add(Me.gboxVac)
        Me.Controls.Add(Me.gboxHol)
        Me.Controls.Add(Me.gbox8Hours)
        Me.Controls.Add(Me.gbox40Hours)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblExplain)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WizOT"
        Me.ShowInTaskbar = False
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbox40Hours.ResumeLayout(False)
        Me.gbox40Hours.PerformLayout()
        Me.gbox8Hours.ResumeLayout(False)
        Me.gbox8Hours.PerformLayout()
        Me.gboxHol.ResumeLayout(False)
        Me.gboxHol.PerformLayout()
        Me.gboxVac.ResumeLayout(False)
        Me.gboxVac.PerformLayout()
        Me.gboxSick.ResumeLayout(False)
        Me.gboxSick.PerformLayout()
        CType(Me.DSTransaction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblExplain As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents gbox40Hours As System.Windows.Forms.GroupBox
    Friend WithEvents rb40No As System.Windows.Forms.RadioButton
    Friend WithEvents rb40Yes As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents gbox8Hours As System.Windows.Forms.GroupBox
    Friend WithEvents rb8No As System.Windows.Forms.RadioButton
    Friend WithEvents rb8Yes As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents gboxHol As System.Windows.Forms.GroupBox
    Friend WithEvents rbHolNo As System.Windows.Forms.RadioButton
    Friend WithEvents rbHolYes As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents gboxVac As System.Windows.Forms.GroupBox
    Friend WithEvents rbVacNo As System.Windows.Forms.RadioButton
    Friend WithEvents rbVacYes As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents gboxSick As System.Windows.Forms.GroupBox
    Friend WithEvents rbSickNo As System.Windows.Forms.RadioButton
    Friend WithEvents rbSickYes As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnMore As System.Windows.Forms.Button
    Friend WithEvents DSTransaction As FenlaLor.DSTransaction
    Friend WithEvents taOT As FenlaLor.DSTransactionTableAdapters.tblOvertimeTableAdapter
    Friend WithEvents lblHelp As System.Windows.Forms.LinkLabel
End Class
