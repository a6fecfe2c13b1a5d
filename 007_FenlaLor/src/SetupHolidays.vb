''' <summary>
''' Setup > Holidays: lists the holiday schedules and opens AddOrEditHolidays and DeleteHolidaysOptions.
''' </summary>
Public Class SetupHolidays
    Inherits SetupList

    Private taTblHolidays As New DSSetupTableAdapters.tblHolidaysTableAdapter
    Private dtHolidays As New DSSetup.tblHolidaysDataTable

    Public Sub New()
        MyBase.New()
        Me.Text = "Setup Holiday Schedules"
    End Sub

    ''' <summary>
    ''' No editNameHere, so the name box stays hidden and a double-click on a schedule opens its
    ''' editor.
    ''' </summary>
    Protected Overrides Sub FillList()
        taTblHolidays.FillAndSort(dtHolidays)
        For Each row As DSSetup.tblHolidaysRow In dtHolidays
            ' Holiday rows have no Deleted filter here, so every row in the table is listed.
            AddToList(row.idxHoliday, row.NameHoliday)
        Next
    End Sub

    Protected Overrides Sub AddEntry()
        ' Key 0 opens the editor on a new schedule; the base form rereads the list after the
        ' dialog closes, whatever it returns.
        Dim frmEdit As New AddOrEditHolidays(0)
        frmEdit.ShowDialog()
    End Sub

    Protected Overrides Sub ModifyEntry(ByVal idx As Double)
        Dim frmEdit As New AddOrEditHolidays(idx)
        frmEdit.ShowDialog()
    End Sub

    Protected Overrides Sub DeleteEntry(ByVal idx As Double)
        Dim frmDelete As New DeleteHolidaysOptions(idx)
        frmDelete.ShowDialog()
    End Sub

End Class
