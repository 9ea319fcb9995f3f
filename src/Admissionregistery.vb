' Report on the AdmissionLedger table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class Admissionregistery
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
