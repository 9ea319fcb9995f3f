' Report on the Strength_Data table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class CRT_Strength
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
