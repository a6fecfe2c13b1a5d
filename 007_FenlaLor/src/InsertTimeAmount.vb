' A modal dialog for entering time-amount transactions across seven consecutive days for one
' profile. The caller constructs it with a profile index, a start date and a station name, then
' calls StartInsertTimeAmount, which shows the form and returns returnTransactionIdx. On load it
' fills the profile table according to the user's access type, and it cancels if no profile
' qualifies. It then fills the combo boxes, builds seven-slot parallel arrays of day controls,
' resolves the start date, and fills the days and the profile fields. The doneLoading flag stops
' the TextChanged handlers from rebuilding anything until loading has finished.
Option Explicit On

Public Class InsertTimeAmount
    Inherits InsertTimeAmountSuperClass

    ''' <summary>
    ''' These arrays run in parallel, with slots 0 to 6 holding the seven day rows. The handlers
    ''' index them with the sender's Tag, so each control's Tag must hold its slot number.
    ''' </summary>
    Private listCheckBoxDay() As CheckBox
    Private listLabelDay() As Label
    Private listDTPDay() As NumericUpDown
    Private listDTPTransTime() As DateTimePicker
    Private listNoteButton() As Button
    Private listNote() As String
    Private listDays() As DateTime
    Private startBoxDate As DateTime
    ''' <summary>
    ''' A value of 0 means the caller gave no profile, and load then falls back to the current row
    ''' of bsTblProfile.
    ''' </summary>
    Private origProfileIdx As Double
    ''' <summary>
    ''' Starts at -1, and this value is what StartInsertTimeAmount hands back to the caller.
    ''' </summary>
    Private returnTransactionIdx As Double = -1
    ''' <summary>
    ''' Gates lblDate_TextChanged and cboxProfileNameLong_TextChanged so that the text set during
    ''' load does not trigger refills. It is set only at the end of InsertTime_Load.
    ''' </summary>
    Private doneLoading As Boolean = False
    Private stnName As String
    Public Sub New(ByVal dbl As Double, ByVal dte As DateTime, ByVal sname As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        origProfileIdx = dbl
        startBoxDate = dte
        stnName = sname
        ' Both save buttons share a single click handler.
        AddHandler btnSaveAdd.Click, AddressOf btnSaveQuit_Click
        AddHandler btnSaveQuit.Click, AddressOf btnSaveQuit_Click
    End Sub
    ''' <summary>
    ''' Blocks until the dialog closes, then returns whatever returnTransactionIdx holds.
    ''' </summary>
    Public Function StartInsertTimeAmount() As Double
        Me.ShowDialog()
        Return returnTransactionIdx
    End Function

    Private Sub InsertTime_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim profileNameLong As Object, i As Integer
        Dim origProfileNameLong As Double

        Me.Hide()

        ' Turning off clearing lets each Access_Rec fill add its rows to the same table instead of
        ' replacing the rows from the one before. It is switched back on after the loop.
        taTblProfile.ClearBeforeFill = False
        ' Only access records with Edit set contribute rows. An access type that matches no case
        ' fills nothing, so it ends up in the not-authorized branch below.
        Select Case tpAccessType
            Case "Full"
                taTblProfile.FillIdxAndNameActiveOnly(dsTransaction.tblProfile)
            Case "Company"
                For Each acc As Access_Rec In tpListAccess
                    If acc.Edit = True Then
                        taTblProfile.FillByCompanyIdx(dsTransaction.tblProfile, acc.IdxOfAccess)
                    End If
                Next
            Case "Location"
                For Each acc As Access_Rec In tpListAccess
                    If acc.Edit = True Then
                        taTblProfile.FillByLocationIdx(dsTransaction.tblProfile, acc.IdxOfAccess)
                    End If
                Next
            Case "Department"
                For Each acc As Access_Rec In tpListAccess
                    If acc.Edit = True Then
                        taTblProfile.FillListNameByDepartmentAccess(dsTransaction.tblProfile, acc.IdxOfAccess)
                    End If
                Next
            Case "Shift"
                For Each acc As Access_Rec In tpListAccess
                    If acc.Edit = True Then
                        taTblProfile.FillListNameByShiftAccess(dsTransaction.tblProfile, acc.IdxOfAccess)
                    End If
                Next
        End Select
        ' With no editable profile the dialog cancels itself before any control arrays are built.
        If bsTblProfile.Count = 0 Then
            MessageBox.Show(ml_string(1225, "Not Authorized to insert a transaction"), ml_string(1226, "User not authorized."), _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.DialogResult = DialogResult.Cancel
            ' Leave at once so no later step touches the closing form.
            Exit Sub
        End If
        taTblProfile.ClearBeforeFill = True
        ' When no profile is given, the first row the binding source points at is preselected.
        If origProfileIdx <> 0 Then
            origProfileNameLong = origProfileIdx
        Else
            origProfileNameLong = bsTblProfile.Current.Item("idxProfile")
        End If

        ' Every visible profile is added by long name, and the combo text is set to the one whose
        ' idxProfile matches. This does not call FillFields yet because doneLoading is still
        ' False.
        For Each profileNameLong In bsTblProfile
            cboxProfileNameLong.Items.Add(profileNameLong.item("NameLong"))
            If profileNameLong.Item("idxProfile") = origProfileNameLong Then
                cboxProfileNameLong.Text = profileNameLong.Item("NameLong")
            End If
        Next

        FillCboxTransactionType(cboxTransactionType)
        cboxTransactionType.Text = tpTransTypes(transTypeDefaultValueForInsertTime).ShortDescription

        ' The order of the controls here fixes which day row each slot index refers to.
        listDTPDay = New NumericUpDown() {nud1, nud2, nud3, nud4, nud5, nud6, nud7}
        listDTPTransTime = New DateTimePicker() {dtpTransTime1, dtpTransTime2, dtpTransTime3, dtpTransTime4, dtpTransTime5, dtpTransTime6, dtpTransTime7}
        listLabelDay = New Label() {lblDate1, lblDate2, lblDate3, lblDate4, lblDate5, lblDate6, lblDate7}
        listCheckBoxDay = New CheckBox() {cbDay1, cbDay2, cbDay3, cbDay4, cbDay5, cbDay6, cbDay7}
        ' All seven dates start at the default #12:00:00 AM# value.
        listDays = New DateTime() {#12:00:00 AM#, #12:00:00 AM#, #12:00:00 AM#, #12:00:00 AM#, #12:00:00 AM#, #12:00:00 AM#, #12:00:00 AM#}
        listNoteButton = New Button() {btnNote1, btnNote2, btnNote3, btnNote4, btnNote5, btnNote6, btnNote7}
        listNote = New String() {"", "", "", "", "", "", ""}
        ' When AM/PM display is off, the time pickers switch to 24-hour "H:mm". Otherwise they
        ' keep their designer format.
        If tpSysInfo.AMPM = False Then
            For i = 0 To 6
                listDTPTransTime(i).CustomFormat = "H:mm"
            Next
        End If
        'Set the start date
        If startBoxDate = #12:00:00 AM# Then
            ' A start date of #12:00:00 AM# means none was supplied. It then becomes today when
            ' the current pay period is in use, and the system start date otherwise.
            If TPRegistryMod.TPDataPath.currentPayPeriod = True Then
                startBoxDate = Date.Now
            Else
                startBoxDate = CType(taTblSystem.GetStartDate, DateTime)
            End If
        End If
        ' Setting this text does not refill the days during load because doneLoading is False, so
        ' FillSevenDays is called explicitly.
        lblDate.Text = startBoxDate.ToShortDateString
        FillSevenDays()

        For i = 0 To TPStationList.GetUpperBound(0)
            cboxPtrStation.Items.Add(TPStationList(i))
        Next
        cboxPtrStation.Text = stnName
        ' Fills the company, location, department and shift combos for the resolved profile.
        FillFields(origProfileNameLong)

        ' In retail mode every per-day note button and the all-notes controls are hidden.
        If tpSysInfo.Retail Then
            lblForNotes.Visible = False
            btnNote1.Visible = False
            btnNote2.Visible = False
            btnNote3.Visible = False
            btnNote4.Visible = False
            btnNote5.Visible = False
            btnNote6.Visible = False
            btnNote7.Visible = False
            btnAllNotes.Visible = False
            lblAllNotes.Visible = False
        End If
        ' From here on, any change to the date label or the profile name refills the dependent
        ' fields.
        doneLoading = True
    End Sub

    Private Sub lblCalendar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblCalendar.Click
        Dim calendarForm As SelectDateFromCalendar
        Dim selectedDate As DateTime, origDate As DateTime
        origDate = startBoxDate
        calendarForm = New SelectDateFromCalendar
        ' startBoxDate changes only when the calendar returns OK. The new label text then fires
        ' lblDate_TextChanged, which rebuilds the seven days.
        calendarForm.ShowDialog(startBoxDate, selectedDate)
        If calendarForm.DialogResult = DialogResult.OK Then
            startBoxDate = selectedDate
            lblDate.Text = selectedDate.ToShortDateString
        End If
    End Sub

    Private Sub btnQuitCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitCancel.Click
        Me.Close()
    End Sub

    Private Sub lblDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDate.TextChanged
        If doneLoading Then
            FillSevenDays()
        End If
    End Sub
    Private Sub cboxProfileNameLong_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboxProfileNameLong.TextChanged
        If doneLoading Then

            ' The typed or chosen long name is resolved to a profile index through the table
            ' adapter before the fields are filled.
            FillFields(taTblProfile.GetIdxByName(cboxProfileNameLong.Text))
        End If
    End Sub

    ''' <summary>
    ''' Each of the four combos is reloaded and set to the profile's value. A value that is not
    ''' among the loaded entries is added and the combo is locked; otherwise the combo stays
    ''' editable. Access-type rules below can lock more combos.
    ''' </summary>
    Private Sub FillFields(ByVal idxProfile As Double)
        cboxProfileNameLong.Text = taTblProfile.GetNameLong(idxProfile)
        TPFillComboBox(cboxPtrCompany, "Company")
        If cboxPtrCompany.Items.Contains(taTblCompany.GetNameCompany(taTblProfile.GetPtrCompany(idxProfile))) = False Then
            cboxPtrCompany.Items.Add(taTblCompany.GetNameCompany(taTblProfile.GetPtrCompany(idxProfile)))
            cboxPtrCompany.Text = taTblCompany.GetNameCompany(taTblProfile.GetPtrCompany(idxProfile))
            cboxPtrCompany.Enabled = False
        Else
            cboxPtrCompany.Text = taTblCompany.GetNameCompany(taTblProfile.GetPtrCompany(idxProfile))
            cboxPtrCompany.Enabled = True
        End If
        TPFillComboBox(cboxPtrLocation, "Location")
        If cboxPtrLocation.Items.Contains(taTblLocation.GetNameLocation(taTblProfile.GetPtrLocation(idxProfile))) = False Then
            cboxPtrLocation.Items.Add(taTblLocation.GetNameLocation(taTblProfile.GetPtrLocation(idxProfile)))
            cboxPtrLocation.Text = taTblLocation.GetNameLocation(taTblProfile.GetPtrLocation(idxProfile))
            cboxPtrLocation.Enabled = False
        Else
            cboxPtrLocation.Text = taTblLocation.GetNameLocation(taTblProfile.GetPtrLocation(idxProfile))
            cboxPtrLocation.Enabled = True
        End If
        TPFillComboBox(cboxPtrDepartment, "Department")
        If cboxPtrDepartment.Items.Contains(taTblDepartment.GetNameDepartment(taTblProfile.GetPtrDepartment(idxProfile))) = False Then
            cboxPtrDepartment.Items.Add(taTblDepartment.GetNameDepartment(taTblProfile.GetPtrDepartment(idxProfile)))
            cboxPtrDepartment.Text = taTblDepartment.GetNameDepartment(taTblProfile.GetPtrDepartment(idxProfile))
            cboxPtrDepartment.Enabled = False
        Else
            cboxPtrDepartment.Text = taTblDepartment.GetNameDepartment(taTblProfile.GetPtrDepartment(idxProfile))
            cboxPtrDepartment.Enabled = True
        End If
        TPFillComboBox(cboxPtrShift, "Shift")
        If cboxPtrShift.Items.Contains(taTblShift.GetNameShift(taTblProfile.GetPtrShift(idxProfile))) = False Then
            cboxPtrShift.Items.Add(taTblShift.GetNameShift(taTblProfile.GetPtrShift(idxProfile)))
            cboxPtrShift.Text = taTblShift.GetNameShift(taTblProfile.GetPtrShift(idxProfile))
            cboxPtrShift.Enabled = False
        Else
            cboxPtrShift.Text = taTblShift.GetNameShift(taTblProfile.GetPtrShift(idxProfile))
            cboxPtrShift.Enabled = True
        End If

        ' Traced by access type: Full locks nothing extra. Company locks only company. Location
        ' and Shift lock company, location and department. Department locks company, location and
        ' shift.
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

    ''' <summary>
    ''' Checking a day enables that day's amount box and note button, and unchecking disables both.
    ''' The second block simply follows the amount box's new state.
    ''' </summary>
    Private Sub cbDay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDay7.CheckedChanged, cbDay6.CheckedChanged, cbDay5.CheckedChanged, cbDay4.CheckedChanged, cbDay3.CheckedChanged, cbDay2.CheckedChanged, cbDay1.CheckedChanged

        ' The Tag is parsed as the slot index 0 to 6 into the day arrays.
        If listCheckBoxDay(Integer.Parse(sender.tag)).Checked = True Then
            listDTPDay(Integer.Parse(sender.tag)).Enabled = True
        Else
            listDTPDay(Integer.Parse(sender.tag)).Enabled = False
        End If
        If listDTPDay(Integer.Parse(sender.tag)).Enabled = True Then
            listDTPDay(Integer.Parse(sender.tag)).Enabled = True
            listNoteButton(Integer.Parse(sender.tag)).Enabled = True
        Else
            listDTPDay(Integer.Parse(sender.tag)).Enabled = False
            listNoteButton(Integer.Parse(sender.tag)).Enabled = False
        End If
    End Sub

    Private Sub btnNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNote1.Click, btnNote2.Click, btnNote3.Click, btnNote4.Click, btnNote5.Click, btnNote6.Click, btnNote7.Click
        'When a button is clicked, open a note box.
        Dim noteForm As MakeNote
        ' The note form receives that day's date label and its current note, and the returned note
        ' replaces the stored one for that day.
        noteForm = New MakeNote(listLabelDay(sender.tag).Text, listNote(sender.tag))
        listNote(sender.tag) = noteForm.GetNote
    End Sub

    Private Sub btnAllNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllNotes.Click
        ' The label and starting note passed come from the slot named by btnAllNotes' own Tag.
        Dim noteForm As MakeNote
        Dim addedNote As String

        'Make sure you pass the correct string and location to MakeNote.
        noteForm = New MakeNote(listLabelDay(sender.tag).Text, listNote(sender.tag))
        addedNote = noteForm.GetNote
        ' The single returned note overwrites all seven day notes, discarding any notes entered
        ' per day.
        For i = 0 To 6
            listNote(i) = addedNote
        Next

    End Sub

    ''' <summary>
    ''' The sign shown beside all seven day rows follows the negative checkbox: "-" when it is
    ''' checked and "+" when it is not.
    ''' </summary>
    Private Sub cboxNegative_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxNegative.CheckedChanged
        If cboxNegative.Checked Then
            lblPM1.Text = "-"
            lblPM2.Text = "-"
            lblPM3.Text = "-"
            lblPM4.Text = "-"
            lblPM5.Text = "-"
            lblPM6.Text = "-"
            lblPM7.Text = "-"
        Else
            lblPM1.Text = "+"
            lblPM2.Text = "+"
            lblPM3.Text = "+"
            lblPM4.Text = "+"
            lblPM5.Text = "+"
            lblPM6.Text = "+"
            lblPM7.Text = "+"
        End If
    End Sub

End Class
