' A modal form adds a new job tasking profile row or edits an existing one, chosen by whether idx
' is zero. On load it reads every profile's name, IButton, person key, type and user ID into
' parallel arrays used for duplicate checks. It also fills the company, location and department
' lookups, then either loads the row into the controls or appends a blank row. Per-field
' Validating, KeyPress and Leave handlers trim and check input as focus moves, and the two date
' labels keep their chosen dates in listCurrDate. Save copies the controls into the bound row,
' adds a tree node for a new profile and writes the dataset back.
Imports System.Linq
Public Class AddOrEditJobtaskingProfile
    ''' <summary>
    ''' Index 0 is the start date and index 1 the end date; a value equal to Nothing means no date,
    ''' and Save writes it as DBNull.
    ''' </summary>
    Dim listCurrDate() As Date
    ''' <summary>
    ''' These three lists share the same 0/1 indexing as listCurrDate, and the click handlers take
    ''' that index from the sender's Tag.
    ''' </summary>
    Dim listCalendar() As Label
    Dim listDateValue() As Label
    Dim listBtnDelete() As Button
    ''' <summary>
    ''' Loaded values are kept so a check can tell an unchanged value from a duplicate of another
    ''' profile.
    ''' </summary>
    Dim originalName As String
    Dim originalUserId As String
    Dim originalIButton As String
    ''' <summary>
    ''' After the write, Save compares the saved lunch time against this value.
    ''' </summary>
    Dim originalLunch As Integer

    ''' <summary>
    ''' Zero means add a new profile; any other value is the key of the profile being edited.
    ''' </summary>
    Dim idx As Double
    ''' <summary>
    ''' Compared with each profile's ptrPerson in the IButton check, so profiles of the same person
    ''' are counted by type instead of rejected outright.
    ''' </summary>
    Dim idxParent As Double
    ''' <summary>
    ''' Position of the parent node in tvProfiles.Nodes; a new profile's node goes under it, and its
    ''' Tag supplies ptrPerson. Only the five-argument constructor sets this field and the tree
    ''' fields.
    ''' </summary>
    Dim idxInListParent As Integer
    Dim tvProfiles As TreeView
    Dim currNode As TreeNode
    ''' <summary>
    ''' Row count minus one, so -1 when no profiles are loaded; it bounds every loop over the
    ''' parallel arrays.
    ''' </summary>
    Dim upperBoundAllProfileNames As Integer
    ''' <summary>
    ''' The arrays from allProfileNames through allProfileTypes stay index-aligned with the rows
    ''' read on load; allUserIDs is sorted afterwards, so its order differs.
    ''' </summary>
    Dim allProfileNames() As String
    ''' <summary>
    ''' Suffix used when renaming a duplicate name; as a field it keeps counting up across Save
    ''' clicks instead of restarting at 1.
    ''' </summary>
    Dim versionName As Integer = 1
    ''' <summary>
    ''' Pay rate as a number; the text box shows it with a dollar sign, and Save writes this value,
    ''' not the box's text.
    ''' </summary>
    Dim payRate As Double
    Dim allIButtons() As String

    Dim allPtrPerson() As Double
    Dim allProfileTypes() As Integer
    ''' <summary>
    ''' Null user IDs are stored as -1, so they sort to the front for GenerateNextUserId.
    ''' </summary>
    Dim allUserIDs() As Integer
    ''' <summary>
    ''' Each character of an IButton value must be one of these upper-case hex digits.
    ''' </summary>
    Dim listLegalHex() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "A", "B", "C", "D", "E", "F"}
    ''' <summary>
    ''' Keeps the tree, node and parent references that Save needs when idx is zero.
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
    ''' Sets only idx; the tree fields stay unset, and Save reads them only when idx is zero.
    ''' </summary>
    Public Sub New(ByVal inIdx As Double)
        InitializeComponent()
        idx = inIdx

    End Sub

    Private Sub btnQuitSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitSave.Click

        Dim newPtrProfile As Double
        Dim newNameLong As String
        Dim newTreeNode As TreeNode
        Dim ptrPerson As Double
        ' A new profile gets a fresh key from TPGENPRIMARYKEY; an edit keeps its own key.
        If idx = 0 Then
            newPtrProfile = TPGENPRIMARYKEY()
        Else
            newPtrProfile = idx
        End If

        newNameLong = txtNameLong.Text
        If (txtNameLong.Text = "") Then
            MessageBox.Show("You must enter a Long Name.", "Required field missing", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtNameLong.Select()
            Exit Sub
        End If
        ' Chr(34) is the double quote and Chr(42) the star.
        If txtNameLong.Text.Contains(Chr(34)) OrElse txtNameLong.Text.Contains(Chr(42)) Then
            MessageBox.Show("The name of a Profile may not contain a" & vbCr & "double quote or a star", "Illegal character", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtNameLong.Select()
            Exit Sub
        End If
        ' A clash counts only when adding, or when an edit changed the name, so re-saving under
        ' the original name passes; allProfileNames includes deleted profiles. Example: with "Bob"
        ' and "Bob(1)" taken, the box becomes "Bob(2)" and the save stops so the user sees the
        ' change; the next click passes because "Bob(2)" is not in the list.
        If (idx = 0 Or (idx <> 0 And newNameLong <> originalName)) And allProfileNames.Contains(newNameLong) Then
            txtNameLong.Text = newNameLong & "(" & versionName & ")"
            While allProfileNames.Contains(txtNameLong.Text)
                versionName += 1
                txtNameLong.Text = newNameLong & "(" & versionName & ")"
            End While
            MessageBox.Show("Please note the change in Long Name due to a duplicate name." & vbCr & "You may change this value", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtNameLong.Select()
            Exit Sub
        End If
        ' From here the controls are copied into the current row; a blank IButton, QuickbooksID or
        ' AltID leaves the row's previous value in place.
        bsTblProfile.Current("NameLong") = txtNameLong.Text
        bsTblProfile.Current("Active") = cbActive.Checked
        bsTblProfile.Current("NameDisplay") = txtNameDisplay.Text
        If txtIButton.Text <> "" Then
            bsTblProfile.Current("Ibutton") = txtIButton.Text
        End If
        ' Each lookup table is refilled with the rows matching the combo text, and the key of its
        ' current row is then read as the pointer, so the fill must come before the read.
        taTblCompany.FillByNameAndIdx(dsSetup.tblCompany, cboxPtrCompany.Text)
        bsTblProfile.Current("ptrCompany") = Double.Parse(bsTblCompany.Current("idxCompany"))
        taTblLocation.FillByNameAndIdx(dsSetup.tblLocation, cboxPtrLocation.Text)
        bsTblProfile.Current("ptrLocation") = Double.Parse(bsTblLocation.Current("idxLocation"))
        taTblDepartment.FillByNameAndIdx(dsSetup.tblDepartment, cboxPtrDepartment.Text)
        bsTblProfile.Current("ptrDepartment") = Double.Parse(bsTblDepartment.Current("idxDepartment"))
        ' A checked box with an empty user ID saves IDEnable as False and leaves UserID as it was.
        If cbUserIDEnable.Checked = True Then
            If txtUserId.Text = "" Then
                bsTblProfile.Current("IDEnable") = False
            Else
                bsTblProfile.Current("IDEnable") = True
                bsTblProfile.Current("UserID") = txtUserId.Text
            End If
        Else
            bsTblProfile.Current("IDEnable") = False
        End If
        ' A lunch time of 0 saves AutoLunch as False even when the box is checked.
        If cbAutoLunchEnable.Checked = True Then
            bsTblProfile.Current("AutoLunchTime") = numUDAutoLunchTime.Value
            If numUDAutoLunchTime.Value = 0 Then
                bsTblProfile.Current("AutoLunch") = False
            Else
                bsTblProfile.Current("AutoLunch") = True
            End If
        Else
            bsTblProfile.Current("AutoLunchTime") = 0
            bsTblProfile.Current("AutoLunch") = False
        End If
        If txtQuickbooksID.Text <> "" Then
            bsTblProfile.Current("QuickbooksID") = txtQuickbooksID.Text
        End If
        bsTblProfile.Current("PayRate") = payRate
        If txtAltID.Text <> "" Then
            bsTblProfile.Current("AltID") = txtAltID.Text
        End If
        ' Nothing marks a date that was cleared or never set.
        If listCurrDate(0) <> Nothing Then
            bsTblProfile.Current("DateStart") = listCurrDate(0)
        Else
            bsTblProfile.Current("DateStart") = System.DBNull.Value
        End If
        If listCurrDate(1) <> Nothing Then
            bsTblProfile.Current("DateEnd") = listCurrDate(1)
        Else
            bsTblProfile.Current("DateEnd") = System.DBNull.Value
        End If

        ' For a new profile, the key, a tree node tagged with that key, the owning person taken
        ' from the parent node's Tag, and ProfileType 2 are all set before the write.
        If idx = 0 Then
            bsTblProfile.Current("idxProfile") = newPtrProfile
            newTreeNode = New TreeNode
            newTreeNode.Text = txtNameLong.Text
            newTreeNode.Tag = bsTblProfile.Current("idxProfile").ToString
            newTreeNode.ImageIndex = 2
            newTreeNode.SelectedImageIndex = 2
            tvProfiles.Nodes(idxInListParent).Nodes.Add(newTreeNode)
            tvProfiles.SelectedNode = Nothing
            ptrPerson = Double.Parse(tvProfiles.Nodes(idxInListParent).Tag)
            bsTblProfile.Current("ptrPerson") = Double.Parse(tvProfiles.Nodes(idxInListParent).Tag)
            bsTblProfile.Current("ProfileType") = 2
        End If
        ' Validate pushes pending control edits, EndEdit commits the row and UpdateAll writes the
        ' dataset; each step feeds the next, so the order matters.
        Me.Validate()
        bsTblProfile.EndEdit()
        tamAddOrEditJobTrackingProfile.UpdateAll(dsSetup)
        If idx <> 0 Then
            ' test if the lunch time has changed
            ' if it has, ask the user whether to apply everywhere or not
            If bsTblProfile.Current("AutoLunchTime") <> originalLunch Then

                Select Case MessageBox.Show("Do you wish to apply the change in the auto lunch time to all current transactions for this profile?", "Change in auto lunch time.", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                    Case Windows.Forms.DialogResult.Yes

                    Case Else

                End Select

            End If
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing this modal dialog checks no box, as on Windows: each box is checked when it is left.
    ''' (Mono's Close checks every box, which kept the editor open after Save and on Cancel.)
    ''' </summary>
    Public Overrides Function ValidateChildren() As Boolean
        Return True
    End Function

    Private Sub btnQuitCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitCancel.Click

        Me.Close()
    End Sub

    ''' <summary>
    ''' Profiles are read first, including deleted ones, because the Validating handlers and Save
    ''' rely on the arrays built here.
    ''' </summary>
    Private Sub AddOrEditJobTrackinhProfile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim loopP As Integer

        taTblProfile.FillNamesIncludeDeleted(dsSetup.tblProfile)

        upperBoundAllProfileNames = dsSetup.tblProfile.Count - 1

        ReDim allProfileNames(upperBoundAllProfileNames)
        ReDim allIButtons(upperBoundAllProfileNames)
        ReDim allPtrPerson(upperBoundAllProfileNames)
        ReDim allProfileTypes(upperBoundAllProfileNames)
        ReDim allUserIDs(upperBoundAllProfileNames)

        For loopP = 0 To upperBoundAllProfileNames
            allProfileNames(loopP) = dsSetup.tblProfile.Rows(loopP)("NameLong")
            If dsSetup.tblProfile.Rows(loopP)("IButton") IsNot System.DBNull.Value Then
                allIButtons(loopP) = dsSetup.tblProfile.Rows(loopP)("IButton")
            Else
                allIButtons(loopP) = Nothing
            End If
            allPtrPerson(loopP) = dsSetup.tblProfile.Rows(loopP)("ptrPerson")
            allProfileTypes(loopP) = dsSetup.tblProfile.Rows(loopP)("ProfileType")
            If dsSetup.tblProfile.Rows(loopP)("UserID") IsNot System.DBNull.Value Then
                allUserIDs(loopP) = dsSetup.tblProfile.Rows(loopP)("UserID")
            Else
                allUserIDs(loopP) = -1
            End If
        Next

        ' An ascending sort puts the -1 placeholders first and the real IDs in order, which
        ' GenerateNextUserId relies on. This also breaks index alignment with the other arrays, so
        ' allUserIDs is only searched, never read at a row index.
        Array.Sort(allUserIDs)

        taTblLocation.Fill(dsSetup.tblLocation)
        taTblDepartment.Fill(dsSetup.tblDepartment)
        taTblCompany.Fill(dsSetup.tblCompany)

        listCalendar = {Me.lblStartDate, Me.lblEndDate}
        listDateValue = {Me.lblDateStartValue, Me.lblDateEndValue}
        listBtnDelete = {Me.btnDeleteDateStart, Me.btnDeleteDateEnd}
        ' CDate(Nothing) is the default Date, the same value that Save's Nothing checks test for.
        listCurrDate = {CDate(Nothing), CDate(Nothing)}

        ' Each combo starts on its table's default name; in edit mode these values are then
        ' overwritten from the row.
        TPFillComboBox(cboxPtrCompany, "Company")
        cboxPtrCompany.Text = taTblCompany.GetDefaultName        ' this allows a default to be set

        TPFillComboBox(cboxPtrLocation, "Location")
        cboxPtrLocation.Text = taTblLocation.GetDefaultName        ' this allows a default to be set

        TPFillComboBox(cboxPtrDepartment, "Department")
        cboxPtrDepartment.Text = taTblDepartment.GetDefaultName        ' this allows a default to be set

        If idx <> 0 Then
            Me.Text = "Edit an existing Job Tasking Profile"
            ' FillByIdx refills tblProfile with just this profile, so bsTblProfile.Current becomes
            ' that row.
            taTblProfile.FillByIdx(dsSetup.tblProfile, idx)


            originalName = bsTblProfile.Current("NameLong")
            originalLunch = bsTblProfile.Current("AutoLunchTime")

            txtNameLong.Text = originalName
            cboxPtrCompany.Text = taTblCompany.GetNameByIdx(Double.Parse(bsTblProfile.Current("ptrCompany")))
            cboxPtrDepartment.Text = taTblDepartment.GetNameByIdx(Double.Parse(bsTblProfile.Current("ptrDepartment")))
            cboxPtrLocation.Text = taTblLocation.GetNameByIdx(Double.Parse(bsTblProfile.Current("ptrLocation")))
            If bsTblProfile.Current("Active") Then
                cbActive.Checked = True
            Else
                cbActive.Checked = False
            End If
            txtNameDisplay.Text = bsTblProfile.Current("NameDisplay")

            If bsTblProfile.Current("Ibutton") IsNot System.DBNull.Value Then
                txtIButton.Text = bsTblProfile.Current("Ibutton")
                ' An original IButton or user ID is remembered only when one is stored; otherwise
                ' it stays Nothing, and any entered value is checked as new.
                originalIButton = txtIButton.Text
            End If
            If bsTblProfile.Current("IDEnable") Then
                cbUserIDEnable.Checked = True
                txtUserId.Text = bsTblProfile.Current("UserID")
                originalUserId = txtUserId.Text
            Else
                cbUserIDEnable.Checked = False
            End If
            If bsTblProfile.Current("AutoLunch") Then
                cbAutoLunchEnable.Checked = True
                numUDAutoLunchTime.Value = bsTblProfile.Current("AutoLunchTime")
            Else
                cbAutoLunchEnable.Checked = False
            End If

            payRate = bsTblProfile.Current("PayRate")
            txtPayRate.Text = "$" & FormatNumber(payRate, 2)

            If bsTblProfile.Current("AltID") IsNot System.DBNull.Value Then
                txtAltID.Text = bsTblProfile.Current("AltID")
            End If
            If bsTblProfile.Current("DateStart") IsNot System.DBNull.Value Then
                listCurrDate(0) = bsTblProfile.Current("DateStart")
                listDateValue(0).Text = listCurrDate(0).ToShortDateString
                listBtnDelete(0).Visible = True
            End If
            If bsTblProfile.Current("DateEnd") IsNot System.DBNull.Value Then
                listCurrDate(1) = bsTblProfile.Current("DateEnd")
                listDateValue(1).Text = listCurrDate(1).ToShortDateString
                listBtnDelete(1).Visible = True
            End If
            If bsTblProfile.Current("QuickbooksID") IsNot System.DBNull.Value Then
                txtQuickbooksID.Text = bsTblProfile.Current("QuickbooksID")
            End If
            cbActive.Select()

        Else    ' add a new record
            ' AddNew appends a blank row, and making it current lets Save fill it through
            ' bsTblProfile.Current.
            bsTblProfile.Position = bsTblProfile.IndexOf(bsTblProfile.AddNew())
            txtNameLong.Select()
        End If
    End Sub

    Private Sub btnDateStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' The sender's Tag gives 0 or 1; resetting the date to Nothing makes Save write DBNull for
    ''' that slot.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteDateEnd.Click, btnDeleteDateStart.Click
        Dim inIdx As Integer = Integer.Parse(sender.tag)
        listBtnDelete(inIdx).Visible = False
        listCurrDate(inIdx) = CDate(Nothing)
        listDateValue(inIdx).Text = ""
        listCalendar(inIdx).Select()
    End Sub

    ''' <summary>
    ''' Checking the box also moves focus into the user ID box.
    ''' </summary>
    Private Sub cbUserIDEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbUserIDEnable.CheckedChanged
        If cbUserIDEnable.Checked = True Then
            txtUserId.Enabled = True
            txtUserId.Select()
        Else
            txtUserId.Enabled = False
        End If
    End Sub

    Private Sub cbAutoLunchEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAutoLunchEnable.CheckedChanged
        If cbAutoLunchEnable.Checked = True Then
            numUDAutoLunchTime.Enabled = True
            numUDAutoLunchTime.Select()
        Else
            numUDAutoLunchTime.Enabled = False
        End If
    End Sub

    Private Sub txtUserId_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtUserId.Validating
        If txtUserId.Text = "" Then      ' nothing there is OK
            Exit Sub
        End If
        If cbUserIDEnable.Focused Then      ' this is to stop the validating event chain when the user just clicks a check box.
            cbUserIDEnable.Checked = True
            Exit Sub
        End If

        ' A non-numeric or negative entry is cleared, and cancelling holds focus in the box.
        If Not IsNumeric(sender.Text) OrElse Double.Parse(sender.Text) < 0 Then
            e.Cancel = True
            sender.Text = ""
            MessageBox.Show("Must enter a valid number ( >= 0 ) for current value", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' A value used by another profile is replaced with the lowest free ID and focus is held;
        ' the profile's own loaded value is allowed.
        If allUserIDs.Contains(sender.Text) AndAlso txtUserId.Text <> originalUserId Then
            e.Cancel = True
            sender.Text = GenerateNextUserId()
            MessageBox.Show("You may not duplicate a UserId number" & vbCr & "The current values is legal, but you may change it", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' On entry the dollar sign is dropped and the stored number shown, so the user edits a plain
    ''' number.
    ''' </summary>
    Private Sub txtPayRate_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPayRate.Enter
        txtPayRate.Text = FormatNumber(payRate.ToString, 2)

    End Sub

    Private Sub txtPayRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPayRate.KeyPress
        ' Enter stores a numeric value and moves focus to the label, which raises Validating on
        ' the box.
        If e.KeyChar = Chr(13) Then
            If IsNumeric(txtPayRate.Text) Then
                payRate = txtPayRate.Text
            End If
            lblPayRate.Select()
        End If
    End Sub

    ''' <summary>
    ''' Leave has already trimmed the text. A valid entry updates payRate and is redisplayed with a
    ''' dollar sign and two decimals, so 12.5 becomes $12.50.
    ''' </summary>
    Private Sub txtPayRate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPayRate.Validating
        If Not IsNumeric(txtPayRate.Text) Then
            e.Cancel = True
            MessageBox.Show("You must enter a legal number", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPayRate.Text = ""
            Exit Sub
        End If
        payRate = txtPayRate.Text
        txtPayRate.Text = "$" & FormatNumber(payRate, 2)
    End Sub

    Private Sub txtIButton_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtIButton.Validating
        Dim loopS As Integer
        Dim codePerson As Integer = 1
        Dim codeJob As Integer = 2
        Dim codeTask As Integer = 3
        Dim countPerson As Integer = 0
        Dim countJob As Integer = 1
        Dim countTask As Integer = 0
        Dim loopP As Integer
        If txtIButton.Text = "" Then   ' nothing is OK
            Exit Sub
        End If
        ' Upper-casing first lets lower-case a to f pass the check against listLegalHex.
        txtIButton.Text = txtIButton.Text.ToUpper
        If txtIButton.Text.Length <> 12 Then      ' must have 12 hex digits
            e.Cancel = True
            MessageBox.Show("The IButton box must have 12 hex digits or be empty.", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        For loopS = 0 To 11
            If Not listLegalHex.Contains(txtIButton.Text.Chars(loopS)) Then
                e.Cancel = True
                MessageBox.Show("The IButton box must have 12 hex digits or be empty." & vbCr & "Legal Hex characters are 0 to 9 and A to F", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        Next

        ' The duplicate checks run only when some profile already uses the value and it differs
        ' from this profile's loaded value.
        If allIButtons.Contains(txtIButton.Text) Then
            If originalIButton = txtIButton.Text Then      ' not changed OK
                Exit Sub
            End If

            ' with a Person, the IButton must be unique in all Profiles
            For loopP = 0 To upperBoundAllProfileNames
                ' A match on any profile that belongs to a different person rejects the value.
                If allIButtons(loopP) = txtIButton.Text And Not allPtrPerson(loopP) = idxParent Then
                    e.Cancel = True
                    MessageBox.Show("You may not use a duplicate IButton", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            Next

            ' The counters go back to their starting values before the same-person pass.
            countTask = 0
            countJob = 1
            countPerson = 0

            ' Among the same person's profiles, the value is rejected as soon as the count for
            ' type 1, 2 or 3 goes above 1.
            For loopP = 0 To upperBoundAllProfileNames
                If allIButtons(loopP) = txtIButton.Text And allPtrPerson(loopP) = idxParent Then
                    Select Case allProfileTypes(loopP)
                        Case codePerson
                            countPerson += 1
                            If countPerson > 1 Then
                                e.Cancel = True
                                MessageBox.Show("You may not use a duplicate IButton in this situation", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Exit Sub
                            End If
                        Case codeJob
                            countJob += 1
                            If countJob > 1 Then
                                e.Cancel = True
                                MessageBox.Show("You may not use a duplicate IButton in this situation", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Exit Sub
                            End If
                        Case codeTask
                            countTask += 1
                            If countTask > 1 Then
                                e.Cancel = True
                                MessageBox.Show("You may not use a duplicate IButton in this situation", "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Exit Sub
                            End If
                    End Select


                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus off the box, which raises its Validating check.
    ''' </summary>
    Private Sub txtIButton_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIButton.KeyPress
        If e.KeyChar = Chr(13) Then
            lblIButton.Select()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus to the group box, which raises Validating on the user ID box.
    ''' </summary>
    Private Sub txtUserID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUserId.KeyPress
        If e.KeyChar = Chr(13) Then
            gbUserID.Select()
        End If
    End Sub

    ''' <summary>
    ''' Returns the first gap in the sorted user IDs, counting from 0. It skips the leading -1
    ''' placeholders, then steps up while each ID equals the counter. Example: {-1, -1, 0, 1, 3}
    ''' skips two entries, matches 0 and 1, and returns 2 on meeting 3. If every ID is -1 it returns
    ''' 0, and if the IDs run 0, 1, 2 to the end it returns 3.
    ''' </summary>
    Private Function GenerateNextUserId() As Integer

        Dim loopS As Integer
        Dim genId As Integer
        genId = 0
        loopS = 0
        ' search for a legal place to start
        While allUserIDs(loopS) = -1
            loopS += 1
            If loopS > upperBoundAllProfileNames Then
                Return 0
            End If
        End While
        While True
            If allUserIDs(loopS) = genId Then
                loopS += 1
                genId += 1
                If loopS > upperBoundAllProfileNames Then
                    Exit While
                End If
            Else
                Exit While
            End If
        End While
        Return genId

    End Function

    ''' <summary>
    ''' Leave runs before Validating, so the checks see the trimmed text.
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

    Private Sub txtPayRate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPayRate.Leave
        txtPayRate.Text = txtPayRate.Text.Trim
    End Sub

    Private Sub txtQuickbooksID_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQuickbooksID.Leave
        txtQuickbooksID.Text = txtQuickbooksID.Text.Trim
    End Sub

    Private Sub txtUserId_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUserId.Leave
        txtUserId.Text = txtUserId.Text.Trim
    End Sub

    ''' <summary>
    ''' Trims the text, then for more than 15 characters shows a warning and selects the box again
    ''' without setting e.Cancel.
    ''' </summary>
    Private Sub txtNameDisplay_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNameDisplay.Validating
        txtNameDisplay.Text = txtNameDisplay.Text.Trim
        If txtNameDisplay.Text.Length > 15 Then
            ' The control being moved to is read before the message box is shown.
            Dim clicked As Control = ActiveControl
            MessageBox.Show("Name Display has a limit of 15 characters.", "Exceeded MAximum Length", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            txtNameDisplay.Select()
            ' A control clicked to leave the box keeps the mouse under Mono (the box took its button-up): let it go.
            BeginInvoke(New MethodInvoker(Sub() clicked.Capture = False))
            Exit Sub
        End If
    End Sub

    Private Sub gbAutoLunch_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gbAutoLunch.Enter

    End Sub

    ''' <summary>
    ''' Shared by both date labels; the local idx, taken from the Tag (0 start, 1 end), hides the
    ''' field idx. The dialog opens on that slot's current date, or on today when none is shown.
    ''' </summary>
    Private Sub lblStartDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStartDate.Click, lblEndDate.Click
        Dim idx As Integer = CInt(sender.tag)
        Dim initDate As Date
        If listDateValue(idx).Text <> "" Then
            initDate = listCurrDate(idx)
        Else
            initDate = Date.Now
        End If
        Dim infrmDate As Date
        Dim dateDialog As New SelectDateFromCalendar()
        dateDialog.ShowDialog(initDate, infrmDate)
        ' Only OK stores the chosen date and shows the matching delete button.
        If dateDialog.DialogResult = Windows.Forms.DialogResult.OK Then
            listDateValue(idx).Text = infrmDate.ToShortDateString
            listCurrDate(idx) = infrmDate
            listBtnDelete(idx).Visible = True
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        dateDialog.Dispose()

    End Sub

End Class
