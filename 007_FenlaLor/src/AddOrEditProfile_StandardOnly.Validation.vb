Partial Public Class AddOrEditProfile_StandardOnly
    Inherits System.Windows.Forms.Form

    Dim versionName As Integer = 1

    Dim payRate = 0
    Dim payRate1 = 0
    Dim payRate2 = 0
    Dim payRate3 = 0
    Dim payRate4 = 0
    Dim payRate5 = 0
    Dim payRate6 = 0


    Function GetPayRate(ByVal Z) As Double
        If IsDBNull(Z) Then Return 0
        Return CDbl(Z)
    End Function

    Sub CheckforRepconExport()
        If (IO.File.Exists(tpAppPath.Root & "\Payroll Exports\Exp_Repcon.exe")) = True Then
            Me.txtUserId.MaxLength = 5
        End If
    End Sub

    Public Sub New(ByVal inIdx As Double)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        idx = inIdx
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteDateBirth.Click _
                                                                                            , btnDeleteDateEnd.Click _
                                                                                            , btnDeleteDateStart.Click

        Dim ctrlIdx As Integer = Integer.Parse(sender.tag)  ' .Tag property is used to identify which of the delete buttons was clicked.

        listBtnDelete(ctrlIdx).Visible = False

        listCurrDate(ctrlIdx) = Nothing
        listDateValue(ctrlIdx).Text = ""
        listCalendar(ctrlIdx).Select()
    End Sub

    Private Sub cbUserIDEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbUserIDEnable.CheckedChanged
    End Sub

    Private Sub cbAutoLunchEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAutoLunchEnable.CheckedChanged
        If cbAutoLunchEnable.Checked = True Then
            numUDAutoLunchTime.Enabled = True
            numUDAutoLunchTime.Select()
        Else
            numUDAutoLunchTime.Enabled = False
        End If
    End Sub

    Private Sub txtUserId_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUserId.GotFocus
        If IsNumeric(txtUserId.Text) = True Then
            PUserID = Val(txtUserId.Text)
        Else
            PUserID = -1
        End If
    End Sub

    Private Sub txtUserId_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUserId.LostFocus
        Dim m As Integer
        ' handels changes in the user id
        ' Since there are now two types of user id's in profiles this only changing the user id now
        ' changes the standard user id for now
        ' in the future we need to account for when an audited user id was changed
        ' The db needs to be scanned to see if any usage of the Audited user Id is in use
        ' And if so, it needs to be changed or not allowed to be changed
        txtUserId.Text = txtUserId.Text.PadLeft(4, "0")

        If PUserID < 0 Then
            Exit Sub
        End If
        If PUserID <> Val(txtUserId.Text) Then
            m = MsgBox(ml_string(1025, "Changing the four digit User ID after it has been assigned to a user is not recommended!") _
                & vbCrLf & vbCrLf _
                & ml_string(1026, "Data collected from a time clock can be lost or detached from this profile.") _
                & vbCrLf & vbCrLf _
                & ml_string(1027, "Do you still want to change the User ID?"), _
                MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question)
            If m = MsgBoxResult.No Then
                txtUserId.Text = PUserID.ToString.PadLeft(4, "0")
            End If
        End If
    End Sub

    Private Sub txtUserId_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtUserId.Validating
        Dim m As Integer
        txtUserId.Text = txtUserId.Text.Trim
        If doneLoading = False Then
            Exit Sub
        End If
        If cbUserIDEnable.Focused = True Then
            ' This enable checkbox has already been hit so check it.
            cbUserIDEnable.Checked = True
            Exit Sub
        End If
        If IsNumeric(sender.Text) = False OrElse Double.Parse(sender.Text) < 0 Then
            e.Cancel = True
            m = MsgBox(ml_string(1028, "Each profile must have a user ID number.") & vbCrLf & vbCrLf _
                       & ml_string(1029, "Do you want a unique ID number to be automatically generated?"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
            If m = MsgBoxResult.Yes Then
                sender.Text = GenerateNextUserId()
                sender.Text = sender.Text.ToString.PadLeft(4, "0")
            End If
        ElseIf allUserIDs.Contains(sender.Text) = True AndAlso txtUserId.Text <> originalUserId Then
            '--this has been changed to be depricated as userids can be duplicated - however the pay period must be allowed to be selected
            '--if the user id has changed the original then the payperiods need to be updated.
            e.Cancel = True
            m = MsgBox(ml_string(1030, "This User ID number is already assigned to another profile!") & vbCrLf & vbCrLf _
                       & ml_string(1029, "Do you want a unique ID number to be automatically generated?"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
            If m = MsgBoxResult.Yes Then
                sender.Text = GenerateNextUserId()
                sender.Text = sender.Text.ToString.PadLeft(4, "0")
            End If
        End If
    End Sub

    Private Sub txtPINNumber_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPINNumber.Validating
        If txtPINNumber.Text <> "" Then
            If txtPINNumber.Text Like "####" = False Then
                e.Cancel = True
                MessageBox.Show(ml_string(1006, "You must enter 4 digits"), "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtPINNumber.Text = ""
            End If
        End If
    End Sub

    Private Sub txtPayRate_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPayRate.Enter
        txtPayRate.Text = FormatNumber(payRate.ToString, 2)
    End Sub

    Dim listLegalHex() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "A", "B", "C", "D", "E", "F"}
    Dim doneLoading As Boolean = False
    Private Sub txtUserID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtUserId.KeyPress

    End Sub
    Private Sub txtIButton_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIButton.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            Me.lblIButton.Select()
        End If
    End Sub

    Private Sub txtPayRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPayRate.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            payRate = txtPayRate.Text
            Me.lblPayRate.Select()
        End If
    End Sub


    Private Sub txtPayRate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPayRate.Validating
        If IsNumeric(txtPayRate.Text) = False Then
            e.Cancel = True
            MessageBox.Show(ml_string(1031, "You must enter a valid payrate value"), "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPayRate.Text = ""
        Else
            payRate = txtPayRate.Text
            txtPayRate.Text = "$" & FormatNumber(payRate, 2)
        End If
    End Sub

    Private Sub txtIButton_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtIButton.Validating
        If txtIButton.Text <> "" Then
            txtIButton.Text = txtIButton.Text.ToUpper
            If txtIButton.Text.Length <> 12 Then
                e.Cancel = True
                MessageBox.Show(ml_string(977, "The IButton box must have 12 hex digits or be empty."), "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            For idx As Integer = 0 To 11 Step 1
                If listLegalHex.Contains(txtIButton.Text.Chars(idx)) = False Then
                    e.Cancel = True
                    MessageBox.Show(ml_string(977, "The IButton box must have 12 hex digits or be empty.") & vbCr _
                                  & ml_string(978, "Legal Hex characters are 0 to 9 and A to F"), "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            Next
            If allIButtons.Contains(txtIButton.Text) Then
                If originalIButton = txtIButton.Text Then
                    Return
                End If
                e.Cancel = True
                MessageBox.Show(ml_string(980, "You may not use a duplicate IButton in this situation"), "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing this modal dialog checks no box, as on Windows: each box is checked when it is left.
    ''' (Mono's Close checks every box, which kept the editor open after Save and on Cancel.)
    ''' </summary>
    Public Overrides Function ValidateChildren() As Boolean
        Return True
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Function GenerateNextUserId() As Integer
        Dim candidateUserId As Integer = 0
        Dim boundsIdx As Integer

        '/ New flexible code.  THis code width for user id is defined by screen empty widget
        '/ See profileAddorEdit_StandardOnly.designer.vb - setting are maxLength (9) and Width (44, 20)
        '/   - Look at ReadEeprom.readTheConfigurationFromDevice & ProgramTheConfgurationToDevice to determine max allowed. - 4294967295
        '/   - This wasn't done becuase viewport width and how this might effect all other nav functions in Addd/Edit forms.  
        '/   - Therefore, generation of user ID is limited to the allowed max of this form.
        '/ Get max alot for idx array
        boundsIdx = 0
        If upperBoundAllProfileNames >= 0 Then
            While allUserIDs(boundsIdx) = -1
                boundsIdx += 1
                If boundsIdx > upperBoundAllProfileNames Then
                    Return 0
                End If
            End While
        Else
            Return 1
        End If


Loop123:
        If allUserIDs(boundsIdx) = candidateUserId Then
            boundsIdx += 1
            candidateUserId += 1
        Else
            Return candidateUserId
        End If

        If boundsIdx <= upperBoundAllProfileNames Then GoTo Loop123
        Return candidateUserId

    End Function

End Class
