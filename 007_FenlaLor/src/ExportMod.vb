Imports System.IO

''' <summary>
''' Runs a user-defined export: a definition written by DiaUserDefinedExport
''' (ExportDef\tpExp_&lt;name&gt;.DEF, one "Key: value" line each, then "Fields:" and one
''' "idxField,FieldName" line per field) turned into a comma or tab separated file.
''' </summary>
Module ExportMod

    ''' <summary>
    ''' The structure is shared through the module field tpUserDef, which holds the chosen file
    ''' path.
    ''' </summary>
    Public Structure tpUserDef_Rec
        Dim FileName As String
    End Structure

    ''' <summary>
    ''' The export file; DiaExportFileLocation lets the user change it before the file is written.
    ''' </summary>
    Public tpUserDef As tpUserDef_Rec

    ''' <summary>
    ''' Columns holding minutes (or the dash and red X codes), written in the definition's time
    ''' format.
    ''' </summary>
    Private ReadOnly TimeColumns() As String = {"TimeAmount", "AutoLunchValue", "TransTotal", "DailyTotal", "WeekTotal", "RunningTotal", _
        "RegularTime", "OT1", "OT2", "OT3", "PR4", "PR5", "PR6", "RegularTotal", "OT1Total", "OT2Total", "OT3Total", "PR4Total", "PR5Total", "PR6Total"}

    ''' <summary>
    ''' The definition is parsed, the path is built, and the user confirms it. Rows are then
    ''' fetched, formatted and written in one call. False comes only from a cancelled location
    ''' dialog. A missing setting key throws from the Dictionary indexer.
    ''' </summary>
    Public Function tpRunUserDefinedExport(ByVal defFile As String) As Boolean
        Dim settings As New Dictionary(Of String, String)
        Dim fields As New List(Of String)
        Dim inFields As Boolean = False

        ' Before "Fields:", each line is split at its first colon, so "File Location: C:\Exports"
        ' gives the key "File Location" and the value "C:\Exports". After it, the text after the
        ' first comma is kept, so "3,TransDate" gives "TransDate". A repeated key overwrites the
        ' earlier one.
        For Each line As String In File.ReadAllLines(defFile)
            If inFields Then
                If line.Contains(",") Then fields.Add(line.Substring(line.IndexOf(",") + 1).Trim)
            ElseIf line.StartsWith("Fields:") Then
                inFields = True
            ElseIf line.Contains(":") Then
                settings(line.Substring(0, line.IndexOf(":")).Trim) = line.Substring(line.IndexOf(":") + 1).Trim
            End If
        Next

        ' The extension is appended directly, so it needs its own dot. For example, "Week1" and
        ' ".csv" give "Week1.csv".
        tpUserDef.FileName = Path.Combine(settings("File Location"), settings("File Name") & settings("File Extension"))
        ' The dialog may replace tpUserDef.FileName, which is why the write below reads the field
        ' again.
        Dim dia As New DiaExportFileLocation
        If dia.ShowDialog() <> DialogResult.OK Then Return False

        ' Any File Type other than "Tab" gives a comma separator.
        Dim separator As String = If(settings("File Type") = "Tab", vbTab, ",")
        Dim rows As DataTable = GetExportRows(settings("Information Type"), settings("Ignore") = "Yes")
        Dim text As New System.Text.StringBuilder

        If settings("Header") = "Yes" Then text.AppendLine(String.Join(separator, fields.ToArray()))
        For Each rw As DataRow In rows.Rows
            Dim values As New List(Of String)
            For Each field As String In fields
                ' A field the row table lacks, or a null, becomes an empty value, so the columns
                ' stay aligned with the header.
                If Not rows.Columns.Contains(field) OrElse IsDBNull(rw(field)) Then
                    values.Add("")
                ElseIf Array.IndexOf(TimeColumns, field) >= 0 Then
                    values.Add(FormatExportTime(CDbl(rw(field)), settings("Time Format")))
                Else
                    values.Add(CStr(rw(field)))
                End If
            Next
            text.AppendLine(String.Join(separator, values.ToArray()))
        Next
        ' WriteAllText replaces any existing file at that path.
        File.WriteAllText(tpUserDef.FileName, text.ToString)

        MsgBox(ml_string(1193, "The export file was created successfully."), MsgBoxStyle.Information)
        Return True
    End Function

    ''' <summary>
    ''' Transaction: the transactions in use with their profile's fields. Profile: the profiles.
    ''' Summary: one row per profile with its transactions' time columns added up.
    ''' </summary>
    Private Function GetExportRows(ByVal infoType As String, ByVal suppressIgnored As Boolean) As DataTable
        Dim taProfile As New DSTransactionTableAdapters.tblProfileTableAdapter
        Dim dtProfile As New DSTransaction.tblProfileDataTable
        taProfile.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        taProfile.FillIdxAndNameAll(dtProfile)
        ' The profile table is loaded for every information type. For "Profile" it is the whole
        ' result.
        If infoType = "Profile" Then Return dtProfile

        Dim taTrans As New dsTransCalcTableAdapters.tblTransactionsTableAdapter
        taTrans.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString
        Dim dtTrans As DataTable = taTrans.GetwProfile
        ' Select() returns a separate array of rows, so rows can be removed from the table inside
        ' this loop.
        For Each rwTrans As DataRow In dtTrans.Select()
            ' IsTrue treats a missing column or a null as False, so such rows are kept.
            If IsTrue(rwTrans, "Deleted") OrElse IsTrue(rwTrans, "NotCurrent") OrElse (suppressIgnored AndAlso IsTrue(rwTrans, "Ignore")) Then
                dtTrans.Rows.Remove(rwTrans)
            End If
        Next
        ' The profile's own fields join each transaction by ptrProfile.
        For Each col As DataColumn In dtProfile.Columns
            If Not dtTrans.Columns.Contains(col.ColumnName) Then dtTrans.Columns.Add(col.ColumnName, col.DataType)
        Next
        For Each rwTrans As DataRow In dtTrans.Rows
            Dim found() As DataRow = dtProfile.Select("idxProfile = " & CDbl(rwTrans("ptrProfile")))
            If found.Length > 0 Then
                For Each col As DataColumn In dtProfile.Columns
                    ' Only null cells are filled. Columns just added from the profile table are
                    ' all null, so they take the profile's values. A shared column that already
                    ' holds a value keeps the transaction's value.
                    If IsDBNull(rwTrans(col.ColumnName)) Then rwTrans(col.ColumnName) = found(0)(col.ColumnName)
                Next
            End If
        Next
        If infoType <> "Summary" Then Return dtTrans

        ' Copy keeps the profile rows, so the summary has one row per profile.
        Dim dtSummary As DataTable = dtProfile.Copy()
        For Each timeColumn As String In TimeColumns
            If dtTrans.Columns.Contains(timeColumn) AndAlso Not dtSummary.Columns.Contains(timeColumn) Then dtSummary.Columns.Add(timeColumn, GetType(Double))
        Next
        For Each rwSummary As DataRow In dtSummary.Rows
            For Each timeColumn As String In TimeColumns
                If Not dtSummary.Columns.Contains(timeColumn) Then Continue For
                Dim total As Double = 0
                For Each rwTrans As DataRow In dtTrans.Select("ptrProfile = " & CDbl(rwSummary("idxProfile")))
                    ' Values at or below the dash code are skipped. For example, 450, 30 and a
                    ' dash give a total of 480.
                    If Not IsDBNull(rwTrans(timeColumn)) AndAlso rwTrans(timeColumn) > TP_TotalValues.Dash Then total += rwTrans(timeColumn)
                Next
                ' A profile with no transactions gets 0 in each time column.
                rwSummary(timeColumn) = total
            Next
        Next
        Return dtSummary
    End Function

    Private Function IsTrue(ByVal rw As DataRow, ByVal column As String) As Boolean
        Return rw.Table.Columns.Contains(column) AndAlso Not IsDBNull(rw(column)) AndAlso CBool(rw(column))
    End Function

    ''' <summary>
    ''' 450 minutes: "7:30" (Hours and Minutes), "7.50" (Hundredths), "450" (Minutes Only); the
    ''' dash and red X codes give an empty field.
    ''' </summary>
    Public Function FormatExportTime(ByVal minutes As Double, ByVal timeFormat As String) As String
        If minutes <= TP_TotalValues.Dash Then Return ""
        Select Case timeFormat
            Case "Hours and Minutes"
                ' Fix truncates the hours toward zero. For example, 75 gives "1:15".
                Return CStr(Fix(minutes / 60)) & ":" & Format(Math.Abs(minutes) Mod 60, "00")
            Case "Minutes Only"
                ' CStr keeps any fraction, so 7.5 gives "7.5".
                Return CStr(minutes)
            Case Else
                ' "Hundredths" and any unrecognised format land here. For example, 75 gives
                ' "1.25".
                Return Format(minutes / 60, "0.00")
        End Select
    End Function

End Module
