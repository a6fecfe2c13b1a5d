' Sets up the payroll profile add/edit form and keeps its enabled controls in step with their
' checkboxes. On load it copies the name, iButton, person pointer, profile type and user ID of
' every profile, deleted ones included, into parallel arrays for duplicate checks. It then fills
' the lookup tables and combo boxes with their defaults. It either loads the profile whose idx is
' set into the controls or adds a blank row. The start and end dates are held in index-parallel
' arrays (0 = start, 1 = end), and the delete buttons find their slot through their Tag.
Partial Public Class AddOrEditPayrollProfile
    Inherits System.Windows.Forms.Form

    Private Sub AddOrEditPayrollProfile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim loc As Integer
        Dim b As Boolean

        'Cache all the names and acc_levels in existence in this database so that we
        'can check for duplicates in real time
        Me.taTblProfile.FillNamesIncludeDeleted(Me.DsSetup.tblProfile)
        ' With no profiles the upper bound is -1, so each ReDim makes an empty array and the loop
        ' below does not run.
        Me.upperBoundAllProfileNames = Me.DsSetup.tblProfile.Count - 1
        ReDim Me.allProfileNames(Me.upperBoundAllProfileNames)
        ReDim Me.allIButtons(Me.upperBoundAllProfileNames)
        ReDim Me.allPtrPerson(Me.upperBoundAllProfileNames)
        ReDim Me.allProfileTypes(Me.upperBoundAllProfileNames)
        ReDim Me.allUserIDs(Me.upperBoundAllProfileNames)
        For loc = 0 To Me.upperBoundAllProfileNames
            Me.allProfileNames(loc) = Me.DsSetup.tblProfile.Rows(loc).Item("NameLong")
            If Not (Me.DsSetup.tblProfile.Rows(loc).Item("IButton") Is System.DBNull.Value) Then
                Me.allIButtons(loc) = Me.DsSetup.tblProfile.Rows(loc).Item("IButton")
            Else
                Me.allIButtons(loc) = Nothing
            End If
            Me.allPtrPerson(loc) = Me.DsSetup.tblProfile.Rows(loc).Item("ptrPerson")
            Me.allProfileTypes(loc) = Me.DsSetup.tblProfile.Rows(loc).Item("ProfileType")  'Used to filter out Department Profiles
            If Not (Me.DsSetup.tblProfile.Rows(loc).Item("UserID") Is System.DBNull.Value) Then
                Me.allUserIDs(loc) = Me.DsSetup.tblProfile.Rows(loc).Item("UserID")
            Else
                ' Null user IDs become -1, so after the sort they come first; for example {5, -1,
                ' 3} becomes {-1, 3, 5}.
                Me.allUserIDs(loc) = -1     'Non-existent UserID
            End If
        Next
        ' Only allUserIDs is sorted, so after this a position in it no longer matches the same
        ' position in the other four arrays; its values can only be looked up by value.
        Array.Sort(Me.allUserIDs)

        'Populate the dropdown lists
        Me.taTblHolidays.FillIdxAndName(Me.DsSetup.tblHolidays)
        Me.taTblPayType.FillIdxAndName(Me.DsSetup.tblPayType)
        Me.taTblDepartment.FillAndSort(Me.DsSetup.tblDepartment)
        Me.taTblCompany.FillIdxAndName(Me.DsSetup.tblCompany)
        Me.taTblShift.FillIdxAndNameOnly(Me.DsSetup.tblShift)
        Me.taTblLocation.FillAndSort(Me.DsSetup.tblLocation)

        'Populate the array of Calendar labels, and the array of date value labels, so we
        'set up all the date values as a loop
        Me.listCalendar = New Label() {Me.lblStartDate, Me.lblEndDate}
        Me.listDateValue = New Label() {Me.lblDateStartValue, Me.lblDateEndValue}
        Me.listBtnDelete = New Button() {Me.btnDeleteDateStart, Me.btnDeleteDateEnd}
        Me.listCurrDate = New DateTime() {DateTime.MinValue, DateTime.MinValue}
        'since we've got the data already, we only have to fill the combo boxes once. the other drop-downs were
        'not filled in the setup procedure, so we fill them here, once.
        TPFillComboBox(Me.cboxPtrCompany, "Company")
        Me.cboxPtrCompany.Text = Me.taTblCompany.GetDefaultName
        TPFillComboBox(Me.cboxPtrLocation, "Location")
        Me.cboxPtrLocation.Text = Me.taTblLocation.GetDefaultName
        TPFillComboBox(Me.cboxPtrDepartment, "Department")
        Me.cboxPtrDepartment.Text = Me.taTblDepartment.GetDefaultName
        TPFillComboBox(Me.cboxPtrShift, "Shift")
        Me.cboxPtrShift.Text = Me.taTblShift.GetDefaultName

        'quick fill pay type and holiday combo boxes
        b = True
        ' The first item seen becomes the default text; an empty binding source leaves the combo
        ' box text unchanged.
        For Each item In Me.bsTblPayType
            Me.cboxPtrPayType.Items.Add(item.item("NamePayType"))
            'First time through, set the default text=
            If b Then
                Me.cboxPtrPayType.Text = item.item("NamePayType")
                b = False
            End If
        Next
        b = True
        For Each item In Me.bsTblHolidays
            Me.cboxPtrHoliday.Items.Add(item.item("NameHoliday"))
            'First time through, set the default text=
            If b Then
                Me.cboxPtrHoliday.Text = item.item("NameHoliday")
                b = False
            End If
        Next

        ' A nonzero idx converts to True and selects edit mode; zero means a new profile is being
        ' added.
        If Me.idx Then  'We are editing an existing record--fill all fields appropriately
            Me.Text = "Edit an existing Payroll Profile"

            'Get the row of data to display
            Me.taTblProfile.FillByIdx(Me.DsSetup.tblProfile, Me.idx)
            Me.originalName = Me.bsTblProfile.Current.Item("NameLong")
            Me.originalLunch = Me.bsTblProfile.Current.Item("AutoLunchTime")
            'Fill in values of all the fields, and adjust the style parameters on all controls if needed
            Me.txtNameLong.Text = Me.originalName
            ' The stored pointer is parsed to a number and turned back into a display name so it
            ' matches the combo box entries filled above.
            Me.cboxPtrCompany.Text = Me.taTblCompany.GetNameByIdx(Double.Parse(Me.bsTblProfile.Current.Item("ptrCompany")))
            Me.cboxPtrDepartment.Text = Me.taTblDepartment.GetNameByIdx(Double.Parse(Me.bsTblProfile.Current.Item("ptrDepartment")))
            Me.cboxPtrLocation.Text = Me.taTblLocation.GetNameByIdx(Double.Parse(Me.bsTblProfile.Current.Item("ptrLocation")))
            Me.cboxPtrShift.Text = Me.taTblShift.GetNameByIdx(Double.Parse(Me.bsTblProfile.Current.Item("ptrShift")))
            If Not Me.bsTblProfile.Current.Item("ptrPayType") Is System.DBNull.Value Then
                ' This refills tblPayType with just the profile's pay type so Current gives its
                ' name; the combo box items were already copied, so the full list stays available.
                Me.taTblPayType.FillByIdxAndName(Me.DsSetup.tblPayType, Double.Parse(Me.bsTblProfile.Current.Item("ptrPayType")))
                Me.cboxPtrPayType.Text = Me.bsTblPayType.Current.Item("NamePayType")
            End If
            If Not Me.bsTblProfile.Current.Item("ptrHoliday") Is System.DBNull.Value Then
                Me.taTblHolidays.FillByIdxAndName(Me.DsSetup.tblHolidays, Double.Parse(Me.bsTblProfile.Current.Item("ptrHoliday")))
                Me.cboxPtrHoliday.Text = Me.bsTblHolidays.Current.Item("NameHoliday")
            End If
            If Me.bsTblProfile.Current.Item("Active") Then
                Me.cbActive.Checked = True
            Else
                Me.cbActive.Checked = False
            End If
            Me.txtNameDisplay.Text = Me.bsTblProfile.Current.Item("NameDisplay")
            If Not Me.bsTblProfile.Current.Item("ibutton") Is System.DBNull.Value Then
                ' The displayed iButton is the three stored parts joined in order: iButtonCS,
                ' ibutton, then iButtonFamily.
                Me.txtIButton.Text = Me.bsTblProfile.Current.Item("iButtonCS") & Me.bsTblProfile.Current.Item("ibutton") & Me.bsTblProfile.Current.Item("iButtonFamily")
                Me.originalIButton = Me.txtIButton.Text
            End If

            'UserID section--set enabled/disabled and pad to correct length
            Me.txtUserId.Text = ""
            ' Both branches load and pad the user ID the same way; only the checkbox state
            ' differs, and originalUserId stays empty when UserID is null.
            If Me.bsTblProfile.Current.Item("IDEnable") Then
                Me.cbUserIDEnable.Checked = True
                If Not IsDBNull(Me.bsTblProfile.Current.Item("UserID")) Then
                    Me.txtUserId.Text = Me.bsTblProfile.Current.Item("UserID")
                    ' Left-pads with zeros to the configured length; for example, with a length of
                    ' 5, UserID 42 shows as "00042".
                    Me.txtUserId.Text = Me.txtUserId.Text.PadLeft(tpSysInfo.UserIDLength, "0")
                End If
                Me.originalUserId = Me.txtUserId.Text
            Else
                Me.cbUserIDEnable.Checked = False
                If Not IsDBNull(Me.bsTblProfile.Current.Item("UserID")) Then
                    Me.txtUserId.Text = Me.bsTblProfile.Current.Item("UserID")
                    Me.txtUserId.Text = Me.txtUserId.Text.PadLeft(tpSysInfo.UserIDLength, "0")
                End If
                Me.originalUserId = Me.txtUserId.Text
            End If

            'AutoLunch section
            If Me.bsTblProfile.Current.Item("AutoLunch") Then
                Me.cbAutoLunchEnable.Checked = True
                ' NumericUpDown throws ArgumentOutOfRangeException if the stored lunch time falls
                ' outside the control's Minimum and Maximum.
                Me.numUDAutoLunchTime.Value = Me.bsTblProfile.Current.Item("AutoLunchTime")
            Else
                Me.cbAutoLunchEnable.Checked = False
            End If

            If Me.bsTblProfile.Current.Item("PINEnable") Then
                Me.cbPINNumberEnable.Checked = True
                Me.txtPINNumber.Text = Me.bsTblProfile.Current.Item("PIN")
            Else
                Me.cbPINNumberEnable.Checked = False
            End If

            If Not Me.bsTblProfile.Current.Item("QuickbooksID") Is System.DBNull.Value Then
                Me.txtQuickbooksID.Text = Me.bsTblProfile.Current.Item("QuickbooksID")
            End If

            Me.payRate = Me.bsTblProfile.Current.Item("PayRate")
            ' The raw rate stays in payRate while the box shows a two-decimal dollar string; for
            ' example, 12.5 shows as "$12.50".
            Me.txtPayRate.Text = "$" & FormatNumber(Me.payRate, 2)
            If Not Me.bsTblProfile.Current.Item("Title") Is System.DBNull.Value Then
                Me.txtTitle.Text = Me.bsTblProfile.Current.Item("Title")
            End If
            If Not Me.bsTblProfile.Current.Item("AltID") Is System.DBNull.Value Then
                Me.txtAltID.Text = Me.bsTblProfile.Current.Item("AltID")
            End If

            'EffectiveDate section
            If Not Me.bsTblProfile.Current.Item("DateStart") Is System.DBNull.Value Then
                ' A slot left at DateTime.MinValue means no date, so the delete button is shown
                ' only for a date that is actually stored.
                Me.listCurrDate(0) = Me.bsTblProfile.Current.Item("DateStart")
                Me.listDateValue(0).Text = Me.listCurrDate(0).ToShortDateString
                Me.listBtnDelete(0).Visible = True
            End If
            If Not Me.bsTblProfile.Current.Item("DateEnd") Is System.DBNull.Value Then
                Me.listCurrDate(1) = Me.bsTblProfile.Current.Item("DateEnd")
                Me.listDateValue(1).Text = Me.listCurrDate(1).ToShortDateString
                Me.listBtnDelete(1).Visible = True
            End If

            'Transaction options
            If Me.bsTblProfile.Current.Item("ForcedInOut") Then Me.cbForcedInOut.Checked = True
            If Me.bsTblProfile.Current.Item("SnapToEnable") Then Me.cbSnapToEnable.Checked = True
            If Me.bsTblProfile.Current.Item("OnTimeEnable") Then Me.cbOnTimeEnable.Checked = True

            'first, reset the True iButtonColor var in TransMod so we don't spuriously get
            'an iButtonColor that should redraw because it matches the current iButtonColor of the profile
            iBColor = ""
            If Not IsDBNull(Me.bsTblProfile.Current.Item("iButtonColor")) Then
                iBColor = Me.bsTblProfile.Current.Item("iButtonColor")
            End If
            If Me.txtIButton.Text.Trim = "" Then
                iBColor = ""
            End If

            ' All twelve colour pictures are hidden first; the Select Case then shows at most one,
            ' and an empty or unrecognised colour leaves them all hidden.
            Me.PicBlack.Visible = False
            Me.PicBlue.Visible = False
            Me.PicGray.Visible = False
            Me.PicGreen.Visible = False
            Me.PicYellow.Visible = False
            Me.PicPurple.Visible = False
            Me.PicOrange.Visible = False
            Me.PicRed.Visible = False
            Me.PicBrown.Visible = False
            Me.PicPeach.Visible = False
            Me.PicTeal.Visible = False
            Me.PicLightBlue.Visible = False
            Select Case iBColor
                Case "Black"             'PICBOX = Black
                    Me.PicBlack.Visible = True
                Case "Red"              'PICBOX = Red
                    Me.PicRed.Visible = True
                Case "Yellow"
                    Me.PicYellow.Visible = True
                Case "Green"
                    Me.PicGreen.Visible = True
                Case "Blue"
                    Me.PicBlue.Visible = True
                Case "Purple"
                    Me.PicPurple.Visible = True
                Case "Orange"
                    Me.PicOrange.Visible = True
                Case "Gray"
                    Me.PicGray.Visible = True
                Case "Brown"
                    Me.PicBrown.Visible = True
                Case "Peach"
                    Me.PicPeach.Visible = True
                Case "Teal"
                    Me.PicTeal.Visible = True
                Case "LightBlue"             'PICBOX = Light Blue
                    Me.PicLightBlue.Visible = True
            End Select
            ' Focus is set last because the CheckedChanged handlers above may already have moved
            ' focus to the user ID or lunch time field.
            Me.cbActive.Select()
        Else    'We are adding a new record--initialize all fields with defaults
            ' AddNew returns the new row, and setting Position to its index makes it Current for
            ' the save code that reads bsTblProfile.
            Me.bsTblProfile.Position = Me.bsTblProfile.IndexOf(Me.bsTblProfile.AddNew())
            Me.txtNameLong.Select()
        End If

    End Sub

    Private Sub btnCalendar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Don't do anything here because the date handling routine uses a different procedure
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteDateStart.Click, _
         btnDeleteDateEnd.Click

        Dim loc As Integer

        ' The button's Tag must parse to 0 for the start date or 1 for the end date, matching the
        ' order of the list arrays built in Load.
        loc = Integer.Parse(sender.tag)
        Me.listBtnDelete(loc).Visible = False
        ' CDate(Nothing) yields DateTime.MinValue, the same empty-date value the slots start with
        ' in Load.
        Me.listCurrDate(loc) = CDate(Nothing)
        Me.listDateValue(loc).Text = ""
        ' Focus goes back to that slot's calendar label so a new date can be picked right away.
        Me.listCalendar(loc).Select()
    End Sub

    Private Sub cbUserIDEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbUserIDEnable.CheckedChanged
        ' This also runs during Load whenever the stored IDEnable value changes the checkbox,
        ' which is why Load reselects its own focus target at the end.
        If Me.cbUserIDEnable.Checked Then
            Me.txtUserId.Enabled = True
            Me.txtUserId.Select()
        Else
            Me.txtUserId.Enabled = False
        End If
    End Sub

    Private Sub cbAutoLunchEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAutoLunchEnable.CheckedChanged
        ' The lunch time field is disabled rather than cleared, so an unchecked box keeps the last
        ' value shown.
        If Me.cbAutoLunchEnable.Checked Then
            Me.numUDAutoLunchTime.Enabled = True
            Me.numUDAutoLunchTime.Select()
        Else
            Me.numUDAutoLunchTime.Enabled = False
        End If
    End Sub

End Class
