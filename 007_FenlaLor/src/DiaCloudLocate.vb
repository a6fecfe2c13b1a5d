''' <summary>
''' Lets the user confirm a folder that already holds the ZalvaRex.Cloud marker file, starting from
''' the path given to the constructor. A timer enables Continue only while the marker is found, and
''' Continue stores the typed folder as tpCloudWizardMod.tpCloudPath.Root before passing it to
''' tpSetZalvaRexCloudPath.
''' </summary>
Public Class DiaCloudLocate

	Dim DirPath As String

	Sub New(ByVal DirStr As String)

		InitializeComponent()

		DirPath = DirStr

	End Sub

	Private Sub DiaCloudLocate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		Me.txtCloudPath.Text = DirPath
	End Sub

	Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click

		Me.ofdCloud.InitialDirectory = txtCloudPath.Text
		Dim BrowseResult As DialogResult = Me.ofdCloud.ShowDialog()
		If BrowseResult = Windows.Forms.DialogResult.Cancel Then
			Exit Sub
		Else
			' Only the chosen file's directory is kept, so picking the marker file itself selects
			' the folder that holds it.
			Me.txtCloudPath.Text = IO.Path.GetDirectoryName(Me.ofdCloud.FileName)
		End If

	End Sub

	''' <summary>
	''' Runs every 500 ms. Continue is enabled only while ZalvaRex.Cloud exists directly in the typed
	''' folder, so edits to the path take effect within half a second.
	''' </summary>
	Private Sub tmrtpCloud_Tick(sender As Object, e As EventArgs) Handles tmrtpCloud.Tick
		Dim CPath As String
		Try
			' Path.Combine can throw ArgumentException for illegal characters typed into the box;
			' that simply disables Continue.
			CPath = IO.Path.Combine(Me.txtCloudPath.Text, "ZalvaRex.Cloud")
		Catch ex As ArgumentException
			Me.btnContinue.Enabled = False
			Exit Sub
		End Try
		If IO.File.Exists(CPath) Then
			Me.btnContinue.Enabled = True
		Else
			Me.btnContinue.Enabled = False
		End If
	End Sub

	Private Sub btnContinue_Click(sender As Object, e As EventArgs) Handles btnContinue.Click
		tpCloudWizardMod.tpCloudPath.Root = Me.txtCloudPath.Text

		tpSetZalvaRexCloudPath(tpCloudWizardMod.tpCloudPath.Root)

	End Sub

	Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

	End Sub
End Class
