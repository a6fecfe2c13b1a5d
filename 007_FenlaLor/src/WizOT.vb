''' <summary>
''' Walks the user through a chain of yes/no radio questions and saves one overtime rule row built
''' from the answers. Answering a question with either Yes or No reveals the next group box, in the
''' order weekly hours, daily hours, holiday, vacation, then sick; answering sick shows More and
''' enables Next. Next loads tblOvertime through taOT, appends a row of answers plus fixed defaults,
''' writes it back and closes with OK. Cancel closes with Cancel and More closes with Yes, and
''' neither saves a row, so the caller tells the outcomes apart by DialogResult. The help link opens
''' a page chosen by product edition.
''' </summary>
Public Class WizOT

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        'Fill and update data adapter before we make references to avoid the error:
        '"Your changes could not be saved. Please check that the data can be converted
        'to the proper types, else provide handlers for the RowUpdated event and set
        'the Status property of RowUpdatedEventArgs appropriately"
        taOT.Fill(DSTransaction.tblOvertime)

        Dim dtbl As DataTable
        Dim drw As DataRow = Nothing

        dtbl = DSTransaction.tblOvertime
        drw = dtbl.NewRow
        With drw
            .Item("idxOvertime") = TPGENPRIMARYKEY()
            .Item("SortPriority") = 2
            .Item("NameOvertime") = "Overtime"
            ' A checked Yes button stores True; if the user picked No, Checked is False, so the
            ' flag is stored as False.
            .Item("IncludeVacation") = rbVacYes.Checked
            .Item("IncludeSick") = rbSickYes.Checked
            .Item("IncludeHoliday") = rbHolYes.Checked
            ' PTO, jury and bereavement have no question in this wizard, so they are always saved
            ' as excluded.
            .Item("IncludePTO") = False
            .Item("IncludeJury") = False
            .Item("IncludeBereavement") = False
            .Item("Rate1Multiplier") = 1.5
            .Item("Rate2Multiplier") = 2.0
            .Item("Rate3Multiplier") = 3.0
            ' These hour values are written whatever the user answered; the answers only decide
            ' the matching enable flags further down.
            .Item("Rate1DayHours") = 480
            .Item("Rate1WeekHours") = 2400
            .Item("Rate1HolidayHours") = 0
            .Item("Rate17thDayHours") = 0
            .Item("Rate16thDayHours") = 0
            .Item("Rate1SatHours") = 0
            .Item("Rate1SunHours") = 0
            .Item("Rate2DayHours") = 0
            .Item("Rate2WeekHours") = 0
            .Item("Rate2HolidayHours") = 0
            .Item("Rate27thDayHours") = 0
            .Item("Rate26thDayHours") = 0
            .Item("Rate2SatHours") = 0
            .Item("Rate2SunHours") = 0
            .Item("Rate3DayHours") = 0
            .Item("Rate3WeekHours") = 0
            .Item("Rate3HolidayHours") = 0
            .Item("Rate37thDayHours") = 0
            .Item("Rate36thDayHours") = 0
            .Item("Rate3SatHours") = 0
            .Item("Rate3SunHours") = 0
            ' Rate 1 daily and weekly limits are switched on only by the 8 and 40 Yes buttons;
            ' every rate 2 and rate 3 setting stays disabled.
            .Item("Rate1DayEnable") = rb8Yes.Checked
            .Item("Rate1WeekEnable") = rb40Yes.Checked
            .Item("Rate1HolidayEnable") = False
            .Item("Rate17thDayEnable") = False
            .Item("Rate16thDayEnable") = False
            .Item("Rate1SatEnable") = False
            .Item("Rate1SunEnable") = False
            .Item("Rate2DayEnable") = False
            .Item("Rate2WeekEnable") = False
            .Item("Rate2HolidayEnable") = False
            .Item("Rate27thDayEnable") = False
            .Item("Rate26thDayEnable") = False
            .Item("Rate2SatEnable") = False
            .Item("Rate2SunEnable") = False
            .Item("Rate3DayEnable") = False
            .Item("Rate3WeekEnable") = False
            .Item("Rate3HolidayEnable") = False
            .Item("Rate37thDayEnable") = False
            .Item("Rate36thDayEnable") = False
            .Item("Rate3SatEnable") = False
            .Item("Rate3SunEnable") = False
        End With
        ' Adding the row marks it as new, so Update sends it as an insert. Nothing catches an
        ' exception from Update here, so a failed save leaves the dialog open without setting OK.
        dtbl.Rows.Add(drw)
        taOT.Update(dtbl)

        ' OK tells the caller the new overtime row was saved.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' The Yes and No handlers do the same thing, so any answer moves the wizard on. CheckedChanged
    ''' also fires when a button is unchecked, but setting Visible to True again has no further
    ''' effect, and no handler here hides a group again.
    ''' </summary>
    Private Sub rb40No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb40No.CheckedChanged
        gbox8Hours.Visible = True
    End Sub

    Private Sub rb40Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb40Yes.CheckedChanged
        gbox8Hours.Visible = True
    End Sub

    Private Sub rb8No_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb8No.CheckedChanged
        gboxHol.Visible = True
    End Sub

    Private Sub rb8Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb8Yes.CheckedChanged
        gboxHol.Visible = True
    End Sub

    Private Sub rbHolNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHolNo.CheckedChanged
        gboxVac.Visible = True
    End Sub

    Private Sub rbHolYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHolYes.CheckedChanged
        gboxVac.Visible = True
    End Sub

    Private Sub rbVacNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbVacNo.CheckedChanged
        gboxSick.Visible = True
    End Sub

    Private Sub rbVacYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbVacYes.CheckedChanged
        gboxSick.Visible = True
    End Sub

    Private Sub rbSickNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSickNo.CheckedChanged
        ' The sick question is the last in the chain. Here Next becomes usable and More becomes
        ' visible.
        btnMore.Visible = True
        btnNext.Enabled = True
    End Sub

    Private Sub rbSickYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSickYes.CheckedChanged
        btnMore.Visible = True
        btnNext.Enabled = True
    End Sub

    ''' <summary>
    ''' Yes is distinct from OK and Cancel, so the caller can open the advanced form; no row is
    ''' saved on this path.
    ''' </summary>
    Private Sub btnMore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMore.Click
        'Show advanced options form
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub WizOT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

    End Sub

    Private Sub lblHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblHelp.LinkClicked
        Dim HelpLoc As String

        ' The Pro-Enterprise help page is the default; retail installs replace it on the next
        ' line.
        HelpLoc = tpAppPath.Root & "\Help-Pro-Enterprise\Definitions\overtime.htm"
        If tpSysInfo.Retail = True Then HelpLoc = tpAppPath.Root & "\Help-Retail\Definitions\overtime.htm"

        Try
            ' Backslashes become forward slashes and the path is wrapped in quotes before it is
            ' handed to xdg-open. If the process cannot start, the message shows the unconverted
            ' path.
            System.Diagnostics.Process.Start("xdg-open", """" & HelpLoc.Replace("\", "/") & """")
        Catch
            MsgBox("Error opening the file: " & vbCrLf & vbCrLf & HelpLoc, MsgBoxStyle.Exclamation)
        End Try
    End Sub

End Class
