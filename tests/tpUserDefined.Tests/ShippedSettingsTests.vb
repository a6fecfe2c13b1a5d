Imports System.IO
Imports Xunit

''' <summary>The program started as README says, from another folder, with the settings it ships with.</summary>
Public Class ShippedSettingsTests

    <Fact>
    Public Sub Start_MakesTheMainFormWithTheShippedSettings()
        Dim root = Ui.NewDataFolder()
        Dim program = Path.Combine(Path.GetDirectoryName(GetType(tpUserDefined.FrmMain).Assembly.Location), "tpUserDefined.exe")
        Dim psi As New ProcessStartInfo("mono", """" & program & """") With {.UseShellExecute = False, .WorkingDirectory = root, .RedirectStandardError = True}
        Using p = Process.Start(psi)
            Dim err = p.StandardError.ReadToEndAsync()
            ' FrmMain_Load's first message ("GetAppPath") shows once the form is made.
            Dim until = Now.AddSeconds(30)
            Do While XClick.Windows(Environment.GetEnvironmentVariable("DISPLAY"), "tpUserDefined").Count = 0 AndAlso Not p.HasExited AndAlso Now < until
                Threading.Thread.Sleep(200)
            Loop
            Dim running = Not p.HasExited
            If running Then p.Kill()
            p.WaitForExit()
            Assert.True(running, err.Result)
            Assert.DoesNotContain("Exception", err.Result)
        End Using
        Directory.Delete(root, True)
    End Sub
End Class
