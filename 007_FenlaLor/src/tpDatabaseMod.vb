''' <summary>
''' Brings a past pay period's tpData.mdb up to the current database design.
''' </summary>
Module tpDatabaseMod

    ''' <summary>
    ''' Runs the main window's design update (tpUpdateDatabaseDesign) on the database of the given
    ''' connection string, then points the adapters back at the current database.
    ''' </summary>
    Public Sub tpUpdateExtDatabaseDesign2(ByVal connectionString As String)
        Dim mainWindow As FrmMain = Application.OpenForms.OfType(Of FrmMain)().FirstOrDefault()
        If mainWindow Is Nothing Then
            mainWindow = New FrmMain()
        End If
        Dim mainConnection As String = My.Settings.ZalvaRexConnectionString
        My.Settings.ZalvaRexConnectionString = connectionString
        Try
            mainWindow.UpdateTableAtapters()
            mainWindow.tpUpdateDatabaseDesign()
        Finally
            My.Settings.ZalvaRexConnectionString = mainConnection
            mainWindow.UpdateTableAtapters()
        End Try
    End Sub

End Module
