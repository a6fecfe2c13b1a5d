' Marks a chosen folder as a ZalvaRex Cloud location by writing the ZalvaRex.Cloud marker file
' into it, optionally inside a ZalvaRex Cloud subfolder created on demand. OK then stores the
' folder with a trailing backslash, passes it to tpSetZalvaRexCloudPath and calls
' GetProductCloudPaths, in that order, before closing.
Imports System.IO
Public Class DiaCloudPathLocate

	Dim DP As String

	Sub New(ByVal DataPath As String)

		InitializeComponent()
		DP = DataPath

	End Sub

	Private Sub DiaDropBoxAccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		Me.txtDBPath.Text = DP
		Me.fbdCloud.SelectedPath = DP
	End Sub

	Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

		If Not Directory.Exists(Me.txtDBPath.Text) Then
			MsgBox("The selected directory does not exist!", MsgBoxStyle.Exclamation)
			Exit Sub
		End If

		Dim Root, WizTextStr As String

		Root = Me.txtDBPath.Text.Trim

		If Me.chkZalvaRexFolder.Checked Then
			Dim LShort As String = Root
			' Drop one trailing backslash so GetFileName yields the last folder, e.g.
			' "D:\Box\ZalvaRex Cloud\" gives "ZalvaRex Cloud", not an empty string.
			If Root.Substring(Root.Length - 1, 1) = "\" Then
				LShort = Root.Substring(0, Root.Length - 1)
			End If
			Dim FName As String = Path.GetFileName(LShort)
			' A folder already named ZalvaRex Cloud is used as it is, never nested.
			If FName <> "ZalvaRex Cloud" Then
				Root = System.IO.Path.Combine(Root, "ZalvaRex Cloud")
				If Not Directory.Exists(Root) Then Directory.CreateDirectory(Root)
			End If
		End If

		WizTextStr = "Do not delete this file.   The presence of this file " &
			"identifies this directory as a ZalvaRex Cloud location."

		' WriteAllText replaces any existing marker, so pressing OK again on the same folder just
		' rewrites the same text.
		File.WriteAllText(Root & "\ZalvaRex.Cloud", WizTextStr)

		' Forces one trailing backslash, e.g. "D:\Box" becomes "D:\Box\", before the path is
		' stored.
		If Root.Substring(Root.Length - 1, 1) <> "\" Then Root += "\"
		tpCloudWizardMod.tpCloudPath.Root = Root
		tpSetZalvaRexCloudPath(tpCloudWizardMod.tpCloudPath.Root)

		tpCloudWizardMod.GetProductCloudPaths()

		Me.DialogResult = Windows.Forms.DialogResult.OK
		Me.Close()

	End Sub

	Private Sub btnBrowse_Click(sender As Object, e As EventArgs) Handles btnBrowse.Click
		' The dialog result is ignored; on cancel SelectedPath keeps its earlier value, first set
		' from the constructor's path.
		Me.fbdCloud.ShowDialog()
		Me.txtDBPath.Text = Me.fbdCloud.SelectedPath
	End Sub
	Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
	End Sub
End Class
