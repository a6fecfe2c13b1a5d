''' <summary>
''' Lets the user view and change the week definition and time period stored for company record 1
''' through the table adapter. On load, the stored start-day code (0 for Sunday through 6 for
''' Saturday) checks the matching radio button, and the stored time fills the date picker. Next
''' writes both back using the same code mapping and closes with OK. Cancel closes without saving,
''' and the help link opens a product-specific page.
''' </summary>
Public Class WizWeekly
    Dim dsTransaction As New DSTransaction
    Dim taCompany As New DSTransactionTableAdapters.tblCompanyTableAdapter

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Set the week definition
        If rbSunday.Checked Then taCompany.SetCompanyWeekDef(1, 0)
        If rbMonday.Checked Then taCompany.SetCompanyWeekDef(1, 1)
        If rbTuesday.Checked Then taCompany.SetCompanyWeekDef(1, 2)
        If rbWednesday.Checked Then taCompany.SetCompanyWeekDef(1, 3)
        If rbThursday.Checked Then taCompany.SetCompanyWeekDef(1, 4)
        If rbFriday.Checked Then taCompany.SetCompanyWeekDef(1, 5)
        If rbSaturday.Checked Then taCompany.SetCompanyWeekDef(1, 6)

        ' The time period is saved even when no day button is checked; in that case the stored
        ' week definition is left unchanged.
        taCompany.SetCompanyTimePeriod(1, dtpTime.Value)

        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub WizWeekly_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim intWeekDef As Integer? = 0

        intWeekDef = taCompany.GetCompanyWeekDef(1)
        ' A code outside 0 to 6 matches no case, so no day button is changed.
        Select Case intWeekDef
            Case 0 : rbSunday.Checked = True
            Case 1 : rbMonday.Checked = True
            Case 2 : rbTuesday.Checked = True
            Case 3 : rbWednesday.Checked = True
            Case 4 : rbThursday.Checked = True
            Case 5 : rbFriday.Checked = True
            Case 6 : rbSaturday.Checked = True
        End Select

        dtpTime.Value = taCompany.GetCompanyTimePeriod(1)

    End Sub

    Private Sub lblHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblHelp.LinkClicked
        Dim strFile As String

        strFile = tpAppPath.Root & "\Help-Pro-Enterprise\Definitions\PayPeriod.htm"
        If TransMod.tpSysInfo.Retail Then
            strFile = tpAppPath.Root & "\Help-Retail\Definitions\PayPeriod.htm"
        End If

        Try
            ' Backslashes become forward slashes and the path is quoted so that a path containing
            ' spaces reaches xdg-open as one argument.
            System.Diagnostics.Process.Start("xdg-open", """" & strFile.Replace("\", "/") & """")
        Catch
            MsgBox(MLString.ml_string(951, "Error opening the file: ") & vbCrLf & vbCrLf & strFile, MsgBoxStyle.Exclamation)
        End Try
    End Sub

End Class
