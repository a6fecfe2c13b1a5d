Imports Microsoft.Win32
Imports RaldeRel
Imports Xunit

''' <summary>The first start: no data path yet, the folder is picked and the main window lists the stations.</summary>
Public Class FirstStartTests

    <Fact>
    Public Sub FirstStart_PicksTheDataFolder_AndOpensTheMainWindowWithItsStations()
        TestData.Reset()
        TestData.AddStation("Front Door", "2830-00001")
        ' Removing the DataPath key, with no error if it is already gone, makes FrmMain treat this
        ' run as a first start and ask for the folder.
        Registry.CurrentUser.DeleteSubKeyTree("Software\ZalvaRex Corporation\Time and Attendance IV\DataPath", False)
        Dim main As New FrmMain
        Dim drv As New ModalDriver
        drv.On("DialogForm", Sub(f)
                                 ' The handled form keeps its FolderBrowserDialog in a private
                                 ' owner field; setting SelectedPath there and then DialogResult
                                 ' OK answers the folder prompt with the test's data folder.
                                 Dim fbd = CType(f.GetType().GetField("owner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), FolderBrowserDialog)
                                 fbd.SelectedPath = TestData.Root.TrimEnd("/"c)
                                 f.DialogResult = DialogResult.OK
                             End Sub)
        Try
            drv.Run(Sub() main.Show())
            Assert.False(main.IsDisposed)
            Assert.Equal("Front Door", main.LvwStations.Items(0).Text)
            Dim key = Registry.CurrentUser.OpenSubKey("Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\")
            ' Root ends in "/", so the folder trimmed of it plus "\" is the form stored in value
            ' 0.
            Assert.Equal(TestData.Root.TrimEnd("/"c) & "\", key.GetValue("0"))
            Assert.Equal("", key.GetValue("9"))
        Finally
            main.Dispose()
        End Try
    End Sub

End Class
