''' <summary>
''' Form that compacts the registered Jet database in place. On load it relies on TPGetDataPath to
''' fill TPDataPath and ends the program if that fails. The repair button first copies the database
''' into a dated backup under Root's Backup folder. It then compacts the database into a temporary
''' file beside it, using the two connection-string helpers, and finally replaces the original with
''' the compacted copy.
''' </summary>
Public Class FrmMain
    Private Sub btnRepair_Click(sender As System.Object, e As System.EventArgs) Handles btnRepair.Click
       
        Dim sOldDBName As String
        Dim sNewDBName As String
        Dim d As JRO.JetEngine
        Dim sDBPath As String
        Dim sDBPathNew As String
        Dim backupPath As String

        sOldDBName = TPDataPath.Database
        sNewDBName = TPDataPath.Root & "RepairedtpData.mdb"

        'create backup directory
        If Not System.IO.Directory.Exists(TPDataPath.Root & "Backup") Then
            System.IO.Directory.CreateDirectory(TPDataPath.Root & "Backup")
        End If

        'create backup of tpdata databases
        Dim dateNow As String = Format(Now, "yyyy") & "-" & Format(Now, "MM") & "-" & Format(Now, "dd")

        ' Tries suffixes 00 to 20 and uses the first unused name; for example, if (00) and (01)
        ' exist, the copy goes to (02). If all 21 exist, no backup is made and the repair still
        ' proceeds.
        For i As Integer = 0 To 20
            Dim sFName As String = " (" & i.ToString().PadLeft(2, "0"c) & ").BAK"
            backupPath = TPDataPath.Root & "Backup\" & dateNow & sFName
            If Not System.IO.File.Exists(backupPath) Then
                System.IO.File.Copy(sOldDBName, backupPath)
                Exit For
            End If
        Next

        ' CompactDatabase writes a new file, so a leftover from an earlier run is removed first.
        If System.IO.File.Exists(sNewDBName) Then
            System.IO.File.Delete(sNewDBName)
        End If

        Try

            d = New JRO.JetEngine
            sDBPath = TPChangeDatabaseDataSource(sOldDBName)
            sDBPathNew = TPChangeDatabaseDataSource2(sNewDBName)

            d.CompactDatabase(sDBPath, sDBPathNew)

            ' The original is deleted only after compaction succeeded; any earlier exception
            ' leaves it untouched and only shows the message.
            System.IO.File.Delete(sOldDBName)
            System.IO.File.Move(sNewDBName, sOldDBName)

            MsgBox("The database has been repaired!", MsgBoxStyle.Information)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Function TPChangeDatabaseDataSource(ByVal newdatapath As String) As String
        Dim DataPath As String
        DataPath = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & newdatapath & ";" & "Persist Security Info=True;" & "Jet OLEDB:Database Password=" & "YOUR_DATABASE_PASSWORD"
        Return DataPath
    End Function

    Function TPChangeDatabaseDataSource2(ByVal newdatapath As String) As String
        Dim DataPath2 As String
        ' Unlike the source string, Engine Type=5 sets the Jet 4.0 format for the compacted
        ' output.
        DataPath2 = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & newdatapath & ";" & "Jet OLEDB:Engine Type=5;" & "Jet OLEDB:Database Password=" & "YOUR_DATABASE_PASSWORD"
        Return DataPath2
    End Function

    Private Sub FrmMain_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' TPGetDataPath also returns True with an empty Database when the registry root is blank,
        ' so the text box can show nothing.
        If TPGetDataPath() = False Then
            MsgBox("There is no ZalvaRex Database registered to repair." & vbNewLine & vbNewLine & "Run ZalvaRex Central on this computer to register the database location.", MsgBoxStyle.Exclamation)
            End
        End If

        'show the data path
        txtDataPath.Text = TPDataPath.Database

    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        End
    End Sub
End Class
