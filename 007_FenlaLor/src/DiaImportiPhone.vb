''' <summary>
''' Import dialog that finds the shared phone folder and loads its clock CSV files as transactions.
''' </summary>
Public Class DiaImportiPhone

    Dim DropBoxLoc As String
    Dim Invalid_Count As Integer
    Dim Valid_Count As Integer

    Private Sub DiaImportiPhone_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sPath As String
        Dim FoundDropBox As Boolean = False

        sPath = Environment.GetFolderPath(Environment.SpecialFolder.Personal)

        ' Personal is the My Documents folder, so Dropbox is looked for there first and then in
        ' its parent folder.
        DropBoxLoc = sPath & "\Dropbox" & "\"

        ' Check to make sure they don't have the Dropbox directory in the My Documents directory.
        If Not System.IO.Directory.Exists(DropBoxLoc) Then
            ' Remove My Documents
            sPath = System.IO.Path.GetDirectoryName(sPath)
            DropBoxLoc = sPath & "\Dropbox" & "\"
            If System.IO.Directory.Exists(DropBoxLoc) Then
                FoundDropBox = True
            End If
        Else
            FoundDropBox = True
        End If

        If FoundDropBox Then
            FoundDropBox = False
            ' No trailing separator is added, and the import click reads this field rather than
            ' the text box.
            DropBoxLoc = DropBoxLoc & "ZalvaRex-Phone"
            If System.IO.Directory.Exists(DropBoxLoc) Then
                FoundDropBox = True
            Else
                MsgBox("A ZalvaRex-Phone directory has not been created in your Dropbox folder.", MsgBoxStyle.Information)
            End If
        Else
            MsgBox("A shared Dropbox has not been created.", MsgBoxStyle.Information)
        End If

        If FoundDropBox Then
            txtImportLocation.Text = DropBoxLoc
        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click

        Dim FileList() As String
        Dim i As Integer

        ' The path comes from Load even when no folder was found, so it is checked before
        ' GetFiles. A three-letter extension pattern also matches longer extensions that
        ' start with "csv".
        If Not IO.Directory.Exists(DropBoxLoc) Then
            MsgBox("The import folder could not be found.", MsgBoxStyle.Information)
            Exit Sub
        End If
        FileList = IO.Directory.GetFiles(DropBoxLoc, "iP*.csv")

        For i = 0 To FileList.GetUpperBound(0)

            ' The return value is ignored, so answering Yes to cancel stops only the current file
            ' and the next file is still imported.
            tpReadiPhoneDataFile(FileList(i))

        Next

    End Sub

    ''' <summary>
    ''' Imports one file. No row is saved unless the whole file is read without a cancel or
    ''' exception.
    ''' </summary>
    Function tpReadiPhoneDataFile(ByVal F As String) As Boolean

        'Returns true if successful

        Dim DS As FenlaLor.DSTransaction
        Dim dtShift As System.Data.DataTable, dtProfile As System.Data.DataTable, dtTransTemp As System.Data.DataTable
        Dim drShift As System.Data.DataRow

        Dim tpShiftTA As FenlaLor.DSProfileTableAdapters.tblShiftTableAdapter
        Dim tpTransactionsTA As FenlaLor.DSTransactionTableAdapters.tblTransactions1TableAdapter
        Dim tpProfileTA As FenlaLor.DSProfileTableAdapters.tblProfileTableAdapter
        Dim tpCompanyTA As FenlaLor.DSTransactionTableAdapters.tblCompanyTableAdapter
        Dim tpNetwork_tbl4520TA As FenlaLor.dstpNetworkTableAdapters.tbl4520TableAdapter


        Dim TransDate As Date
        Dim idxProfile As Double
        ' One slot per user ID from 0 to 10000, with -1 marking an ID not seen in this file.
        Dim CurrentProfile(10000) As Double, ErrorOcc As Boolean = False
        ' Profiles whose user ID is above the last slot.
        Dim ExtraProfiles As New System.Collections.Generic.List(Of Double)

        tpNetwork_tbl4520TA = New FenlaLor.dstpNetworkTableAdapters.tbl4520TableAdapter

        tpTransactionsTA = New FenlaLor.DSTransactionTableAdapters.tblTransactions1TableAdapter

        tpProfileTA = New FenlaLor.DSProfileTableAdapters.tblProfileTableAdapter
        tpShiftTA = New FenlaLor.DSProfileTableAdapters.tblShiftTableAdapter
        tpCompanyTA = New FenlaLor.DSTransactionTableAdapters.tblCompanyTableAdapter

        Try
            Dim sStatus As Integer
            Dim lines() As String
            Dim CLine As String
            Dim Spliter() As String
            Dim dr As System.Data.DataRow

            ' Counts are reset for each file, so the closing message reports only this file.
            Invalid_Count = 0
            Valid_Count = 0

            For X As Integer = 0 To 10000
                CurrentProfile(X) = -1
            Next

            DS = New DSTransaction

            dtTransTemp = DS.tblTransactions1

            tpNetwork_tbl4520TA.Connection.ConnectionString = tpChangeDatabaseDataSource(My.Settings.Item("tpNetworkConnectionString"), IO.Path.Combine(tpDataPath.Root, "tpNetwork.mdb"))
            lines = System.IO.File.ReadAllLines(F)
            pbarImport.Maximum = Math.Max(0, lines.GetUpperBound(0))
            pbarImport.Value = 0

            Dim TranType As String = ""
            Dim NextDate As String = ""

            ' The last line is always skipped, blank or not.
            For i As Integer = 0 To lines.GetUpperBound(0) - 1 ''This extra space at the end of the lines (causing -1) is a blank line.

                pbarImport.Value = i

                CLine = lines(i)

                CLine = Trim_CRLF(CLine)

                Spliter = CLine.Split(",")

                dr = dtTransTemp.NewRow

                'From employee
                With dr
                    ' Only an exact "OUT" gives a clock-out, and any other first field counts as a
                    ' clock-in.
                    Select Case Spliter(0)
                        Case "OUT"
                            .Item("Status") = TPStatus.ClockOut
                            .Item("TransType") = TPTransTypeValue.CellPhone
                        Case "IN"
                            .Item("Status") = TPStatus.ClockIn
                            .Item("TransType") = TPTransTypeValue.CellPhone
                        Case Else
                            .Item("Status") = TPStatus.ClockIn
                            .Item("TransType") = TPTransTypeValue.CellPhone
                    End Select

                    sStatus = .Item("Status")

                    ''spliter(3) is the DateTime
                    If IsDate(Spliter(3)) Then
                        ' A line needs at least six fields, because index 5 is read below. A
                        ' shorter line throws, and the outer Catch abandons the whole file.
                        TransDate = Spliter(3)
                        .Item("TransDate") = TransDate
                        .Item("CalcAsTransDate") = TransDate
                    Else
                        ' A bad date also leads to the unmatched-profile prompt below.
                        ErrorOcc = True
                    End If

                    ''spliter(1) is the User ID
                    If IsNumeric(Spliter(1)) Then
                        ''Will return a table of only 1 row or an empty table if no matching is found.
                        dtProfile = tpProfileTA.GetByUserID(Spliter(1))
                        ''Return 0 rows if there is no match for the User ID.
                        If dtProfile.Rows.Count = 0 Then
                            ErrorOcc = True
                        Else
                            idxProfile = dtProfile.Rows(0)("idxProfile")
                            ' The user ID is used as an array index up to 10000, and higher IDs
                            ' are kept in a list. The slot is set before the duplicate check,
                            ' so a profile with only duplicate lines is still recalculated.
                            If CDbl(Spliter(1)) <= CurrentProfile.GetUpperBound(0) Then
                                CurrentProfile(Spliter(1)) = idxProfile
                            ElseIf Not ExtraProfiles.Contains(idxProfile) Then
                                ExtraProfiles.Add(idxProfile)
                            End If
                        End If
                    Else
                        ErrorOcc = True
                    End If

                    ''If the employee ID in the import file doesn't match a profile in tpCentral
                    If Not ErrorOcc Then

                        ''Check for matching transactions
                        ''Should return a non-zero if there is a match
                        Dim Tmp_TransCount As Integer = 0
                        ' If the duplicate query fails, the count stays 0 and the line is
                        ' imported.
                        Try
                            ''Returns the number of transactions that match the StartTime, Profile, and whether or not it is a clock in or out.
                            Tmp_TransCount = tpTransactionsTA.GetDuplicateTransCount(TransDate, sStatus, idxProfile)
                        Catch
                            'No matching transaction count was found.
                            'Do Nothing.
                        End Try
                        ''If no matches are found
                        If Tmp_TransCount = 0 Then
                            .Item("idxTransaction") = TPGENPRIMARYKEY()
                            .Item("Note") = ""
                            .Item("ptrAccessUser") = tpLogin.IdxUser  'Default User--needs to be identified differently
                            .Item("ptrProfile") = dtProfile.Rows(0).Item("idxProfile")
                            .Item("ptrLocation") = dtProfile.Rows(0).Item("ptrLocation")
                            .Item("ptrShift") = dtProfile.Rows(0).Item("ptrShift")
                            .Item("ptrCompany") = dtProfile.Rows(0).Item("ptrCompany")
                            .Item("ptrDepartment") = dtProfile.Rows(0).Item("ptrDepartment")
                            .Item("TransTotal") = TP_TotalValues.Dash
                            .Item("DailyTotal") = TP_TotalValues.Dash
                            .Item("WeekTotal") = TP_TotalValues.Dash
                            .Item("RunningTotal") = TP_TotalValues.Dash
                            .Item("AutoLunchValue") = TP_TotalValues.Dash
                            .Item("ModifiedDate") = Now
                            .Item("Inserted") = False
                            .Item("DollarAmount") = 0
                            .Item("TimeAmount") = 0
                            .Item("StationName") = Spliter(5)
                            ' Resets the calculated time to the raw file value before snapping and
                            ' rounding work on it.
                            .Item("CalcAsTransDate") = Spliter(3)
                            .Item("Snapped") = False


                            'Query All Shift Times from tblShift
                            dtShift = tpShiftTA.GetDataByIdx(dtProfile.Rows(0).Item("ptrShift"))

                            'Now put the data in a data row, so is easier to use.
                            ''Row(0) is a field of Default Values for when no Shift is found.
                            drShift = dtShift.Rows(0)

                            'Calculate with Snap to the nearest Shift time.
                            If dtProfile.Rows(0).Item("SnapToEnable") Then

                                .Item("CalcAsTransDate") = TPResolveSnapTo2(sStatus, TransDate, .Item("Snapped"), drShift)
                            End If

                            Dim RoundType As Integer
                            Dim RoundingMinutes As Integer

                            ''Calculates the CalcAsTransDate value, ensuring correct rounding.
                            ''CalcAsTransDate set with this line of code is only used for calculating totals, the TransDate is never changed, even if the CalcAsTransDate changes.
                            RoundType = tpCompanyTA.GetRoundType(dtProfile.Rows(0).Item("ptrCompany"))
                            RoundingMinutes = tpCompanyTA.GetRoundingMinutes(dtProfile.Rows(0).Item("ptrCompany"))
                            ' Rounding is applied to the snapped value, so snapping must come
                            ' first.
                            .Item("CalcAsTransDate") = TPRound(.Item("CalcAsTransDate"), CStr(sStatus), RoundType, RoundingMinutes)

                            'Calculate OnTime Status and Amount
                            tpOntime_Values = TPResolveOnTime2(sStatus, .Item("TransDate"), drShift)

                            ' On-time status comes from the raw TransDate, not the snapped or
                            ' rounded time.
                            .Item("OnTimeStatus") = tpOntime_Values.OnTime_Value
                            .Item("OnTimeAmount") = tpOntime_Values.OnTime_Amount
                            .Item("OT1Total") = 0
                            .Item("OT2Total") = 0
                            .Item("OT3Total") = 0
                            .Item("RegularTime") = 0
                            .Item("RegularTotal") = 0
                            .Item("OT1") = 0
                            .Item("OT2") = 0
                            .Item("OT3") = 0

                            dtTransTemp.Rows.Add(dr)
                            Valid_Count = Valid_Count + 1
                        End If
                    Else
                        Invalid_Count = Invalid_Count + 1
                        Dim MsgBoxType As Integer

                        MsgBoxType = MsgBox("The User ID associated with the following transaction does not match a profile in ZalvaRex Central." & vbCrLf & vbCrLf & "User ID: " & Spliter(1) & vbCrLf & "Date/Time:  " & Spliter(2) & " " & Spliter(3) & vbCrLf & vbCrLf & "Do you want to cancel this operation?" & vbCrLf & vbCrLf & "If you select 'Yes' no transactions will be imported or lost.  You can then create a profile in ZalvaRex Central with the above User ID and try importing the transactions again." & vbCrLf & vbCrLf & "If you select 'No' than this transaction will be ignored.", MsgBoxStyle.Question + MsgBoxStyle.Critical + MsgBoxStyle.YesNo)

                        ''If Yes, Cancel the operation.
                        If MsgBoxType = MsgBoxResult.Yes Then
                            MsgBox("No transactions were imported.", MsgBoxStyle.Information)
                            ' Leaves before Update, so none of this file's rows are saved.
                            Return False
                        End If

                        ''Reset the Error variable.
                        ErrorOcc = False
                    End If

                End With

            Next

            ' Saves all the new rows in one call, before totals are recalculated, so the totals
            ' include them.
            tpTransactionsTA.Update(dtTransTemp)

            'Now go back and calculate all the hours for the new transactions.
            For X As Integer = 0 To 10000
                If CurrentProfile(X) <> -1 Then
                    TPCalcProfile(CurrentProfile(X))
                End If
            Next
            For Each P As Double In ExtraProfiles
                TPCalcProfile(P)
            Next

            MsgBox(Valid_Count & " transactions were imported successfully!", MsgBoxStyle.Information)
            Return True

        Catch
            ' Any exception, including a bad line or a failed save, lands here, and rows already
            ' added to the table are not saved.
            MsgBox("Importing transactions failed!" & vbCrLf & vbCrLf & "Collect data from the clock and try again.", MsgBoxStyle.Exclamation)
            Return False
        End Try

    End Function

End Class
