''' <summary>
''' Edits which weekday starts the week for company 1, stored as 0 for Sunday through 6 for
''' Saturday. On load, the shared taCompany adapter reads the stored value and checks the matching
''' radio button. Next writes the checked day back and closes with OK. Cancel closes with Cancel and
''' writes nothing.
''' </summary>
Public Class WizWeekDef
   Dim dsTransaction As New DSTransaction

   Dim taCompany As New DSTransactionTableAdapters.tblCompanyTableAdapter

   Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

      ' Each day is tested separately, so every checked button triggers its own write. If none is
      ' checked, nothing is written but the dialog still returns OK.
      If rbSunday.Checked() = True Then
         taCompany.SetCompanyWeekDef(1, 0)
      End If

      If rbMonday.Checked() = True Then
         taCompany.SetCompanyWeekDef(1, 1)
      End If

      If rbTuesday.Checked() = True Then
         taCompany.SetCompanyWeekDef(1, 2)
      End If

      If rbWednesday.Checked() = True Then
         taCompany.SetCompanyWeekDef(1, 3)
      End If

      If rbThursday.Checked() = True Then
         taCompany.SetCompanyWeekDef(1, 4)
      End If

      If rbFriday.Checked() = True Then
         taCompany.SetCompanyWeekDef(1, 5)
      End If

      If rbSaturday.Checked() = True Then
         taCompany.SetCompanyWeekDef(1, 6)
      End If

      Dialogresult = Windows.Forms.DialogResult.OK
      Me.Close()
   End Sub

   Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
      Dialogresult = Windows.Forms.DialogResult.Cancel
      Me.Close()
   End Sub

   Private Sub WizWeekDef_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      Dim intStartWeekDef As Integer?

      intStartWeekDef = taCompany.GetCompanyWeekDef(1)

      ' The value is nullable. A null or any value outside 0 to 6 makes every test false, so no
      ' button is checked.
      If intStartWeekDef = 0 Then
         rbSunday.Checked = True
      ElseIf intStartWeekDef = 1 Then
         rbMonday.Checked = True
      ElseIf intStartWeekDef = 2 Then
         rbTuesday.Checked = True
      ElseIf intStartWeekDef = 3 Then
         rbWednesday.Checked = True
      ElseIf intStartWeekDef = 4 Then
         rbThursday.Checked = True
      ElseIf intStartWeekDef = 5 Then
         rbFriday.Checked = True
      ElseIf intStartWeekDef = 6 Then
         rbSaturday.Checked = True
      End If
   End Sub

   Private Sub lblHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblHelp.LinkClicked
      Dim appPath, strFile As String

      appPath = TPUtilityMod.tpAppPath.Root
      ' The path is built with backslashes and converted to forward slashes below before it is
      ' passed to xdg-open.
      strFile = appPath & "\Help\Definitions\Company.htm"

      Try
         ' The path is wrapped in quotes so spaces in it stay one argument. If Start throws, the
         ' catch shows the unconverted path.
         System.Diagnostics.Process.Start("xdg-open", """" & strFile.Replace("\", "/") & """")
      Catch
         MsgBox(ml_string(951, "Error opening the file: ") & vbCrLf & vbCrLf & strFile, MsgBoxStyle.Exclamation)
      End Try
   End Sub
End Class
