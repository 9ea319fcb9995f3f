' Report on the AdmissionStudent table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class CRT_Community
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
