''' <summary>
''' Setup > Shifts: lists the shift schedules and opens AddOrEditShift and DeleteShiftOptions.
''' </summary>
Public Class SetupShift
    Inherits SetupList

    Private taTblShift As New DSSetupTableAdapters.tblShiftTableAdapter
    Private dtShift As New DSSetup.tblShiftDataTable

    Public Sub New()
        MyBase.New()
        Me.Text = "Setup Shifts"
    End Sub

    Protected Overrides Sub FillList()
        taTblShift.FillAndSort(dtShift)
        For Each row As DSSetup.tblShiftRow In dtShift
            ' A null Deleted counts as not deleted; shifts marked deleted are not listed.
            If row.IsNull("Deleted") OrElse Not row.Deleted Then AddToList(row.idxShift, row.NameShift)
        Next
    End Sub

    Protected Overrides Sub AddEntry()
        ' Key 0 opens the editor on a new shift; the list is reread after the dialog closes.
        Dim frmEdit As New AddOrEditShift(0)
        frmEdit.ShowDialog()
    End Sub

    Protected Overrides Sub ModifyEntry(ByVal idx As Double)
        Dim frmEdit As New AddOrEditShift(idx)
        frmEdit.ShowDialog()
    End Sub

    Protected Overrides Sub DeleteEntry(ByVal idx As Double)
        Dim frmDelete As New DeleteShiftOptions(idx)
        ' The base form blocks the default shift (key 1), so the dialog only receives other keys.
        frmDelete.ShowDialog()
    End Sub

End Class
