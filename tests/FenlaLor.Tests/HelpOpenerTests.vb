Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization
Imports Xunit
Imports FenlaLor

''' <summary>
''' Help items and Help buttons, Clock Manager's download address and the support mail go to the desktop's
''' opener: a fake xdg-open first on PATH records what it is handed.
''' </summary>
Public Class HelpOpenerTests

    Private Shared ReadOnly HelpHandlers() As String = {"FrmMain.HelpMenuItem_Click", "WizPayPeriod.lblHelp_LinkClicked",
        "WizWeekly.lblHelp_LinkClicked", "WizShift.lblHelp_LinkClicked", "WizMonthly.lblHelp_LinkClicked", "WizWeekDef.lblHelp_LinkClicked",
        "WizHoliday.lblHelp_LinkClicked", "WizRounding.lblHelp_LinkClicked", "WizOT.lblHelp_LinkClicked", "WizPayTypes.lblHelp_LinkClicked",
        "AddOrEditPayType.btnHelp_Click", "AddOrEditShift.btnHelp_Click", "AddOrEditOvertime.btnHelp_Click",
        "AddOrEditProfile_StandardOnly.btnHelp_Click", "GetiButton.LinkLabel1_LinkClicked", "DiaVetroiButton.LinkLabel1_LinkClicked"}

    <Fact>
    Public Sub HelpPagesClockManagerAndMail_HandedToTheOpener()
        Dim bin As String = Path.Combine(Path.GetTempPath(), "opener." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(bin)
        File.WriteAllText(bin & "/xdg-open", "#!/bin/sh" & vbLf & "printf '%s\n' ""$1"" >> """ & bin & "/opened""" & vbLf)
        Process.Start("chmod", "+x """ & bin & "/xdg-open""").WaitForExit()
        Dim oldPath As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", bin & ":" & oldPath)
        Using drv As New StartDriver
            renlaTia.ModRestore.tpAppPath.Root = StartDriver.AppFolder.TrimEnd("/"c)
            drv.Run(Sub()
                        Using dia As New DiaInstallClockManager
                            dia.Show()
                            StartDriver.Find(Of Button)(dia, "btnContinue").PerformClick()
                        End Using
                        Using dia As New DiaEmailSupport
                            StartDriver.Find(Of TextBox)(dia, "txtTo").Text = "support@zalvarex.example"
                            GetType(DiaEmailSupport).GetMethod("Button1_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dia, {Nothing, Nothing})
                        End Using
                        For Each retail As Boolean In {False, True}
                            renlaTia.ModRestore.tpSysInfo.Retail = retail
                            For Each handler As String In HelpHandlers
                                Dim t As Type = GetType(FrmMain).Assembly.GetType("FenlaLor." & handler.Split("."c)(0))
                                Dim frm As Object = FormatterServices.GetUninitializedObject(t)
                                GC.SuppressFinalize(frm)
                                t.GetMethod(handler.Split("."c)(1), BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {Nothing, Nothing})
                            Next
                        Next
                    End Sub)
        End Using
        Environment.SetEnvironmentVariable("PATH", oldPath)
        Dim opened() As String = OtherProgramStartTests.Started(bin & "/opened", 2 + 2 * HelpHandlers.Length)
        Directory.Delete(bin, True)

        Assert.Contains("http://downloads.example/Enterprise/ZalvaRex Clock Manager.msi", opened)
        Assert.Contains("mailto:support%40zalvarex.example?subject=ZalvaRex+support+Request&body=", opened)
        ' Each page by the very name the code opens, beside the program.
        Dim pages() As String = opened.Where(Function(l) l.StartsWith("/")).ToArray()
        Assert.Equal(2 * HelpHandlers.Length, pages.Length)
        For Each page As String In pages
            Assert.StartsWith(Path.Combine(StartDriver.AppFolder, "Help"), page)
            Assert.Contains(page, Directory.GetFileSystemEntries(Path.GetDirectoryName(page)))
        Next
    End Sub

    <Fact>
    Public Sub SupportMail_WithoutAMailProgram_SaysSoAndTheDialogStaysOpen()
        Dim bin As String = Path.Combine(Path.GetTempPath(), "noopener." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(bin)
        Dim oldPath As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", bin)
        Try
            Using drv As New StartDriver
                drv.Answer(DialogResult.OK)
                drv.Run(Sub()
                            Using dia As New DiaEmailSupport
                                dia.Show()
                                StartDriver.Find(Of Button)(dia, "Button1").PerformClick()
                            End Using
                        End Sub)
                Assert.StartsWith("Couldn't start default email application", drv.Messages(0))
            End Using
        Finally
            Environment.SetEnvironmentVariable("PATH", oldPath)
            Directory.Delete(bin)
        End Try
    End Sub

    <Fact>
    Public Sub PayrollDownload_WithoutTheFolder_SaysNoExportProgramsAreInstalled()
        Using drv As New StartDriver
            renlaTia.ModRestore.tpAppPath.Root = StartDriver.AppFolder.TrimEnd("/"c)
            Dim frm As Object = FormatterServices.GetUninitializedObject(GetType(FrmMain))
            GC.SuppressFinalize(frm)
            drv.Answer(DialogResult.OK)
            drv.Run(Sub() GetType(FrmMain).GetMethod("mnuPayrollDownload_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {Nothing, Nothing}))
            Assert.StartsWith("No payroll export programs are installed on this computer.", drv.Messages(0))
        End Using
    End Sub

End Class
