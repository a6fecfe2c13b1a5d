' Stand-in for CrystalDecisions.Shared (Crystal Reports runtime, not to be had for Mono): the paper
' orientation that a report's PrintOptions carry (see CrystalDecisions.CrystalReports.Engine.vb).
Namespace Global.CrystalDecisions.[Shared]

    Public Enum PaperOrientation
        DefaultPaperOrientation = 0
        Portrait = 1
        Landscape = 2
    End Enum

End Namespace
