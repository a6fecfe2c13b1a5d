Imports System.IO

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Points the main and network connection strings at the databases of the current data folder.
    ''' </summary>
    Private Sub LoadMainConnectionStrings()
        My.Settings("ZalvaRexConnectionString") = TPChangeDatabaseDataSource(My.Settings("ZalvaRexConnectionString"), TPDataPath.Root & "tpData.mdb")
        My.Settings("tpNetworkConnectionString") = TPChangeDatabaseDataSource(My.Settings("tpNetworkConnectionString"), TPDataPath.Root & "tpNetwork.mdb")
        My.Settings.Save()
        UpdateTableAtapters()
    End Sub

    ''' <summary>
    ''' Points every table adapter of the main window at the database the settings name now.
    ''' </summary>
    Friend Sub UpdateTableAtapters()
        Dim mainConnection As String = My.Settings.ZalvaRexConnectionString
        For Each ta As Object In New Object() {taShift, taCompany, taSystem, taLocation, taDepartment, taPerson, taTransactions1, taOvertime, taPayTypes, _
                                               taHolidays, taAccessUsers, TblProfile1TableAdapter, taWarnings, taProfile, taTransactions, _
                                               taDSTransTotalsProfile, taDSTransTotalsTransactions}
            If ta IsNot Nothing Then
                CType(ta.GetType().GetProperty("Connection", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(ta, Nothing), OleDb.OleDbConnection).ConnectionString = mainConnection
            End If
        Next
        If ta2700 IsNot Nothing Then
            ta2700.Connection.ConnectionString = My.Settings.tpNetworkConnectionString
        End If
        ' 008's EditAdministrator (Login Account Setup) reads its own setting.
        Global.tpConvert2.My.MySettings.Default("tpDataConnectionString") = mainConnection
    End Sub

End Class
