' Report on the Studentattendance table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class shortattendancereports
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
