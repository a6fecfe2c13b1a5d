' Shows and saves the company rounding settings, an on/off type and a number of minutes, through a
' company table adapter. On load it reads both values into the radio buttons and minutes box. OK
' writes the type as 0 or 1, then the minutes. Cancel closes without writing, and the radio
' handlers keep the minutes box disabled while rounding is off.
Option Strict Off
Option Explicit On
Imports FenlaLor.TPUtilityMod
Imports FenlaLor.TransMod

Public Class WizRounding

    Private dsTransactionData As New DSTransaction
    Private taCompany As New DSTransactionTableAdapters.tblCompanyTableAdapter


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim intMinutes As Integer

        If rbRoundingNo.Checked = True Then
            ' No maps to type 0; any other state, including neither radio checked, takes the Else
            ' branch and stores 1.
            taCompany.SetRoundingType(0, 1)
        Else
            taCompany.SetRoundingType(1, 1)
        End If


        ' Minutes are saved only when the text is a whole number, even when rounding is off;
        ' otherwise the stored minutes are kept.
        If Integer.TryParse(cboxRoundingMinutes.Text, intMinutes) Then
            taCompany.SetRoundingMinutes(1, intMinutes)
        End If


        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub WizRounding_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        rbRoundingNo.Checked = False
        ' Any stored type above zero selects Yes; otherwise only No is left unchecked.
        If taCompany.GetRoundType(1) > 0 Then
            rbRoundingYes.Checked = True
        End If

        ' The stored minutes are implicitly converted to text under Option Strict Off.
        cboxRoundingMinutes.Text = taCompany.GetRoundingMinutes(1)


    End Sub

    Private Sub lblHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblHelp.LinkClicked
        Dim HelpFile As String

        HelpFile = tpAppPath.Root & "\Help-Pro-Enterprise\Definitions\rounding.htm"
        ' Retail builds swap in their own help folder.
        If tpSysInfo.Retail Then HelpFile = tpAppPath.Root & "\Help-Retail\Definitions\rounding.htm"

        Try
            ' Backslashes become forward slashes and the path is quoted before it is handed to
            ' xdg-open.
            System.Diagnostics.Process.Start("xdg-open", """" & HelpFile.Replace("\", "/") & """")
        Catch
            MsgBox(ml_string(951, "Error opening the file: ") & vbCrLf & vbCrLf & HelpFile, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub rbRoundingNo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbRoundingNo.CheckedChanged
        If rbRoundingNo.Checked = True Then
            cboxRoundingMinutes.Enabled = False
        Else
            cboxRoundingMinutes.Enabled = True
        End If
    End Sub

    Private Sub rbRoundingYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbRoundingYes.CheckedChanged

        ' This repeats the No handler's test, so whichever radio raises the event, the box follows
        ' the No state.
        If rbRoundingNo.Checked = True Then
            cboxRoundingMinutes.Enabled = False
        Else
            cboxRoundingMinutes.Enabled = True
        End If

    End Sub

End Class
