''' <summary>
''' The first cloud question: Yes turns the cloud management features on, No leaves them off.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class DiaCloudQuestions
    Inherits System.Windows.Forms.Form

    Friend WithEvents picCloud As System.Windows.Forms.PictureBox
    Friend WithEvents lblQuestion As System.Windows.Forms.Label
    ''' <summary>
    ''' btnYes closes the dialog with DialogResult.Yes and is the AcceptButton. btnNo gives No and
    ''' is the CancelButton, so Escape also answers No.
    ''' </summary>
    Friend WithEvents btnYes As System.Windows.Forms.Button
    Friend WithEvents btnNo As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.picCloud = New System.Windows.Forms.PictureBox
        Me.lblQuestion = New System.Windows.Forms.Label
        Me.btnYes = New System.Windows.Forms.Button
        Me.btnNo = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.picCloud.Image = My.Resources.Resources.icon_Cloud_9_27_12B
        Me.picCloud.Location = New System.Drawing.Point(12, 12)
        Me.picCloud.Name = "picCloud"
        Me.picCloud.Size = New System.Drawing.Size(64, 64)
        Me.picCloud.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.lblQuestion.Location = New System.Drawing.Point(88, 12)
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Size = New System.Drawing.Size(300, 80)
        Me.lblQuestion.Text = "ZalvaRex Central can share its profiles, locations and transactions with other computers, " & _
                              "phones and clocks through a cloud folder (Dropbox or SkyDrive)." & vbCrLf & vbCrLf & _
                              "Do you want to use the Cloud Management Features?"
        Me.btnYes.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnYes.Location = New System.Drawing.Point(232, 100)
        Me.btnYes.Name = "btnYes"
        Me.btnYes.Size = New System.Drawing.Size(75, 23)
        Me.btnYes.Text = "Yes"
        Me.btnNo.DialogResult = System.Windows.Forms.DialogResult.No
        Me.btnNo.Location = New System.Drawing.Point(313, 100)
        Me.btnNo.Name = "btnNo"
        Me.btnNo.Size = New System.Drawing.Size(75, 23)
        Me.btnNo.Text = "No"
        Me.AcceptButton = Me.btnYes
        Me.CancelButton = Me.btnNo
        Me.ClientSize = New System.Drawing.Size(400, 135)
        Me.Controls.Add(Me.picCloud)
        Me.Controls.Add(Me.lblQuestion)
        Me.Controls.Add(Me.btnYes)
        Me.Controls.Add(Me.btnNo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaCloudQuestions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ZalvaRex Cloud"
        Me.ResumeLayout(False)
    End Sub
End Class
