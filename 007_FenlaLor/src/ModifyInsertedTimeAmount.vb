Partial Public Class ModifyInsertedTimeAmount
    Inherits FenlaLor.InsertTimeAmountSuperClass

#Region "Constructor"
    Public Sub New(ByVal d As Double)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        origTransactionIdx = d

        AddHandler lblCalendar.Click, AddressOf lblCalendar_Click

    End Sub
#End Region

#Region "Public functions"

    ''' <summary>
    ''' Blocks until the dialog closes. It returns the index of the replacement entry, or -1 after
    ''' Cancel, a no-change Save or a date rejected as out of bounds.
    ''' </summary>
    Public Function startModifyInsertedTimeAmountForm() As Double
        Me.ShowDialog()
        Return returnTransactionIdx
    End Function


#End Region

#Region "Private Variables"

    Private transDate As Date                           'Transaction Date
    Private timeAmount As Integer                       'Time to insert
    Private origTimeAmount As Integer                   'original time amount
    Private origNote As String                          'Original Note

    'Needed to find out if Profile Time Totals need to be recalculated
    Private origTransType As Integer                    'original transaction type index
    Private origTransDate As Date                       'original transaction date
    Private origPtrDepartment As Double                 'Original ptr Department
    Private origPtrCompany As Double                    'Original ptr Company
    Private origPtrLocation As Double                   'Original ptr Location
    Private origPtrShift As Double                      'Original ptr Shift
    Private transType As Integer                        'Transaction Type
    Private origTransactionIdx As Double                'Index of the transaction being modified

    ''' <summary>
    ''' Stays -1 when the dialog closes without saving a replacement, so callers can tell that
    ''' nothing was stored.
    ''' </summary>
    Private returnTransactionIdx As Double = -1         'Return value back to TimeEntry
    Private doneLoading As Boolean = False
    Private changesMadeInForm As Boolean = False

#End Region

