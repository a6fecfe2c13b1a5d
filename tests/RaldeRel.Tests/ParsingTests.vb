Imports RaldeRel
Imports Xunit

''' <summary>The punch-line and header rules the import rests on.</summary>
Public Class ParsingTests

    ''' <summary>
    ''' The lines differ only in their first digit: 1 and 7 give ClockIn, 8 and 9 give ClockOut.
    ''' </summary>
    <Theory>
    <InlineData("15011508300000012345AB", 1)>
    <InlineData("75011508300000012345AB", 1)>
    <InlineData("85011508300000012345AB", 0)>
    <InlineData("95011517000000012345AB", 0)>
    Public Sub PunchLine_FirstYearDigitAboveSevenMeansOut(ByVal line As String, ByVal status As Integer)
        'TPStatus: ClockIn = 1, ClockOut = 0.
        Assert.Equal(status, New DiaImportPrompt().DetermineStatus(line))
    End Sub

    <Fact>
    Public Sub Header_FillsTheStationRecord_AndUpdatesAKnownStation()
        TestData.Reset()
        TestData.AddStation("Old Name", "2830-00001")
        ' Each header line is a two-digit tag, a colon and a value; the last line is a punch, and
        ' the closing CrLf leaves an empty last element after the split.
        norviVexMod.TranRecs = Split("51:283000001" & vbCrLf & "52:1501011200" & vbCrLf & "53:V02.10" & vbCrLf &
            "54:Front Door      " & vbCrLf & "55:Acme            " & vbCrLf & "56:1501150800" & vbCrLf &
            "57:1501020800" & vbCrLf & "58:0001600008" & vbCrLf & "15011508300000012345AB" & vbCrLf, vbCrLf)
        Dim dateShown As String = ""
        Dim drv As New ModalDriver
        drv.On("DiaFileStats", Sub(f)
                                   dateShown = CType(f, DiaFileStats).LblDate.Text
                                   ModalDriver.Click(f, "BtnContinue")
                               End Sub)
        drv.Run(Sub() Call New DiaFileStats().ShowDialog())

        With norviVexMod.tp2830New
            ' The 51 value 283000001 comes out as 2830-00001, the serial AddStation registered.
            Assert.Equal("2830-00001", .SerialNumber)
            Assert.Equal("Front Door      ", .Name)
            Assert.Equal("V02.10", .FirmwareVersion)
            Assert.Equal("1501150800", .LastImportDateTime)
            Assert.Equal("1501020800", .ResetDateTime)
            ' The 58 value holds two five-digit hex numbers, 00016 and 00008, read as head 22 and
            ' tail 8.
            Assert.Equal(22, .HeadValue)
            Assert.Equal(8, .TailValue)
        End With
        ' The 56 value 1501150800 is the date the dialog shows.
        Assert.Equal("January 15, 2015", dateShown)
        Dim row = TestData.Query("Network.mdb", "SELECT * FROM [2830] WHERE SerialNumber = ?", "2830-00001").Rows(0)
        ' The header's 54 name replaces "Old Name" in table 2830 for the same serial.
        Assert.Equal("Front Door", CStr(row("LogicalName")).Trim())
        Assert.Equal(22, CInt(row("HeadValue")))
    End Sub

    <Fact>
    Public Sub Header_WithAnInvalidClockDate_HidesContinue()
        TestData.Reset()
        TestData.AddStation("Front Door", "2830-00001")
        ' Month 13 in the 56 value is no valid date, so Continue is hidden and the step leaves
        ' through Cancel.
        norviVexMod.TranRecs = Split("51:283000001" & vbCrLf & "56:1513450800" & vbCrLf, vbCrLf)
        Dim canContinue As Boolean = True
        Dim drv As New ModalDriver
        drv.On("DiaFileStats", Sub(f)
                                   canContinue = CType(f, DiaFileStats).BtnContinue.Visible
                                   ModalDriver.Click(f, "BtnCancel")
                               End Sub)
        drv.Run(Sub() Call New DiaFileStats().ShowDialog())
        Assert.False(canContinue)
    End Sub

End Class
