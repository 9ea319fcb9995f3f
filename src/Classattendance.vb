' Report on the Studentattendance or Classattendance table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class Classattendance
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
