''' <summary>
''' Setup > Pay Types: lists the pay types and opens AddOrEditPayType and DeletePayTypeOptions. A
''' saved change lists the profiles on that pay type in ProfileList, which FrmMain then recalculates.
''' </summary>
Public Class SetupPayType
    Inherits SetupList

    Private taTblPayType As New DSSetupTableAdapters.tblPayTypeTableAdapter
    Private dtPayType As New DSSetup.tblPayTypeDataTable
    Private taTblProfile As New DSSetupTableAdapters.tblProfileTableAdapter
    Private affectedProfiles As New List(Of Double)

    Public Sub New()
        MyBase.New()
        Me.Text = "Setup Pay Types"
    End Sub

    Protected Overrides Sub FillList()
        taTblPayType.FillAndSort(dtPayType)
        For Each row As DSSetup.tblPayTypeRow In dtPayType
            AddToList(row.idxPayType, row.NamePayType)
        Next
    End Sub

    Protected Overrides Sub AddEntry()
        Dim frmEdit As New AddOrEditPayType(0)
        frmEdit.ShowDialog()
    End Sub

    Protected Overrides Sub ModifyEntry(ByVal idx As Double)
        Dim frmEdit As New AddOrEditPayType(idx)
        If frmEdit.ShowDialog() = Windows.Forms.DialogResult.OK Then AddAffectedProfiles(idx)
    End Sub

    Protected Overrides Sub DeleteEntry(ByVal idx As Double)
        ' The profiles are read first: the dialog moves them to the default pay type.
        Dim dtProfile As New DSSetup.tblProfileDataTable
        taTblProfile.FillByPayType(dtProfile, idx)
        Dim frmDelete As New DeletePayTypeOptions(idx)
        frmDelete.ShowDialog()
        taTblPayType.FillAndSort(dtPayType)
        If RowByIdx(dtPayType, "idxPayType", idx) Is Nothing Then
            For Each row As DSSetup.tblProfileRow In dtProfile
                If Not affectedProfiles.Contains(row.idxProfile) Then affectedProfiles.Add(row.idxProfile)
            Next
            SetProfileList()
        End If
    End Sub

    Private Sub AddAffectedProfiles(ByVal idxPayType As Double)
        Dim dtProfile As New DSSetup.tblProfileDataTable
        taTblProfile.FillByPayType(dtProfile, idxPayType)
        For Each row As DSSetup.tblProfileRow In dtProfile
            If Not affectedProfiles.Contains(row.idxProfile) Then affectedProfiles.Add(row.idxProfile)
        Next
        SetProfileList()
    End Sub

    ''' <summary>ProfileList ends with -1, as FrmMain's loop reads it.</summary>
    Private Sub SetProfileList()
        affectedProfiles.Remove(-1)
        ProfileList = affectedProfiles.Concat(New Double() {-1}).ToArray()
        If affectedProfiles.Count > 0 Then tpRecalcChange_F = True
    End Sub

End Class
