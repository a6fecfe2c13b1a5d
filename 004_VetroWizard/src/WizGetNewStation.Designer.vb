<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizGetNewStation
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
        Me.picVetro = New System.Windows.Forms.PictureBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblText = New System.Windows.Forms.Label()
        Me.rbDHCP = New System.Windows.Forms.RadioButton()
        Me.rbStatic = New System.Windows.Forms.RadioButton()
        Me.txtSearchIP = New System.Windows.Forms.TextBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblFound = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.txtLogicalName = New System.Windows.Forms.TextBox()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.tmrSearch = New System.Windows.Forms.Timer(Me.components)
        CType(Me.picVetro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picVetro
        '
        Me.picVetro.Image = My.Resources.Resources.Vetro_icon4_32
        Me.picVetro.Location = New System.Drawing.Point(12, 12)
        Me.picVetro.Name = "picVetro"
        Me.picVetro.Size = New System.Drawing.Size(32, 32)
        Me.picVetro.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picVetro.TabIndex = 0
        Me.picVetro.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(56, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(424, 24)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "Find the New Station"
        '
        'lblText
        '
        Me.lblText.Location = New System.Drawing.Point(56, 42)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(424, 32)
        Me.lblText.TabIndex = 2
        Me.lblText.Text = "Choose how to look for the new Vetro station and click Search."
        '
        'rbDHCP
        '
        Me.rbDHCP.Checked = True
        Me.rbDHCP.Location = New System.Drawing.Point(56, 78)
        Me.rbDHCP.Name = "rbDHCP"
        Me.rbDHCP.Size = New System.Drawing.Size(424, 20)
        Me.rbDHCP.TabIndex = 3
        Me.rbDHCP.TabStop = True
        Me.rbDHCP.Text = "Search the network for a new station (DHCP)"
        Me.rbDHCP.UseVisualStyleBackColor = True
        '
        'rbStatic
        '
        Me.rbStatic.Location = New System.Drawing.Point(56, 102)
        Me.rbStatic.Name = "rbStatic"
        Me.rbStatic.Size = New System.Drawing.Size(240, 20)
        Me.rbStatic.TabIndex = 4
        Me.rbStatic.Text = "Search for the station at this IP address:"
        Me.rbStatic.UseVisualStyleBackColor = True
        '
        'txtSearchIP
        '
        Me.txtSearchIP.Location = New System.Drawing.Point(300, 102)
        Me.txtSearchIP.MaxLength = 15
        Me.txtSearchIP.Name = "txtSearchIP"
        Me.txtSearchIP.Size = New System.Drawing.Size(120, 20)
        Me.txtSearchIP.TabIndex = 5
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(56, 132)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(80, 26)
        Me.btnSearch.TabIndex = 6
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(146, 138)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(334, 20)
        Me.lblStatus.TabIndex = 7
        '
        'lblFound
        '
        Me.lblFound.Location = New System.Drawing.Point(56, 166)
        Me.lblFound.Name = "lblFound"
        Me.lblFound.Size = New System.Drawing.Size(424, 80)
        Me.lblFound.TabIndex = 8
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(56, 254)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(100, 20)
        Me.lblName.TabIndex = 9
        Me.lblName.Text = "Station name:"
        '
        'txtLogicalName
        '
        Me.txtLogicalName.Location = New System.Drawing.Point(160, 252)
        Me.txtLogicalName.MaxLength = 30
        Me.txtLogicalName.Name = "txtLogicalName"
        Me.txtLogicalName.Size = New System.Drawing.Size(200, 20)
        Me.txtLogicalName.TabIndex = 10
        '
        'btnBack
        '
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Retry
        Me.btnBack.Location = New System.Drawing.Point(220, 290)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(80, 26)
        Me.btnBack.TabIndex = 11
        Me.btnBack.Text = "< Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Enabled = False
        Me.btnNext.Location = New System.Drawing.Point(310, 290)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(80, 26)
        Me.btnNext.TabIndex = 12
        Me.btnNext.Text = "Next >"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(400, 290)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 26)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'tmrSearch
        '
        Me.tmrSearch.Interval = 250
        '
        'WizGetNewStation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(494, 328)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.txtLogicalName)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblFound)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.txtSearchIP)
        Me.Controls.Add(Me.rbStatic)
        Me.Controls.Add(Me.rbDHCP)
        Me.Controls.Add(Me.lblText)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.picVetro)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WizGetNewStation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vetro Setup Wizard"
        CType(Me.picVetro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picVetro As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents rbDHCP As System.Windows.Forms.RadioButton
    Friend WithEvents rbStatic As System.Windows.Forms.RadioButton
    Friend WithEvents txtSearchIP As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblFound As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtLogicalName As System.Windows.Forms.TextBox
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents tmrSearch As System.Windows.Forms.Timer
End Class
