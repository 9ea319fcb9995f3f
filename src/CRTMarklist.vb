' Report on the View_Studentmarklist table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class CRTMarklist
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
