' Report on the Master_DaIlyactivities table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class Dailyactivities
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
