' Report on the View_Summarybalance table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class CRTAccount
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
