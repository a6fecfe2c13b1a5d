' A dialog that adds one station record to table 2830 in Network.mdb under tpDataPath.Root. On
' load it fills the text boxes with placeholder values and the current time. OK opens the
' connection, loads the whole table and checks the typed serial number against the in-memory
' tp2830 entries. It inserts the row only when there is no match, then shows DiaNewStation.
Imports System.Data.OleDB
Public Class DiaSecretAddStation

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim DBConn As Object = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source = " & tpDataPath.Root & "\Network.mdb")
        DBConn.Open()
        Dim SelectCmd As Object = "Select * From 2830"
        Dim SelectCommand As Object = New OleDbCommand(SelectCmd, DBConn)
        Dim DBAdpt As Object = New OleDbDataAdapter
        DBAdpt.SelectCommand = SelectCommand
        ' The builder derives an INSERT command from the SELECT, which the Update call later needs
        ' to write the new row.
        Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(DBAdpt)
        Dim DBDS As New DataSet
        Dim DBDT As New DataTable
        Try
        DBAdpt.Fill(DBDT)
        Dim NewRow As DataRow = DBDT.NewRow
        Dim OKtoAdd = True
        ' Checks slots 0 to 63 by exact text match on the serial number. The first match warns the
        ' user, leaves OKtoAdd False and stops the loop, so nothing is written.
        For t = 0 To 63
            If tp2830(t).SerialNumber = TxtSerialNumber.Text Then
                MsgBox("The station '" & TxtStationName.Text & "' with serial number: " & TxtSerialNumber.Text & vbCrLf & vbCrLf & "already exists in the system as '" & tp2830(t).Name & "'", vbExclamation)
                OKtoAdd = False
                Exit For
            End If
        Next
        If OKtoAdd Then
            NewRow("LogicalName") = TxtStationName.Text
            NewRow("SerialNumber") = TxtSerialNumber.Text
            NewRow("CompanyName") = TxtCompanyName.Text
            NewRow("MfgDateTime") = TxtMfgDate.Text
            NewRow("FirmwareVersion") = TxtFirmwareVersion.Text
            NewRow("ResetDateTime") = TxtResetDate.Text
            NewRow("LastImportDateTime") = TxtLastImportDate.Text
            DBDT.Rows.Add(NewRow)
            ' After Fill, the added row is the only changed row, so Update sends just that one
            ' insert.
            DBAdpt.Update(DBDT)
            Dim DiaNewStation As New DiaNewStation
            DiaNewStation.ShowDialog()
        End If
        Finally
        DBConn.Close()
        DBConn.Dispose()
        SelectCommand.Dispose()
        DBAdpt.Dispose()
        DBDT.Dispose()
        End Try
        ' This runs whether or not a row was added, so a duplicate still closes with OK. An
        ' exception from Fill or Update skips this line once the Finally cleanup has run.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DiaSecretAddStation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxtStationName.Text = "Station Name"
        TxtSerialNumber.Text = "2830-00001"
        TxtCompanyName.Text = "Company Name"
        ' The HH in this format is a 24-hour clock, so 15:05 writes hour 15 and 03:05 writes hour 03.
        TxtMfgDate.Text = Format(Now, "yyMMddHHmm")
        TxtFirmwareVersion.Text = "V00.00"
        ' Each box calls Now separately, so if a minute boundary falls between calls, the stamps
        ' can differ in their last digits.
        TxtResetDate.Text = Format(Now, "yyMMddHHmm")
        TxtLastImportDate.Text = Format(Now, "yyMMddHHmm")

    End Sub
End Class
