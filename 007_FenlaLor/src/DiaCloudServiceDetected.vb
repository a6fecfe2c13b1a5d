Imports System.IO

''' <summary>
''' A cloud service folder was found (Dropbox or SkyDrive, no ZalvaRex cloud in it yet). Continue
''' makes its "ZalvaRex Cloud" folder, marks it with ZalvaRex.Cloud and stores it as the cloud
''' path, as DiaCloudPathLocate does; Cancel leaves the cloud off.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class DiaCloudServiceDetected
    Inherits System.Windows.Forms.Form

    Friend WithEvents picCloud As System.Windows.Forms.PictureBox
    Friend WithEvents lblNote As System.Windows.Forms.Label
    ''' <summary>
    ''' Shows the folder passed to the constructor. The user may edit it, and Continue reads its
    ''' trimmed text.
    ''' </summary>
    Friend WithEvents txtCloudLocation As System.Windows.Forms.TextBox
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    Sub New(ByVal CloudPath As String, ByVal CloudType As String)
        InitializeComponent()
        txtCloudLocation.Text = CloudPath
        lblNote.Text = "A " & CloudType & " folder was found on this computer." & vbCrLf & vbCrLf & _
                       "Select Continue to create the ZalvaRex Cloud in this folder."
    End Sub

    ''' <summary>
    ''' Continue has no DialogResult of its own, so the dialog stays open when the folder check
    ''' fails and closes with OK only after the cloud path is stored.
    ''' </summary>
    Private Sub btnContinue_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnContinue.Click
        If Not Directory.Exists(txtCloudLocation.Text.Trim) Then
            MsgBox("The selected directory does not exist!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim Root As String = Path.Combine(txtCloudLocation.Text.Trim, "ZalvaRex Cloud")
        If Not Directory.Exists(Root) Then Directory.CreateDirectory(Root)
        ' The marker file is written every time, replacing any earlier one with the same text.
        File.WriteAllText(Path.Combine(Root, "ZalvaRex.Cloud"), "Do not delete this file.   The presence of this file " &
            "identifies this directory as a ZalvaRex Cloud location.")
        ' Path.Combine leaves the path ending in the folder name, so a backslash is added: D:\Sync
        ' becomes D:\Sync\ZalvaRex Cloud\.
        If Root.Substring(Root.Length - 1, 1) <> "\" Then Root += "\"
        ' The module field and tpSetZalvaRexCloudPath both receive the same backslash-terminated
        ' path.
        tpCloudWizardMod.tpCloudPath.Root = Root
        tpSetZalvaRexCloudPath(Root)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub InitializeComponent()
        Me.picCloud = New System.Windows.Forms.PictureBox
        Me.lblNote = New System.Windows.Forms.Label
        Me.txtCloudLocation = New System.Windows.Forms.TextBox
        Me.btnContinue = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.picCloud.Image = My.Resources.Resources.icon_Cloud_9_27_12B
        Me.picCloud.Location = New System.Drawing.Point(12, 12)
        Me.picCloud.Name = "picCloud"
        Me.picCloud.Size = New System.Drawing.Size(64, 64)
        Me.picCloud.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.lblNote.Location = New System.Drawing.Point(88, 12)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(300, 60)
        Me.txtCloudLocation.Location = New System.Drawing.Point(88, 76)
        Me.txtCloudLocation.Name = "txtCloudLocation"
        Me.txtCloudLocation.Size = New System.Drawing.Size(300, 20)
        Me.btnContinue.Location = New System.Drawing.Point(232, 108)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(75, 23)
        Me.btnContinue.Text = "Continue"
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(313, 108)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.Text = "Cancel"
        Me.AcceptButton = Me.btnContinue
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(400, 143)
        Me.Controls.Add(Me.picCloud)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.txtCloudLocation)
        Me.Controls.Add(Me.btnContinue)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DiaCloudServiceDetected"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ZalvaRex Cloud"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
