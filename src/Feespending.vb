' Report on the Consolidatefeespending table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class Feespending
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
