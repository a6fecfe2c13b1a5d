''' <summary>
''' Lets the user pick one of three evaluation editions with radio buttons and stores the choice as
''' a serial number of the form "Eval-" plus a four-digit code through the system table adapter. On
''' load it reads that serial back and checks the matching button, and on Continue it also sets the
''' shared tpVersionTest value.
''' </summary>
Public Class DiaVersionSelection
    Private taSys As New DSTransactionTableAdapters.tblSystemTableAdapter

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        If rbRetail.Checked = True Then
            tpVersionTest = 3005
        End If

        If rbProfessional.Checked = True Then
            tpVersionTest = 3010
        End If
        If rbEnterprise.Checked = True Then
            tpVersionTest = 3020
        End If
        ' If no button is checked, tpVersionTest keeps whatever value it already had and that
        ' value is still written; choosing Professional stores "Eval-3010".
        taSys.SetSerialNumber("Eval-" & tpVersionTest.ToString)
        Me.Close()
    End Sub

    Private Sub DiaVersionSelection_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim verSelection As String
        verSelection = CStr(taSys.GetSerialNumber)
        ' Removing "Eval" and then "-" turns "Eval-3010" into "3010"; a serial that matches no
        ' case leaves the buttons as designed.
        verSelection = verSelection.Replace("Eval", "")
        verSelection = verSelection.Replace("-", "")
        Select Case verSelection
            Case "3005"
                rbRetail.Checked = True
            Case "3010"
                rbProfessional.Checked = True
            Case "3020"
                rbEnterprise.Checked = True
        End Select
    End Sub
End Class
