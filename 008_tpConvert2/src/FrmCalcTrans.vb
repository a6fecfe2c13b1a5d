Imports System.Data
Imports System.Data.SqlClient
Imports tpConvert2.TPMOD
Public Class FrmCalcTrans

    ''' <summary>
    ''' -1000000 marks that no lunch value was passed in; only the two-argument constructor
    ''' overwrites it.
    ''' </summary>
    Private oldDefaultLunch As Integer = -1000000   ' flag to set whether the default lunch has changed and marked past lunches will need to recalculated
    Private newDefaultLunch As Integer = -1000000   ' flag to set whether the default lunch has changed and marked past lunches will need to recalculated

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' i1 is stored as the old default lunch and i2 as the new one.
    ''' </summary>
    Public Sub New(ByVal i1 As Integer, ByVal i2 As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        oldDefaultLunch = i1
        newDefaultLunch = i2

    End Sub

    Private Sub FrmCalcTrans_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Processes all transactions and assigns the calculated values to the appropriate transaction
        taPProfile.Connection.ConnectionString = My.Settings.tpDataConnectionString
        ' Every adapter must point at the configured database before any Fill or Update runs.
        taTransCompany.Connection.ConnectionString = My.Settings.tpDataConnectionString
        taTotals.Connection.ConnectionString = My.Settings.tpDataConnectionString
        taTransHolidays.Connection.ConnectionString = My.Settings.tpDataConnectionString
        taTransOvertime.Connection.ConnectionString = My.Settings.tpDataConnectionString
        taTransPayType.Connection.ConnectionString = My.Settings.tpDataConnectionString
        taTransProfile.Connection.ConnectionString = My.Settings.tpDataConnectionString
        taTransShift.Connection.ConnectionString = My.Settings.tpDataConnectionString
        taTransTrans.Connection.ConnectionString = My.Settings.tpDataConnectionString
        taPastTrans.Connection.ConnectionString = My.Settings.tpDataConnectionString

        Me.taPProfile.Fill(DsProfile.tblProfile)    ' Profile table

        ' Processing is started from the timer rather than here so the form can show before the
        ' long loop runs on the UI thread.
        Me.tmrProgress.Enabled = True   ' Trigger the processing

    End Sub

    Private Sub ProcessRecalc()
        ' Processes the transactions table per profile Idx

        taTransProfile.Fill(DsTransTotals.tblProfile)   ' Reads the profile table with all profiles

        Dim dt As DataTable = DsTransTotals.tblProfile
        lblOverallProg.Text = "Overall Progress..."
        progbarOverall.Maximum = dt.Rows.Count

        Dim idxProfile As Double
        Dim dtTransParam As DataTable
        Dim i As Integer
        For i = 0 To dt.Rows.Count - 1  ' go through all profiles

            idxProfile = dt.Rows(i).Item("idxProfile")

            taTransTrans.FillByProfile(DsTransTotals.tblTransactions, idxProfile)   ' Reads the transactions table per profile to be processed
            dtTransParam = DsTransTotals.tblTransactions

            lblCalcProg.Text = "Processing " & dt.Rows(i).Item("NameDisplay") & "..."
            If dt.Rows(i).Item("SnapToEnable") Then
                ' The order matters. Snap-to sets CalcAsTransDate from TransDate, rounding then
                ' adjusts CalcAsTransDate, and on-time status is judged from the rounded value.
                TPCalcAllSnapTo(dtTransParam, idxProfile)   ' Do if snap to is enabled
            End If
            TPCalcAllRounding(dtTransParam, idxProfile)
            TPCalcAllOnTime(dtTransParam, idxProfile)

            ' Transactions are saved before the profile values are calculated.
            taTransTrans.Update(dtTransParam)  ' Update the Transaction table

            Call tpCalcProfile(idxProfile)  ' Calculate the profile values
            taTransProfile.Update(dt)       ' Update the profile table with the newly calculated profile values

            progbarOverall.Value = i

        Next

        lblCalcProg.Text = "Calculation Complete!"
        Me.Close()

    End Sub

    Private Sub TPCalcAllOnTime(ByRef dtTrans As DataTable, ByVal Idx As Double)
        ' Assigns the on time status per shift
        Dim i As Integer
        Dim idxShift As Double
        Dim drTransParam As DataRow
        Dim dtShift As DataTable
        Dim drShift As DataRow

        progbarAllCalc.Value = 0
        progbarAllCalc.Maximum = dtTrans.Rows.Count

        ' The work runs on the UI thread, so DoEvents lets the progress bar and labels repaint
        ' between rows.
        Application.DoEvents()
        For i = 0 To dtTrans.Rows.Count - 1 ' looping through the previously read transactions

            drTransParam = dtTrans.Rows(i)
            With drTransParam
                idxShift = .Item("ptrShift")
                taTransShift.FillByIdx(DsTransTotals.tblShift, idxShift) ' Read into table
                dtShift = DsTransTotals.tblShift    ' Assign to table variable
                ' A transaction whose shift is not found keeps its previous OnTimeStatus.
                If dtShift.Rows.Count > 0 Then
                    drShift = dtShift.Rows(0)

                    .Item("OnTimeStatus") = TPResolveOnTime2(.Item("Status"), .Item("CalcAsTransDate"), drShift)

                End If
            End With
            progbarAllCalc.Value += 1
            Application.DoEvents()
        Next

    End Sub

    Private Sub TPCalcAllSnapTo(ByRef dtTrans As DataTable, ByVal Idx As Double)
        ' Goes through the transactions table and processes snap to values.  This assumes that only those that are being calculated or
        ' recalculated have been loaded in dtTrans.
        Dim i As Integer
        Dim idxShift As Double
        Dim drTransParam As DataRow
        Dim dtShift As DataTable
        Dim drShift As DataRow

        ' dtTrans is this same tblTransactions table, and ClearBeforeFill is True, so this refill
        ' replaces its rows with a fresh read for the profile.
        taTransTrans.FillByProfile(DsTransTotals.tblTransactions, Idx)  ' Re-read the transactions per profile to be processed

        progbarAllCalc.Value = 0
        progbarAllCalc.Maximum = dtTrans.Rows.Count

        Application.DoEvents()
        For i = 0 To dtTrans.Rows.Count - 1 ' looping through the previously read transactions

            ' Rows flagged LeaveUnSnapped keep their CalcAsTransDate, but they are still rounded
            ' and given an on-time status afterwards.
            If Not dtTrans.Rows(i).Item("LeaveUnSnapped") Then  ' Snap only if the Leave unsnapped flag is not set to true

                drTransParam = dtTrans.Rows(i)
                With drTransParam
                    idxShift = .Item("ptrShift")
                    taTransShift.FillByIdx(DsTransTotals.tblShift, idxShift) ' Read into table
                    dtShift = DsTransTotals.tblShift    ' Assign to table variable
                    ' A transaction whose shift is not found keeps its previous CalcAsTransDate.
                    If dtShift.Rows.Count > 0 Then
                        drShift = dtShift.Rows(0)

                        .Item("CalcAsTransDate") = TPResolveSnapTo2(.Item("Status"), .Item("TransDate"), .Item("Snapped"), drShift)

                    End If
                End With
                progbarAllCalc.Value += 1
                Application.DoEvents()
            End If
        Next

    End Sub

    Private Sub TPCalcAllRounding(ByRef dtTrans As DataTable, ByVal Idx As Double)
        ' Goes through the transactions and applies the rounding parameters
        Dim i As Integer
        Dim RoundingType As Integer
        Dim RoundingMinutes As Integer

        ' This replaces the DsProfile rows loaded on Load, because ClearBeforeFill is True.
        taPProfile.FillByIdx(DsProfile.tblProfile, Idx)
        Dim dtProfile As DataTable = DsProfile.tblProfile
        ' With no matching profile row, both rounding values stay at 0 and are still passed to
        ' TPRound.
        If dtProfile.Rows.Count > 0 Then
            RoundingType = dtProfile.Rows(0).Item("RoundingType")
            RoundingMinutes = dtProfile.Rows(0).Item("RoundingMinutes")
        End If

        Dim drTrans As DataRow

        progbarAllCalc.Value = 0
        progbarAllCalc.Maximum = dtTrans.Rows.Count

        Application.DoEvents()
        For i = 0 To dtTrans.Rows.Count - 1 ' looping through the previously read transactions

            drTrans = dtTrans.Rows(i)
            With drTrans
                .Item("CalcAsTransDate") = TPRound(.Item("CalcAsTransDate"), .Item("Status"), RoundingType, RoundingMinutes)
            End With

            progbarAllCalc.Value += 1
            Application.DoEvents()

        Next

    End Sub

    Private Sub tmrProgress_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrProgress.Tick
        ' Begins the recalculation when the timer is elapsed

        tmrProgress.Enabled = False         ' Turn the timer off
        ' The timer is turned off first because DoEvents inside the loops pumps messages, and a
        ' still-enabled timer could start this recalculation again.
        ProcessRecalc()         ' Process the transactions

    End Sub

End Class
