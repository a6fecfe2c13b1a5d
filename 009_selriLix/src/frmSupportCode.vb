''' <summary>
''' Shows how much of the technical support period is left and lets the user enter and save a
''' support code. Load first points both table adapters at the database path from selriLixMod, then
''' refuses to continue unless the software is activated. It then reads the stored code. With no
''' code, it counts a 30-day trial from the registration date. With a code, it uses the expiry date
''' that isSupportCodeValid returns. TextChanged keeps the notice label current while the user
''' types, and Save stores only a code that passes the same check.
''' </summary>
Public Class FrmSupportCode
    Dim taCompany As New dstpDataTableAdapters.tblCompanyTableAdapter
    Dim taSystem As New dstpDataTableAdapters.tblSystemTableAdapter
    Dim DropBoxLoc As String
    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        picWeb.Cursor = Cursors.Hand
        lblOnline.Cursor = Cursors.Hand
        lblOnlinetext.Cursor = Cursors.Hand
        lblSave.Cursor = Cursors.Hand
        lblClose.Cursor = Cursors.Hand
        ' The connection string must be rebuilt and assigned to both adapters before any query
        ' below, or they would read the database at the old location.
        selriLixMod.TPGetDataPath()
        My.Settings.tpDataConnectionString = selriLixMod.TPChangeDatabaseDataSource(My.Settings.tpDataConnectionString, selriLixMod.TPDataPath.Database)
        My.Settings.Save()
        taCompany.Connection.ConnectionString = My.Settings.tpDataConnectionString
        taSystem.Connection.ConnectionString = My.Settings.tpDataConnectionString
        ' An unactivated copy closes the form at once, and Exit Sub stops the later queries from
        ' running.
        If selriLixMod.tpGetRegInfo = False Then
            MsgBox("The software has not been activated!" & vbNewLine & vbNewLine & "You must activate the software before " & _
                   "technical support can be provided.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            Me.Close()
            Exit Sub
        End If
        ' grab local support code
        If taSystem.GetSupportCode() Is Nothing Then
            txtSupportCode.Text = ""
        Else
            txtSupportCode.Text = taSystem.GetSupportCode()
        End If

        ' If no support code then use registration date to calc remaining days
        Dim dtSupportExp As Date
        Dim iDays As Integer
        If txtSupportCode.Text.Trim = "" Then
            ' If no support code then check for 30 day support trial
            Dim dtRegDate As Date
            ' A missing or non-date registration value starts the trial today, which gives the
            ' full 30 days.
            If Not IsDate(taSystem.GetRegDate()) Then
                dtRegDate = Now
            Else
                dtRegDate = taSystem.GetRegDate
            End If
            dtSupportExp = DateAdd(DateInterval.Day, 30, dtRegDate)
            ' Days remaining
            iDays = DateDiff(DateInterval.Day, Now, dtSupportExp)
            iDays = iDays + 1
            If iDays > 0 Then
                lblNotice1.Text = "You have " & iDays & " days remaining on your Support Agreement."
                lblNotice1.ForeColor = Color.DarkRed
            Else
                lblNotice1.Text = "Your Support Agreement has expired!"
                lblNotice1.ForeColor = Color.DarkRed
            End If
        Else
            ' If there is a support code, then ensure that it is not expired
            ' Get the actual support code
            Dim txtsp As String = txtSupportCode.Text.Trim
            ' A result equal to the fixed date literal below means isSupportCodeValid rejected the
            ' code; any other value is read as the expiry date.
            Dim dtSpt As Date = selriLixMod.isSupportCodeValid(txtsp)
            ' Was the support code valid?
            If dtSpt <> "January 1, 1900" Then
                ' Get days remaining
                iDays = DateDiff(DateInterval.Day, Now, dtSpt) + 1
                If iDays > 0 Then
                    lblNotice1.Text = "You have " & iDays & " days remaining on your Support Agreement."
                    lblNotice1.ForeColor = Color.DarkRed
                Else
                    lblNotice1.Text = "Your Support Agreement has expired!"
                    lblNotice1.ForeColor = Color.DarkRed
                End If
            End If
        End If
        ' This clears any selection left by assigning the text and puts the caret at the start.
        txtSupportCode.SelectionStart = 0
        txtSupportCode.SelectionLength = 0
    End Sub

    Private Sub txtSupportCode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSupportCode.TextChanged
        If txtSupportCode.Text.Trim <> "" Then
            Dim txtsp As String = txtSupportCode.Text.Trim
            Dim dtSpt As Date = selriLixMod.isSupportCodeValid(txtsp)
            If dtSpt <> "January 1, 1900" Then
                ' Set label showing the days remaining on Support Agreement
                Dim iDays As Integer = DateDiff(DateInterval.Day, Now, dtSpt) + 1
                ' Unlike Load, this handler treats zero as remaining, so it can show "0 days".
                If iDays >= 0 Then
                    lblNotice1.Text = "You have " & iDays & " days remaining on your support agreement."
                    lblNotice1.ForeColor = Color.Black
                Else
                    lblNotice1.Text = "Your technical support agreement has expired."
                    lblNotice1.ForeColor = Color.Red
                End If
            Else
                lblNotice1.Text = "Your technical support agreement has expired."
                lblNotice1.ForeColor = Color.Red
            End If
        End If

    End Sub

    Private Sub lblSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSave.Click
        ' The same sentinel check as in Load decides validity. An invalid code keeps the form open
        ' with focus on the box, and nothing is stored.
        Dim dtSpt As Date = selriLixMod.isSupportCodeValid(txtSupportCode.Text.Trim)
        If dtSpt = "January 1, 1900" Then
            MsgBox("Invalid Support Code!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            txtSupportCode.Focus()
            Exit Sub
        End If
        taSystem.SetSupportCode(txtSupportCode.Text.Trim)
        Me.Close()
    End Sub

    Private Sub picWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picWeb.Click
        ' The picture and both labels open the same page through the desktop opener. They are the
        ' controls given hand cursors in Load.
        System.Diagnostics.Process.Start("xdg-open", """http://www.zalvarex.example/Products/Products-techsupport.htm""")
    End Sub

    Private Sub lblOnlinetext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOnlinetext.Click
        System.Diagnostics.Process.Start("xdg-open", """http://www.zalvarex.example/Products/Products-techsupport.htm""")
    End Sub

    Private Sub lblOnline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOnline.Click
        System.Diagnostics.Process.Start("xdg-open", """http://www.zalvarex.example/Products/Products-techsupport.htm""")
    End Sub

    Private Sub lblClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblClose.Click
        Me.Close()
    End Sub
End Class
