' Report on the Feestypebalance table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class CRT_FeestypeBalance_P
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
