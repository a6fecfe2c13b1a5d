Public Class AddOrEditLockProfile
    Dim listCurrDate() As DateTime
    Dim listCalendar() As Label
    Dim listDateValue() As Label
    Dim listBtnDelete() As Button

    Dim originalName As String ' save the original profile name for adding (1) to the end of duplicate names
    Dim originalIButton As String ' saves the original Ibutton for comparing the Ibutton with all others
    Dim originalLunch As Integer ' save the original lunch time
    ''' <summary>
    ''' 0 means a new profile is being added; any other value is the primary key of the profile
    ''' being edited.
    ''' </summary>
    Dim idx As Double
    Dim idxParent As Double ' primary key of parent profile
    Dim idxInListParent As Integer ' index of the parent node in tvProfiles
    Dim tvProfiles As TreeView
    Dim currNode As TreeNode
    ''' <summary>
    ''' This is -1 when tblProfile is empty, so the arrays are empty and the loops that use this
    ''' bound run zero times.
    ''' </summary>
    Dim upperBoundAllProfileNames As Integer ' last element in allProfileNames
    Dim allProfileNames() As String
    ''' <summary>
    ''' versionName is never reset, so a later duplicate on this same dialog continues numbering
    ''' from the last value used.
    ''' </summary>
    Dim versionName As Integer = 1
    Dim allIButtons() As String
    Dim allPtrPerson() As Double
    Dim allProfileTypes() As Integer

    ''' <summary>
    ''' Only upper-case letters are listed, so the iButton text is upper-cased before it is checked.
    ''' </summary>
    Dim listLegalHex() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "A", "B", "C", "D", "E", "F"}
    ''' <summary>
    ''' inIdxList is the position of the parent node in t.Nodes. That node's Tag must parse to the
    ''' person key used as ptrPerson.
    ''' </summary>
    Public Sub New(ByVal inIdx As Double, ByVal inIdxList As Integer, ByVal inIdxParent As Double, ByRef t As TreeView, ByRef n As TreeNode)
        InitializeComponent()
        idx = inIdx
        tvProfiles = t
        currNode = n
        idxParent = inIdxParent
        idxInListParent = inIdxList
    End Sub
    ''' <summary>
    ''' This overload leaves tvProfiles unset and idxParent at 0, so it only suits editing. Saving
    ''' with idx 0 adds a node to tvProfiles.
    ''' </summary>
    Public Sub New(ByVal inIdx As Double)
        InitializeComponent()
        idx = inIdx
    End Sub

    Private Sub btnQuitSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitSave.Click
        Dim newNode As TreeNode
        Dim localIdx, newIdxParent As Double
        Dim tempName As String

        ' Get a unique index for this profile or use the existing one
        If idx = 0 Then
            localIdx = TPGENPRIMARYKEY()
        Else
            localIdx = idx
        End If

        ' Validate that necessary fields have been entered.
        ' Name must be filled in.  It must be unique and it cannot have '"' or '*'.

        ' Remember the name in txtNameLong.
        tempName = txtNameLong.Text

        ' Leave has already trimmed the text by the time Save takes focus, so a name made only of
        ' spaces arrives here as empty.
        If txtNameLong.Text = "" Then
            MessageBox.Show("You must enter a name of a Profile.", "Required field missing", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtNameLong.Select()
            Exit Sub
        End If

        If txtNameLong.Text.Contains("""") OrElse txtNameLong.Text.Contains("*") Then
            MessageBox.Show("The name of a Profile may not contain a" & vbCr & "double quote or a star", "Illegal character", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtNameLong.Select()
            Exit Sub
        End If

        ' This is a new profile if idx = 0 or we are modifying an existing profile and have changed the name.
        If ((idx = 0) Or ((idx <> 0) And tempName <> originalName)) _
        And ((allProfileNames.Contains(tempName))) Then

            ' Is this the last of a series of identical names
            txtNameLong.Text = tempName & "(" & versionName & ")"
            ' Worked example: if "Cleaning" and "Cleaning(1)" both exist, this tries (1) and then
            ' settles on "Cleaning(2)". The dialog stops so the suggested name can be seen, and
            ' the next click checks it as a fresh name.
            While allProfileNames.Contains(txtNameLong.Text)
                versionName = versionName + 1
                txtNameLong.Text = tempName & "(" & versionName & ")"
            End While
            MessageBox.Show("Please note the change in Long Name due to a duplicate name." & vbCr & "You may change this value", "", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtNameLong.Select()
            Exit Sub
        End If


        ' Get ready to write the record on exit.
        bsTblProfile.Current("NameLong") = txtNameLong.Text
        bsTblProfile.Current("Active") = cbActive.Checked
        bsTblProfile.Current("NameDisplay") = txtNameDisplay.Text

        ' Enter an IButton if one is entered.   Testing of validity is done elsewhere
        ' We are not going to clean up the profile table by removing empty iButtons at this time.
        If txtIButton.Text <> "" Then
            ' When the box is empty the column is not written, so emptying the box on an edit
            ' leaves the stored iButton as it was.
            bsTblProfile.Current("Ibutton") = txtIButton.Text
        End If

        ' Save the values of the pointers to parent tables
        taTblCompany.FillByNameAndIdx(dsSetup.tblCompany, cboxPtrCompany.Text)
        ' FillByNameAndIdx clears tblCompany first, so bsTblCompany.Current is the row matching
        ' the combo text. The combo is a DropDownList filled from the same table, so its text is
        ' an existing name. The same pattern applies to location and department below.
        bsTblProfile.Current("ptrCompany") = Double.Parse((bsTblCompany.Current("idxCompany")).ToString)
        taTblLocation.FillByNameAndIdx(dsSetup.tblLocation, cboxPtrLocation.Text)
        bsTblProfile.Current("ptrLocation") = Double.Parse((bsTblLocation.Current("idxLocation")).ToString)
        taTblDepartment.FillByNameAndIdx(dsSetup.tblDepartment, cboxPtrDepartment.Text)
        bsTblProfile.Current("ptrDepartment") = Double.Parse((bsTblDepartment.Current("idxDepartment")).ToString)

        ' Save auto lunch info if the auto lunch box is checked
        If cbAutoLunchEnable.Checked Then
            ' A checked box with 0 minutes saves AutoLunch as False, the same as an unchecked box.
            bsTblProfile.Current("AutoLunchTime") = numUDAutoLunchTime.Value
            If numUDAutoLunchTime.Value = 0 Then
                bsTblProfile.Current("AutoLunch") = False
            Else
                bsTblProfile.Current("AutoLunch") = True
            End If
        Else          ' auto lunch box is not checked.
            bsTblProfile.Current("AutoLunchTime") = 0
            bsTblProfile.Current("AutoLunch") = False
        End If

        ' Update the title, AltID, dateStart and dateEnd if they aren't empty
        If txtTitle.Text <> "" Then
            ' Empty fields are not written, so an edit keeps the old Title or AltID. A new row
            ' keeps the column default.
            bsTblProfile.Current("Title") = txtTitle.Text
        End If

        If txtAltID.Text <> "" Then
            bsTblProfile.Current("AltID") = txtAltID.Text
        End If

        ' #12:00:00 AM# is the default DateTime value and stands for "no date". btnDelete_Click
        ' sets Nothing, which is the same value, and it is saved as DBNull.
        If listCurrDate(0) <> #12:00:00 AM# Then
            bsTblProfile.Current("DateStart") = listCurrDate(0)
        Else
            bsTblProfile.Current("DateStart") = DBNull.Value
        End If

        If listCurrDate(1) <> #12:00:00 AM# Then
            bsTblProfile.Current("DateEnd") = listCurrDate(1)
        Else
            bsTblProfile.Current("DateEnd") = DBNull.Value
        End If

        ' Write all values to the table bsTblProfile
        If idx = 0 Then
            ' This is a new profile.
            bsTblProfile.Current("idxProfile") = localIdx

            ' We are going to add this profile to the profiles treeview
            newNode = New TreeNode
            newNode.Text = txtNameLong.Text
            ' The Tag holds the new key as a string, the same form in which the parent node's Tag
            ' is parsed back below.
            newNode.Tag = bsTblProfile.Current("idxProfile").ToString
            newNode.ImageIndex = 3
            newNode.SelectedImageIndex = 3

            ' Add the new Profile to the selected node
            tvProfiles.Nodes(idxInListParent).Nodes.Add(newNode)
            tvProfiles.SelectedNode = Nothing

            ' Establish relationship.
            newIdxParent = Double.Parse(tvProfiles.Nodes(idxInListParent).Tag)
            bsTblProfile.Current("ptrPerson") = Double.Parse(tvProfiles.Nodes(idxInListParent).Tag)
            ' ProfileType 3 is the type counted by countProfiles in txtIButton_Validating.
            bsTblProfile.Current("ProfileType") = 3
        End If

        ' Validate the table and the contents of bsTblProfile before writing the table
        Me.Validate()
        ' EndEdit commits the pending AddNew or edit to tblProfile before UpdateAll sends it. The
        ' manager applies inserts before updates.
        bsTblProfile.EndEdit()
        tamAddOrEditLockProfile.UpdateAll(dsSetup)

        If idx <> 0 Then ' The change is to an exisiting lock profile
            ' The comparison is made after saving. Unchecking auto lunch on an edit counts as a
            ' change to 0.
            If bsTblProfile.Current("AutoLunchTime") <> originalLunch Then
                If MessageBox.Show("Do you wish to apply the change in the auto lunch time to all current transactions for this profile?", "Change in auto lunch time.", _
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                End If
            End If
        End If

        ' Bail out
        Close()
    End Sub

    ''' <summary>
    ''' Closing this modal dialog checks no box, as on Windows: each box is checked when it is left.
    ''' (Mono's Close checks every box, which kept the editor open after Save and on Cancel.)
    ''' </summary>
    Public Overrides Function ValidateChildren() As Boolean
        Return True
    End Function

    Private Sub btnQuitCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitCancel.Click
        Close()
    End Sub

    Private Sub AddOrEditLockProfile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim j As Integer

        ' Fill DataSetProfile
        taTblProfile.FillNamesIncludeDeleted(dsSetup.tblProfile)

        ' Create arrays for all the existing Profile Names, iButtons, ptrPersons and types for this profile
        upperBoundAllProfileNames = dsSetup.tblProfile.Count - 1
        ReDim allProfileNames(upperBoundAllProfileNames)
        ReDim allIButtons(upperBoundAllProfileNames)
        ReDim allPtrPerson(upperBoundAllProfileNames)
        ReDim allProfileTypes(upperBoundAllProfileNames)

        For j = 0 To upperBoundAllProfileNames
            ' FillNamesIncludeDeleted is used here, so names of deleted profiles also count as
            ' taken.
            allProfileNames(j) = dsSetup.tblProfile.Rows(j)("NameLong")
            ' A missing iButton is stored as Nothing so it never matches typed text.
            If dsSetup.tblProfile.Rows(j)("IButton") IsNot DBNull.Value Then
                allIButtons(j) = dsSetup.tblProfile.Rows(j)("IButton")
            Else
                allIButtons(j) = Nothing
            End If

            ' ptrPerson and ProfileType are read without a DBNull check, so every row must hold a
            ' value in both columns.
            allPtrPerson(j) = dsSetup.tblProfile.Rows(j)("ptrPerson")
            allProfileTypes(j) = dsSetup.tblProfile.Rows(j)("ProfileType")
        Next

        taTblLocation.Fill(dsSetup.tblLocation)
        taTblDepartment.Fill(dsSetup.tblDepartment)
        taTblCompany.Fill(dsSetup.tblCompany)

        ' Set up the two label datevalues and the two labels which are buttons for selecting the dates
        listCalendar = {lblStartDate, lblEndDate}
        listDateValue = {lblDateStartValue, lblDateEndValue}
        listBtnDelete = {btnDeleteDateStart, btnDeleteDateEnd}

        ' Initialize the two dates to 0, 0 or #12:00:00 AM#
        listCurrDate = {#12:00:00 AM#, #12:00:00 AM#}


        ' Load the pointers.  These are combobox beneath the labels

        TPFillComboBox(cboxPtrCompany, "Company")
        cboxPtrCompany.Text = taTblCompany.GetDefaultName

        TPFillComboBox(cboxPtrLocation, "Location")
        cboxPtrLocation.Text = taTblLocation.GetDefaultName

        TPFillComboBox(cboxPtrDepartment, "Department")
        cboxPtrDepartment.Text = taTblDepartment.GetDefaultName

        ' The name, iButton, person and type arrays must be built before FillByIdx below. That
        ' fill clears tblProfile down to the one edited row, so it must stay after the copy loop.
        If idx <> 0 Then  ' An exisiting lock profile is being modified

            Text = "Edit an existing Lock Profile"
            ' Initialize the table to the existing Profile.  The following statement will only bring back one row.
            taTblProfile.FillByIdx(dsSetup.tblProfile, idx)

            ' Set the original extract fields, then fill in the fields on the screen.
            originalName = bsTblProfile.Current("NameLong")
            ' AutoLunchTime is read without a DBNull check. It is the baseline that the save
            ' compares against to ask about the lunch change.
            originalLunch = bsTblProfile.Current("AutoLunchTime")

            ' Get the profile's long name from the database
            txtNameLong.Text = originalName

            ' Get the profile's title from the database
            If bsTblProfile.Current("Title") IsNot DBNull.Value Then
                txtTitle.Text = bsTblProfile.Current("Title")
            End If

            ' Get the profile's company from the database.
            cboxPtrCompany.Text = taTblCompany.GetNameByIdx(Double.Parse(bsTblProfile.Current("ptrCompany")))

            ' Get the profile's location from the database.
            cboxPtrLocation.Text = taTblLocation.GetNameByIdx(Double.Parse(bsTblProfile.Current("ptrLocation")))

            ' Get the profile's department from the database.
            cboxPtrDepartment.Text = taTblDepartment.GetNameByIdx(Double.Parse(bsTblProfile.Current("ptrDepartment")))

            ' Get the Active value.
            If bsTblProfile.Current("Active") Then
                cbActive.Checked = True
            Else
                cbActive.Checked = False
            End If

            ' Get the Display Name
            txtNameDisplay.Text = bsTblProfile.Current("NameDisplay")

            ' Get the iButtons for logging into a workstation.
            If bsTblProfile.Current("Ibutton") IsNot DBNull.Value Then
                txtIButton.Text = bsTblProfile.Current("Ibutton")
                originalIButton = txtIButton.Text
            End If

            ' Look up the settings for automatic lunch and alternative ID 
            If bsTblProfile.Current("AutoLunch") Then
                cbAutoLunchEnable.Checked = True
                ' The designer leaves the control at its default range of 0 to 100. A stored value
                ' outside that range makes the Value setter throw.
                numUDAutoLunchTime.Value = bsTblProfile.Current("AutoLunchTime")
            Else         ' auto lunch box is not checked.
                cbAutoLunchEnable.Checked = False
            End If

            If bsTblProfile.Current("AltID") IsNot DBNull.Value Then
                txtAltID.Text = bsTblProfile.Current("AltID")
            End If

            ' Get the date range under which this profile applies.
            If bsTblProfile.Current("DateStart") IsNot DBNull.Value Then
                listCurrDate(0) = bsTblProfile.Current("DateStart")
                listDateValue(0).Text = listCurrDate(0).ToShortDateString
                listBtnDelete(0).Visible = True
            End If

            If bsTblProfile.Current("DateEnd") IsNot DBNull.Value Then
                listCurrDate(1) = bsTblProfile.Current("DateEnd")
                listDateValue(1).Text = listCurrDate(1).ToShortDateString
                listBtnDelete(1).Visible = True
            End If

            cbActive.Select()

        Else
            ' The lock profile doesn't exist and will be added.  
            bsTblProfile.Position = bsTblProfile.IndexOf(bsTblProfile.AddNew())
            txtNameLong.Select()
        End If
    End Sub


    Private Sub btnDateStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteDateStart.Click, btnDeleteDateEnd.Click
        ' The Tag "0" or "1" selects the start or end slot. This local idx hides the form's idx.
        Dim idx As Integer = Integer.Parse(sender.tag)

        ' If a button is clicked to delete a date, the delete button disappears
        ' the date value label is cleared, and the cursor is placed on the associated 
        ' calendar icon button
        listBtnDelete(idx).Visible = False
        listCurrDate(idx) = Nothing
        listDateValue(idx).Text = ""
        listCalendar(idx).Select()
    End Sub

    ''' <summary>
    ''' if the check box is checked, then the number up down list for the amount of autoLunch
    ''' time is enabled.
    ''' if the check box is unticked, the number up down list is disabled
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cbAutoLunchEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAutoLunchEnable.CheckedChanged
        If cbAutoLunchEnable.Checked Then
            numUDAutoLunchTime.Enabled = True
            cbAutoLunchEnable.Select()
        Else
            numUDAutoLunchTime.Enabled = False
        End If
    End Sub


    Private Sub txtIButton_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtIButton.Validating
        Dim j, countChangingProfile, countSiblingProfile, countProfiles As Integer

        If txtIButton.Text <> "" Then

            ' Edit the format of the IButton
            txtIButton.Text = txtIButton.Text.ToUpper
            ' Leave has already trimmed the text before Validating runs, so surrounding spaces do
            ' not count toward the 12 characters.
            If txtIButton.Text.Length <> 12 Then
                e.Cancel = True
                MessageBox.Show("The IButton box must have 12 hex digits or be empty.", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtIButton.Select()
                Exit Sub
            End If

            For j = 0 To 11
                If Not listLegalHex.Contains(txtIButton.Text(j)) Then
                    e.Cancel = True
                    MessageBox.Show("The IButton box must have 12 hex digits or be empty." & vbCr & _
                                    "Legal Hex characters are 0 to 9 and A to F", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    txtIButton.Select()
                    Exit Sub
                End If
            Next

            ' Enforce various rules about duplicate IButtons:
            If allIButtons.Contains(txtIButton.Text) Then
                If originalIButton = txtIButton.Text Then
                    Exit Sub
                End If

                ' Rule 1: No duplicate IButtons for different Persons.
                For j = 0 To upperBoundAllProfileNames
                    ' A match under a different ptrPerson is always refused. For example, if
                    ' person 5 holds the iButton, person 7 cannot use it.
                    If allIButtons(j) = txtIButton.Text And allPtrPerson(j) <> idxParent Then
                        e.Cancel = True
                        MessageBox.Show("You may not use a duplicate IButton", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        txtIButton.Select()
                        Exit Sub
                    End If
                Next

                ' Rule 2: No duplicate IButtons for the same person
                ' Count the number of duplicate IButtons for each type of profile sibling
                ' Only one of each is allowed.
                countChangingProfile = 0
                countSiblingProfile = 0
                ' countProfiles starts at 1 because the profile on screen already counts as one
                ' type 3 holder, so any existing type 3 match for the same person is refused. The
                ' type 1 and type 2 counters start at 0, so one existing match of each is allowed
                ' and a second is refused.
                countProfiles = 1
                For j = 0 To upperBoundAllProfileNames
                    If allIButtons(j) = txtIButton.Text And allPtrPerson(j) = idxParent Then
                        Select Case allProfileTypes(j)
                            Case 1
                                countChangingProfile = countChangingProfile + 1
                                If countChangingProfile > 1 Then
                                    e.Cancel = True
                                    MessageBox.Show("You may not use a duplicate IButton in this situation", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    txtIButton.Select()
                                    Exit Sub
                                End If
                            Case 2
                                countSiblingProfile = countSiblingProfile + 1
                                If countSiblingProfile > 1 Then
                                    e.Cancel = True
                                    MessageBox.Show("You may not use a duplicate IButton in this situation", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    txtIButton.Select()
                                    Exit Sub
                                End If
                            Case 3
                                countProfiles = countProfiles + 1
                                If countProfiles > 1 Then
                                    e.Cancel = True
                                    MessageBox.Show("You may not use a duplicate IButton in this situation", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    txtIButton.Select()
                                    Exit Sub
                                End If
                        End Select
                    End If
                Next
            End If
        End If
    End Sub

    Private Sub txtIButton_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIButton.KeyPress

        If e.KeyChar = vbCr Then
            lblIButton.Select()
        End If
    End Sub

    Private Sub txtAltID_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAltID.Leave
        txtAltID.Text = txtAltID.Text.Trim
    End Sub

    Private Sub txtIButton_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIButton.Leave
        txtIButton.Text = txtIButton.Text.Trim
    End Sub

    Private Sub txtNameLong_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNameLong.Leave
        txtNameLong.Text = txtNameLong.Text.Trim
    End Sub

    Private Sub txtTitle_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTitle.Leave
        txtTitle.Text = txtTitle.Text.Trim
    End Sub

    Private Sub txtNameDisplay_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNameDisplay.Validating
        Dim enterString As String

        ' The text is trimmed first, so leading and trailing spaces do not count toward the
        ' 15-character limit.
        txtNameDisplay.Text = txtNameDisplay.Text.Trim
        enterString = txtNameDisplay.Text

        If enterString.Length > 15 Then
            e.Cancel = True
            MessageBox.Show("Name Display has a limit of 15 characters.", "Exceeded MAximum Length", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtNameDisplay.Select()
            Exit Sub
        End If
    End Sub

    Private Sub lblStartDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStartDate.Click, lblEndDate.Click
        Dim idx As Integer = sender.tag
        Dim startingDate As DateTime
        Dim selectedDate As DateTime
        Dim selectDateForm As SelectDateFromCalendar

        ' An empty label means no date is set, so the calendar opens on today.
        If listDateValue(idx).Text <> "" Then
            startingDate = listCurrDate(idx)
        Else
            startingDate = Date.Now()
        End If

        selectDateForm = New SelectDateFromCalendar
        selectDateForm.ShowDialog(startingDate, selectedDate)

        If selectDateForm.DialogResult = Windows.Forms.DialogResult.OK Then
            listDateValue(idx).Text = selectedDate.ToShortDateString
            listCurrDate(idx) = selectedDate
            listBtnDelete(idx).Visible = True
        End If
    End Sub
End Class
