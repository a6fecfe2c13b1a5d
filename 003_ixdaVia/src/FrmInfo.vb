''' <summary>
''' Shows and saves the registration details kept in the first row of the system table, and
''' activates the software either online or through a phone dialog. On load the text boxes are
''' filled from that row. On Activate the required fields are checked and activation runs, and only
''' after it succeeds are the boxes written back to the same row with the serial and the current
''' time. RegisterSoftware builds a query string from the boxes and the shared serial in RegMod and
''' sends it to the configured registration page. Double-clicking the shortcut label fills every box
''' with fixed sample values.
''' </summary>
Public Class FrmInfo

    Private Sub FrmInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim thisAdapter As New dstpDataTableAdapters.tblSystemTableAdapter
        ' The table is read fresh each time the form loads and only row 0 is used; when the table
        ' is empty the boxes keep their designer text.
        Dim thisData As DataTable = thisAdapter.GetData()

        If thisData.Rows.Count > 0 Then
            With thisData.Rows(0)

                ' Each box is cleared before the null check so a DBNull column shows as an empty
                ' box rather than leaving earlier text in place.
                txtFirstName.Text = ""
                If Not IsDBNull(.Item("FirstName")) Then txtFirstName.Text = .Item("FirstName")

                txtLastName.Text = ""
                If Not IsDBNull(.Item("LastName")) Then txtLastName.Text = .Item("LastName")

                txtCompany.Text = ""
                If Not IsDBNull(.Item("Company")) Then txtCompany.Text = .Item("Company")


                txtAddress1.Text = ""
                If Not IsDBNull(.Item("Address1")) Then txtAddress1.Text = .Item("Address1")

                txtAddress2.Text = ""
                If Not IsDBNull(.Item("Address2")) Then txtAddress2.Text = .Item("Address2")

                txtCity.Text = ""
                If Not IsDBNull(.Item("City")) Then txtCity.Text = .Item("City")

                txtState.Text = ""
                If Not IsDBNull(.Item("State")) Then txtState.Text = .Item("State")

                txtCountry.Text = ""
                If Not IsDBNull(.Item("Country")) Then txtCountry.Text = .Item("Country")

                txtPostalCode.Text = ""
                If Not IsDBNull(.Item("PostalCode")) Then txtPostalCode.Text = .Item("PostalCode")

                txtEmail.Text = ""
                If Not IsDBNull(.Item("Email")) Then txtEmail.Text = .Item("Email")

                txtPhone.Text = ""
                If Not IsDBNull(.Item("Phone")) Then txtPhone.Text = .Item("Phone")

            End With
        End If


    End Sub

    ''' <summary>
    ''' When the system table has no rows nothing happens and no message appears, because both
    ''' validation and saving sit inside the row check.
    ''' </summary>
    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click

        Dim thisAdapter As New dstpDataTableAdapters.tblSystemTableAdapter
        Dim thisData As DataTable = thisAdapter.GetData()

        If thisData.Rows.Count > 0 Then
            With thisData.Rows(0)
                ' check for required entries
                If txtFirstName.Text.Trim <> "" And txtLastName.Text.Trim <> "" And txtCity.Text.Trim <> "" And txtState.Text.Trim <> "" And txtCountry.Text.Trim <> "" And txtEmail.Text.Trim <> "" Then
                    ' A value of only spaces counts as missing because each required box is
                    ' trimmed before the comparison.
                    If rbPhone.Checked Then
                        ' show phone dialog screen
                        ' if user presses cancel, the return them back to info screen, else show them program
                        Dim phoneScreen As New DiaPhoneActivation
                        phoneScreen.ShowDialog()
                        ' Only Cancel stops activation; any other result from the phone dialog
                        ' goes on to save the details.
                        If phoneScreen.DialogResult = Windows.Forms.DialogResult.Cancel Then
                            Exit Sub
                        End If

                    Else
                        ' auto register
                        If RegisterSoftware() = False Then
                            ' A False result leaves the row unsaved and the form open, so the user
                            ' can try again.
                            Exit Sub
                        End If

                    End If

                    ' Boxes are stored untrimmed, unlike the values sent to the registration page.
                    .Item("FirstName") = txtFirstName.Text
                    .Item("LastName") = txtLastName.Text
                    .Item("Company") = txtCompany.Text
                    .Item("Address1") = txtAddress1.Text
                    .Item("Address2") = txtAddress2.Text
                    .Item("City") = txtCity.Text
                    .Item("State") = txtState.Text
                    .Item("Country") = txtCountry.Text
                    .Item("PostalCode") = txtPostalCode.Text
                    .Item("Email") = txtEmail.Text
                    .Item("Phone") = txtPhone.Text

                    ' The serial comes from RegMod's shared value and the date is local time, both
                    ' recorded only when activation succeeds.
                    .Item("SerialNumber") = RegMod.tpSerialNumber
                    .Item("RegistrationDate") = Now

                    ' Update writes the edited row 0 back through the same adapter that read it.
                    thisAdapter.Update(thisData)

                    ' DialogResult is set before the message box and Close so whoever showed this
                    ' form sees OK.
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    MsgBox("Your Software has been activated.", MsgBoxStyle.Information)
                    Me.Close()

                Else
                    MsgBox("Please complete all of the required fields.", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
            End With
        End If
    End Sub

    Private Function RegisterSoftware() As Boolean
        RegMod.wReg = New System.Net.WebClient

        ' Each non-empty trimmed box adds an escaped name=value pair ending in '&', so a first
        ' name of 'Ann Lee' gives 'firstname=Ann%20Lee&'.
        Dim tmp As String = ""
        If txtFirstName.Text.Trim <> "" Then tmp &= "firstname=" & Uri.EscapeDataString(txtFirstName.Text.Trim) & "&"
        If txtLastName.Text.Trim <> "" Then tmp &= "lastname=" & Uri.EscapeDataString(txtLastName.Text.Trim) & "&"
        If txtCompany.Text.Trim <> "" Then tmp &= "company=" & Uri.EscapeDataString(txtCompany.Text.Trim) & "&"
        If txtAddress1.Text.Trim <> "" Then tmp &= "address1=" & Uri.EscapeDataString(txtAddress1.Text.Trim) & "&"
        If txtCity.Text.Trim <> "" Then tmp &= "city=" & Uri.EscapeDataString(txtCity.Text.Trim) & "&"
        If txtState.Text.Trim <> "" Then tmp &= "state=" & Uri.EscapeDataString(txtState.Text.Trim) & "&"
        If txtPostalCode.Text.Trim <> "" Then tmp &= "zip=" & Uri.EscapeDataString(txtPostalCode.Text.Trim) & "&"
        If txtCountry.Text.Trim <> "" Then tmp &= "country=" & Uri.EscapeDataString(txtCountry.Text.Trim) & "&"
        If txtEmail.Text.Trim <> "" Then tmp &= "email=" & Uri.EscapeDataString(txtEmail.Text.Trim) & "&"
        If txtPhone.Text.Trim <> "" Then tmp &= "phone=" & Uri.EscapeDataString(txtPhone.Text.Trim) & "&"

        If cboxMailings.Checked Then
            tmp &= "misc1=YES&"
        End If

        Dim tmpAry() As String
        ' The serial must split on '-' into at least three parts, and the third part must have at
        ' least one character, or indexing or Substring throws; 'AB-12-X34' gives t2 '12' and t3
        ' '34', whose product is 408.
        Dim myString As String = RegMod.tpSerialNumber
        tmpAry = myString.Split("-")
        Dim t2 As String = tmpAry(1)
        t2 = t2.Trim
        Dim t3 As String = tmpAry(2)
        t3 = t3.Trim
        t3 = t3.Substring(1)

        Dim serialNumber As Integer = t2 * t3


        ' The serial is always appended, so the string is never empty and dropping the last
        ' character only removes the trailing '&'.
        tmp &= "serial=" & myString & "&"
        tmp = tmp.Substring(0, tmp.Length - 1)


        Try
            ' Any response body counts as success and is not examined, while any exception, such
            ' as a failed connection or an HTTP error status, leads to the phone prompt.
            tmp = RegMod.wReg.DownloadString(My.Settings.RegistrationPage & "?" & tmp)
            Return True
        Catch ex As Exception
            Dim result As Integer = MsgBox("Unable to connect to the internet to activate your software" & vbCrLf & vbCrLf & "Do you want to activate over the phone?", MsgBoxStyle.Question + MsgBoxStyle.YesNo)
            ' Answering No returns False so the caller stops without saving.
            If result = MsgBoxResult.No Then
                Return False
            End If
        End Try

    End Function

    Private Sub lblShortcut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblShortcut.Click

    End Sub

    Private Sub lblShortcut_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblShortcut.DoubleClick
        ' Every box gets a value, including each required one, so Activate's check passes;
        ' Address2 gets a single space, which trims to empty.
        txtFirstName.Focus()
        txtFirstName.Text = "John"

        txtLastName.Focus()
        txtLastName.Text = "Sample"

        txtCompany.Focus()
        txtCompany.Text = "ZalvaRex Corporation"

        txtAddress1.Focus()
        txtAddress1.Text = "100 Main St."

        txtAddress2.Focus()
        txtAddress2.Text = " "

        txtCity.Focus()
        txtCity.Text = "Springfield"

        txtState.Focus()
        txtState.Text = "IL"

        txtPostalCode.Focus()
        txtPostalCode.Text = "00000"

        txtCountry.Focus()
        txtCountry.Text = "USA"

        txtPhone.Focus()
        txtPhone.Text = "(555) 555-0100"

        txtEmail.Focus()
        txtEmail.Text = "sales@example.com"


    End Sub
End Class
