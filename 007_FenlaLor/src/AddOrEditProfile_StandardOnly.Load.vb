Partial Public Class AddOrEditProfile_StandardOnly
    Inherits System.Windows.Forms.Form

#Region " AddOrEditProfile_StandardOnly_Load "
    '************************************************************************************************
    '* AddOrEditProfile_StandardOnly_Load
    '* 
    '************************************************************************************************
    Private Sub AddOrEditProfile_StandardOnly_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load       'handles load form
        Dim Count As Integer


        Me.taTblPerson.Fill(dsSetup.tblPerson)
        Me.taTblProfile.FillNamesIncludeDeleted(dsSetup.tblProfile)             'fill profile data table
        ' An empty table gives -1 here. ReDim to -1 makes zero-length arrays, and the loops below
        ' then do not run.
        upperBoundAllProfileNames = dsSetup.tblProfile.Count - 1                'to find bound of arrays.
        upperBoundAllPersonNames = dsSetup.tblPerson.Count - 1                  'to find the bound of arrays.

        ReDim allProfileNames(upperBoundAllProfileNames)                        'array of profile names for Profile name searches.
        ReDim allPersonNames(upperBoundAllPersonNames)                          'array of person names.
        ' allIButtons, allPtrPerson and allUserIDs are sized from the profile count, so index N
        ' matches profile row N until the sort below.
        ReDim allIButtons(upperBoundAllProfileNames)                            'array to hold all iButton numbers
        ReDim allPtrPerson(upperBoundAllProfileNames)                           'to hold all Pointers to People
        ReDim allUserIDs(upperBoundAllProfileNames)                             'holds all current UserIDs

        ' These arrays are built from the full profile and person tables before both tables are
        ' refilled below for a single edited profile. If this loop ran after that refill, the
        ' arrays would hold only the refilled rows.
        For Count = 0 To upperBoundAllProfileNames
            allProfileNames(Count) = dsSetup.tblProfile.Rows(Count).Item("NameLong")        'puts names in array
            If dsSetup.tblProfile.Rows(Count).Item("IButton") IsNot DBNull.Value Then       'add to array if not dbnull
                allIButtons(Count) = dsSetup.tblProfile.Rows(Count).Item("IButton")         'add to array if not dbnull
            Else
                allIButtons(Count) = Nothing                                                'insert nothing in array
            End If
            allPtrPerson(Count) = dsSetup.tblProfile.Rows(Count).Item("ptrPerson")          'everyone has a ptrPerson
            If dsSetup.tblProfile.Rows(Count).Item("UserID") IsNot DBNull.Value Then        'add to array if not dbnull
                allUserIDs(Count) = dsSetup.tblProfile.Rows(Count).Item("UserID")           'add to array if not dbnull
            Else
                ' A missing UserID is stored as -1 so that every slot holds a number the sort can
                ' order.
                allUserIDs(Count) = -1                                                      'insert dummy numbers in array
            End If
        Next
        For Count = 0 To upperBoundAllPersonNames                               'loop for all persons
            If Not IsDBNull(dsSetup.tblPerson.Rows(Count).Item("NameLong")) Then        'if data exists
                allPersonNames(Count) = dsSetup.tblPerson.Rows(Count).Item("NameLong")
            Else
                ' A null person name becomes "" so that no slot is left as Nothing.
                allPersonNames(Count) = ""
            End If
        Next
        ' Sorting only allUserIDs breaks its index match with the other profile arrays, so it can
        ' be used only as a set of values. Rows without a UserID hold -1, which sorts first. For
        ' example, IDs 12, none and 5 become -1, 5, 12, so the highest ID is the last element.
        Array.Sort(allUserIDs)                                                  'sort array so we can see what the next highest is.



        '----Get data for and fill Holidays, PayTypes, Department, Location, Company, Shift
        taTblHolidays.FillIdxAndName(dsSetup.tblHolidays)                       'fill the holidays data table
        taTblPayType.FillIdxAndName(dsSetup.tblPayType)                         'fills payType
        taTblDepartment.Fill(dsSetup.tblDepartment)                             'fills department        
        taTblCompany.FillIdxAndName(dsSetup.tblCompany)                         'fills company        
        taTblShift.FillIdxAndNameOnly(dsSetup.tblShift)                       'fills shift
        Me.taTblLocation.Fill(dsSetup.tblLocation)                                       'fills Location 

        ' These three lists line up by index: 0 is start date, 1 is end date, 2 is birth date.
        listCalendar = New Label() {lblDateStart, lblDateEnd, lblDateBirthCal}
        listDateValue = New TextBox() {txtDateStartValue, txtDateEndValue, txtDateBirthValue}
        listBtnDelete = New Button() {btnDeleteDateStart, btnDeleteDateEnd, btnDeleteDateBirth}
        ' A Nothing Date is Date.MinValue and marks an empty date slot.
        listCurrDate = New Date() {Nothing, Nothing, Nothing}

        '--company
        TPUtilityMod.TPFillComboBox(cboxPtrCompany, "Company")                  'Fill company from table and add items not there
        ' The default is set after the fill so that the default name is shown for a new profile.
        ' Editing overwrites it below.
        cboxPtrCompany.Text = Me.taTblCompany.GetDefaultName()                                 'set default.
        TPUtilityMod.TPFillComboBox(cboxPtrLocation, "Location")                  'Fill Location from table and add items not there
        cboxPtrLocation.Text = Me.taTblLocation.GetDefaultName()                                 'set default.
        '--department
        TPUtilityMod.TPFillComboBox(cboxPtrDepartment, "Department")                  'Fill department from table and add items not there
        cboxPtrDepartment.Text = Me.taTblDepartment.GetDefaultName()                          'set default.
        TPUtilityMod.TPFillComboBox(cboxPtrShift, "Shift")
        cboxPtrShift.Text = Me.taTblShift.GetDefaultName()



        ' The first pay type becomes the default text. With no pay types, the text is left
        ' unchanged.
        Dim isFirstItem As Boolean = True
        For Each item As Object In bsTblPayType                                 'cycle thru bsTblPayType filling paytype
            cboxPtrPayType.Items.Add(item("NamePayType"))                       'add to comboboxes with all pay types.
            If isFirstItem Then
                cboxPtrPayType.Text = item("NamePayType")
                isFirstItem = False
            End If
        Next

        ' The first holiday becomes the default text in the same way.
        isFirstItem = True
        For Each item As Object In bsTblHolidays                                'cycle thru bsHoliday filling holidays
            cboxPtrHoliday.Items.Add(item("NameHoliday"))                       'add to comboboxes with all holidays.
            If isFirstItem Then
                cboxPtrHoliday.Text = item("NameHoliday")                       'put first in combobox

                isFirstItem = False
            End If
        Next

        ' A nonzero idx loads that profile for editing. Zero starts a new profile.
        If idx <> 0 Then
            Me.Text = MLString.ml_string(1003, "Edit an Existing Employee Profile")
            taTblProfile.FillByIdx(dsSetup.tblProfile, idx)         'fill profile tbl (for this one client)
            '--fill tblPerson data table with all the data for the person
            taTblPerson.FillByIdx(dsSetup.tblPerson, bsTblProfile.Current("ptrPerson")) '--filles dsSetup.tblPerson with people based on the profile pointer
            If bsTblPerson.Current("NameFirst") IsNot DBNull.Value Then         'if data exists
                txtFirstName.Text = bsTblPerson.Current("NameFirst")            'get the first name
            End If
            If bsTblPerson.Current("NameLast") IsNot DBNull.Value Then          'if data exists
                txtLastName.Text = bsTblPerson.Current("NameLast")              'get the last name
            End If
            If bsTblPerson.Current("NameMiddle") IsNot DBNull.Value Then        'if data exists
                txtMiddleName.Text = bsTblPerson.Current("NameMiddle")          'get the middle name
            End If
            originalName = bsTblProfile.Current("NameLong")                     'sets originalname for form and buttonclick code
            originalLunch = bsTblProfile.Current("AutoLunchTime")
            txtNameLong.Text = originalName
            cboxPtrCompany.Text = Me.taTblCompany.GetNameByIdx(CDec(CDbl(bsTblProfile.Current("ptrCompany"))))                          'get company 
            cboxPtrDepartment.Text = Me.taTblDepartment.GetNameByIdx(CDec(CDbl(bsTblProfile.Current("ptrDepartment"))))                 'get department
            cboxPtrLocation.Text = Me.taTblLocation.GetNameByIdx(CDec(CDbl(bsTblProfile.Current("ptrLocation"))))                          'get Location
            cboxPtrShift.Text = Me.taTblShift.GetNameByIdx(CDec(CDbl(bsTblProfile.Current("ptrShift"))))
            If bsTblProfile.Current("ptrPayType") IsNot DBNull.Value Then       'if ptr exists the fill the paytype datatable and fill the combobox
                ' The combo items were already copied from bsTblPayType above. Refilling the table
                ' here changes only the shown text, not the list.
                Me.taTblPayType.FillByIdxAndName(dsSetup.tblPayType, CDec(CDbl(bsTblProfile.Current("ptrPayType"))))            'get PayType
                cboxPtrPayType.Text = bsTblPayType.Current("NamePayType")
            End If
            If bsTblProfile.Current("ptrHoliday") IsNot DBNull.Value Then       'if ptr exists then fill the holiday datatable and fill the combobox
                ' As with pay type, the holiday combo list was built before this refill, so only
                ' its text is set.
                Me.taTblHolidays.FillByIdxAndName(dsSetup.tblHolidays, CDec(CDbl(bsTblProfile.Current("ptrHoliday"))))          'get Holiday
                cboxPtrHoliday.Text = bsTblHolidays.Current("NameHoliday")
            End If
            If bsTblProfile.Current("Active") Then                              'Active?
                cbActive.Checked = True
            Else
                cbActive.Checked = False
            End If
            txtNameDisplay.Text = bsTblProfile.Current("NameDisplay")
            If bsTblProfile.Current("Ibutton") IsNot DBNull.Value Then          'if data exists in Ibutton
                txtIButton.Text = bsTblProfile.Current("Ibutton")               'put ibutton there
                originalIButton = txtIButton.Text
            End If
            txtUserId.Text = ""
            If bsTblProfile.Current("IDEnable") Then
                cbUserIDEnable.Checked = True
                '----------------
                If Not IsDBNull(bsTblProfile.Current.ITem("UserID")) Then
                    txtUserId.Text = bsTblProfile.Current("UserID")
                    ' This pads short IDs to four digits, so 7 shows as "0007". Values of four or
                    ' more digits are left as they are.
                    txtUserId.Text = txtUserId.Text.PadLeft(4, "0"c)
                End If
                originalUserId = txtUserId.Text
                '-----------------
            Else
                cbUserIDEnable.Checked = False
                If Not IsDBNull(bsTblProfile.Current.ITem("UserID")) Then
                    ' The stored UserID is shown even when ID entry is disabled, and
                    ' originalUserId is taken in both branches.
                    txtUserId.Text = bsTblProfile.Current("UserID")
                    txtUserId.Text = txtUserId.Text.PadLeft(4, "0"c)
                End If
                originalUserId = txtUserId.Text
            End If

            If bsTblProfile.Current("AutoLunch") Then
                cbAutoLunchEnable.Checked = True
                ' A NumericUpDown rejects a value outside its Minimum and Maximum, so the stored
                ' lunch time must fall in that range.
                numUDAutoLunchTime.Value = bsTblProfile.Current("AutoLunchTime")
            Else
                cbAutoLunchEnable.Checked = False
            End If


            '--Get the PIN number information
            If bsTblProfile.Current("PINEnable") Then
                cbPINNumberEnable.Checked = True
                txtPINNumber.Text = bsTblProfile.Current("PIN")
                ' The PIN is padded the same way, so 42 shows as "0042".
                txtPINNumber.Text = txtPINNumber.Text.PadLeft(4, "0"c)
            Else
                cbPINNumberEnable.Checked = False
            End If

            If bsTblProfile.Current("QuickbooksID") IsNot DBNull.Value Then     'if data exists
                txtQuickbooksID.Text = bsTblProfile.Current("QuickbooksID")
            End If

            Me.payRate = bsTblProfile.Current("PayRate")                        'put payrate.  
            ' FormatNumber with 2 decimals turns 12.5 into "$12.50".
            Me.txtPayRate.Text = "$" & FormatNumber(Me.payRate, 2)              'put on label
            Me.payRate1 = Me.GetPayRate(bsTblProfile.Current("PayRate1"))
            Me.txtPayRate1.Text = "$" & FormatNumber(Me.payRate1, 2)
            Me.payRate2 = Me.GetPayRate(bsTblProfile.Current("PayRate2"))
            Me.txtPayRate2.Text = "$" & FormatNumber(Me.payRate2, 2)
            Me.payRate3 = Me.GetPayRate(bsTblProfile.Current("PayRate3"))
            Me.txtPayRate3.Text = "$" & FormatNumber(Me.payRate3, 2)
            Me.payRate4 = Me.GetPayRate(bsTblProfile.Current("PayRate4"))
            Me.txtPayRate4.Text = "$" & FormatNumber(Me.payRate4, 2)
            Me.payRate5 = Me.GetPayRate(bsTblProfile.Current("PayRate5"))
            Me.txtPayRate5.Text = "$" & FormatNumber(Me.payRate5, 2)
            Me.payRate6 = Me.GetPayRate(bsTblProfile.Current("PayRate6"))
            Me.txtPayRate6.Text = "$" & FormatNumber(Me.payRate6, 2)


            If bsTblProfile.Current("Title") IsNot DBNull.Value Then            'if data exists
                txtTitle.Text = bsTblProfile.Current("Title")
            End If
            If bsTblProfile.Current("AltID") IsNot DBNull.Value Then            'if data exists
                txtAltID.Text = bsTblProfile.Current("AltID")
            End If
            If bsTblProfile.Current("DateStart") IsNot DBNull.Value Then        'if data exists
                listCurrDate(0) = bsTblProfile.Current("DateStart")             'get the date
                listDateValue(0).Text = listCurrDate(0).ToShortDateString
                listBtnDelete(0).Visible = True
            End If
            If bsTblProfile.Current("DateEnd") IsNot DBNull.Value Then          'if data exists
                listCurrDate(1) = bsTblProfile.Current("DateEnd")               'get datee
                listDateValue(1).Text = listCurrDate(1).ToShortDateString
                listBtnDelete(1).Visible = True
            End If
            If bsTblProfile.Current("ForcedInOut") Then
                cbForcedInOut.Checked = True
            End If
            If bsTblProfile.Current("SnapToEnable") Then
                cbSnapToEnable.Checked = True
            End If
            If bsTblProfile.Current("OnTimeEnable") Then
                cbOnTimeEnable.Checked = True
            End If
            If bsTblPerson.Current("Address") IsNot DBNull.Value Then           'if data exists
                txtAddress.Text = bsTblPerson.Current("Address")                'get the Address
            End If
            If bsTblPerson.Current("Phone") IsNot DBNull.Value Then            'if data exists
                txtPhone.Text = bsTblPerson.Current("Phone")                    'get the phone
            End If
            If bsTblPerson.Current("SSN") IsNot DBNull.Value Then               'if data exists
                txtSSN.Text = bsTblPerson.Current("SSN")                        'get the SSN
            End If
            If bsTblPerson.Current("DateBirth") IsNot DBNull.Value Then         'if data exists
                listCurrDate(2) = bsTblPerson.Current("DateBirth")              'get the BirthDate
                listDateValue(2).Text = listCurrDate(2).ToShortDateString
                listBtnDelete(2).Visible = True
            End If

            iBColor = ""                                'blank ibutton color
            If Not IsDBNull(bsTblProfile.Current.Item("iButtonColor")) Then     'if ibutton color there
                iBColor = bsTblProfile.Current.Item("iButtonColor")             'get ibutton color
            End If
            ' A profile with no iButton text shows no colour, even if a colour is stored.
            If txtIButton.Text.Trim = "" Then           'If ibutton text is blank..
                iBColor = ""                            '...set to blank
            End If
            ' All pictures are hidden first so that at most one is visible. A colour not listed
            ' below, including "", shows none.
            PicBlack.Visible = False 'resets all pic's to not visible.
            PicBlue.Visible = False
            PicGray.Visible = False
            PicGreen.Visible = False
            PicYellow.Visible = False
            PicPurple.Visible = False
            PicOrange.Visible = False
            PicRed.Visible = False
            PicBrown.Visible = False
            PicPeach.Visible = False
            PicTeal.Visible = False
            PicLightBlue.Visible = False
            Select Case iBColor                         'Show the iButton Color if it is set
                Case "Black"
                    PicBlack.Visible = True
                Case "Red"
                    PicRed.Visible = True
                Case "Yellow"
                    PicYellow.Visible = True
                Case "Green"
                    PicGreen.Visible = True
                Case "Blue"
                    PicBlue.Visible = True
                Case "Purple"
                    PicPurple.Visible = True
                Case "Orange"
                    PicOrange.Visible = True
                Case "Gray"
                    PicGray.Visible = True
                Case "Brown"
                    PicBrown.Visible = True
                Case "Peach"
                    PicPeach.Visible = True
                Case "Teal"
                    PicTeal.Visible = True
                ' "Light Blue" must match with its space to show this picture.
                Case "Light Blue"
                    PicLightBlue.Visible = True
            End Select

            cbActive.Select()
        Else            'for adding a new employee profile, set focus to name long
            ' Both binding sources get a new current row when adding, since no existing profile or
            ' person is loaded.
            Me.bsTblProfile.Position = Me.bsTblProfile.IndexOf(Me.bsTblProfile.AddNew())
            Me.bsTblPerson.Position = Me.bsTblPerson.IndexOf(Me.bsTblPerson.AddNew())
            txtNameLong.Select() 'new one so set focus to name long
        End If

        ' Retail setups hide snap-to, on-time and pay rates.
        If tpSysInfo.Retail Then                    'some things for retail only
            cbSnapToEnable.Visible = False
            cbOnTimeEnable.Visible = False
            gboxPayRates.Visible = False
        Else
            cbSnapToEnable.Visible = True           'some things normally hidden....
            cbOnTimeEnable.Visible = True
            gboxPayRates.Visible = True
            ' When shown, the pay rate group can be edited only if fixed pay rate amounts are
            ' enabled.
            If TPUtilityMod.TPEnableFixedPayRateAmount Then
                gboxPayRates.Enabled = True
            Else
                gboxPayRates.Enabled = False
            End If
        End If
        ' Only the label text changes for Australian setups. The holiday data is the same.
        If tpSysInfo.Australian Then
            lblPtrHoliday.Text = "Public Holiday:"
        End If

        ToolTip1.SetToolTip(lblUserID, MLString.ml_string(1022, "The User ID is used primarily to clock in and out at a Vetro timeclock or at ZalvaRex PC if 'Enable User ID Entry' is checked.") & _
               vbCrLf & MLString.ml_string(1023, "Note: Each employee’s User ID must be unique and should not be changed once transactions have been created by the employee,") & _
               vbCrLf & MLString.ml_string(1024, "because the employee’s transactions are identified by their User ID or iButton number."))

        Me.CheckforRepconExport()       'set checkbox

        ' This is set last so that code checking it sees True only after every control is filled.
        Me.doneLoading = True           'denote done loading code.
    End Sub
#End Region

End Class
