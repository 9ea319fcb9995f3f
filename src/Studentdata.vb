' Report on the VIEW_Student_Master table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class Studentdata
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
