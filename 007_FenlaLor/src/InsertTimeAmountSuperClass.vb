''' <summary>
''' Base form for insert-time dialogs.
''' </summary>
Public Class InsertTimeAmountSuperClass
    
    'Defines the value for the default @transTypeID
    Protected transTypeDefaultValueForInsertTime As Integer = 22


    'Procedure to populate a combobox with transaction types
    Protected Sub FillCboxTransactionType(ByRef cbox As System.Windows.Forms.ComboBox)
        Dim I As Integer
        ' Only types flagged ForUseInInsertTime are added. Items are appended without clearing, so
        ' a second call lists them twice.
        For I = 0 To tpTransTypes.Count - 1
            If tpTransTypes.Item(I).ForUseInInsertTime = True Then cbox.Items.Add(tpTransTypes.Item(I).ShortDescription)
        Next
    End Sub

    Private Sub InsertTimeAmountSuperClass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
