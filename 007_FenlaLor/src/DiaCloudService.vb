''' <summary>
''' Shown when no cloud service (Dropbox, SkyDrive) is installed: one has to be installed before
''' the cloud can be connected.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class DiaCloudService
    Inherits System.Windows.Forms.Form

    Friend WithEvents picCloud As System.Windows.Forms.PictureBox
    Friend WithEvents lblNote As System.Windows.Forms.Label
    ''' <summary>
    ''' Closes the dialog with DialogResult.OK, and as the AcceptButton it also answers Enter.
    ''' </summary>
    Friend WithEvents OK_Button As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.picCloud = New System.Windows.Forms.PictureBox
        Me.lblNote = New System.Windows.Forms.Label
        Me.OK_Button = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.picCloud.Image = My.Resources.Resources.icon_Cloud_9_27_12B
        Me.picCloud.Location = New System.Drawing.Point(12, 12)
        Me.picCloud.Name = "picCloud"
        Me.picCloud.Size = New System.Drawing.Size(64, 64)
        Me.picCloud.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.lblNote.Location = New System.Drawing.Point(88, 12)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(300, 80)
        Me.lblNote.Text = "No cloud service was found on this computer." & vbCrLf & vbCrLf & _
                          "Install a cloud service such as Dropbox or SkyDrive, then select Connect to Cloud again."
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(313, 100)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.Text = "OK"
        Me.AcceptButton = Me.OK_Button
        Me.ClientSize = New System.Drawing.Size(400, 135)
        Me.Controls.Add(Me.picCloud)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaCloudService"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ZalvaRex Cloud"
        Me.ResumeLayout(False)
    End Sub
End Class
