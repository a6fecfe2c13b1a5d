''' <summary>
''' A dialog whose Yes and No buttons behave the same: if the suppress box is ticked, each writes
''' the suppression flag through the system table adapter, then closes the form. A failed write only
''' shows the exception text in a message box, and the form still closes.
''' </summary>
Public Class WizVetroQuestion
   Private Sub btnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYes.Click
      If chkSuppress.Checked() Then
         Dim taSystem As New DSTransactionTableAdapters.tblSystemTableAdapter

         Try
            taSystem.SetSuppressVetroWizard()
         Catch ex As Exception
            MsgBox(ex.Message)
         End Try
      End If

      Me.Close()
   End Sub

   Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
      If chkSuppress.Checked() Then
         Dim taSystem As New DSTransactionTableAdapters.tblSystemTableAdapter

         Try
            taSystem.SetSuppressVetroWizard()
         Catch ex As Exception
            MsgBox(ex.Message)
         End Try
      End If

      Me.Close()
   End Sub

   Private Sub chkSuppress_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSuppress.CheckedChanged

   End Sub
End Class
