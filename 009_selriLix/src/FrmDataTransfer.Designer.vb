<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDataTransfer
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDataTransfer))
        Me.btnTransfer = New System.Windows.Forms.Button()
        Me.lblDropAccount = New System.Windows.Forms.Label()
        Me.lblTransfer = New System.Windows.Forms.Label()
        Me.LLDropbox = New System.Windows.Forms.LinkLabel()
        Me.lblCreateAccount = New System.Windows.Forms.Label()
        Me.chkCurrent = New System.Windows.Forms.CheckBox()
        Me.cboxCompany = New System.Windows.Forms.ComboBox()
        Me.lblCompany = New System.Windows.Forms.Label()
        Me.gboxPast = New System.Windows.Forms.GroupBox()
        Me.clboxPayPeriods = New System.Windows.Forms.CheckedListBox()
        Me.txtCancel = New System.Windows.Forms.Button()
        Me.TblCompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DstpData = New selriLix.dstpData()
        Me.TblCompanyTableAdapter = New selriLix.dstpDataTableAdapters.tblCompanyTableAdapter()
        Me.gboxPast.SuspendLayout()
        CType(Me.TblCompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DstpData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnTransfer
        '
        Me.btnTransfer.Location = New System.Drawing.Point(273, 158)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(75, 23)
        Me.btnTransfer.TabIndex = 0
        Me.btnTransfer.Text = "Transfer Data"
        Me.btnTransfer.UseVisualStyleBackColor = True
        '
        'lblDropAccount
        '
        Me.lblDropAccount.Location = New System.Drawing.Point(38, 23)
        Me.lblDropAccount.Name = "lblDropAccount"
        Me.lblDropAccount.Size = New System.Drawing.Size(304, 84)
        Me.lblDropAccount.TabIndex = 1
        Me.lblDropAccount.Text = "You have a Dropbox account but a shared folder with ZalvaRex Support has not bee" & _
            "n created by ZalvaRex." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "W" & _
            "hen you receive an email from ZalvaRex accept the invitation to share the folde" & _
            "r." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblTransfer
        '
        Me.lblTransfer.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransfer.Location = New System.Drawing.Point(38, 23)
        Me.lblTransfer.Name = "lblTransfer"
        Me.lblTransfer.Size = New System.Drawing.Size(304, 84)
        Me.lblTransfer.TabIndex = 2
        Me.lblTransfer.Text = "Click the Transfer button to transmit a copy of your database to ZalvaRex for an" & _
            "alysis." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LLDropbox
        '
        Me.LLDropbox.AutoSize = True
        Me.LLDropbox.Location = New System.Drawing.Point(65, 122)
        Me.LLDropbox.Name = "LLDropbox"
        Me.LLDropbox.Size = New System.Drawing.Size(211, 16)
        Me.LLDropbox.TabIndex = 3
        Me.LLDropbox.TabStop = True
        Me.LLDropbox.Text = "Click here to create a Dropbox account."
        '
        'lblCreateAccount
        '
        Me.lblCreateAccount.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreateAccount.Location = New System.Drawing.Point(38, 23)
        Me.lblCreateAccount.Name = "lblCreateAccount"
        Me.lblCreateAccount.Size = New System.Drawing.Size(304, 84)
        Me.lblCreateAccount.TabIndex = 4
        Me.lblCreateAccount.Text = "It doesn't appear that you have a Dropbox account on this computer. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In or" & _
            "der to transfer your data files to ZalvaRex for support you will need to create " & _
            "an account."
        '
        'chkCurrent
        '
        Me.chkCurrent.AutoSize = True
        Me.chkCurrent.Checked = True
        Me.chkCurrent.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCurrent.Location = New System.Drawing.Point(25, 161)
        Me.chkCurrent.Name = "chkCurrent"
        Me.chkCurrent.Size = New System.Drawing.Size(197, 20)
        Me.chkCurrent.TabIndex = 6
        Me.chkCurrent.Text = "Tranfer only current transactions"
        Me.chkCurrent.UseVisualStyleBackColor = True
        Me.chkCurrent.Visible = False
        '
        'cboxCompany
        '
        Me.cboxCompany.FormattingEnabled = True
        Me.cboxCompany.Location = New System.Drawing.Point(99, 34)
        Me.cboxCompany.Name = "cboxCompany"
        Me.cboxCompany.Size = New System.Drawing.Size(202, 24)
        Me.cboxCompany.TabIndex = 7
        '
        'lblCompany
        '
        Me.lblCompany.AutoSize = True
        Me.lblCompany.Location = New System.Drawing.Point(36, 34)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Size = New System.Drawing.Size(57, 16)
        Me.lblCompany.TabIndex = 8
        Me.lblCompany.Text = "Company:"
        '
        'gboxPast
        '
        Me.gboxPast.Controls.Add(Me.clboxPayPeriods)
        Me.gboxPast.Controls.Add(Me.lblCompany)
        Me.gboxPast.Controls.Add(Me.cboxCompany)
        Me.gboxPast.Location = New System.Drawing.Point(25, 196)
        Me.gboxPast.Name = "gboxPast"
        Me.gboxPast.Size = New System.Drawing.Size(323, 240)
        Me.gboxPast.TabIndex = 9
        Me.gboxPast.TabStop = False
        Me.gboxPast.Text = "Select Pay Periods to Transfer"
        Me.gboxPast.Visible = False
        '
        'clboxPayPeriods
        '
        Me.clboxPayPeriods.CheckOnClick = True
        Me.clboxPayPeriods.FormattingEnabled = True
        Me.clboxPayPeriods.Location = New System.Drawing.Point(101, 79)
        Me.clboxPayPeriods.Name = "clboxPayPeriods"
        Me.clboxPayPeriods.Size = New System.Drawing.Size(200, 139)
        Me.clboxPayPeriods.TabIndex = 9
        '
        'txtCancel
        '
        Me.txtCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCancel.Location = New System.Drawing.Point(147, 280)
        Me.txtCancel.Name = "txtCancel"
        Me.txtCancel.Size = New System.Drawing.Size(75, 23)
        Me.txtCancel.TabIndex = 10
        Me.txtCancel.Text = "Close"
        Me.txtCancel.UseVisualStyleBackColor = True
        '
        'TblCompanyBindingSource
        '
        Me.TblCompanyBindingSource.DataMember = "tblCompany"
        Me.TblCompanyBindingSource.DataSource = Me.DstpData
        '
        'DstpData
        '
        Me.DstpData.DataSetName = "dstpData"
        Me.DstpData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblCompanyTableAdapter
        '
        Me.TblCompanyTableAdapter.ClearBeforeFill = True
        '
        'FrmDataTransfer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(383, 314)
        Me.Controls.Add(Me.txtCancel)
        Me.Controls.Add(Me.gboxPast)
        Me.Controls.Add(Me.LLDropbox)
        Me.Controls.Add(Me.chkCurrent)
        Me.Controls.Add(Me.lblTransfer)
        Me.Controls.Add(Me.lblDropAccount)
        Me.Controls.Add(Me.btnTransfer)
        Me.Controls.Add(Me.lblCreateAccount)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmDataTransfer"
        Me.Text = "  Data Transfer"
        Me.gboxPast.ResumeLayout(False)
        Me.gboxPast.PerformLayout()
        CType(Me.TblCompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DstpData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnTransfer As System.Windows.Forms.Button
    Friend WithEvents lblDropAccount As System.Windows.Forms.Label
    Friend WithEvents lblTransfer As System.Windows.Forms.Label
    Friend WithEvents LLDropbox As System.Windows.Forms.LinkLabel
    Friend WithEvents lblCreateAccount As System.Windows.Forms.Label
    Friend WithEvents chkCurrent As System.Windows.Forms.CheckBox
    Friend WithEvents cboxCompany As System.Windows.Forms.ComboBox
    Friend WithEvents lblCompany As System.Windows.Forms.Label
    Friend WithEvents gboxPast As System.Windows.Forms.GroupBox
    Friend WithEvents DstpData As selriLix.dstpData
    Friend WithEvents TblCompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblCompanyTableAdapter As selriLix.dstpDataTableAdapters.tblCompanyTableAdapter
    Friend WithEvents clboxPayPeriods As System.Windows.Forms.CheckedListBox
    Friend WithEvents txtCancel As System.Windows.Forms.Button
End Class
