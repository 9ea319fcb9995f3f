' Report on the TransferCertificate table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class CRTTransfercerticate12
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
