Imports System.IO

Partial Public Class AddOrEditProfile_StandardOnly
    Inherits System.Windows.Forms.Form

    Private Sub btnQuitSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitSave.Click

        Dim loopChoice As Integer
        Dim tempNewProfileIdx As Double
        Dim tempNewPersonIdx As Double

        'Generate a unique number for tblProfile.idxProfile column
        If idx = 0 Then
            ' idx 0 marks a new profile, so a key is generated. When editing, the existing key is
            ' reused.
            tempNewProfileIdx = TPGENPRIMARYKEY()
        Else
            tempNewProfileIdx = idx
        End If

        'Make sure required field NameLong has an entry
        Dim longName As String = Me.txtNameLong.Text
        If txtNameLong.Text = "" Then
            tabctrlAddOrEditPayrollProfile.SelectedIndex = 0
            MessageBox.Show(Ml_String(990, "You must enter a name of a Profile."), _
                            Ml_String(935, "Required field missing"), _
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtNameLong.Select()
            Exit Sub
        End If

        If longName.Contains("""") OrElse longName.Contains("*") Then
            MessageBox.Show(Ml_String(968, "The name of a Profile may not contain a") + vbCr + _
                            Ml_String(937, "double quote or a star"), Ml_String(938, "Illegal character"), _
                                      MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.tabctrlAddOrEditPayrollProfile.SelectedIndex = 0
            txtNameLong.Select()
            Exit Sub
        End If

        'Test for duplicate NameLongs and idxProfiles prior to a record save.  
        'These are errors that must be corrected by the user.  Otherwise,
        'the record will fail to load into the DB due to the Primary key
        'requirement limiting duplicates.
        If idx = 0 OrElse (idx <> 0 And longName <> originalName) Then
            ' New names and renamed ones must differ from every profile name and every person
            ' name, because both tables get the same NameLong.
            If allProfileNames.Contains(longName) OrElse allPersonNames.Contains(longName) Then
                'A matching name exists, modify current name entry and render a message
                txtNameLong.Text = longName & "(" & versionName & ")"

                ' versionName is a form field, so the suffix keeps counting across clicks.
                ' Example: "Smith" and "Smith(1)" are taken and versionName starts at 1, so the
                ' box ends as "Smith(2)".
                While allProfileNames.Contains(txtNameLong.Text) OrElse allPersonNames.Contains(txtNameLong.Text) = True
                    'While a matching name exists, increase version number
                    versionName = versionName + 1
                    txtNameLong.Text = longName & "(" & versionName & ")"
                End While

                tabctrlAddOrEditPayrollProfile.SelectedIndex = 0
                MessageBox.Show(Ml_String(969, "Please note the change in Long Name due to a duplicate name.") + vbCr + _
                                Ml_String(970, "You may change this value"), "", _
                                MessageBoxButtons.OK, MessageBoxIcon.Stop)
                txtNameLong.Select()
                ' The save stops so the user can accept or edit the suggested name. On the next
                ' click it differs from originalName and is checked again.
                Exit Sub
            End If
        End If

        If Me.cbPINNumberEnable.Checked AndAlso IsNumeric(Me.txtPINNumber.Text) = False Then
            MsgBox(Ml_String(1032, "Invalid entry in PIN number field."), MsgBoxStyle.Exclamation)
            Me.txtPINNumber.Focus()
            Exit Sub
        End If

        'Commence save of record
        bsTblProfile.Current("NameLong") = txtNameLong.Text
        bsTblPerson.Current("NameLong") = txtNameLong.Text

        bsTblProfile.Current("Active") = Me.cbActive.Checked

        ' Single quotes in the display name become spaces, e.g. "O'Neil" becomes "O Neil".
        If Me.txtNameDisplay.Text.Contains("'") Then
            txtNameDisplay.Text = txtNameDisplay.Text.Replace("'", " ")
        End If
        bsTblProfile.Current("NameDisplay") = txtNameDisplay.Text

        'BRING IN IBUTTON NUMBER
        If txtIButton.Text <> "" Then
            'Check for iButton probably magnetically swiped from manual card swap
            If txtIButton.Text.Trim.Length = 16 Then
                ' A 16-character entry is split as checksum (0-1), serial (2-13) and family
                ' (14-15).
                bsTblProfile.Current("iButtonFamily") = txtIButton.Text.Trim.Substring(14, 2)
                bsTblProfile.Current("iButton") = txtIButton.Text.Trim.Substring(2, 12)
                bsTblProfile.Current("iButtonCS") = txtIButton.Text.Trim.Substring(0, 2)
            Else
                ' Shorter entries get family "01" appended before tpCompleteiButton builds the
                ' full value, which the substrings below expect to be at least 16 characters long.
                Dim completedIB As String = txtIButton.Text.Trim & "01"
                completedIB = tpCompleteiButton(completedIB)
                bsTblProfile.Current("iButtonFamily") = completedIB.Substring(14, 2)
                bsTblProfile.Current("iButton") = completedIB.Substring(2, 12)
                bsTblProfile.Current("iButtonCS") = completedIB.Substring(0, 2)
            End If
        Else
            'Need to define a null entry. Null is not allowed
            'in this field in iButton field. Length of this
            'field is digitized and null presents a length
            'error. In effect, deal with a truly missing iButton
            'number as a zero length field, i.e., "".
            bsTblProfile.Current("iButton") = ""
        End If

        'BRING IN COMPANY RECORD
        taTblCompany.FillByNameAndIdx(dsSetup.tblCompany, cboxPtrCompany.Text)
        ' The adapter fills the table with the row matching the combo text, and the binding
        ' source's current row is then read as its key. The key is converted through a string to a
        ' Double.
        bsTblProfile.Current("ptrCompany") = Double.Parse(CType(bsTblCompany.Current("idxCompany"), String))

        'BRING IN LOCATION
        taTblLocation.FillByNameAndIdx(dsSetup.tblLocation, cboxPtrLocation.Text)
        bsTblProfile.Current("ptrLocation") = Double.Parse(CType(bsTblLocation.Current("idxLocation"), String))
        ' The location key is kept for the totals record inserted after the save.
        Dim locAsnDbl As Double = Double.Parse(CType(bsTblLocation.Current("idxLocation"), String))

        'BRING IN DEPARTMENT 
        taTblDepartment.FillByNameAndIdx(dsSetup.tblDepartment, cboxPtrDepartment.Text)
        bsTblProfile.Current("ptrDepartment") = Double.Parse(CType(bsTblDepartment.Current("idxDepartment"), String))

        'BRING IN HOLIDAY
        taTblHolidays.FillByNameAndIdx(dsSetup.tblHolidays, cboxPtrHoliday.Text)
        bsTblProfile.Current("ptrHoliday") = Double.Parse(CType(bsTblHolidays.Current("idxHoliday"), String))

        'BRING IN PAYTYPE
        taTblPayType.FillByNameAndIdx(dsSetup.tblPayType, cboxPtrPayType.Text)
        bsTblProfile.Current("ptrPayType") = Double.Parse(CType(bsTblPayType.Current("idxPayType"), String))

        'BRING IN SHIFT record
        taTblShift.FillByNameAndIdx(dsSetup.tblShift, cboxPtrShift.Text)
        bsTblProfile.Current("ptrShift") = Double.Parse(CType(bsTblShift.Current("idxShift"), String))

        ' At this point bsTblProfiles is positioned on target record
        'SET UP USER ID NUMBER AND ENABLE LOGIC
        If txtUserId.Text = "" Then
            ' Without a user ID nothing is saved either way. Yes puts a generated, zero-padded ID
            ' in the box, and the next click stores that text.
            loopChoice = MsgBox(Ml_String(1028, "Each profile must have a user ID number.") + vbCrLf + _
                    vbCrLf + _
                    Ml_String(1033, "Do you want a unique ID number automatically generated?"), _
                    MsgBoxStyle.Question + MsgBoxStyle.YesNo)

            If loopChoice = MsgBoxResult.Yes Then
                'Get the next value and place at cell beginning.
                bsTblProfile.Current("UserID") = GenerateNextUserId()
                Me.txtUserId.Text = bsTblProfile.Current("UserID")

                'Shorter values do not sort correctly when 0000 thru 9999 is sorted.
                'Fix this by left padding any shorter value string with zeros to make sure
                'ascii sort works.
                Me.txtUserId.Text = txtUserId.Text.PadLeft(4, "0"c)
                Exit Sub
            Else
                Exit Sub
            End If
        Else
            bsTblProfile.Current("UserID") = txtUserId.Text
        End If
        bsTblProfile.Current("IDEnable") = Me.cbUserIDEnable.Checked

        'SET UP AUTO LUNCH ENABLE LOGIC
        If cbAutoLunchEnable.Checked Then
            bsTblProfile.Current("AutoLunchTime") = numUDAutoLunchTime.Value
            ' AutoLunch is true only when it is enabled and the time is nonzero.
            If numUDAutoLunchTime.Value = 0 Then
                bsTblProfile.Current("AutoLunch") = False
            Else
                bsTblProfile.Current("AutoLunch") = True
            End If
        Else
            bsTblProfile.Current("AutoLunchTime") = 0
            bsTblProfile.Current("AutoLunch") = False
        End If

        'PIN ENABLE and PIN NUMBER
        If cbPINNumberEnable.Checked = True Then
            If txtPINNumber.Text = "" Then
                bsTblProfile.Current("PINEnable") = False
            Else
                bsTblProfile.Current("PIN") = Me.txtPINNumber.Text
                bsTblProfile.Current("PINEnable") = True
            End If
        Else
            bsTblProfile.Current("PINEnable") = False
        End If

        'Save the new fields
        If txtQuickbooksID.Text <> "" Then bsTblProfile.Current("QuickbooksID") = txtQuickbooksID.Text
        bsTblProfile.Current("PayRate") = payRate
        bsTblProfile.Current("PayRate1") = payRate1
        bsTblProfile.Current("PayRate2") = payRate2
        bsTblProfile.Current("PayRate3") = payRate3
        bsTblProfile.Current("PayRate4") = payRate4
        bsTblProfile.Current("PayRate5") = payRate5
        bsTblProfile.Current("PayRate6") = payRate6

        If txtTitle.Text <> "" Then bsTblProfile.Current("Title") = txtTitle.Text
        If txtAltID.Text <> "" Then bsTblProfile.Current("AltID") = txtAltID.Text

        'finally, update the dates for Employed For/Terminated
        If listCurrDate(0) <> Date.MinValue Then
            bsTblProfile.Current("DateStart") = listCurrDate(0)
        Else
            bsTblProfile.Current("DateStart") = DBNull.Value
        End If

        If listCurrDate(1) <> Date.MinValue Then
            bsTblProfile.Current("DateEnd") = listCurrDate(1)
        Else
            bsTblProfile.Current("DateEnd") = DBNull.Value
        End If
        bsTblProfile.Current("ForcedInOut") = cbForcedInOut.Checked
        bsTblProfile.Current("SnapToEnable") = cbSnapToEnable.Checked
        bsTblProfile.Current("OnTimeEnable") = cbOnTimeEnable.Checked

        ' Record is complete, so handle it:
        If idx = 0 Then
            ' Only new profiles get keys, a linked person record and ProfileType 1.
            bsTblProfile.Current("idxProfile") = tempNewProfileIdx

            'Generate key for tblPerson.  Place into tblProfile.ptrPerson and 
            'tblPerson.idxPerson.
            tempNewPersonIdx = TPGENPRIMARYKEY()
            bsTblProfile.Current("ptrPerson") = tempNewPersonIdx
            bsTblPerson.Current("idxPerson") = tempNewPersonIdx

            bsTblProfile.Current("ProfileType") = 1
        End If

        'Save the new Person data
        If txtFirstName.Text <> "" OrElse idx <> 0 Then bsTblPerson.Current("NameFirst") = txtFirstName.Text
        If txtLastName.Text <> "" OrElse idx <> 0 Then bsTblPerson.Current("NameLast") = txtLastName.Text
        If txtMiddleName.Text <> "" OrElse idx <> 0 Then bsTblPerson.Current("NameMiddle") = txtMiddleName.Text
        ' Text equal to the placeholder word counts as not entered.
        If txtAddress.Text <> "Address" Then bsTblPerson.Current("Address") = txtAddress.Text
        If txtPhone.Text <> "Phone" Then bsTblPerson.Current("Phone") = txtPhone.Text
        If txtSSN.Text <> "SSN" Then bsTblPerson.Current("SSN") = txtSSN.Text
        If listCurrDate(2) <> Date.MinValue Then
            bsTblPerson.Current("DateBirth") = listCurrDate(2)
        Else
            bsTblPerson.Current("DateBirth") = DBNull.Value
        End If

        ' Pending edits must be committed to the DataSet before UpdateAll, or they would not be
        ' written.
        Me.Validate()
        bsTblProfile.EndEdit()
        bsTblPerson.EndEdit()

        tamAddOrEditProfile_StandardOnly.UpdateAll(dsSetup)
        ' The recalculation runs after UpdateAll, so it works on the stored row.
        tpCalcProfile(tempNewProfileIdx)

        ''TOTALS CODE - THIS BRINGS NEW PROFILES ONLINE AUTOMATICALLY
        'USE THIS SECTION OF CODE AT YOUR OWN RISK!!!
        'IT JUST BRINGS THE NEW PROFILE ONLINE....USED ONLY IF PROFILE IS MADE ACTIVE
        Dim daTotals As New DSTransactionTableAdapters.tblTotalsTableAdapter
        Dim tempTotalsIdx As Double
        If Me.cbActive.Checked = True Then
            ' A totals row is added only when the profile has none, so saving again never
            ' duplicates it.
            If daTotals.GetCountofProfile(tempNewProfileIdx) = 0 Then
                tempTotalsIdx = TPGENPRIMARYKEY()
                daTotals.InsertTotalsRecord(tempTotalsIdx, tempNewProfileIdx, _
                                          0, 0, _
                                          0, 0, _
                                          0, 0, _
                                          0, 0, _
                                          0, 0, _
                                          0, "System", _
                                          0, "Jan 1, 2000", _
                                          locAsnDbl, _
                                          0, 0, _
                                          0)
            End If
            ' Active profiles are written to the cloud export. Inactive ones have their 0000-style
            ' file removed, e.g. user ID "7" maps to "0007.csv".
            tpWriteProfileToCloud(txtUserId.Text)
        Else
            If tpSysInfo.CloudConnection Then
                Dim fileName As String = Path.Combine(tpCloudPath.Root, txtUserId.Text.PadLeft(4, "0"c) & ".csv")
                If File.Exists(fileName) Then File.Delete(fileName)
            End If
        End If

        ' This runs after the new-ID file is handled, so only the file named for the previous user
        ' ID is deleted.
        If idx <> 0 Then     'If we are editing
            If originalUserId <> txtUserId.Text Then    'and if we changed user id
                If tpSysInfo.CloudConnection Then   'and if we are in cloud mode
                    Dim fileName As String = Path.Combine(tpCloudPath.Root, originalUserId.PadLeft(4, "0"c) & ".csv")
                    If File.Exists(fileName) Then File.Delete(fileName)    'Delete old csv file
                End If
            End If
        End If

        ' Every failed check exits earlier and leaves the form open, so the form closes only after
        ' a full save.
        Me.Close()
    End Sub


End Class
