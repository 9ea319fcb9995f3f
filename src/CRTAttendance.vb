' Report on the Staffattendance table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class CRTAttendance
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
