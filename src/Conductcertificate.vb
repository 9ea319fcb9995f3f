' Report on the CONDUCTCERTIFICATE table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class Conductcertificate
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
