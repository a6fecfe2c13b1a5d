Imports System.Net

Public Class WizRegInfo
    Public Const RegURL As String = "http://registration.example/reg.asp?"
    Public wReg As WebClient

    ''' <summary>
    ''' Runs when btnCancel is clicked and closes the form with DialogResult OK without validating
    ''' or saving anything, so the caller cannot tell this exit apart from a completed activation by
    ''' the result alone.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs when btnActivate is clicked. It checks the current bsSystem record for the six required
    ''' fields, then activates by phone or online, and only after that succeeds does it save the
    ''' record to the database.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        With Me.DSTransaction.tblSystem
            If .Rows.Count > 0 Then
                Dim DiaPhoneActivation As DiaPhoneActivation
                Dim serialnumber As String

                With Me.bsSystem.Current
                    ' All six required columns must be non-null. Because these are Not IsDBNull
                    ' tests, using And instead of AndAlso is harmless: every test is evaluated,
                    ' and none can fail.
                    If Not IsDBNull(.Item("FirstName")) And _
                        Not IsDBNull(.Item("LastName")) And _
                        Not IsDBNull(.Item("City")) And _
                        Not IsDBNull(.Item("State")) And _
                        Not IsDBNull(.Item("Country")) And _
                        Not IsDBNull(.Item("Email")) Then

                        ' This runs only after the null check, so comparing each column with an
                        ' empty string here cannot hit a DBNull value.
                        If .Item("FirstName") <> "" And .Item("LastName") <> "" And _
                            .Item("City") <> "" And .Item("State") <> "" And _
                            .Item("Country") <> "" And .Item("Email") <> "" Then

                            ' The phone path skips the web request. Cancelling DiaPhoneActivation
                            ' leaves the record unsaved and the form open.
                            If rbPhone.Checked Then
                                serialnumber = Me.taSystem.GetSerialNumber
                                DiaPhoneActivation = New DiaPhoneActivation(serialnumber)
                                DiaPhoneActivation.ShowDialog()
                                If DiaPhoneActivation.DialogResult = Windows.Forms.DialogResult.Cancel Then
                                    Exit Sub
                                End If

                            ElseIf Me.RegisterSoftware = False Then
                                Exit Sub

                            End If

                            ' Optional columns left null are stored as empty strings, so the saved
                            ' row has no DBNull in these fields.
                            If IsDBNull(.Item("Company")) Then .Item("Company") = ""
                            If IsDBNull(.Item("Address1")) Then .Item("Address1") = ""
                            If IsDBNull(.Item("Address2")) Then .Item("Address2") = ""
                            If IsDBNull(.Item("PostalCode")) Then .Item("PostalCode") = ""
                            If IsDBNull(.Item("Email")) Then .Item("Email") = ""
                            If IsDBNull(.Item("Phone")) Then .Item("Phone") = ""

                            Me.DialogResult = Windows.Forms.DialogResult.OK
                            ' The order matters. Validate commits the pending edit of the focused
                            ' control, EndEdit pushes the binding source's edit into the row, and
                            ' then UpdateAll writes the dataset.
                            Me.Validate()
                            Me.bsSystem.EndEdit()
                            Me.TableAdapterManager.UpdateAll(Me.DSTransaction)
                            MsgBox(MLString.ml_string(1364, "Your Software has been activated."), MsgBoxStyle.Information)
                            Me.Close()

                        Else
                            MsgBox(MLString.ml_string(1365, "Please complete all of the required fields."), MsgBoxStyle.Exclamation)
                            Exit Sub
                        End If
                    Else
                        MsgBox(MLString.ml_string(1365, "Please complete all of the required fields."), MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If
                End With
            End If
        End With

    End Sub

    ''' <summary>
    ''' Builds a query string from the form's text boxes and sends it to RegURL. It returns True
    ''' when the request raises no exception, and returns False when the request fails and the user
    ''' answers anything other than Yes.
    ''' </summary>
    Private Function RegisterSoftware() As Boolean
        Dim ModelSplit() As String
        Dim ModelCapacity As String
        Dim ModelEmployees As String
        Dim ModelCapacityNum As Integer
        Dim RegData As String
        Dim ModelNumber As String
        Dim MB As MsgBoxResult

        wReg = New WebClient

        RegData = ""
        ' Each field is trimmed and escaped, and empty fields are left out. Every pair ends with
        ' "&", and Address2 is never sent.
        If txtFirstName.Text.Trim <> "" Then
            RegData += "firstname=" & Uri.EscapeDataString(txtFirstName.Text.Trim) & "&"
        End If
        If txtLastName.Text.Trim <> "" Then
            RegData += "lastname=" & Uri.EscapeDataString(txtLastName.Text.Trim) & "&"
        End If
        If txtCompany.Text.Trim <> "" Then
            RegData += "company=" & Uri.EscapeDataString(txtCompany.Text.Trim) & "&"
        End If
        If txtAddress1.Text.Trim <> "" Then
            RegData += "address1=" & Uri.EscapeDataString(txtAddress1.Text.Trim) & "&"
        End If
        If txtCity.Text.Trim <> "" Then
            RegData += "city=" & Uri.EscapeDataString(txtCity.Text.Trim) & "&"
        End If
        If txtState.Text.Trim <> "" Then
            RegData += "state=" & Uri.EscapeDataString(txtState.Text.Trim) & "&"
        End If
        If txtPostalCode.Text.Trim <> "" Then
            RegData += "zip=" & Uri.EscapeDataString(txtPostalCode.Text.Trim) & "&"
        End If
        If txtCountry.Text.Trim <> "" Then
            RegData += "country=" & Uri.EscapeDataString(txtCountry.Text.Trim) & "&"
        End If
        If txtEmail.Text.Trim <> "" Then
            RegData += "email=" & Uri.EscapeDataString(txtEmail.Text.Trim) & "&"
        End If
        If txtPhone.Text.Trim <> "" Then
            RegData += "phone=" & Uri.EscapeDataString(txtPhone.Text.Trim) & "&"
        End If
        If cboxMailings.Checked Then
            ' misc1=YES is added only when the mailings box is checked. When it is unchecked, the
            ' parameter is absent rather than set to NO.
            RegData += "misc1=YES&"
        End If

        ModelNumber = taSystem.GetSerialNumber
        ' A serial containing "Eval" is sent as "Evaluation". Any other serial must have at least
        ' three dash-separated parts, or indexing ModelSplit throws, and that exception is not
        ' caught here.
        If ModelNumber.Contains("Eval") = False Then
            ModelSplit = ModelNumber.Split("-")
            ModelEmployees = ModelSplit(1)
            ModelEmployees = ModelEmployees.Trim
            ModelCapacity = ModelSplit(2)
            ModelCapacity = ModelCapacity.Trim
            ' Drops the first character of the third part. For example, "A-5-C10" gives employees
            ' "5" and capacity "10", so ModelCapacityNum is 50.
            ModelCapacity = ModelCapacity.Substring(1)
            ModelCapacityNum = ModelEmployees * ModelCapacity
        Else
            ModelNumber = "Evaluation"
        End If

        ' The serial is appended without escaping, unlike the user fields.
        RegData += "serial=" & ModelNumber & "&"
        ' Removes the trailing "&". The serial pair is always added, so the string is never empty
        ' here. For example, "firstname=Jo&serial=Evaluation&" becomes
        ' "firstname=Jo&serial=Evaluation".
        RegData = RegData.Substring(0, RegData.Length - 1)
        Try
            ' The response text overwrites RegData and is not examined. Success means only that
            ' DownloadString did not throw.
            RegData = wReg.DownloadString(RegURL & RegData)
            RegisterSoftware = True
        Catch ex As Exception
            MB = MsgBox(MLString.ml_string(1366, _
                        "Unable to connect to the internet to activate your software") _
                        & vbCrLf & vbCrLf _
                        & MLString.ml_string(1367, _
                        "Do you want to activate over the phone?"), MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            If MB <> MsgBoxResult.Yes Then
                Return False
            End If
        End Try

    End Function

    ''' <summary>
    ''' Loads tblSystem and closes at once with OK when the first row already holds all six required
    ''' fields. Otherwise it shows how much of the 30-day activation period is left.
    ''' </summary>
    Private Sub WizRegInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim NeedInfo As Boolean
        Dim DaysRemaining As Integer
        NeedInfo = False


        Try

            Me.taSystem.Fill(Me.DSTransaction.tblSystem)
            With Me.DSTransaction.tblSystem

                If .Rows.Count > 0 Then
                    With .Rows(0)
                        If Not IsDBNull(.Item("FirstName")) And _
                            Not IsDBNull(.Item("LastName")) And _
                            Not IsDBNull(.Item("City")) And _
                            Not IsDBNull(.Item("State")) And _
                            Not IsDBNull(.Item("Country")) And _
                            Not IsDBNull(.Item("Email")) Then

                            ' If all six fields are non-null but one is empty, NeedInfo stays
                            ' False, so the form opens without changing the activation message.
                            If .Item("FirstName") <> "" And .Item("LastName") <> "" And _
                                .Item("City") <> "" And .Item("State") <> "" And _
                                .Item("Country") <> "" And .Item("Email") <> "" Then
                                Me.DialogResult = Windows.Forms.DialogResult.OK
                                Me.Close()
                            End If
                        Else
                            NeedInfo = True
                        End If
                    End With
                Else
                    NeedInfo = True
                End If

                If NeedInfo Then
                    ' Counts whole days since RegistrationDate. A date 12 days ago gives 30 - 12 =
                    ' 18 days remaining. When no rows exist, reading Rows(0) throws, and the empty
                    ' Catch below absorbs it.
                    DaysRemaining = 30 - DateDiff(DateInterval.Day, CDate(.Rows(0).Item("RegistrationDate")), Now)
                    ' Once 30 or more days have passed, btnCancel is disabled, so leaving through
                    ' btnCancel is no longer possible.
                    If DaysRemaining <= 0 Then
                        Me.lblActivate.Text = MLString.ml_string(1368, "You must activate in order to continue using this software.")
                        Me.btnCancel.Enabled = False
                    Else
                        Me.lblActivate.Text = MLString.ml_string(1369, "There are ") & DaysRemaining & MLString.ml_string(1370, " days remaining to activate your software.")
                        Me.btnCancel.Enabled = True
                    End If
                End If

            End With
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Double-clicking the shortcut label fills every field with fixed sample values. Each control
    ''' receives focus before its text is set.
    ''' </summary>
    Private Sub lblShortcut_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblShortcut.DoubleClick
        Me.txtFirstName.Focus()
        Me.txtFirstName.Text = "Jane"
        Me.txtLastName.Focus()
        Me.txtLastName.Text = "Sample"
        Me.txtCompany.Focus()
        Me.txtCompany.Text = "Example Company"
        Me.txtAddress1.Focus()
        Me.txtAddress1.Text = "100 Main St."
        Me.txtAddress2.Focus()
        Me.txtAddress2.Text = " "
        Me.txtCity.Focus()
        Me.txtCity.Text = "Springfield"
        Me.txtState.Focus()
        Me.txtState.Text = "IL"
        Me.txtPostalCode.Focus()
        Me.txtPostalCode.Text = "12345"
        Me.txtCountry.Focus()
        Me.txtCountry.Text = "USA"
        Me.txtPhone.Focus()
        Me.txtPhone.Text = "(555) 010-0100"
        Me.txtEmail.Focus()
        Me.txtEmail.Text = "sales@example.com"
    End Sub

    ''' <summary>
    ''' A single click does nothing. Only the double-click handler above fills the fields.
    ''' </summary>
    Private Sub lblShortcut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblShortcut.Click

    End Sub
End Class
