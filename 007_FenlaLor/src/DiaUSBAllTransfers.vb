''' <summary>
''' Shown by Transfer Changes to Vetro once the employee setup files are on the USB drive: the
''' drive is taken to the clocks next.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class DiaUSBAllTransfers
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The label's text is fixed in the designer, so this dialog shows the same message on every
    ''' transfer.
    ''' </summary>
    Friend WithEvents lblMsg As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Enter closes the dialog with OK because this button is also the AcceptButton.
    ''' </summary>
    Friend WithEvents OK_Button As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.lblMsg = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.OK_Button = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Vetro_icon4_32
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        '
        'lblMsg
        '
        Me.lblMsg.Location = New System.Drawing.Point(56, 12)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(300, 80)
        Me.lblMsg.Text = "The employee changes were written to the ZalvaRex USB drive." & vbCrLf & vbCrLf & _
                         "Remove the drive and insert it into each Vetro time clock to transfer the changes."
        '
        'OK_Button
        '
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(281, 100)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.Text = "OK"
        '
        'DiaUSBAllTransfers
        '
        Me.AcceptButton = Me.OK_Button
        Me.ClientSize = New System.Drawing.Size(368, 135)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaUSBAllTransfers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Transfer Changes to Vetro"
        Me.ResumeLayout(False)
    End Sub
End Class
