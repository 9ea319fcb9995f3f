' Report on the BONOFIDE table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class Bonofide
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
