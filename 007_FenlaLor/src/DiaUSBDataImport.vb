Imports System.IO

''' <summary>
''' The import dialog FrmMain's USB scan and Import Transactions open: the Vetro clock files on the
''' drive, as DiaVetroDataImport reads them, or with tpManualImport_F the transaction file
''' tpManualImportFile that Export Transactions wrote (Status, UserID, TransDate, TransType,
''' StationName, Ignore, Snapped, LeaveUnSnapped, AutoLunchValue, SuppressLunch, DollarAmount,
''' TimeAmount, LeaveUnSnapped).
''' </summary>
Public Class DiaUSBDataImport
    Inherits DiaVetroDataImport

    ''' <summary>
    ''' Without tpManualImport_F the base class reads the Vetro clock files. With it, only the one
    ''' transaction file is read, and the dialog closes by itself when the read ends.
    ''' </summary>
    Public Overrides Sub ProcessUSBFiles()
        If Not tpManualImport_F Then
            MyBase.ProcessUSBFiles()
            Exit Sub
        End If
        ' The flag starts False and becomes True only when the read reports success, so FrmMain's
        ' USB scan redraws its grids only after a successful import.
        tpRefreshDisplay_F = False
        lblSetupMsg.Visible = False
        lblImportMsg.Visible = True
        lblClockName.Text = Path.GetFileName(tpManualImportFile)
        ' DoEvents lets the label changes paint before the read takes over the UI thread.
        Application.DoEvents()
        If tpReadTransactionFile(tpManualImportFile) Then tpRefreshDisplay_F = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' A line whose user ID has no profile, or that does not parse, is skipped; a transaction
    ''' already in the database (same time, status and profile) is not imported again.
    ''' </summary>
    Public Function tpReadTransactionFile(ByVal F As String) As Boolean
        Dim dt As New DSTransaction
        Dim tbl As DataTable = dt.tblTransactions1
        Dim TransAdapter As New DSTransactionTableAdapters.tblTransactions1TableAdapter
        Dim ProAdapter As New DSProfileTableAdapters.tblProfileTableAdapter
        ' Each profile that gets at least one new row is listed once, so it is recalculated once
        ' after the save.
        Dim Profiles As New List(Of Double)
        Dim Valid_Count As Integer = 0
        Dim L() As String

        Try
            ' The progress bar's maximum is the line count, so every line, skipped or imported,
            ' moves the bar one step.
            L = File.ReadAllLines(F)
            pbarImport.Maximum = L.Length
            pbarImport.Value = 0
            For Each T As String In L
                pbarImport.Value += 1
                Try
                    Dim X As String() = Trim_CRLF(T).Split(",")
                    ' Lines with fewer than 13 fields are skipped. Fields 0 to 11 are read; field
                    ' 12 is not used.
                    If X.Length < 13 Then Continue For
                    ' A user ID that is not numeric throws here. The inner Catch then skips the
                    ' line without a message.
                    Dim ptbl As DataTable = ProAdapter.GetByUserID(CInt(X(1)))
                    If ptbl.Rows.Count = 0 Then Continue For
                    Dim p As DataRow = ptbl.Rows(0)
                    Dim xDateTime As Date = CDate(X(2))
                    ' The check runs against the database only. Rows added earlier in this loop
                    ' are not saved until the Update after it.
                    If TransAdapter.GetDuplicateTransCount(xDateTime, CInt(X(0)), p("idxProfile")) <> 0 Then Continue For

                    ' The organisational pointers come from the matched profile, not from the
                    ' file. The total columns start as the dash code, and the overtime columns
                    ' start at 0.
                    Dim newRow As DataRow = tbl.NewRow
                    With newRow
                        !idxTransaction = TPGENPRIMARYKEY()
                        !Status = CInt(X(0))
                        !TransDate = xDateTime
                        !CalcAsTransDate = xDateTime
                        !TransType = CInt(X(3))
                        !StationName = X(4)
                        !Ignore = CBool(X(5))
                        !Snapped = CBool(X(6))
                        !LeaveUnSnapped = CBool(X(7))
                        !AutoLunchValue = CInt(X(8))
                        !SuppressLunch = CBool(X(9))
                        !DollarAmount = CDec(X(10))
                        !TimeAmount = CInt(X(11))
                        !Note = ""
                        !ptrAccessUser = tpLogin.IdxUser
                        !ptrProfile = p("idxProfile")
                        !ptrLocation = p("ptrLocation")
                        !ptrShift = p("ptrShift")
                        !ptrCompany = p("ptrCompany")
                        !ptrDepartment = p("ptrDepartment")
                        !TransTotal = TPUtilityMod.TP_TotalValues.Dash
                        !DailyTotal = TPUtilityMod.TP_TotalValues.Dash
                        !WeekTotal = TPUtilityMod.TP_TotalValues.Dash
                        !RunningTotal = TPUtilityMod.TP_TotalValues.Dash
                        !ModifiedDate = Now
                        !Inserted = False
                        !OnTimeStatus = 0
                        !OnTimeAmount = 0
                        !OT1Total = 0
                        !OT2Total = 0
                        !OT3Total = 0
                        !RegularTime = 0
                        !RegularTotal = 0
                        !OT1 = 0
                        !OT2 = 0
                        !OT3 = 0
                    End With
                    ' A failed conversion in the With block throws before this Add, so a bad line
                    ' never leaves a half-filled row.
                    tbl.Rows.Add(newRow)
                    Valid_Count += 1
                    If Not Profiles.Contains(p("idxProfile")) Then Profiles.Add(p("idxProfile"))
                Catch
                End Try
            Next

            ' All new rows are written in one Update after the loop. If it throws, the outer Catch
            ' reports failure and no profile is recalculated.
            TransAdapter.Update(tbl)
            ' Recalculation runs after the save, so each profile's totals include the rows just
            ' imported.
            For Each idx As Double In Profiles
                tpCalcProfile(idx)
            Next
            ' For example, 10 lines with 2 unknown user IDs and 1 duplicate report "7
            ' transactions".
            MsgBox(Valid_Count & " transactions were imported successfully!", MsgBoxStyle.Information)
            Return True
        Catch
            MsgBox("Importing transactions failed!", MsgBoxStyle.Exclamation)
            Return False
        End Try
    End Function
End Class
