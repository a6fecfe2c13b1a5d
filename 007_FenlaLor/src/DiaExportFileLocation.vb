''' <summary>
''' Dialog for choosing the folder and name of the export file. On load it splits tpUserDef.FileName
''' into folder and name fields, Browse refills the folder, and OK checks both fields before writing
''' their combined path back to tpUserDef.FileName. Cancel closes without touching it.
''' </summary>
Public Class DiaExportFileLocation

    Private FN As String

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' A failed check exits early and leaves the dialog open for correction.
        If System.IO.Directory.Exists(txtFileLocation.Text) = False Then
            MsgBox(ml_string(1075, "The location selected to locate the file does not exist!"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If txtFileName.Text.Trim = "" Then
            MsgBox(ml_string(1076, "Invalid File Name!"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        tpUserDef.FileName = IO.Path.Combine(txtFileLocation.Text.Trim, txtFileName.Text.Trim)
        ' Callers can tell a confirmed choice from Cancel, which closes with the default result.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub DiaExportFileLocation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FN = tpUserDef.FileName
        ' For example, "C:\Exports\a.csv" gives folder "C:\Exports" and name "a.csv".
        fbdFileLocation.SelectedPath = System.IO.Path.GetDirectoryName(FN)
        txtFileLocation.Text = fbdFileLocation.SelectedPath
        txtFileName.Text = IO.Path.GetFileName(FN)

    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        ' The dialog's result is ignored, so the folder field is refreshed from SelectedPath even
        ' when browsing is cancelled.
        fbdFileLocation.ShowDialog()
        txtFileLocation.Text = fbdFileLocation.SelectedPath
    End Sub
End Class
