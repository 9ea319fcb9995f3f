' Report on the Master_Studentactivities table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class Studentactivities
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
