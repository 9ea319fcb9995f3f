' Report on the ATTENDANCECERTIFICATE table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class Attendancecertificate
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
