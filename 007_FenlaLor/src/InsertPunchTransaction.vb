''' <summary>
''' Inserts an IN or OUT punch for a profile (FrmMain's Insert In / Insert Out): the date, time,
''' pointers, station and note are chosen here, the row is written as an inserted transaction and
''' the profile is recalculated. TransMod.returnTransactionIdx gets the new row's index, or -1 when
''' nothing was saved. ModifyPunchTransaction and InsertOrModifyPayAmount use the same form.
''' </summary>
Public Class InsertPunchTransaction
    Inherits InsertTimeAmountSuperClass

    Protected origProfileIdx As Double
    Protected transDate As Date
    Protected stnName As String
    Protected inOrOut As Integer
    Protected doneLoading As Boolean = False

    Protected taTblProfile As New DSTransactionTableAdapters.tblProfileTableAdapter
    Protected taTblCompany As New DSTransactionTableAdapters.tblCompanyTableAdapter
    Protected taTblLocation As New DSTransactionTableAdapters.tblLocationTableAdapter
    Protected taTblDepartment As New DSTransactionTableAdapters.tblDepartmentTableAdapter
    Protected taTblShift As New DSTransactionTableAdapters.tblShiftTableAdapter
    Protected taTblSystem As New DSTransactionTableAdapters.tblSystemTableAdapter
    Protected taTransactions1 As New DSTransactionTableAdapters.tblTransactions1TableAdapter
    Protected dsTransaction As New DSTransaction

    ''' <summary>
    ''' inOrOutValue 1 inserts an IN punch, 0 an OUT punch. A profile index of 0 starts on the first
    ''' profile the user may edit; a date of Nothing on today (or the period's start in a past period).
    ''' </summary>
    Public Sub New(ByVal profileIdx As Double, ByVal inOrOutValue As Integer, ByVal dte As Date, ByVal sname As String)
        InitializeComponent()
        origProfileIdx = profileIdx
        inOrOut = inOrOutValue
        transDate = dte
        stnName = sname
    End Sub

    Protected Sub New()
        InitializeComponent()
    End Sub

    Private Sub InsertPunchTransaction_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TransMod.returnTransactionIdx = -1
        If tpSysInfo.AMPM = False Then dtpTransTime.CustomFormat = "H:mm"
        If tpSysInfo.Retail Then
            lblNote.Visible = False
            txtNote.Visible = False
        End If
        For i As Integer = 0 To TPStationList.GetUpperBound(0)
            cboxPtrStation.Items.Add(TPStationList(i))
        Next
        LoadTransaction()
        doneLoading = True
    End Sub

    ''' <summary>
    ''' Fills the form for a new punch; the modify and pay amount dialogs fill it their own way.
    ''' </summary>
    Protected Overridable Sub LoadTransaction()
        lblDollarAmount.Visible = False
        nudDollarAmount.Visible = False
        If inOrOut = 1 Then
            rbIn.Checked = True
            Me.Text = "Insert an IN Transaction"
        Else
            rbOut.Checked = True
            Me.Text = "Insert an OUT Transaction"
        End If
        If Not LoadProfiles(origProfileIdx) Then Exit Sub
        If transDate = #12:00:00 AM# Then
            If TPRegistryMod.TPDataPath.currentPayPeriod Then
                transDate = Date.Now
            Else
                transDate = CDate(taTblSystem.GetStartDate)
            End If
        End If
        lblDateValue.Text = transDate.ToShortDateString
        dtpTransTime.Value = New Date(transDate.Year, transDate.Month, transDate.Day, transDate.Hour, transDate.Minute, 0)
        cboxPtrStation.Text = stnName
    End Sub

    ''' <summary>
    ''' Lists the profiles the user may edit, by the access type as InsertTimeAmount does, and selects
    ''' idxProfile (or the first). False (and the dialog closed) when there is none.
    ''' </summary>
    Protected Function LoadProfiles(ByVal idxProfile As Double) As Boolean
        taTblProfile.ClearBeforeFill = False
        Select Case tpAccessType
            Case "Full"
                taTblProfile.FillIdxAndNameActiveOnly(dsTransaction.tblProfile)
            Case "Company"
                For Each acc As Access_Rec In tpListAccess
                    If acc.Edit Then taTblProfile.FillByCompanyIdx(dsTransaction.tblProfile, acc.IdxOfAccess)
                Next
            Case "Location"
                For Each acc As Access_Rec In tpListAccess
                    If acc.Edit Then taTblProfile.FillByLocationIdx(dsTransaction.tblProfile, acc.IdxOfAccess)
                Next
            Case "Department"
                For Each acc As Access_Rec In tpListAccess
                    If acc.Edit Then taTblProfile.FillListNameByDepartmentAccess(dsTransaction.tblProfile, acc.IdxOfAccess)
                Next
            Case "Shift"
                For Each acc As Access_Rec In tpListAccess
                    If acc.Edit Then taTblProfile.FillListNameByShiftAccess(dsTransaction.tblProfile, acc.IdxOfAccess)
                Next
        End Select
        taTblProfile.ClearBeforeFill = True
        If dsTransaction.tblProfile.Rows.Count = 0 Then
            MessageBox.Show(ml_string(1225, "Not Authorized to insert a transaction"), ml_string(1226, "User not authorized."), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Close()
            Return False
        End If
        If idxProfile = 0 Then idxProfile = CDbl(dsTransaction.tblProfile.Rows(0)("idxProfile"))
        For Each row As DataRow In dsTransaction.tblProfile.Rows
            cboxProfileNameLong.Items.Add(row("NameLong"))
        Next
        cboxProfileNameLong.Text = taTblProfile.GetNameLong(idxProfile)
        FillFields(idxProfile)
        Return True
    End Function

    ''' <summary>
    ''' The profile's company, location, department and shift, each picked from its list; one the
    ''' user may not choose is shown and locked, as in InsertTimeAmount.
    ''' </summary>
    Protected Sub FillFields(ByVal idxProfile As Double)
        FillPointer(cboxPtrCompany, "Company", taTblCompany.GetNameCompany(taTblProfile.GetPtrCompany(idxProfile)))
        FillPointer(cboxPtrLocation, "Location", taTblLocation.GetNameLocation(taTblProfile.GetPtrLocation(idxProfile)))
        FillPointer(cboxPtrDepartment, "Department", taTblDepartment.GetNameDepartment(taTblProfile.GetPtrDepartment(idxProfile)))
        FillPointer(cboxPtrShift, "Shift", taTblShift.GetNameShift(taTblProfile.GetPtrShift(idxProfile)))
        If tpAccessType <> "Full" Then
            cboxPtrCompany.Enabled = False
            If tpAccessType <> "Company" Then
                cboxPtrLocation.Enabled = False
                If tpAccessType = "Department" Then
                    cboxPtrShift.Enabled = False
                Else
                    cboxPtrDepartment.Enabled = False
                End If
            End If
        End If
    End Sub

    Private Sub FillPointer(ByVal cbox As ComboBox, ByVal kind As String, ByVal name As Object)
        TPFillComboBox(cbox, kind)
        If Not cbox.Items.Contains(name) Then
            cbox.Items.Add(name)
            cbox.Enabled = False
        Else
            cbox.Enabled = True
        End If
        cbox.Text = name
    End Sub

    Private Sub cboxProfileNameLong_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboxProfileNameLong.SelectedIndexChanged
        If doneLoading Then FillFields(CDbl(taTblProfile.GetIdxByName(cboxProfileNameLong.Text)))
    End Sub

    Private Sub lblCalendar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCalendar.Click
        Dim calendarForm As New SelectDateFromCalendar
        Dim selectedDate As Date
        If calendarForm.ShowDialog(transDate, selectedDate) = DialogResult.OK Then
            transDate = selectedDate.Date.Add(transDate.TimeOfDay)
            lblDateValue.Text = transDate.ToShortDateString
        End If
    End Sub

    ''' <summary>The date shown with the time of the picker.</summary>
    Protected Function ChosenDate() As Date
        Return transDate.Date.Add(New TimeSpan(dtpTransTime.Value.Hour, dtpTransTime.Value.Minute, 0))
    End Function

    ''' <summary>
    ''' Outside the current pay period a transaction must fall within the period's dates.
    ''' </summary>
    Protected Function DateInPeriod(ByVal d As Date) As Boolean
        If TPRegistryMod.TPDataPath.currentPayPeriod = False Then
            If d < CDate(taTblSystem.GetStartDate).Date OrElse d > CDate(taTblSystem.GetEndDate) Then
                MessageBox.Show(ml_string(1227, "The transaction date must fall within the bounds of the pay period."), ml_string(1228, "Transaction date out of bounds."), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' A new transaction row with the form's profile, pointers, station and note, and totals left to
    ''' the recalculation (Dash), as the other insert dialogs write them.
    ''' </summary>
    Protected Function NewTransactionRow(ByVal status As Integer, ByVal transType As Integer, ByVal d As Date) As DSTransaction.tblTransactions1Row
        Dim row As DSTransaction.tblTransactions1Row = dsTransaction.tblTransactions1.NewtblTransactions1Row()
        row("idxTransaction") = TPGENPRIMARYKEY()
        row("ptrProfile") = CDbl(taTblProfile.GetIdxByName(cboxProfileNameLong.Text))
        row("Status") = status
        row("TransType") = transType
        row("TransDate") = d
        row("CalcAsTransDate") = d
        row("ModifiedDate") = DateTime.Now
        row("ptrAccessUser") = tpLogin.IdxUser
        row("ptrCompany") = CDbl(taTblCompany.GetIdxByName(cboxPtrCompany.Text))
        row("ptrLocation") = CDbl(taTblLocation.GetIdxByName(cboxPtrLocation.Text))
        row("ptrDepartment") = CDbl(taTblDepartment.GetIdxByName(cboxPtrDepartment.Text))
        row("ptrShift") = CDbl(taTblShift.GetIdxByName(cboxPtrShift.Text))
        row("StationName") = If(cboxPtrStation.Text = "", TPDefaultSystemStation, cboxPtrStation.Text)
        row("Note") = txtNote.Text
        row("Inserted") = True
        row("Modified") = False
        row("Deleted") = False
        row("NotCurrent") = False
        row("Snapped") = False
        row("Ignore") = False
        row("Approved") = False
        row("SuppressLunch") = False
        row("LeaveUnSnapped") = False
        row("TimeAmount") = 0
        row("DollarAmount") = 0
        row("OT1") = 0 : row("OT2") = 0 : row("OT3") = 0 : row("RegularTime") = 0
        row("OT1Total") = 0 : row("OT2Total") = 0 : row("OT3Total") = 0 : row("RegularTotal") = 0
        row("TransTotal") = TP_TotalValues.Dash
        row("DailyTotal") = TP_TotalValues.Dash
        row("WeekTotal") = TP_TotalValues.Dash
        row("RunningTotal") = TP_TotalValues.Dash
        row("AutoLunchValue") = TP_TotalValues.Dash
        row("OnTimeStatus") = 0
        Return row
    End Function

    ''' <summary>Writes the new punch and recalculates its profile.</summary>
    Protected Overridable Function SaveTransaction() As Boolean
        Dim d As Date = ChosenDate()
        If Not DateInPeriod(d) Then Return False
        Dim status As Integer = If(rbIn.Checked, TPStatus.ClockIn, TPStatus.ClockOut)
        Dim row As DSTransaction.tblTransactions1Row = NewTransactionRow(status, TransMod.TPTransTypeValue.Inserted, d)
        dsTransaction.tblTransactions1.AddtblTransactions1Row(row)
        taTransactions1.Update(dsTransaction.tblTransactions1)
        TransMod.returnTransactionIdx = row("idxTransaction")
        tpCalcProfile(row("ptrProfile"))
        Return True
    End Function

    Private Sub btnQuitSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitSave.Click
        If cboxProfileNameLong.Text = "" Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        If SaveTransaction() Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnQuitCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitCancel.Click
        Me.Close()
    End Sub

End Class
