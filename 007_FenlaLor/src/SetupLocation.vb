''' <summary>
''' Setup > Locations: lists the locations and opens AddOrEditLocation and DeleteLocationOptions.
''' </summary>
Public Class SetupLocation
    Inherits SetupList

    Private taTblLocation As New DSSetupTableAdapters.tblLocationTableAdapter
    Private dtLocation As New DSSetup.tblLocationDataTable

    Public Sub New()
        MyBase.New()
        Me.Text = "Setup Locations"
    End Sub

    ''' <summary>
    ''' The name box stays hidden, so a double-click opens the selected location in
    ''' AddOrEditLocation.
    ''' </summary>
    Protected Overrides Sub FillList()
        taTblLocation.FillAndSort(dtLocation)
        For Each row As DSSetup.tblLocationRow In dtLocation
            ' A null Deleted counts as not deleted; locations marked deleted stay in the table but
            ' are not listed.
            If row.IsNull("Deleted") OrElse Not row.Deleted Then AddToList(row.idxLocation, row.NameLocation)
        Next
    End Sub

    Protected Overrides Sub AddEntry()
        ' Key 0 opens the editor on a new location; the list is reread after the dialog closes.
        Dim frmEdit As New AddOrEditLocation(0)
        frmEdit.ShowDialog()
    End Sub

    Protected Overrides Sub ModifyEntry(ByVal idx As Double)
        Dim frmEdit As New AddOrEditLocation(idx)
        frmEdit.ShowDialog()
    End Sub

    Protected Overrides Sub DeleteEntry(ByVal idx As Double)
        Dim frmDelete As New DeleteLocationOptions(idx)
        ' The dialog decides what becomes of the location; the base form refills the list when it
        ' closes.
        frmDelete.ShowDialog()
    End Sub

End Class
