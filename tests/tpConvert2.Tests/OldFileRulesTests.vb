Imports System.IO
Imports Xunit

''' <summary>The old file layouts that the conversion steps rest on.</summary>
Public Class OldFileRulesTests

    <Fact>
    Public Sub PunchLine_StatusCharacterAmountAndDateColumns()
        Dim dia As New tpConvert2.DiaProgress
        '           0   4              20      28   33 35
        Dim timer As String = "0001                12/01/0808:000100000Front Door"
        Dim regular As String = "0002>               12/02/0822:000101111Back Door"
        Dim amount As String = "0002$               12/03/08   12083111 "
        Dim port As String = "0002" & ChrW(&HB1) & "               12/03/08    -0831110"
        Assert.Equal({0, 1, 4, 3}, {dia.tpGetStatusVal(timer), dia.tpGetStatusVal(regular), dia.tpGetStatusVal(amount), dia.tpGetStatusVal(port)})
        ' Whole hours from offsets 28-32, hundredths from the digits at 35 and 39; only statuses above 1 carry one.
        Assert.Equal({0, 12 * 60 + 18, -18}, {dia.tpGetTimeAmount(timer), dia.tpGetTimeAmount(amount), dia.tpGetTimeAmount(port)})
        ' The time comes straight after the date with no separator ("12/01/08" then "08:00"), and
        ' both are parsed into one value.
        Assert.Equal(#12/1/2008 8:00:00 AM#, dia.tpGetTransDate(timer))
        ' The amount line has a number where the time would be, so only the date is used and the
        ' time part is midnight.
        Assert.Equal(#12/3/2008#, dia.tpGetTransDate(amount))
        ' An impossible date such as month 13 returns 1/1/1900 instead of throwing.
        Assert.Equal(#1/1/1900#, dia.tpGetTransDate("0001                13/45/0808:000100000"))
        ' Offset 39 is the snapped flag of a timer punch only.
        Assert.True(dia.tpGetSnapped("0001                12/01/0808:000100001", 0))
        ' The regular line also has a 1 at offset 39, but status 1 still gives False.
        Assert.False(dia.tpGetSnapped(regular, 1))
    End Sub

    <Fact>
    Public Sub IButton_GetsItsCrc8CheckByteBeforeTheSerialAndFamily()
        Dim dia As New tpConvert2.DiaProgress
        ' The result is 16 hex digits: the computed check byte (85, E6) placed before the 14
        ' digits given. The second case matches the iButtonCS E6 and iButton 00000F0E0D0C that the
        ' conversion stores.
        Assert.Equal("8500000A1B2C3D01", dia.tpCompleteiButton("00000A1B2C3D01"))
        Assert.Equal("E600000F0E0D0C01", dia.tpCompleteiButton("00000F0E0D0C01"))
    End Sub

    <Fact>
    Public Sub OldLocation_WithoutTAandTransFolders_IsRefused()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "tpConvert2.Tests." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(dir, "TA"))
        ' The type is looked up by name through reflection. Invoke is passed Nothing as its target
        ' because the method is Shared.
        Dim convert As Reflection.MethodInfo = GetType(tpConvert2.DiaProgress).Assembly.GetType("tpConvert2.tpConvert").GetMethod("tpConvert2xTo4x")
        ' The driver's timer answers the modal message box that the refusal shows. Without it, the
        ' Invoke call would not return.
        Dim driver As New DialogDriver
        Try
            ' Only TA exists, so the check for TA\Trans fails with exactly one message and the
            ' method returns False.
            Assert.False(CBool(convert.Invoke(Nothing, {dir, dir})))
            Assert.Equal({"The folder: " & Path.Combine(dir, "TA", "Trans") & " Does not exist."}, driver.Messages)
            Directory.CreateDirectory(Path.Combine(dir, "TA", "Trans"))
            ' The same folders pass once Trans exists. dir serves as both the old and the new
            ' location.
            Assert.True(CBool(convert.Invoke(Nothing, {dir, dir})))
        Finally
            ' The timer is stopped before the folder is deleted, so no tick runs after the test
            ' ends.
            driver.Stop()
            Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Public Sub NewLocation_AtADriveRoot_IsReplacedByTheTpDataFolderItCreates()
        ' A three-character target counts as a drive root; "new" is one, relative to the current folder.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "tpConvert2.Tests." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(dir, "old", "TA", "Trans"))
        Directory.CreateDirectory(Path.Combine(dir, "new"))
        Dim convert As Reflection.MethodInfo = GetType(tpConvert2.DiaProgress).Assembly.GetType("tpConvert2.tpConvert").GetMethod("tpConvert2xTo4x")
        Dim cwd As String = Environment.CurrentDirectory
        Dim driver As New DialogDriver
        Try
            ' The relative target "new" resolves against this folder. The previous folder is
            ' restored in Finally.
            Environment.CurrentDirectory = dir
            ' The arguments are kept in an array because Invoke writes ByRef parameters back into
            ' it. That is how the replaced location is read on the next check.
            Dim args() As Object = {Path.Combine(dir, "old"), "new"}
            Assert.True(CBool(convert.Invoke(Nothing, args)))
            Assert.Equal(Path.Combine("new", "tpData"), args(1))
            Assert.True(Directory.Exists(Path.Combine(dir, "new", "tpData")))
        Finally
            Environment.CurrentDirectory = cwd
            driver.Stop()
            Directory.Delete(dir, True)
        End Try
    End Sub
End Class
