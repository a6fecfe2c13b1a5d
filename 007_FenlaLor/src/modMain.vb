''' <summary>
''' Entry point calls SelectLanguage.LoadSettingsAndShow, disposes that form, then runs FrmMain's
''' message loop.
''' </summary>
Module modMain
    <STAThread>
    Public Sub main()
        Dim f As New SelectLanguage()
        f.LoadSettingsAndShow(False)
        f.Dispose()
        f = Nothing
        Application.Run(New FrmMain())
    End Sub
End Module
