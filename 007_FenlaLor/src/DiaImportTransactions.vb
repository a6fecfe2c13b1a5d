''' <summary>
''' Lets the user choose a transaction file and run the import on it. Load proposes a file under the
''' data root and Browse can replace it. btnExport checks that the file exists, sets the shared
''' manual-import flag and path, and shows DiaUSBDataImport modally. It clears the flag once that
''' dialog returns.
''' </summary>
Public Class DiaImportTransactions
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        If System.IO.File.Exists(txtFileLocation.Text.Trim) Then
            tpManualImport_F = True
            tpManualImportFile = txtFileLocation.Text.Trim

            Dim DiaTrans As New DiaUSBDataImport
            DiaTrans.ShowDialog()
            tpManualImport_F = False
            Me.Close()
        Else
            MsgBox("The file does not exist.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        tpManualImport_F = False
        Me.Close()
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        If ofdImportFile.ShowDialog() = DialogResult.OK Then
            txtFileLocation.Text = ofdImportFile.FileName
        End If
    End Sub

    Private Sub DiaImportTransactions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtFileLocation.Text = IO.Path.Combine(TPDataPath.Root, "Export\XTrans.tpx")
        ' The shared path is set here too, so it holds the default even before the button is
        ' pressed.
        tpManualImportFile = txtFileLocation.Text
    End Sub
End Class
