''' <summary>
''' Drives the Activities and Transport screens of the main form through their modal dialogs and
''' checks the rows they leave in the database. Each test first queues answers with Gui.Answer in
''' the order the dialogs appear. The answer for a dialog is nested inside the handler of the form
''' that opens it. One menu click then sets off the whole chain. Values read inside handlers are
''' kept in locals and asserted after the menu returns; the shared helpers fill the date picker and
''' the add/edit dialogs, and DayMessage reads a day's stored message back.
''' </summary>
Public Class ActivitiesTests
    Inherits UserActs
    ''' <summary>
    ''' Sets DialogResult directly, which closes the date picker without running its OK button's
    ''' handler.
    ''' </summary>
    Private Shared Sub AnswerDate(ByVal Day As Date)
        Gui.Answer(Of frmDate)(Sub(D)
                                   D.MCalender.SetDate(Day)
                                   D.DialogResult = DialogResult.OK
                               End Sub)
    End Sub

    ''' <summary>Queues the add/edit dialog's answer: Head and Message, or Cancel when Head is Nothing.</summary>
    Private Shared Sub AnswerEntry(Of T As Form)(ByVal Head As String, ByVal Message As String, Optional ByVal Title As Action(Of String) = Nothing)
        Gui.Answer(Of T)(Sub(D)
                             ' The heading is read before the cancel check, so a caller can
                             ' capture it even when cancelling; Find also searches nested
                             ' controls, and (0) throws when the named control is absent.
                             If Title IsNot Nothing Then Title(D.Controls.Find("TITLELabel", True)(0).Text)
                             If Head Is Nothing Then D.DialogResult = DialogResult.Cancel : Exit Sub
                             D.Controls.Find("Headtxt", True)(0).Text = Head
                             D.Controls.Find("Messagetxt", True)(0).Text = Message
                             D.DialogResult = DialogResult.OK
                         End Sub)
    End Sub

    ''' <summary>
    ''' Dates go into the query as MM/dd/yyyy, the format every Date filter in these tests uses;
    ''' Head is placed between quotes exactly as given.
    ''' </summary>
    Private Shared Function DayMessage(ByVal Head As String, ByVal Day As Date) As String
        Return SingleString("Select Message From Master_DaIlyactivities Where Head='" & Head & "' And Date='" & Format(Day, "MM/dd/yyyy") & "'")
    End Function

    <Fact>
    Public Sub DailyActivities_AddAndEditAnEntryOfTheDay()
        Gui.Run(Sub()
                    Dim Head = Gui.Unique("H"), Day = Date.Today.AddDays(3), Shown = ""
                    AnswerDate(Day)
                    Gui.Answer(Of frmDialyactivitis)(Sub(L)
                                                         Shown = L.LDate.Text
                                                         ' The add answer is queued before BTNNew is clicked
                                                         ' because the click opens the modal add dialog at
                                                         ' once; the edit answer likewise comes before the
                                                         ' double-click.
                                                         AnswerEntry(Of frmADDActivities)(Head, "Sports day")
                                                         Click(L.BTNNew)
                                                         AnswerEntry(Of frmADDActivities)(Head, "Sports day moved")
                                                         ' Single fails the test unless exactly one grid row
                                                         ' carries the new Head, so a duplicate insert is
                                                         ' caught here; column 1 is the cell double-clicked.
                                                         CellDoubleClick(L.DGV, 1, Rows(L.DGV, "Head", Head).Single.Index)
                                                         L.DialogResult = DialogResult.Cancel
                                                     End Sub)
                    Menu(Gui.Main().MNUActivities, "Daily Activities")
                    ' The list shows the picked day as dd/MM/yyyy, while the database is queried
                    ' month first.
                    Assert.Equal(Format(Day, "dd/MM/yyyy"), Shown)
                    Assert.Equal("Sports day moved", DayMessage(Head, Day))
                    ' A count of 1 shows the edit updated the added row rather than inserting a
                    ' second one.
                    Assert.Equal(1, SingleInteger("Select Count(*) From Master_DaIlyactivities Where Head='" & Head & "'", False))
                End Sub)
    End Sub

    <Fact>
    Public Sub DailyActivities_TypedKeysFilterTheHeads()
        Gui.Run(Sub()
                    ' Space and 0 extend the filter too.
                    Dim P = Gui.Unique("H"), Day = Date.Today.AddDays(4), Listed = ""
                    ' Both heads share the unique prefix and differ only after " 0", so typing the
                    ' full second head must drop the first.
                    For Each H In {P & " 0X", P & " 0Y"}
                        Cmd_Execute("Insert Into Master_DaIlyactivities(Date,Head,Message,Remarks)Values('" & Format(Day, "MM/dd/yyyy") & "','" & H & "','m','')")
                    Next
                    AnswerDate(Day)
                    Gui.Answer(Of frmDialyactivitis)(Sub(L)
                                                         Type(L.DGV, P & " 0Y")
                                                         ' Read while the list is still open, before it is
                                                         ' cancelled.
                                                         Listed = String.Join(",", From R In L.DGV.Rows.Cast(Of DataGridViewRow) Select R.Cells("Head").Value)
                                                         L.DialogResult = DialogResult.Cancel
                                                     End Sub)
                    Menu(Gui.Main().MNUActivities, "Daily Activities")
                    Assert.Equal(P & " 0Y", Listed)
                End Sub)
    End Sub

    <Fact>
    Public Sub ACancelledDialogChangesNothing()
        Gui.Run(Sub()
                    Dim Head = Gui.Unique("H"), Day = Date.Today.AddDays(5)
                    Cmd_Execute("Insert Into Master_DaIlyactivities(Date,Head,Message,Remarks)Values('" & Format(Day, "MM/dd/yyyy") & "','" & Head & "','Kept','')")
                    ' A cancelled date opens no list (an unanswered list would hang the test).
                    Gui.Answer(Of frmDate)(Sub(D) D.DialogResult = DialogResult.Cancel)
                    ' This click uses only the cancelled date answer; the answers queued next wait
                    ' for the second click.
                    Menu(Gui.Main().MNUActivities, "Daily Activities")
                    AnswerDate(Day)
                    Gui.Answer(Of frmDialyactivitis)(Sub(L)
                                                         ' Passing Nothing makes AnswerEntry cancel both the
                                                         ' add and the edit dialog.
                                                         AnswerEntry(Of frmADDActivities)(Nothing, Nothing)
                                                         Click(L.BTNNew)
                                                         AnswerEntry(Of frmADDActivities)(Nothing, Nothing)
                                                         CellDoubleClick(L.DGV, 1, Rows(L.DGV, "Head", Head).Single.Index)
                                                         L.DialogResult = DialogResult.Cancel
                                                     End Sub)
                    Menu(Gui.Main().MNUActivities, "Daily Activities")
                    Assert.Equal("Kept", DayMessage(Head, Day))
                    ' Like with the Head prefix counts every row of that day whose head starts
                    ' with Head, so only the original row may exist.
                    Assert.Equal(1, SingleInteger("Select Count(*) From Master_DaIlyactivities Where Date='" & Format(Day, "MM/dd/yyyy") & "' And Head Like '" & Head & "%'", False))
                End Sub)
    End Sub

    <Fact>
    Public Sub StudentActivities_AddAndEditAnEntryOfTheStudent()
        Gui.Run(Sub()
                    Dim Stu = Gui.Unique("STU"), Sec As Integer, Title = ""
                    Dim ID = NewStudent(Stu, NewClass(Gui.Unique("CLS"), Sec), Sec)
                    AnswerDate(Date.Today)
                    ' The student menu asks for the date, then the student through frmSEARCH,
                    ' before its list opens; the answers are queued in that order.
                    Gui.Answer(Of frmSEARCH)(Sub(D) Choose(D, Stu))
                    Gui.Answer(Of frmMasterstudentactivitis)(Sub(L)
                                                                 ' The callback captures the add dialog's heading,
                                                                 ' which the assert below expects to be the student's
                                                                 ' name.
                                                                 AnswerEntry(Of frmSTUDENTActivities)("Prize", "First in chess", Sub(T) Title = T)
                                                                 Click(L.BTNNew)
                                                                 AnswerEntry(Of frmSTUDENTActivities)("Prize", "Second in chess")
                                                                 CellDoubleClick(L.DGV, 1, Rows(L.DGV, "Head", "Prize").Single.Index)
                                                                 L.DialogResult = DialogResult.Cancel
                                                             End Sub)
                    Menu(Gui.Main().MNUActivities, "Student Activities")
                    Assert.Equal(Stu, Title)
                    ' The edited message must be on the row for this student's ID and today's
                    ' date.
                    Assert.Equal("Second in chess", SingleString("Select Message From Master_Studentactivities Where Head='Prize' And Student=" & ID & " And Date='" & Format(Date.Today, "MM/dd/yyyy") & "'"))
                End Sub)
    End Sub

    <Fact>
    Public Sub BusMembers_ListsTheBusStudentsUnderTheirRoute()
        Gui.Run(Sub()
                    Dim Route = Gui.Unique("RT"), Sec As Integer
                    Dim Cls = NewClass(Gui.Unique("CLS"), Sec)
                    Dim RouteID = NewRow("Master_BusRoute", Route, "BusNo,Distance,Amount", "0,5,100")
                    ' B is added before A, and C gets 0 where the others get 1; the assert expects
                    ' only A and B, sorted by name.
                    NewStudent(Route & "B", Cls, Sec, 1, RouteID)
                    NewStudent(Route & "A", Cls, Sec, 1, RouteID)
                    NewStudent(Route & "C", Cls, Sec, 0, RouteID)
                    Menu(Gui.Main().MNUTransport, "Bus Members")
                    ' Menu returns with Bus Members still open, so the form is found among the
                    ' open forms and closed by hand.
                    Dim F = Application.OpenForms.OfType(Of frmBusMembers).Last()
                    ' H is the route's own row; its students are expected in the two rows after
                    ' it.
                    Dim H = Rows(F.DGV, F.SName.Name, Route).Single.Index
                    ' Each row is read as Name/Class/Status, so the expected text is
                    ' RouteA/SEC/Active,RouteB/SEC/Active.
                    Dim Listed = String.Join(",", From I In {1, 2} Let R = F.DGV.Rows(H + I) Select R.Cells(F.SName.Name).Value & "/" & R.Cells(F.SClass.Name).Value & "/" & R.Cells(F.Status.Name).Value)
                    Dim Stopped = Rows(F.DGV, F.SName.Name, Route & "C").Count
                    F.Close()
                    Assert.Equal(Route & "A/SEC/Active," & Route & "B/SEC/Active", Listed)
                    Assert.Equal(0, Stopped)
                End Sub)
    End Sub
End Class
