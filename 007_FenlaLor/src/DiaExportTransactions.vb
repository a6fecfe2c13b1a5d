' Exports transaction records to a comma-separated text file in a folder the user picks. On load
' the folder defaults to an Export subfolder of TPDataPath.Root, and Browse can change it. Export
' reads the rows from GetwProfile, writes one line per row to the named file and closes the
' dialog.
Imports System.IO

Public Class DiaExportTransactions

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click

        ' Checking the folder first stops the export before any database query runs.
        If Not Directory.Exists(lblFileDirectory.Text) Then
            MsgBox("The file location does not exist.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim sFile As String = Path.Combine(lblFileDirectory.Text, lblExportFileName.Text)
        Dim tt As New dsTransCalcTableAdapters.tblTransactionsTableAdapter
        Dim tp As DataTable = tt.GetwProfile
        Dim sLines As String

        sLines = ""

        ' Each row becomes one line of comma-joined fields, so an empty table writes an empty
        ' file.
        For Each r As DataRow In tp.Rows
            sLines = sLines & r("Status") & "," & r("UserID") & "," & r("TransDate").ToString & "," & r("TransType") & "," & r("StationName") & "," & r("Ignore") & "," & r("Snapped") & "," & r("LeaveUnSnapped") & "," & r("AutoLunchValue") & "," & r("SuppressLunch") & "," & r("DollarAmount") & "," & r("TimeAmount") & "," & r("LeaveUnSnapped") & ControlChars.NewLine
        Next

        ' WriteAllText replaces any existing file with this name.
        File.WriteAllText(sFile, sLines)

        MsgBox(ml_string(1193, "The export file was created successfully."), MsgBoxStyle.Information)
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub DiaExportTransactions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lblFileDirectory.Text = Path.Combine(TPDataPath.Root, "Export")

    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click

        ' The dialog starts at the current folder and its result is not checked, so a cancel
        ' leaves the label unchanged.
        fbdFileLocation.SelectedPath = lblFileDirectory.Text
        fbdFileLocation.ShowDialog()

        lblFileDirectory.Text = fbdFileLocation.SelectedPath

    End Sub
End Class
