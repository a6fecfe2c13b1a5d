Imports Microsoft.Win32

''' <summary>
''' Test helper program: points the registry at an old install and a new data folder, starts the
''' converter's main form and clicks "Begin Data Conversion", answering every dialog. The password
''' pairs given after the two folders are typed into EditAdministrator one after the other.
''' The converter ends the process itself (End) when it is done.
''' Arguments: old folder, new folder, then "first|second" password pairs.
''' </summary>
Module Runner
    <STAThread()>
    Sub Main(ByVal args() As String)
        Registry.CurrentUser.CreateSubKey("Software\ZalvaRex Corporation\Time and Attendance\").SetValue("Data Path", args(0))
        Registry.CurrentUser.CreateSubKey("Software\ZalvaRex Corporation\Time and Attendance IV\DataPath\").SetValue("0", args(1))

        Dim driver As New DialogDriver
        Dim attempt As Integer = 2
        driver.FormActions("EditAdministrator") =
            Sub(f)
                If attempt >= args.Length Then Return
                Dim pw() As String = args(attempt).Split("|"c)
                attempt += 1
                DialogDriver.Find(Of TextBox)(f, "txtPassword").Text = pw(0)
                DialogDriver.Find(Of TextBox)(f, "txtPassword2").Text = pw(1)
                Console.WriteLine("PASSWORD: " & pw(0) & "|" & pw(1))
                DialogDriver.Find(Of Button)(f, "btnQuitSave").PerformClick()
            End Sub

        Dim main As New tpConvert2.FrmMain
        AddHandler main.Shown, Sub() DialogDriver.Find(Of Button)(main, "BtnConvert").PerformClick()
        Application.Run(main)
    End Sub
End Module
