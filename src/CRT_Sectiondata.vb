' Report on the Section_Data table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class CRT_Sectiondata
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