#Region "Form Events"
    Private Sub ModifyInsertedTimeAmount_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        'Set the time for the custom format of the DateTime Picker if set in Windows Regional Settings
        If TransMod.tpSysInfo.AMPM = False Then

            dtpTransTime.CustomFormat = "H:mm"

        End If

        'setup some variables based upon the transaction index passed in
        taTransactions1.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString

        taTblProfile.Connection.ConnectionString = My.Settings.ZalvaRexConnectionString

        Dim ptrProfile As Double? = taTransactions1.GetProfileIdx(origTransactionIdx)

        txtProfileNameLong.Text = taTblProfile.GetNameLong(ptrProfile)

        taTransactions1.FillByIdx(Me.dsTransaction.tblTransactions1, origTransactionIdx)

        ' With no row matching the index, Current is Nothing and this line throws.
        transDate = bsTblTransactions.Current.Item("transDate")

        origTransDate = transDate

        lblTransDateValue.Text = transDate.ToShortDateString

        ' Seconds are dropped because the picker shows only hours and minutes.
        dtpTransTime.Value = New Date(transDate.Year, transDate.Month, transDate.Day, transDate.Hour, transDate.Minute, 0, 0)

        transType = bsTblTransactions.Current.Item("TransType")

        dtpTransTime.Value = dtpTransTime.Value.Date.Add(New TimeSpan(transDate.TimeOfDay.Hours, transDate.TimeOfDay.Minutes, 0))

        origTransType = transType

        FillCboxTransactionType(cboxTransactionType)

        cboxTransactionType.Text = tpTransTypes(transType).ShortDescription

        timeAmount = bsTblTransactions.Current.Item("TimeAmount")

        origTimeAmount = timeAmount          'save in case changes are made during edit

        'Negative Time Values?
        If timeAmount >= 0 Then
            lblPM.Text = "+"
        Else
            lblPM.Text = "-"
            timeAmount = timeAmount * -1
            cboxNegative.Checked = True
        End If

        ' TimeAmount is held in minutes and shown in hours, with the sign kept apart in lblPM and
        ' cboxNegative. For example, -45 becomes 0.75 with the minus box checked, and 90 becomes
        ' 1.50.
        If timeAmount <> 0 Then
            'Time Amount to insert
            nudTimeAmount.Value = CType(timeAmount / 60, Decimal)
        Else
            nudTimeAmount.Value = 0
        End If

        'Note
        txtNote.Text = bsTblTransactions.Current.Item("Note")

        origNote = txtNote.Text

        'Company
        origPtrCompany = Double.Parse(taTblProfile.GetPtrCompany(ptrProfile))
        ' The orig pointers come from the person's profile, not from the transaction row being
        ' modified.
        TPFillComboBox(cboxPtrCompany, "Company")

        ' If the profile's current name is missing from the filled list, it is added so it can
        ' still be shown, and the box is locked on it.
        If Not (cboxPtrCompany.Items.Contains(taTblCompany.GetNameCompany(Double.Parse(taTblProfile.GetPtrCompany(ptrProfile))))) Then
            cboxPtrCompany.Items.Add(taTblCompany.GetNameCompany(Double.Parse(taTblProfile.GetPtrCompany(ptrProfile))))
            cboxPtrCompany.Text = taTblCompany.GetNameCompany(Double.Parse(taTblProfile.GetPtrCompany(ptrProfile)))
            cboxPtrCompany.Enabled = False
        Else
            cboxPtrCompany.Text = taTblCompany.GetNameCompany(Double.Parse(taTblProfile.GetPtrCompany(ptrProfile)))
            cboxPtrCompany.Enabled = True
        End If

        'Location
        origPtrLocation = Double.Parse(taTblProfile.GetPtrLocation(ptrProfile))
        TPFillComboBox(cboxPtrLocation, "Location")

        If Not (cboxPtrLocation.Items.Contains(taTblLocation.GetNameLocation(Double.Parse(taTblProfile.GetPtrLocation(ptrProfile))))) Then
            cboxPtrLocation.Items.Add(taTblLocation.GetNameLocation(Double.Parse(taTblProfile.GetPtrLocation(ptrProfile))))
            cboxPtrLocation.Text = taTblLocation.GetNameLocation(Double.Parse(taTblProfile.GetPtrLocation(ptrProfile)))
            cboxPtrLocation.Enabled = False
        Else
            cboxPtrLocation.Text = taTblLocation.GetNameLocation(Double.Parse(taTblProfile.GetPtrLocation(ptrProfile)))
            cboxPtrLocation.Enabled = True
        End If

        'Department
        origPtrDepartment = Double.Parse(taTblProfile.GetPtrDepartment(ptrProfile))
        TPFillComboBox(cboxPtrDepartment, "Department")

        If Not (cboxPtrDepartment.Items.Contains(taTblDepartment.GetNameDepartment(Double.Parse(taTblProfile.GetPtrDepartment(ptrProfile))))) Then
            cboxPtrDepartment.Items.Add(taTblDepartment.GetNameDepartment(Double.Parse(taTblProfile.GetPtrDepartment(ptrProfile))))
            cboxPtrDepartment.Text = taTblDepartment.GetNameDepartment(Double.Parse(taTblProfile.GetPtrDepartment(ptrProfile)))
            cboxPtrDepartment.Enabled = False
        Else
            cboxPtrDepartment.Text = taTblDepartment.GetNameDepartment(Double.Parse(taTblProfile.GetPtrDepartment(ptrProfile)))
            cboxPtrDepartment.Enabled = True
        End If

        'Shift
        origPtrShift = Double.Parse(taTblProfile.GetPtrShift(ptrProfile))
        TPFillComboBox(cboxPtrShift, "Shift")

        If Not (cboxPtrShift.Items.Contains(taTblShift.GetNameShift(Double.Parse(taTblProfile.GetPtrShift(ptrProfile))))) Then
            cboxPtrShift.Items.Add(taTblShift.GetNameShift(Double.Parse(taTblProfile.GetPtrShift(ptrProfile))))
            cboxPtrShift.Text = taTblShift.GetNameShift(Double.Parse(taTblProfile.GetPtrShift(ptrProfile)))
            cboxPtrShift.Enabled = False
        Else
            cboxPtrShift.Text = taTblShift.GetNameShift(Double.Parse(taTblProfile.GetPtrShift(ptrProfile)))
            cboxPtrShift.Enabled = True
        End If

        'Make the fields read only depending on the access type (TPAccessCheck)
        If tpAccessType <> "Full" Then
            cboxPtrCompany.Enabled = False

            ' Full leaves every box as set above. Company locks only company. Department locks
            ' company, location and shift. Any other value locks company, location and department,
            ' leaving shift open.
            If tpAccessType <> "Company" Then
                cboxPtrLocation.Enabled = False

                If tpAccessType = "Department" Then
                    cboxPtrShift.Enabled = False
                Else
                    cboxPtrDepartment.Enabled = False
                End If
            End If
        End If

        'check if control needs to be invisible (hidden or Retail)
        If tpSysInfo.Retail = True Then
            lblNote.Visible = False
            txtNote.Visible = False
        End If

    End Sub

    Private Sub btnQuitSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitSave.Click

        ' timeAmount has held only the magnitude since load, so the sign is put back here from
        ' lblPM, which follows cboxNegative.
        timeAmount = Math.Abs(timeAmount)
        If lblPM.Text = "-" Then        'save with the minus if it is
            timeAmount = timeAmount * -1
        End If

        '_______ Were any changes made?

        wereChangesMade()

        If changesMadeInForm = True Then

            'Is the transaction being inserted/modified in the current pay period?

            'The current pay period
            If tpDataPath.currentPayPeriod = False Then

                ' This check runs only outside the current pay period. Both bounds are inclusive.
                If transDate < taTblSystem.GetStartDate OrElse transDate > taTblSystem.GetEndDate Then

                    'Date is not within the pay period
                    MessageBox.Show(ml_string(1227, "The transaction date must fall within the bounds of the pay period."), ml_string(1228, "Transaction date out of bounds."), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    ' Leaves the dialog open with nothing written and returnTransactionIdx
                    ' unchanged.
                    Exit Sub

                End If

            End If

            'Show the wait cursor
            Cursor.Current = Cursors.WaitCursor

            'Get the primary key for the newly insert transaction idx
            returnTransactionIdx = TPGENPRIMARYKEY()

            'Setup changes to the original transaction
            'Notes:
            'transType is the original transaction type index which is not what is put into the newly
            'created transaction.

            'the same as TPTransactionEndEdit(bsTblTransactions)

            Dim ptrProfile As Double

            ' Read before AddNew, because Current moves to the new row after that call.
            ptrProfile = Double.Parse(bsTblTransactions.Current.Item("ptrProfile"))

            ' The original row is marked replaced and linked to the new index, then written before
            ' the new row is added. Its current values stay as they were.
            bsTblTransactions.Current.Item("NotCurrent") = True

            bsTblTransactions.Current.Item("inptrModified") = returnTransactionIdx

            Me.Validate()

            Me.bsTblTransactions.EndEdit()

            Me.tamModifyInsertedTimeAmount.UpdateAll(Me.dsTransaction)

            '_______ Insert the changes as a new transaction

            'the same as TPTransactionAddNew(bsTblTransactions)

            'Set the transaction index
            bsTblTransactions.AddNew()

            ' This is the same key stored as inptrModified in the original row, which ties the two
            ' entries together.
            bsTblTransactions.Current.Item("idxTransaction") = returnTransactionIdx

            'Set the date into the transactions

            bsTblTransactions.Current.Item("ModifiedDate") = DateTime.Now

            bsTblTransactions.Current.Item("ptrAccessUser") = tpLogin.IdxUser   'mark it with current user

            'This must be done before the TimeAmount is entered

            Dim Status As Integer

            ' A zero amount falls into MinusTime.
            If timeAmount > 0 Then
                bsTblTransactions.Current.Item("Status") = TPStatus.PlusTime
                Status = TPStatus.PlusTime
            Else
                bsTblTransactions.Current.Item("Status") = TPStatus.MinusTime
                Status = TPStatus.MinusTime
            End If

            bsTblTransactions.Current.Item("OT1Total") = 0
            bsTblTransactions.Current.Item("OT2Total") = 0
            bsTblTransactions.Current.Item("OT3Total") = 0
            bsTblTransactions.Current.Item("RegularTotal") = 0

            bsTblTransactions.Current.Item("OT1") = 0
            bsTblTransactions.Current.Item("OT2") = 0
            bsTblTransactions.Current.Item("OT3") = 0
            bsTblTransactions.Current.Item("RegularTime") = 0
            ' The type is looked up by its displayed description, so descriptions must be
            ' distinct.
            bsTblTransactions.Current.Item("TransType") = TPReturnTransTypeIndex(cboxTransactionType.Text)

            bsTblTransactions.Current.Item("ptrProfile") = ptrProfile
            ' Each pointer is looked up by the name shown in its box, so the names in each table
            ' must be distinct.
            bsTblTransactions.Current.Item("ptrDepartment") = Double.Parse(taTblDepartment.GetIdxByName(cboxPtrDepartment.Text))
            bsTblTransactions.Current.Item("ptrCompany") = Double.Parse(taTblCompany.GetIdxByName(cboxPtrCompany.Text))
            bsTblTransactions.Current.Item("ptrLocation") = Double.Parse(taTblLocation.GetIdxByName(cboxPtrLocation.Text))
            bsTblTransactions.Current.Item("ptrShift") = Double.Parse(taTblShift.GetIdxByName(cboxPtrShift.Text))
            bsTblTransactions.Current.Item("TransDate") = transDate
            bsTblTransactions.Current.Item("DollarAmount") = 0

            'inserted == true
            bsTblTransactions.Current.Item("Inserted") = True

            ' The note is copied even when hidden in Retail mode, so the original note carries
            ' over.
            bsTblTransactions.Current.Item("Note") = txtNote.Text

            'Set the time amount (after entering the pay total type)
            bsTblTransactions.Current.Item("TimeAmount") = timeAmount

            bsTblTransactions.Current.Item("AutoLunchValue") = TP_TotalValues.Dash
            bsTblTransactions.Current.Item("TransTotal") = TP_TotalValues.Dash

            'Dash in these total fields mean existing totals are not reset (spread TP_Totals.Dash through code)
            'Dash means do not change these totals (ie. left at previously calculated amounts)
            bsTblTransactions.Current.Item("DailyTotal") = TP_TotalValues.Dash
            bsTblTransactions.Current.Item("WeekTotal") = TP_TotalValues.Dash
            bsTblTransactions.Current.Item("RunningTotal") = TP_TotalValues.Dash
            bsTblTransactions.Current.Item("StationName") = tpDefaultSystemStation
            bsTblTransactions.Current.Item("CalcAsTransDate") = transDate

            bsTblTransactions.Current.Item("OnTimeStatus") = TP_TotalValues.Dash

            bsTblTransactions.Current.Item("LeaveUnSnapped") = True

            Me.Validate()

            Me.bsTblTransactions.EndEdit()

            Me.tamModifyInsertedTimeAmount.UpdateAll(Me.dsTransaction)

            ' The totals are recalculated only after both rows have been written.
            tpCalcProfile(ptrProfile)

        Else

            MessageBox.Show(ml_string(1246, "There were no modifications made."), ml_string(1247, "No modifications."), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End If

        ' This runs after a save and after the no-modification message alike.
        Close()

    End Sub

    Private Sub btnQuitCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitCancel.Click
        Close()
    End Sub

    Private Sub cboxNegative_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxNegative.CheckedChanged

        If cboxNegative.Checked = True Then
            lblPM.Text = "-"
        Else
            lblPM.Text = "+"
        End If

    End Sub

#End Region

End Class
