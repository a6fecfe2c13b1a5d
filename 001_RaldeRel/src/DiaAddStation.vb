Imports System.Data.OleDb
''' <summary>
''' Dialog that confirms adding the station held in tp2830New to the 2830 table of Network.mdb. On
''' load it shows the station's fields and a formatted tpTmpDateTime. OK rejects a serial number
''' already present in the tp2830 array and caps the table at 64 rows, then inserts and saves the
''' row and opens DiaNewStation. OK closes with Yes even when nothing was saved, and Cancel closes
''' with No.
''' </summary>
Public Class DiaAddStation

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim dbConn2830 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source = " & tpDataPath.Root & "\Network.mdb")
        dbConn2830.Open()
        Dim dbCmd2830
        Dim dbCmdStr2830 = "Select * From 2830"
        Dim dbCmdBuilder As OleDbCommandBuilder
        dbCmd2830 = New OleDbCommand(dbCmdStr2830, dbConn2830)
        '   Lets Get our OleDbDataAdapter ready
        Dim dbDA2830 = New OleDbDataAdapter()
        dbDA2830.SelectCommand = dbCmd2830
        ' The builder derives the INSERT command from the Select * query, which Update needs to
        ' write added rows.
        dbCmdBuilder = New OleDbCommandBuilder(dbDA2830)
        Dim dbDs2830 As New DataSet
        Dim dbDTHoldDAta2830 As New DataTable()
        Try
        dbDA2830.Fill(dbDTHoldDAta2830)


        Dim dbDRHoldDAta2830 As DataRow
        Dim i
        ' 64 is the hard cap: with 63 rows one more may be added, and at 64 the else branch only
        ' warns.
        If dbDTHoldDAta2830.Rows.Count < 64 Then
            dbDRHoldDAta2830 = dbDTHoldDAta2830.NewRow()

            Dim SaveRecord = True

            ' Scans all 64 slots of tp2830 whatever the row count, and stops at the first matching
            ' serial number so the row is never filled or saved.
            For i = 0 To 63
                If tp2830(i).SerialNumber = tp2830New.SerialNumber Then
                    MsgBox("The station '" & tp2830New.Name & "' with serial number: " & tp2830New.SerialNumber & vbNewLine _
                        & vbNewLine & "already exists in the system as '" & tp2830(i).Name & "'", MsgBoxStyle.Exclamation)
                    SaveRecord = False
                    Exit For
                End If
            Next


            If SaveRecord = True Then
                dbDRHoldDAta2830("LogicalName") = tp2830New.Name
                dbDRHoldDAta2830("SerialNumber") = tp2830New.SerialNumber
                dbDRHoldDAta2830("CompanyName") = tp2830New.CompanyName
                dbDRHoldDAta2830("MfgDateTime") = tp2830New.MfgDateTime
                dbDRHoldDAta2830("FirmwareVersion") = tp2830New.FirmwareVersion
                dbDRHoldDAta2830("ResetDateTime") = tp2830New.ResetDateTime
                dbDRHoldDAta2830("LastImportDateTime") = tp2830New.LastImportDateTime

                dbDTHoldDAta2830.Rows.Add(dbDRHoldDAta2830)

                ' Only the newly added row has pending changes, so Update issues a single insert
                ' through the generated command.
                dbDA2830.Update(dbDTHoldDAta2830)

                Dim NewStation As New DiaNewStation()
                NewStation.ShowDialog()
            End If

        Else
            MsgBox("The Number of stations is limited to 64" & vbNewLine & vbNewLine & "No more stations can be added to the database.", MsgBoxStyle.Exclamation)
        End If

        Finally
        ' Release this from memory as soon as possible.

        dbConn2830.Close()
        dbConn2830.Dispose()
        dbCmd2830.Dispose()
        dbDA2830.Dispose()
        dbDTHoldDAta2830.Dispose()
        End Try

        ' Reached when no exception escapes the Try, including after a duplicate or a full table,
        ' so the caller still gets Yes.
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub


    Private Sub DiaAddStation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LblCompanyName.Text = tp2830New.CompanyName
        LblStnName.Text = tp2830New.Name
        LblStnID.Text = tp2830New.SerialNumber

        ' "Invalid Date" is a sentinel value that skips parsing. Any other value must hold at
        ' least ten characters or Substring throws.
        If tpTmpDateTime <> "Invalid Date" Then
            ' Fixed two-character slices: for "0315241430" this gives Month 03, Day 15, Year 24,
            ' Hour 14 and Minute 30.
            Dim Month = tpTmpDateTime.Substring(0, 2)
            Dim Day = tpTmpDateTime.Substring(2, 2)
            Dim Year = tpTmpDateTime.Substring(4, 2)
            Dim Hour = tpTmpDateTime.Substring(6, 2)
            Dim Minute = tpTmpDateTime.Substring(8, 2)

            Dim DateTime As Date = CDate("20" & Month & "-" & Day & "-" & Year & " " & Hour & ":" & Minute)
            ' The format shows the full month name and a 12-hour clock with an AM/PM marker.
            LblDateTime.Text = Format(DateTime, "MMMM dd, yyyy hh:mm tt")
        Else
            LblDateTime.Text = "Invalid Date"
        End If

    End Sub
End Class
