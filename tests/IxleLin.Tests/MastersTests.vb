Imports System.Data.SqlClient
Imports System.Reflection

''' <summary>Jobs 1-7: the class, section, bus, route and room masters and the fee master, opened from MAINFORM's menu.</summary>
Public Class MastersTests
    ''' <summary>The forms' label-buttons and grid cells are clicked, and keys pressed, as the user does it.</summary>
    Friend Shared Sub Raise(ByVal C As Control, ByVal Handler As String, ByVal e As EventArgs)
        ' The protected handler is found by reflection, with a single parameter of the event args'
        ' own runtime type, so the control's overrides and Click or KeyDown handlers run. This
        ' also works for labels, which have no PerformClick. If no such method exists, GetMethod
        ' returns Nothing and Invoke fails.
        C.GetType.GetMethod(Handler, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType}, Nothing).Invoke(C, {e})
    End Sub
    Friend Shared Sub Click(ByVal C As Control)
        Raise(C, "OnClick", EventArgs.Empty)
    End Sub
    Friend Shared Sub Key(ByVal C As Control, ByVal K As Keys)
        ' For a key such as Keys.F5, the KeyEventArgs carries it as KeyCode, which is what the
        ' forms' key handlers see.
        Raise(C, "OnKeyDown", New KeyEventArgs(K))
    End Sub
    Friend Shared Sub Menu(ByVal M As ToolStripMenuItem, ByVal Text As String)
        ' First throws if no drop-down item has exactly this text; PerformClick runs the item's
        ' Click handlers.
        M.DropDownItems.Cast(Of ToolStripItem).First(Function(I) I.Text = Text).PerformClick()
    End Sub
    ''' <summary>The next frmSEARCH gets Text typed as its filter and takes the first row.</summary>
    Friend Shared Sub Pick(ByVal Text As String)
        ' The answer has to be queued before the action that shows the search form, as with Pick
        ' before a menu click or before F5 on a text box.
        Gui.Answer(Of frmSEARCH)(Sub(S)
                                     S.TITLELabel.Text = Text
                                     S.LoadData()
                                     S.SelectRow()
                                 End Sub)
    End Sub
    ''' <summary>The next frmDate takes Day.</summary>
    Friend Shared Sub PickDate(ByVal Day As Date)
        Gui.Answer(Of frmDate)(Sub(D)
                                   D.MCalender.SetDate(Day)
                                   Click(D.BTNOk)
                               End Sub)
    End Sub
    ''' <summary>The texts the grid shows in column Col, row by row.</summary>
    Friend Shared Function Shown(ByVal G As DataGridView, Optional ByVal Col As Integer = 1) As List(Of String)
        ' Concatenating "" turns an empty cell into "" instead of Nothing, so lists compare as
        ' plain strings; column 1 is the default because Choose also matches names in column 1.
        Return G.Rows.Cast(Of DataGridViewRow).Select(Function(R) CStr(R.Cells(Col).Value & "")).ToList
    End Function
    ''' <summary>Narrows list L to Name, as typing in its grid does, and makes Name's row the current one, as a click on it does.</summary>
    Friend Shared Sub Choose(ByVal L As Form, ByVal Name As String)
        ' Controls.Find searches nested controls too; indexing (0) throws if the form has no
        ' control of that name.
        L.Controls.Find("TITLELabel", True)(0).Text = Name
        ' The list is reloaded late-bound by name, because the parameter is typed only as Form.
        CallByName(L, "LoadSUBPRODUCT", CallType.Method)
        Dim G = CType(L.Controls.Find("DGV", True)(0), DataGridView)
        ' First throws if the filtered grid holds no row whose column 1 equals Name.
        G.CurrentCell = G.Rows.Cast(Of DataGridViewRow).First(Function(R) R.Cells(1).Value & "" = Name).Cells(1)
    End Sub
    ''' <summary>Runs Sql with Values as @P0, @P1, ...</summary>
    Friend Shared Sub Exec(ByVal Sql As String, ByVal ParamArray Values() As Object)
        ' Parameters are named by position, so the SQL must use @P0, @P1 and so on in the order
        ' the values are passed; AddWithValue takes each parameter's type from its value.
        Using CMD As New SqlCommand(Sql, Con_Open)
            For I = 0 To Values.Length - 1
                CMD.Parameters.AddWithValue("@P" & I, Values(I))
            Next
            CMD.ExecuteNonQuery()
        End Using
    End Sub
    ''' <summary>Takes fee Name (of no class, so every student got it) and the students' rows of it away again.</summary>
    Friend Shared Sub Forget(ByVal Name As String)
        ' The receipt-body and student-fee rows find the fee through a subquery on
        ' Master_Classfees, so they must go while the fee row still exists; deleting the fee first
        ' would leave those subqueries matching nothing.
        Exec("Delete From Feesreceipt_Body Where Classfees In (Select ID From Master_Classfees Where Name=@P0)", Name)
        Exec("Delete From Master_StudentClassfees Where Classfees In (Select ID From Master_Classfees Where Name=@P0)", Name)
        Exec("Delete From Master_Classfees Where Name=@P0", Name)
        ' The general-fee settings are keyed by fee name rather than ID, so they can be removed
        ' last.
        Exec("Delete From Generalfees_Settings Where Feesname=@P0", Name)
    End Sub
    Friend Shared Function NewClass(ByVal Name As String) As Integer
        Exec("Insert Into Master_Class(Name,ControllerName,Remarks)Values(@P0,'','')", Name)
        ' The ID is read back by name, which works because every caller passes a name from
        ' Gui.Unique.
        Return SingleInteger("Select ID From Master_Class Where Name='" & Name & "'", False)
    End Function
    ''' <summary>A student of class ClassID (on bus route Route when given), added through Students › Student Master.</summary>
    Friend Shared Function AddStudent(ByVal ClassID As Integer, Optional ByVal Route As Integer = 0) As Integer
        ' The unique value is used as both admission number and name, so the student's row can be
        ' found afterwards by admission number.
        Dim Adm = Gui.Unique("ADM")
        Gui.Answer(Of frmStudentmaster)(Sub(L)
                                            Gui.Answer(Of frmSTUDENTDATA)(Sub(D)
                                                                              D.Admissiontxt.Text = Adm
                                                                              D.Nametxt.Text = Adm
                                                                              D.Rollnotxt.Text = "1"
                                                                              ' Dates and the class go in through Tag rather than
                                                                              ' Text.
                                                                              D.ADatetxt.Tag = "06/01/2026"
                                                                              D.LClass.Tag = ClassID
                                                                              ' On a single-line If, every colon-separated
                                                                              ' statement belongs to Then, so the route, bus join
                                                                              ' date and bus check are all set only when a route
                                                                              ' is given.
                                                                              If Route <> 0 Then D.busroutetxt.Tag = Route : D.Busjoindatetxt.Tag = "06/01/2026" : D.buschk.Checked = True
                                                                              Click(D.BTNOk)
                                                                          End Sub)
                                            ' New shows the student-data dialog answered above;
                                            ' the list is then cancelled so the menu click
                                            ' returns.
                                            Click(L.BTNNew)
                                            L.DialogResult = DialogResult.Cancel
                                        End Sub)
        ' The menu click shows the student master, and the queued answers run from there; the
        ' student exists once this call returns.
        Menu(Gui.Main().MNUStudents, "Student Master")
        Return SingleInteger("Select ID From Master_Student Where AdmissionNo='" & Adm & "'", False)
    End Function

    <Fact>
    Public Sub Job1_AddAndEditClass()
        Dim Name = Gui.Unique("CLS")
        Gui.Run(Sub()
                    Dim Listed As List(Of String) = Nothing
                    Gui.Answer(Of frmClassmaster)(Sub(L)
                                                      ' The first add-class answer serves New; the second
                                                      ' serves the dialog that EditData opens after
                                                      ' Choose.
                                                      Gui.Answer(Of frmAddClass)(Sub(D)
                                                                                     D.Nametxt.Text = Name
                                                                                     D.Controllertxt.Text = "C1"
                                                                                     Click(D.BTNOk)
                                                                                 End Sub)
                                                      Click(L.BTNNew)
                                                      Gui.Answer(Of frmAddClass)(Sub(D)
                                                                                     ' Only the remarks change in the edit; the expected
                                                                                     ' "C1|EDITED" shows that the controller set on New
                                                                                     ' is kept.
                                                                                     D.Remarkstxt.Text = "EDITED"
                                                                                     Click(D.BTNOk)
                                                                                 End Sub)
                                                      Choose(L, Name)
                                                      L.EditData()
                                                      Listed = Shown(L.DGV)
                                                      L.DialogResult = DialogResult.Cancel
                                                  End Sub)
                    ' Everything queued above runs only when this click shows the class master;
                    ' the asserts then read what the handler captured.
                    Menu(Gui.Main().MNUMasters, "Class")
                    Assert.Contains(Name, Listed)
                    Assert.Equal("C1|EDITED", SingleString("Select ControllerName+'|'+Remarks From Master_Class Where Name='" & Name & "'"))
                End Sub)
    End Sub

    <Fact>
    Public Sub Job2_AddAndEditSectionOfTheClassPicked()
        Dim ClassName = Gui.Unique("CLS"), Name = Gui.Unique("SEC")
        Gui.Run(Sub()
                    Dim ClassID = NewClass(ClassName)
                    Dim Listed As List(Of String) = Nothing, TutorOnInsert As String = ""
                    ' The section menu first shows a search form for the class, so this answer is
                    ' queued before it, filtered to the new class.
                    Pick(ClassName)
                    Gui.Answer(Of frmSectionmaster)(Sub(L)
                                                        Gui.Answer(Of frmADDSECTION)(Sub(D)
                                                                                         D.Nametxt.Text = Name
                                                                                         D.Tutortxt.Text = "MR A"
                                                                                         D.RoomNotxt.Text = "12"
                                                                                         Click(D.BTNOk)
                                                                                     End Sub)
                                                        Click(L.BTNNew)
                                                        ' The tutor is read straight after the insert,
                                                        ' before the edit saves the row again.
                                                        TutorOnInsert = SingleString("Select Tutorname From Master_Section Where Name='" & Name & "'")
                                                        Gui.Answer(Of frmADDSECTION)(Sub(D)
                                                                                         D.Tutortxt.Text = "MR A"
                                                                                         Click(D.BTNOk)
                                                                                     End Sub)
                                                        Choose(L, Name)
                                                        L.EditData()
                                                        Listed = Shown(L.DGV, 2)
                                                        L.DialogResult = DialogResult.Cancel
                                                    End Sub)
                    Menu(Gui.Main().MNUMasters, "Section")
                    ' One row is listed, and its column 2 shows the picked class.
                    Assert.Equal({ClassName}, Listed)
                    ' The insert saves the tutor through Val(), the update as typed.
                    Assert.Equal("MR A", TutorOnInsert)
                    ' The section stores the class as its ID, so the expected text starts with
                    ' ClassID.
                    Assert.Equal(ClassID & "|MR A|12", SingleString("Select Convert(nvarchar(10),Class)+'|'+Tutorname+'|'+RoomNo From Master_Section Where Name='" & Name & "'"))
                End Sub)
    End Sub

    <Fact>
    Public Sub DuplicateNamesAreSkippedSilently()
        Dim ClassName = Gui.Unique("CLS"), Other = Gui.Unique("CLS"), Section = Gui.Unique("SEC")
        Gui.Run(Sub()
                    NewClass(Other)
                    ' The section is inserted directly under ClassName, while Other stays without
                    ' sections.
                    Exec("Insert Into Master_Section(Name,Class)Values(@P0,@P1)", Section, NewClass(ClassName))
                    Gui.Answer(Of frmClassmaster)(Sub(L)
                                                      Gui.Answer(Of frmAddClass)(Sub(D)
                                                                                     D.Nametxt.Text = ClassName
                                                                                     ' Adding a class whose name already exists, with new
                                                                                     ' remarks, must neither insert a second row nor
                                                                                     ' update the first.
                                                                                     D.Remarkstxt.Text = "AGAIN"
                                                                                     Click(D.BTNOk)
                                                                                 End Sub)
                                                      Click(L.BTNNew)
                                                      L.DialogResult = DialogResult.Cancel
                                                  End Sub)
                    Menu(Gui.Main().MNUMasters, "Class")
                    ' The section check covers every class: the name is taken in ClassName, so Other cannot have it.
                    Pick(Other)
                    Gui.Answer(Of frmSectionmaster)(Sub(L)
                                                        Gui.Answer(Of frmADDSECTION)(Sub(D)
                                                                                         D.Nametxt.Text = Section
                                                                                         Click(D.BTNOk)
                                                                                     End Sub)
                                                        Click(L.BTNNew)
                                                        L.DialogResult = DialogResult.Cancel
                                                    End Sub)
                    Menu(Gui.Main().MNUMasters, "Section")
                    ' No messages at all: both duplicates are skipped without a word.
                    Assert.Empty(Gui.Messages)
                    ' The remarks are still the empty string NewClass wrote, and the counts of one
                    ' prove nothing was added.
                    Assert.Equal("", SingleString("Select Remarks From Master_Class Where Name='" & ClassName & "'"))
                    Assert.Equal(1, SingleInteger("Select Count(*) From Master_Class Where Name='" & ClassName & "'", False))
                    Assert.Equal(1, SingleInteger("Select Count(*) From Master_Section Where Name='" & Section & "'", False))
                End Sub)
    End Sub

    <Fact>
    Public Sub Job3_AddAndEditBus()
        Dim Name = Gui.Unique("BUS")
        Gui.Run(Sub()
                    Dim Listed As List(Of String) = Nothing
                    Gui.Answer(Of frmBusmaster)(Sub(L)
                                                    Gui.Answer(Of frmADDBUS)(Sub(D)
                                                                                 D.Nametxt.Text = Name
                                                                                 D.Drivertxt.Text = "7"
                                                                                 D.TotalSeatTxt.Text = "40"
                                                                                 ' VB date literals are month/day, so #3/5/2026# is
                                                                                 ' the fifth of March; F5 on the FC date box shows
                                                                                 ' frmDate, which the queued answer sets to that day
                                                                                 ' and confirms.
                                                                                 PickDate(#3/5/2026#)
                                                                                 Key(D.FCDateTxt, Keys.F5)
                                                                                 Click(D.BTNOk)
                                                                             End Sub)
                                                    Click(L.BTNNew)
                                                    Gui.Answer(Of frmADDBUS)(Sub(D)
                                                                                 ' The edit changes only the bus number, so the
                                                                                 ' driver, seats and FC date seen below must have
                                                                                 ' survived it.
                                                                                 D.BusNoTxt.Text = "TN01"
                                                                                 Click(D.BTNOk)
                                                                             End Sub)
                                                    Choose(L, Name)
                                                    L.EditData()
                                                    Listed = Shown(L.DGV, 5)
                                                    L.DialogResult = DialogResult.Cancel
                                                End Sub)
                    Menu(Gui.Main().MNUMasters, "Bus")
                    ' Column 5 of the grid shows the FC date day first: 5 March reads
                    ' "05/03/2026".
                    Assert.Contains("05/03/2026", Listed)
                    ' The edit writes back the FC date it was given, and the day stays the fifth of March.
                    Assert.Equal("7|40|TN01|05/03/2026", SingleString("Select Convert(nvarchar(10),Driver)+'|'+Convert(nvarchar(10),Totalseat)+'|'+BusNo+'|'+Convert(nvarchar(10),FCDate,103) From Master_Bus Where Name='" & Name & "'"))
                End Sub)
    End Sub

    <Fact>
    Public Sub Job4_AddAndEditBusRoute()
        Dim Bus = Gui.Unique("BUS"), Name = Gui.Unique("RTE")
        Gui.Run(Sub()
                    ' The bus is inserted directly, so the route dialog has a bus to search for.
                    Exec("Insert Into Master_Bus(Name)Values(@P0)", Bus)
                    Dim Listed As List(Of String) = Nothing
                    Gui.Answer(Of frmRoutemaster)(Sub(L)
                                                      Gui.Answer(Of frmADDROUTE)(Sub(D)
                                                                                     D.Nametxt.Text = Name
                                                                                     D.Amounttxt.Text = "450"
                                                                                     Pick(Bus)
                                                                                     ' F5 on the bus box shows the search form queued
                                                                                     ' just above, filtered to the new bus.
                                                                                     Key(D.BusNotxt, Keys.F5)
                                                                                     Click(D.BTNOk)
                                                                                 End Sub)
                                                      Click(L.BTNNew)
                                                      Gui.Answer(Of frmADDROUTE)(Sub(D)
                                                                                     D.Amounttxt.Text = "500"
                                                                                     Click(D.BTNOk)
                                                                                 End Sub)
                                                      Choose(L, Name)
                                                      L.EditData()
                                                      Listed = Shown(L.DGV, 2)
                                                      L.DialogResult = DialogResult.Cancel
                                                  End Sub)
                    Menu(Gui.Main().MNUMasters, "Bus Route")
                    Assert.Contains(Bus, Listed)
                    ' The route stores the bus by ID, not by name.
                    Assert.Equal(SingleInteger("Select ID From Master_Bus Where Name='" & Bus & "'", False), SingleInteger("Select BusNo From Master_BusRoute Where Name='" & Name & "'", False))
                    Assert.Equal(500, SingleInteger("Select Amount From Master_BusRoute Where Name='" & Name & "'", False))
                End Sub)
    End Sub

    <Fact>
    Public Sub Job5_AddAndEditHostelRoom()
        Dim Name = Gui.Unique("ROOM")
        Gui.Run(Sub()
                    Dim Listed As List(Of String) = Nothing
                    Gui.Answer(Of frmhostelmaster)(Sub(L)
                                                       Gui.Answer(Of frmADDHOSTEL)(Sub(D)
                                                                                       D.Nametxt.Text = Name
                                                                                       D.Amounttxt.Text = "1200"
                                                                                       D.MaxPersonsTxt.Text = "4"
                                                                                       Click(D.BTNOk)
                                                                                   End Sub)
                                                       Click(L.BTNNew)
                                                       Gui.Answer(Of frmADDHOSTEL)(Sub(D)
                                                                                       D.Amounttxt.Text = "1500"
                                                                                       Click(D.BTNOk)
                                                                                   End Sub)
                                                       Choose(L, Name)
                                                       L.EditData()
                                                       Listed = Shown(L.DGV)
                                                       L.DialogResult = DialogResult.Cancel
                                                   End Sub)
                    Menu(Gui.Main().MNUMasters, "Hostel Room")
                    Assert.Contains(Name, Listed)
                    ' Amount converts with two decimals, so 1500 reads "1500.00"; the warden reads
                    ' 0 rather than the IsNull fallback of -1, so the form saved 0 and not null.
                    Assert.Equal("1500.00|4|0", SingleString("Select Convert(nvarchar(20),Amount)+'|'+Convert(nvarchar(10),MaxPersons)+'|'+Convert(nvarchar(10),IsNull(Warden,-1)) From Master_Hostelroom Where Name='" & Name & "'"))
                End Sub)
    End Sub

    ''' <summary>Fees › Fees Master for Group (and the class ClassName, for a class-based group); the work form it shows.</summary>
    Friend Shared Function FeesMaster(ByVal Group As String, Optional ByVal ClassName As String = "") As frmFEESMASTER
        ' The searches come in order, group first and then class, so the answers are queued in
        ' that order before the menu click.
        Pick(Group)
        If ClassName <> "" Then Pick(ClassName)
        Menu(Gui.Main().MNUFees, "Fees Master")
        ' The fee master is still open after the menu click returns, so it is taken from
        ' OpenForms, the last one being the one just shown; callers close it themselves.
        Return Application.OpenForms.OfType(Of frmFEESMASTER).Last
    End Function
    ''' <summary>Adds fee Name of Amount (starting on Start, picked with F5, when given) through the fee master's New.</summary>
    Friend Shared Sub AddFee(ByVal F As frmFEESMASTER, ByVal Name As String, ByVal Amount As String, Optional ByVal Start As Date = Nothing)
        Gui.Answer(Of frmADDFEES)(Sub(D)
                                      D.Nametxt.Text = Name
                                      D.Amounttxt.Text = Amount
                                      ' A Date parameter left out is Nothing, that is #1/1/0001#,
                                      ' so a start is picked only when one is given; as on any
                                      ' single-line If, both the PickDate and the F5 key fall
                                      ' under Then.
                                      If Start <> Nothing Then PickDate(Start) : Key(D.Startdatetxt, Keys.F5)
                                      Click(D.BTNOk)
                                  End Sub)
        ' New shows the add-fees dialog, which is answered above.
        Click(F.BTNNew)
    End Sub
    ''' <summary>Edits fee Name to Amount through the fee master's grid.</summary>
    Friend Shared Sub EditFee(ByVal F As frmFEESMASTER, ByVal Name As String, ByVal Amount As String)
        Gui.Answer(Of frmADDFEES)(Sub(D)
                                      D.Amounttxt.Text = Amount
                                      Click(D.BTNOk)
                                  End Sub)
        ' The answer is queued first, then the fee's row is made current so that EditData opens
        ' the dialog for that fee.
        Choose(F, Name)
        F.EditData()
    End Sub
    Friend Shared Function StudentFee(ByVal Student As Integer, ByVal Fee As String) As String
        ' Amounts come back as text with two decimals, for example "500.00"; a student with no row
        ' for the fee is expected to read "".
        Return SingleString("Select Convert(nvarchar(20),Amount) From Master_StudentClassfees Where Student=" & Student & " And Classfees In (Select ID From Master_Classfees Where Name='" & Fee & "')")
    End Function

    <Fact>
    Public Sub Job6_AddAndEditClassFeeReachesTheStudents()
        Dim ClassName = Gui.Unique("CLS"), Fee = Gui.Unique("FEE")
        Gui.Run(Sub()
                    ' The student is added before the fee, so the fee must reach students who are
                    ' already in the class.
                    Dim Student = AddStudent(NewClass(ClassName))
                    Dim F = FeesMaster("CLASSFEES", ClassName)
                    ' #6/10/2026# is the tenth of June, which reads "10/06/2026" in style 103
                    ' below.
                    AddFee(F, Fee, "500", #6/10/2026#)
                    ' The grid is read before the edit and before the form is closed.
                    Dim Listed = Shown(F.DGV)
                    Assert.Equal("500.00", StudentFee(Student, Fee))
                    EditFee(F, Fee, "750")
                    F.Close()
                    Assert.Equal({Fee}, Listed)
                    Assert.Equal("750.00", StudentFee(Student, Fee))
                    ' The start date picked on New reaches the student's row and survives the edit.
                    Assert.Equal("10/06/2026", SingleString("Select Convert(nvarchar(10),Startdate,103) From Master_StudentClassfees Where Student=" & Student & " And Classfees In (Select ID From Master_Classfees Where Name='" & Fee & "')"))
                    ' The fee row records the picked group and the main form's financial year.
                    Assert.Equal("CLASSFEES|" & Gui.Main().Financialyear, SingleString("Select Groupname+'|'+Financialyear From Master_Classfees Where Name='" & Fee & "'"))
                End Sub)
    End Sub

    <Fact>
    Public Sub Job7_DeleteClassFeeAfterConfirming()
        Dim ClassName = Gui.Unique("CLS"), Fee = Gui.Unique("FEE")
        Gui.Run(Sub()
                    NewClass(ClassName)
                    Dim F = FeesMaster("BOOKFEES", ClassName)
                    AddFee(F, Fee, "90")
                    Choose(F, Fee)
                    ' The first confirmation is answered No, so the count taken next must still be
                    ' 1; the second is answered Yes.
                    Gui.AnswerMsgBox(DialogResult.No)
                    Click(F.BTNDelete)
                    Dim Kept = SingleInteger("Select Count(*) From Master_Classfees Where Name='" & Fee & "'", False)
                    Gui.AnswerMsgBox(DialogResult.Yes)
                    Click(F.BTNDelete)
                    Dim Listed = Shown(F.DGV)
                    F.Close()
                    ' Both delete clicks ask the same question, recorded in order, whichever way
                    ' they were answered.
                    Assert.Equal({"Confirm To Delete? " & Fee, "Confirm To Delete? " & Fee}, Gui.Messages)
                    Assert.Equal(1, Kept)
                    Assert.Equal(0, SingleInteger("Select Count(*) From Master_Classfees Where Name='" & Fee & "'", False))
                    ' The grid was read after the Yes delete and holds no rows, so the list is
                    ' refreshed after the delete.
                    Assert.Empty(Listed)
                End Sub)
    End Sub

    <Fact>
    Public Sub ClassBasedGroupWithNoClassIsRefused()
        Gui.Run(Sub()
                    Dim Opened = False
                    Dim F As New frmFEESMASTER
                    ' The group and class are set directly instead of through the searches; the
                    ' Tag "NULL" stands for no class picked.
                    F.LGroupname.Text = "CLASSFEES"
                    F.LClass.Tag = "NULL"
                    F.Show()
                    Gui.AnswerMsgBox()
                    ' This answer only records whether the add dialog opens; Opened staying False
                    ' proves the refusal comes before it.
                    Gui.Answer(Of frmADDFEES)(Sub(D)
                                                  Opened = True
                                                  D.DialogResult = DialogResult.Cancel
                                              End Sub)
                    Click(F.BTNNew)
                    F.Close()
                    Assert.Equal({"Invalid Class"}, Gui.Messages)
                    Assert.False(Opened)
                End Sub)
    End Sub

    <Fact>
    Public Sub FeeRowsAreMadeOnceForTheStudentsOfTheClass()
        Dim ClassName = Gui.Unique("CLS"), Fee1 = Gui.Unique("FEE"), Fee2 = Gui.Unique("FEE")
        Gui.Run(Sub()
                    Dim ClassID = NewClass(ClassName)
                    ' The outsider is in a different class, so the fees must not reach that
                    ' student.
                    Dim A = AddStudent(ClassID), B = AddStudent(ClassID), Outsider = AddStudent(NewClass(Gui.Unique("CLS")))
                    Dim F = FeesMaster("CLASSFEES", ClassName)
                    AddFee(F, Fee1, "100")
                    AddFee(F, Fee2, "200")
                    F.Close()
                    For Each S In {A, B}
                        ' Two rows per student, one for each fee: adding the second fee does not
                        ' repeat the rows of the first.
                        Assert.Equal(2, SingleInteger("Select Count(*) From Master_StudentClassfees Where Student=" & S & " And Classfees In (Select ID From Master_Classfees Where Name In ('" & Fee1 & "','" & Fee2 & "'))", False))
                        Assert.Equal("100.00", StudentFee(S, Fee1))
                    Next
                    Assert.Equal(0, SingleInteger("Select Count(*) From Master_StudentClassfees Where Student=" & Outsider & " And Classfees In (Select ID From Master_Classfees Where Name In ('" & Fee1 & "','" & Fee2 & "'))", False))
                End Sub)
    End Sub

    <Fact>
    Public Sub BusFeeEditReachesTheStudentsOnARoute()
        Dim Route = Gui.Unique("RTE"), Fee = Gui.Unique("FEE")
        Gui.Run(Sub()
                    ' The route is inserted directly with an amount of 300, and its ID is then
                    ' read back by name.
                    Exec("Insert Into Master_BusRoute(Name,Amount)Values(@P0,300)", Route)
                    Dim RouteID = SingleInteger("Select ID From Master_BusRoute Where Name='" & Route & "'", False)
                    Dim ClassID = NewClass(Gui.Unique("CLS"))
                    ' Both students are in the same class, but only the rider is on the route.
                    Dim Rider = AddStudent(ClassID, RouteID), Walker = AddStudent(ClassID)
                    ' A bus-fee group takes no class, so only the group is picked.
                    Dim F = FeesMaster("BUSFEES")
                    AddFee(F, Fee, "300")
                    EditFee(F, Fee, "350")
                    F.Close()
                    Assert.Equal("350.00", StudentFee(Rider, Fee))
                    ' The student's fee row carries the route ID of the route the student rides.
                    Assert.Equal(RouteID, SingleInteger("Select RouteID From Master_StudentClassfees Where Student=" & Rider & " And GroupName='BUSFEES'", False))
                    ' The walker has no row for the fee, so the edit reached only the students on
                    ' a route.
                    Assert.Equal("", StudentFee(Walker, Fee))
                    ' The fee and every row made for it are removed, so the next run starts
                    ' without them.
                    Forget(Fee)
                End Sub)
    End Sub
End Class
