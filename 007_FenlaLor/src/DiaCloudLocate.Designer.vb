<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DiaCloudLocate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DiaCloudLocate))
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCloudPath = New System.Windows.Forms.TextBox()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.btnContinue = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.picCloud = New System.Windows.Forms.PictureBox()
        Me.lblExistingHeader = New System.Windows.Forms.Label()
        Me.ofdCloud = New System.Windows.Forms.OpenFileDialog()
        Me.tmrtpCloud = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2.SuspendLayout()
        CType(Me.picCloud, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHeader
        '
        Me.lblHeader.AutoSize = True
        Me.lblHeader.Font = New System.Drawing.Font("Trebuchet MS", 18.0!)
        Me.lblHeader.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblHeader.Location = New System.Drawing.Point(81, 20)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(352, 29)
        Me.lblHeader.TabIndex = 42
        Me.lblHeader.Text = "Locate a ZalvaRex Cloud Setup"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txtCloudPath)
        Me.GroupBox2.Controls.Add(Me.btnBrowse)
        Me.GroupBox2.Location = New System.Drawing.Point(28, 187)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(491, 119)
        Me.GroupBox2.TabIndex = 41
        Me.GroupBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(162, 16)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "ZalvaRex Cloud folder location:"
        '
        'txtCloudPath
        '
        Me.txtCloudPath.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCloudPath.Location = New System.Drawing.Point(21, 51)
        Me.txtCloudPath.Name = "txtCloudPath"
        Me.txtCloudPath.Size = New System.Drawing.Size(379, 23)
        Me.txtCloudPath.TabIndex = 9
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(406, 50)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(65, 24)
        Me.btnBrowse.TabIndex = 3
        Me.btnBrowse.Text = "Browse"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'btnContinue
        '
        Me.btnContinue.Location = New System.Drawing.Point(425, 341)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(94, 25)
        Me.btnContinue.TabIndex = 40
        Me.btnContinue.Text = "Continue >>"
        Me.btnContinue.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(294, 341)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(94, 25)
        Me.btnCancel.TabIndex = 39
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'picCloud
        '
        Me.picCloud.Image = My.Resources.Resources.icon_Cloud_9_27_12B
        Me.picCloud.Location = New System.Drawing.Point(28, 24)
        Me.picCloud.Name = "picCloud"
        Me.picCloud.Size = New System.Drawing.Size(38, 18)
        Me.picCloud.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCloud.TabIndex = 43
        Me.picCloud.TabStop = False
        '
        'lblExistingHeader
        '
        Me.lblExistingHeader.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblExistingHeader.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblExistingHeader.Location = New System.Drawing.Point(25, 66)
        Me.lblExistingHeader.Name = "lblExistingHeader"
        Me.lblExistingHeader.Size = New System.Drawing.Size(480, 118)
        Me.lblExistingHeader.TabIndex = 47
        Me.lblExistingHeader.Text = resources.GetString("lblExistingHeader.Text")
        '
        'ofdCloud
        '
        Me.ofdCloud.DefaultExt = "Cloud"
        Me.ofdCloud.DereferenceLinks = False
        Me.ofdCloud.FileName = "ZalvaRex"
        Me.ofdCloud.Filter = """ZalvaRex Cloud""| *.Cloud"
        '
        'tmrtpCloud
        '
        Me.tmrtpCloud.Enabled = True
        Me.tmrtpCloud.Interval = 500
        '
        'DiaCloudLocate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(545, 393)
        Me.Controls.Add(Me.lblExistingHeader)
        Me.Controls.Add(Me.picCloud)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnContinue)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Trebuchet MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "DiaCloudLocate"
        Me.Text = "Locate a ZalvaRex Cloud Setup"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.picCloud, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picCloud As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCloudPath As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblExistingHeader As System.Windows.Forms.Label
    Friend WithEvents ofdCloud As System.Windows.Forms.OpenFileDialog
    Friend WithEvents tmrtpCloud As System.Windows.Forms.Timer
End Class
