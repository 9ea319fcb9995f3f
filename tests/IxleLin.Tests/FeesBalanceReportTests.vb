''' <summary>Jobs 68-72: the reports of Reports › Fees Balance (frmfeesbalancereport).</summary>
Public Class FeesBalanceReportTests
    Inherits ReportData
    ''' <summary>
    ''' Gui.Open clicks the main menu's "Fees Balance" item and returns the last open
    ''' frmfeesbalancereport, which is the form that click just showed.
    ''' </summary>
    Private Shared Function Open() As frmfeesbalancereport
        Return Gui.Open(Of frmfeesbalancereport)("Fees Balance")
    End Function

    ''' <summary>A fee head (Fees Settings) of type Feestype named Name.</summary>
    Private Shared Sub AddHead(ByVal Feestype As String, ByVal Name As String)
        ' The settings form is used directly rather than through the menu, and Using disposes it
        ' after the add click. The fee type is set before the click because FeesSettingsTests
        ' shows that a head added with no type selected writes no row.
        Using F As New frmFeessettings
            F.feestype.SelectedItem = Feestype : F.fees.Text = Name
            Click(F.BTN_addFees)
        End Using
    End Sub

    <Fact>
    Public Sub TotalBalanceShowsWhatIsLeftAfterReceiptsAndDropsPaidFees()
        ' Gui.Run runs the body on the shared UI thread and rethrows any failure here, so the
        ' assertions inside it fail the test.
        Gui.Run(Sub()
                    Dim P As New ReportPupil
                    Dim Full = Gui.Unique("A")
                    ' A second student in the same class and section pays the full 1000, which
                    ' leaves a balance of zero. The report must drop that student, so Single() can
                    ' only pass on P's row.
                    AddStudent(Full, P.ClsID, P.SecID)
                    Pay(Full, 1000)
                    Using F = Open()
                        Tick(P.Sec) : F.BTN_Feesbalance.PerformClick()
                        Assert.IsType(Of CRT_FeestypeBalance_alL)(F.CrystalReportViewer1.ReportSource)
                        ' Shown reads the named table behind the viewer's report. Single() throws
                        ' if the paid student also appears, which is how "drops paid fees" is
                        ' checked.
                        Dim R = Shown(F.CrystalReportViewer1, "Feestypebalance").Rows.Cast(Of DataRow).Single()
                        ' Balance is cast to decimal and formatted as "0", so a stored value such
                        ' as 700.00 compares as "700". That is 1000 in fees less 300 received, as
                        ' the summary test spells out.
                        Assert.Equal({P.Adm, P.Feestype, "700"}, {R("AdmissionNo"), R("Feesterm"), CDec(R("Balance")).ToString("0")})
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub FeeTypeBalanceListsOnlyTheChosenTypes()
        Gui.Run(Sub()
                    Dim P As New ReportPupil
                    Using F = Open()
                        Dim V = F.CrystalReportViewer1
                        ' ToolStripMenuItem6 must load the portrait report, with P's fee head as
                        ' Feesterm and 700 left.
                        Tick(P.Sec) : F.ToolStripMenuItem6.PerformClick()
                        Assert.IsType(Of CRT_FeestypeBalance_P)(V.ReportSource)
                        Dim R = Shown(V, "Feestypebalance").Rows.Cast(Of DataRow).Single()
                        Assert.Equal({P.Fee, "700"}, {R("Feesterm"), CDec(R("Balance")).ToString("0")})
                        ' For the same section, ToolStripMenuItem2 must not list P's admission
                        ' number at all.
                        Tick(P.Sec) : F.ToolStripMenuItem2.PerformClick()
                        Assert.Empty(Listed(V, "Feestypebalance", P.Adm))
                        ' With two fee types ticked, the report title names them joined by a
                        ' comma, in the order asserted.
                        Tick("Bus Fees", P.Feestype) : Tick(P.Sec) : F.BTN_Custom.PerformClick()
                        Assert.Equal("Report for Bus Fees,Extracurricular Fees", Shown(V, "Feestypebalance").Rows.Cast(Of DataRow).Single()("ReportTitle"))
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub FeeTypeBalanceTurnsLandscapeBeyondTwelveHeadsTimesYears()
        Gui.Run(Sub()
                    Dim P As New ReportPupil("Uniform Fees")
                    ' Heads are added until Uniform Fees has at least 13. The loop still runs when
                    ' earlier runs left heads behind, and 13 heads already pass twelve for one
                    ' year.
                    Do While SingleInteger("Select Count(*) From Generalfees_Settings Where Feestype='Uniform Fees'", False) < 13
                        AddHead("Uniform Fees", Gui.Unique("H"))
                    Loop
                    Using F = Open()
                        ' ToolStripMenuItem1 must then pick the landscape report while still
                        ' listing P once.
                        Tick(P.Sec) : F.ToolStripMenuItem1.PerformClick()
                        Assert.IsType(Of CRT_FeestypeBalance_L)(F.CrystalReportViewer1.ReportSource)
                        Assert.Single(Listed(F.CrystalReportViewer1, "Feestypebalance", P.Adm))
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub TermBalanceListsTheChosenTermOfTheChosenClasses()
        Gui.Run(Sub()
                    Dim P As New ReportPupil("Uniform Fees")
                    ' The fee head is created under Uniform Fees so that the tick label "Uniform
                    ' Fees-" plus the head exists.
                    AddHead("Uniform Fees", P.Fee)
                    Using F = Open()
                        Tick("Uniform Fees-" & P.Fee) : Tick(P.Cls) : F.TermFees.PerformClick()
                        Assert.IsType(Of Feestermbalances)(F.CrystalReportViewer1.ReportSource)
                        Dim R = Shown(F.CrystalReportViewer1, "Feesbalance").Rows.Cast(Of DataRow).Single()
                        ' The term row carries the full amount of 1000 next to the 700 still owed.
                        Assert.Equal({P.Adm, "June-2026", "1000", "700"}, {R("AdmissionNo"), R("Monthyear"), CDec(R("Amount")).ToString("0"), CDec(R("Balance")).ToString("0")})
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub FeesSummaryTotalsFeesPaidAndBalancePerStudent()
        Gui.Run(Sub()
                    Dim P As New ReportPupil
                    Using F = Open()
                        Tick(P.Cls) : F.BTN_Feessummary.PerformClick()
                        Dim R = Shown(F.CrystalReportViewer1, "Feessummary").Rows.Cast(Of DataRow).Single()
                        ' Numeric cells are formatted to whole numbers and the admission number
                        ' stays as text. Balance is 1000 − 0 adjustment − 300 paid = 700.
                        Assert.Equal({P.Adm, "1000", "0", "300", "700"}, {R("AdmissionNo"), R("FeesAmount"), R("AdjLess"), R("Paid"), R("Balance")}.Select(Function(X) If(IsNumeric(X), CDec(X).ToString("0"), X)))
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub CancelledOrEmptyPicksOpenNoReport()
        Gui.Run(Sub()
                    Using F = Open()
                        ' A Cancel is queued for the class-search dialog that the balance button
                        ' opens, so that click ends with no report.
                        Gui.Answer(Of frmClasssearch)(Sub(D) Click(D.BTNCancel))
                        F.BTN_Feesbalance.PerformClick()
                        ' Tick() with no arguments comes before buttons whose picks are left
                        ' empty.
                        Tick() : F.ToolStripMenuItem4.PerformClick()
                        Gui.Answer(Of frmClasssearch)(Sub(D) Click(D.BTNCancel))
                        F.BTN_Custom.PerformClick()
                        ' Even with a fee type ticked, a cancelled class search must leave the
                        ' viewer empty.
                        Tick("School Fees") : Gui.Answer(Of frmClasssearch)(Sub(D) Click(D.BTNCancel))
                        F.BTN_Custom.PerformClick()
                        Tick() : F.TermFees.PerformClick()
                        Tick() : F.BTN_Feessummary.PerformClick()
                        ' A single check after all six attempts is enough, because none of them
                        ' may set ReportSource.
                        Assert.Null(F.CrystalReportViewer1.ReportSource)
                    End Using
                End Sub)
    End Sub
End Class
