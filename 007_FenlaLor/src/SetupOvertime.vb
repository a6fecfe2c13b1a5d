''' <summary>
''' Setup > Overtime: lists the overtime policies and opens AddOrEditOvertime and DeleteOvertimeOptions.
''' </summary>
Public Class SetupOvertime
    Inherits SetupList

    Private taTblOvertime As New DSSetupTableAdapters.tblOvertimeTableAdapter
    Private dtOvertime As New DSSetup.tblOvertimeDataTable

    Public Sub New()
        MyBase.New()
        Me.Text = "Setup Overtime Policies"
    End Sub

    ''' <summary>
    ''' Overtime policies are listed with no Deleted check, so every row in the table appears.
    ''' </summary>
    Protected Overrides Sub FillList()
        taTblOvertime.FillAndSort(dtOvertime)
        For Each row As DSSetup.tblOvertimeRow In dtOvertime
            AddToList(row.idxOvertime, row.NameOvertime)
        Next
    End Sub

    Protected Overrides Sub AddEntry()
        ' Key 0 opens the editor on a new policy; the base form reloads the list when the dialog
        ' closes.
        Dim frmEdit As New AddOrEditOvertime(0)
        frmEdit.ShowDialog()
    End Sub

    Protected Overrides Sub ModifyEntry(ByVal idx As Double)
        Dim frmEdit As New AddOrEditOvertime(idx)
        frmEdit.ShowDialog()
    End Sub

    Protected Overrides Sub DeleteEntry(ByVal idx As Double)
        Dim frmDelete As New DeleteOvertimeOptions(idx)
        ' The base form already blocks the default policy (key 1), so the dialog only receives
        ' other keys.
        frmDelete.ShowDialog()
    End Sub

End Class
