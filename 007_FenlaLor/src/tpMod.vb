''' <summary>
''' The time calculation the program runs, as the terminal driver holds it, and the flag that
''' keeps the profile grid's colouring off while a report is shown.
''' </summary>
Module tpMod

    Public tpReportShow_F As Boolean

    Public Function tpCalcProfile(ByVal ProIdx As Double) As Boolean
        ' The driver's adapters read its own setting and data root: they are pointed at the data open here.
        Global.D2XXUnit_NET.My.MySettings.Default("tpDataConnectionString") = My.Settings.ZalvaRexConnectionString
        Global.D2XXUnit_NET.tpCommonMod.tpDataPath.Root = TPDataPath.Root
        Return D2XXUnit_NET.tpMod.tpCalcProfile(ProIdx)
    End Function

End Module
