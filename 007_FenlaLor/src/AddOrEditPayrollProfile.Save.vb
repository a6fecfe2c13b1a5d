Imports System.Math

Partial Public Class AddOrEditPayrollProfile
    Inherits System.Windows.Forms.Form

    'Private Variables used across multiple Events and Subs

#Region "Exit and Save controls"
    Private Sub btnQuitSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitSave.Click
        'The primary key for a new record is calculated here for later usage.
        Dim newPrimaryKey As Double

        'Following if checks to see if a record is currently being made/edited or a new record is being made
        If idx = 0 Then
            ' idx = 0 marks a new profile, so a fresh key is generated. Otherwise the existing key
            ' is reused.
            newPrimaryKey = TPGENPRIMARYKEY()
        Else
            newPrimaryKey = idx
        End If

        'Makes sure that there are no empty fields that must be filled
        '   <Name Long>
        Dim enteredProfileName As String
        enteredProfileName = txtNameLong.Text

        If (txtNameLong.Text = "") Then
            MessageBox.Show("You must enter a name of a Profile.", "Required field missing", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Tab 0 holds the name fields, so it is brought forward before focusing the box.
            tabctrlAddOrEditPayrollProfile.SelectedIndex = 0
            txtNameLong.Select()
            Exit Sub
            '   <Name contains illegal characters>
        ElseIf (txtNameLong.Text.Contains(Chr(34)) = True Or txtNameLong.Text.Contains("*") = True) Then
            MessageBox.Show("The name of a Profile may not contain a" & vbCr & "double quote or a star", "Illegal character", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            tabctrlAddOrEditPayrollProfile.SelectedIndex = 0
            txtNameLong.Select()
            Exit Sub
        End If

        'Checks if record is being made/edited or a new record is being made (idx = 0) and the depending if the enterProfileName exists as one of the nodes   
        If (idx = 0 Or (idx <> 0 And enteredProfileName <> originalName)) And allProfileNames.Contains(enteredProfileName) = True Then
            ' The duplicate name gets a "(n)" suffix, with n counting up from versionName until
            ' the name is unused; for example, if "Smith" and "Smith(1)" are both taken and
            ' versionName is 1, the result is "Smith(2)". The save then stops so the user can
            ' review the new name. versionName is never reset here, so the next suggestion starts
            ' from the last number used.
            txtNameLong.Text = enteredProfileName & "(" & versionName & ")"

            While allProfileNames.Contains(txtNameLong.Text)
                versionName = versionName + 1
                txtNameLong.Text = enteredProfileName & "(" & versionName & ")"
            End While
            tabctrlAddOrEditPayrollProfile.SelectedIndex = 0
            MessageBox.Show("Please note the change in Long Name due to a duplicate name." & vbCr & "You may change this value", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtNameLong.Select()
            Exit Sub
        End If

        'Display Name has been left blank - the user must enter one
        If txtNameDisplay.Text.Trim = "" Then
            MessageBox.Show("You must enter a name in the Display Name field.", "Required field missing", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtNameDisplay.Focus()
            Exit Sub
        End If

        bsTblProfile.Current("NameLong") = txtNameLong.Text
        bsTblProfile.Current("Active") = cbActive.Checked
        bsTblProfile.Current("NameDisplay") = txtNameDisplay.Text

        'Deal with the iButton - fills the record with formatted idButtonFamily, iButton and iButtonCS values
        Dim fullIButtonCode As String

        If txtIButton.Text <> "" Then
            'the next if statement checks to see if iButton has already been formatted - if true, then no need to format.
            If txtIButton.Text.Trim.Length = 16 Then
                ' A 16 character code is split as: chars 0-1 = iButtonCS, chars 2-13 = iButton,
                ' chars 14-15 = iButtonFamily. For example, "AB0123456789CD01" gives CS "AB",
                ' iButton "0123456789CD" and family "01".
                bsTblProfile.Current("iButtonFamily") = txtIButton.Text.Trim.Substring(14, 2)
                bsTblProfile.Current("iButton") = txtIButton.Text.Trim.Substring(2, 12)
                bsTblProfile.Current("iButtonCS") = txtIButton.Text.Trim.Substring(0, 2)
            Else
                'This situation would occur if the user enters an iButton code by hand. "01" will be appended
                'to the hand entered code and then sent to a function to be formatted (TPCompleteiButton)
                fullIButtonCode = txtIButton.Text.Trim & "01"
                ' The code returned by tpCompleteiButton must be at least 16 characters long, or
                ' the Substring calls below throw.
                fullIButtonCode = tpCompleteiButton(fullIButtonCode)
                bsTblProfile.Current("iButtonFamily") = fullIButtonCode.Substring(14, 2)
                bsTblProfile.Current("iButton") = fullIButtonCode.Substring(2, 12)
                bsTblProfile.Current("iButtonCS") = fullIButtonCode.Substring(0, 2)
            End If
        Else
            ' A blank code clears only iButton. iButtonFamily, iButtonCS and iButtonColor keep
            ' whatever the record already holds.
            bsTblProfile.Current("iButton") = ""
        End If

        'Adds the index of Company, Location, Department, Holiday, Pay Type and Shift to the bsTblProfile.
        taTblCompany.FillByNameAndIdx(dsSetup.tblCompany, cboxPtrCompany.Text)
        ' FillByNameAndIdx reloads the table using the combo text, and Current is then taken as
        ' the matching row. If no row matches, Current is Nothing and this line fails, so every
        ' combo must hold a known name.
        bsTblProfile.Current("ptrCompany") = Double.Parse(bsTblCompany.Current("idxCompany"))

        taTblLocation.FillByNameAndIdx(dsSetup.tblLocation, cboxPtrLocation.Text)
        bsTblProfile.Current("ptrLocation") = Double.Parse(bsTblLocation.Current("idxLocation"))

        taTblDepartment.FillByNameAndIdx(dsSetup.tblDepartment, cboxPtrDepartment.Text)
        bsTblProfile.Current("ptrDepartment") = Double.Parse(bsTblDepartment.Current("idxDepartment"))

        taTblHolidays.FillByNameAndIdx(dsSetup.tblHolidays, cboxPtrHoliday.Text)
        bsTblProfile.Current("ptrHoliday") = Double.Parse(bsTblHolidays.Current("idxHoliday"))

        taTblPayType.FillByNameAndIdx(dsSetup.tblPayType, cboxPtrPayType.Text)
        bsTblProfile.Current("ptrPayType") = Double.Parse(bsTblPayType.Current("idxPayType"))

        taTblShift.FillByNameAndIdx(dsSetup.tblShift, cboxPtrShift.Text)
        bsTblProfile.Current("ptrShift") = Double.Parse(bsTblShift.Current("idxShift"))

        'UserID - must have a default value of false unless !txtUSerId.Text = "" AND cbUserIDEnable.checked = true
        If cbUserIDEnable.Checked = True Then
            ' IDEnable is True only when the box is checked and a user ID is typed. UserID is
            ' written only in that case.
            If txtUserId.Text = "" Then
                bsTblProfile.Current("IDEnable") = False
            Else
                bsTblProfile.Current("IDEnable") = True
                bsTblProfile.Current("UserID") = txtUserId.Text
            End If
        Else
            bsTblProfile.Current("IDEnable") = False
        End If

        'AutoLunch - must have a default value of false unless cbAutoLuncEnabled.Checked = true. If true then AutoLunchTime must be a value
        If cbAutoLunchEnable.Checked = True Then
            bsTblProfile.Current("AutoLunchTime") = numUDAutoLunchTime.Value
            ' AutoLunchTime is stored even when it is zero, but a zero time turns AutoLunch off.
            If numUDAutoLunchTime.Value = 0 Then
                bsTblProfile.Current("AutoLunch") = False
            Else
                bsTblProfile.Current("AutoLunch") = True
            End If
        Else
            bsTblProfile.Current("AutoLunchTime") = 0
            bsTblProfile.Current("AutoLunch") = False
        End If

        'PinNumber - must have a default value of false unless txtPINNumber.Text <> "". If true => PINEnable = True
        If cbPINNumberEnable.Checked = True Then
            ' PIN is written only when it is enabled and not blank. Otherwise the stored PIN stays
            ' and only PINEnable is set False.
            If txtPINNumber.Text = "" Then
                bsTblProfile.Current("PINEnable") = False
            Else
                bsTblProfile.Current("PIN") = txtPINNumber.Text
                bsTblProfile.Current("PINEnable") = True
            End If
        Else
            bsTblProfile.Current("PINEnable") = False
        End If

        'QuickBooksID. Not a required field
        If txtQuickbooksID.Text <> "" Then
            bsTblProfile.Current("QuickbooksID") = txtQuickbooksID.Text
        End If

        'Pay Rate. No control or field links to it, therefore
        'the global var "payRate" is used to track its change
        bsTblProfile.Current("PayRate") = payRate

        'Title. Not required
        If txtTitle.Text <> "" Then
            bsTblProfile.Current("Title") = txtTitle.Text
        End If

        'AltID - Not required
        If txtAltID.Text <> "" Then
            bsTblProfile.Current("AltID") = txtAltID.Text
        End If

        'Date Start - Only enter if date chosen
        If listCurrDate(0) <> Nothing Then
            bsTblProfile.Current("DateStart") = listCurrDate(0)
        Else
            bsTblProfile.Current("DateStart") = DBNull.Value
        End If

        'Date End - Only enter if date chosen
        If listCurrDate(1) <> Nothing Then
            bsTblProfile.Current("DateEnd") = listCurrDate(1)
        Else
            bsTblProfile.Current("DateEnd") = DBNull.Value
        End If

        'Forced In/Out
        bsTblProfile.Current("ForcedInOut") = cbForcedInOut.Checked

        'Enable Snap To
        bsTblProfile.Current("SnapToEnable") = cbSnapToEnable.Checked

        'Enable On Time
        bsTblProfile.Current("OnTimeEnable") = cbOnTimeEnable.Checked

        'A new record is about to be entered
        If idx = 0 Then
            'Current record pointer is assigned the primary key variable (calcualted earlier)
            bsTblProfile.Current("idxProfile") = newPrimaryKey

            'Create a new node of the tvList (depends on which subclass the record is about to be made)
            Dim nodeNew As New TreeNode
            nodeNew.Text = txtNameLong.Text
            ' The node Tag holds the profile key as text, matching the key written to idxProfile.
            nodeNew.Tag = bsTblProfile.Current("idxProfile").ToString
            nodeNew.ImageIndex = 1
            ' The new node goes under the parent at idxInListParent, and the long name shown is
            ' the final, de-duplicated name.
            tvProfiles.Nodes(idxInListParent).Nodes.Add(nodeNew)

            'This is important - otherwise the are changes made to the node before the current are committed
            tvProfiles.SelectedNode = Nothing

            'ptrPerson
            Dim ptrPerson As Double
            ' The parent node's Tag must parse as a Double. It becomes ptrPerson for the new
            ' profile.
            ptrPerson = Double.Parse(tvProfiles.Nodes(idxInListParent).Tag)
            bsTblProfile.Current("ptrPerson") = Double.Parse(tvProfiles.Nodes(idxInListParent).Tag)

            'ProfileType => 1
            bsTblProfile.Current("ProfileType") = 1

        End If

        'Pushes all changes to the DataSet
        Me.Validate()
        bsTblProfile.EndEdit()

        'Saves all changes from the dsSetup to the actual Database
        tamAddOrEditPayrollProfile.UpdateAll(dsSetup)

        'Closes the form and releases all memory allocated to it
        Me.Close()

    End Sub
#End Region

#Region "Exit and Save"
#End Region
#Region "Profile"
    ''' <summary>
    ''' The Leave handlers trim the text so that stray spaces are not saved or compared with
    ''' existing names.
    ''' </summary>
    Private Sub txtAltID_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAltID.Leave
        txtAltID.Text = txtAltID.Text.Trim
    End Sub

    Private Sub txtIButton_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIButton.Leave
        txtIButton.Text = txtIButton.Text.Trim
    End Sub

    Private Sub txtNameLong_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNameLong.Leave
        txtNameLong.Text = txtNameLong.Text.Trim
    End Sub

    Private Sub txtQuickbooksID_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQuickbooksID.Leave
        txtQuickbooksID.Text = txtQuickbooksID.Text.Trim
    End Sub

    Private Sub txtTitle_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTitle.Leave
        txtTitle.Text = txtTitle.Text.Trim
    End Sub
    ''' <summary>
    ''' This is only a warning. e.Cancel is never set, so focus still moves on and the longer text
    ''' is kept.
    ''' </summary>
    Private Sub txtNameDisplay_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNameDisplay.Validating
        'Warns the user if a name is longer than 15 chars. Limit = 15
        txtNameDisplay.Text = txtNameDisplay.Text.Trim
        If txtNameDisplay.Text.Length > 15 Then
            Dim clicked As Control = ActiveControl
            MessageBox.Show("Name Display has a limit of 15 characters.", "Exceeded MAximum Length", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtNameDisplay.Select()
            ' A control clicked to leave the box keeps the mouse under Mono (the box took its button-up): let it go.
            BeginInvoke(New MethodInvoker(Sub() clicked.Capture = False))
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Both date labels share this handler. Their Tag must be "0" (start) or "1" (end), because it
    ''' indexes listDateValue, listCurrDate and listBtnDelete.
    ''' </summary>
    Private Sub lblStartDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEndDate.Click, lblStartDate.Click

        'This routine displays a calendar for selection
        'Tag is used to identify which date selection button is being used.
        Dim objectTag As Integer
        Dim calendarForm As SelectDateFromCalendar
        Dim newDate As Date
        Dim oldDate As Date
        objectTag = CInt(sender.tag)

        ' The calendar opens on the stored date when one is shown, otherwise on today.
        If listDateValue(objectTag).Text <> "" Then
            'Checks if a date has been set, if yes then current is assigned TO the variable
            oldDate = listCurrDate(objectTag)
        Else
            'Else the current date is used
            oldDate = Now
        End If

        calendarForm = New SelectDateFromCalendar()
        calendarForm.ShowDialog(oldDate, newDate)
        'Displays calendar to click on and returns with Newdate variable if DialogResult is set to OK
        If calendarForm.DialogResult = 1 Then
            'Dialogesult = 1 - ie "ok". therefore it returns a date 
            listDateValue(objectTag).Text = newDate.ToShortDateString
            'The new date is stored in the appropriate "crdate" association with the "tag" value generated via which button was chosen.
            listCurrDate(objectTag) = newDate
            listBtnDelete(objectTag).Visible = True

        End If
        calendarForm.Dispose()
    End Sub

#End Region
#Region "Full Time"

    Private Sub btnGetiButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetiButton.Click
        Dim getiButtonForm As New GetiButton(txtIButton.Text, txtNameDisplay.Text) 'the passing of the param right here automatically calls the new overloading routine and prompty reads iBNumber if texbox field is empty

        ' iBNumber must hold the current code before ShowDialog. After OK, it and iBColor are read
        ' back as the new code and colour.
        iBNumber = txtIButton.Text 'Important - this is where previous number is actually being passed.
        getiButtonForm.ShowDialog()

        If getiButtonForm.DialogResult = Windows.Forms.DialogResult.OK Then
            txtIButton.Text = iBNumber
            ' The colour goes into the record at once. Hiding every picture first means only one
            ' swatch shows, and a colour name not listed below shows none.
            bsTblProfile.Current("iButtonColor") = iBColor
            PicBlack.Visible = False
            PicBlue.Visible = False
            PicGray.Visible = False
            PicGreen.Visible = False
            PicYellow.Visible = False
            PicPurple.Visible = False
            PicOrange.Visible = False
            PicRed.Visible = False

            Select Case iBColor
                Case Is = "Black"
                    PicBlack.Visible = True
                Case Is = "Red"
                    PicRed.Visible = True
                Case Is = "Yellow"
                    PicYellow.Visible = True
                Case Is = "Green"
                    PicGreen.Visible = True
                Case Is = "Blue"
                    PicBlue.Visible = True
                Case Is = "Purple"
                    PicPurple.Visible = True
                Case Is = "Orange"
                    PicOrange.Visible = True
                Case Is = "Gray"
                    PicGray.Visible = True
            End Select
        End If
        getiButtonForm.Dispose()

    End Sub
    Private Sub txtIButton_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIButton.TextChanged
    End Sub

    Private Sub txtUserId_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUserId.TextChanged
    End Sub

#End Region

    Private Sub txtNameLong_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNameLong.LostFocus

        ' Fills the display name from the long name only while the display name is empty. It is
        ' cut to the 15 character display limit, so a 20 character long name keeps its first 15.
        If txtNameDisplay.Text.Trim = "" Then
            If txtNameLong.Text.Length > 15 Then
                txtNameDisplay.Text = txtNameLong.Text.Substring(0, 15)
            Else
                txtNameDisplay.Text = txtNameLong.Text
            End If

        End If

    End Sub

    Private Sub txtNameLong_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNameLong.TextChanged

    End Sub


End Class
