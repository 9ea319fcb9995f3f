' Report on the Feessummary table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class CRT_Feessummary
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
