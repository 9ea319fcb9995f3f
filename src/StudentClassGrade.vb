' Report on the Exammark table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class StudentClassGrade
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
