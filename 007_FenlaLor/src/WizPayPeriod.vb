''' <summary>
''' Lets the user choose the pay cycle for company record 1. On load it selects the stored cycle,
''' and on Next it writes the chosen label back. The dialog result tells the caller which kind was
''' picked: OK for Weekly or Bi-Weekly, No for Semi-Monthly or Monthly, and Cancel on exit. The help
''' link opens a pay-period definitions page, picked by tpSysInfo.Retail.
''' </summary>
Public Class WizPayPeriod
    Private dsTransaction As New DSTransaction
    Private taCompany As New DSTransactionTableAdapters.tblCompanyTableAdapter

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        If rbWeekly.Checked Then
            taCompany.SetCompanyPayCycle(1, "Weekly")
            DialogResult = DialogResult.OK
        End If

        If rbBiweekly.Checked Then
            taCompany.SetCompanyPayCycle(1, "Bi-Weekly")
            DialogResult = DialogResult.OK
        End If

        ' The checks are independent Ifs, so the last checked button decides both the saved cycle
        ' and the result.
        If rbSemimonthly.Checked Then
            taCompany.SetCompanyPayCycle(1, "Semi-Monthly")
            DialogResult = DialogResult.No
        End If

        If rbMonthly.Checked Then
            taCompany.SetCompanyPayCycle(1, "Monthly")
            DialogResult = DialogResult.No
        End If

        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub WizPayPeriod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim cycle As String = ""

        ' The stored text must exactly match one of the labels written on Next. Any other value,
        ' including an empty one, falls back to Bi-Weekly.
        cycle = taCompany.GetCompanyPayCycle(1)

        If cycle = "Weekly" Then
            rbWeekly.Checked = True
        ElseIf cycle = "Bi-Weekly" Then
            rbBiweekly.Checked = True
        ElseIf cycle = "Semi-Monthly" Then
            rbSemimonthly.Checked = True
        ElseIf cycle = "Monthly" Then
            rbMonthly.Checked = True
        Else
            rbBiweekly.Checked = True
        End If

    End Sub

    Private Sub lblHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblHelp.LinkClicked

        Dim fStr As String = tpAppPath.Root & "\Help-Pro-Enterprise\Definitions\PayPeriod.htm"

        If tpSysInfo.Retail Then
            fStr = tpAppPath.Root & "\Help-Retail\Definitions\PayPeriod.htm"
        End If

        Try
            ' The Windows-style path gets forward slashes and surrounding quotes so that xdg-open
            ' receives it as one argument.
            System.Diagnostics.Process.Start("xdg-open", """" & fStr.Replace("\", "/") & """")
        Catch
            ' If the process cannot start, the full path is shown so the user can find the file.
            MsgBox(ml_string(951, "Error opening the file: ") & vbCrLf & vbCrLf & fStr, MsgBoxStyle.Exclamation)
        End Try
    End Sub
End Class
