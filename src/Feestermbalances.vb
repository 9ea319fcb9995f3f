' Report on the Feesbalance table. Its .rpt layout is not in the project; the viewer shows the data given.
Public Class Feestermbalances
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
