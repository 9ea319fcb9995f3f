Imports System.Reflection

''' <summary>Steps the student tests share: the menu, events the user raises, search picks and rows to start from.</summary>
Public Class StudentSteps
    ''' <summary>
    ''' Clicks the Students menu item whose caption equals Text exactly. First throws when no item
    ''' matches, so a wrong caption fails the test here. PerformClick runs the item's handler before
    ''' returning. That is why NewStudent, EditStudent, Promote and ChangeSections queue every
    ''' Gui.Answer and PickRow before they call Menu.
    ''' </summary>
    Friend Shared Sub Menu(ByVal Text As String)
        ' The menu is built when MAINFORM loads.
        Dim F = Gui.Main()
        ' A Windows Forms form raises Load the first time it is shown, so showing a hidden main
        ' form makes sure the menu items exist before they are searched.
        If Not F.Visible Then F.Show()
        F.MNUStudents.DropDownItems.Cast(Of ToolStripItem).First(Function(I) I.Text = Text).PerformClick()
    End Sub

    ''' <summary>The next frmSEARCH picks the first row starting with Text, as typing it and pressing Enter would.</summary>
    Friend Shared Sub PickRow(ByVal Text As String)
        ' Queues an answer for the next frmSEARCH rather than acting now. Callers queue one
        ' PickRow for each search the following action will open, in the order those searches
        ' appear, as in PickRow(N) : PickRow(N & "A") for a class and then its section.
        Gui.Answer(Of frmSEARCH)(Sub(S)
                                     S.TITLELabel.Text = Text
                                     ' The label is set before LoadData so that the rows are
                                     ' loaded for the typed text.
                                     S.LoadData()
                                     ' SelectRow takes the current row after loading, which gives
                                     ' the pick as though Enter had been pressed.
                                     S.SelectRow()
                                 End Sub)
    End Sub

    ''' <summary>Inserts one row (column, value, column, value...) and returns its ID, found by the first column's value.</summary>
    Friend Shared Function Row(ByVal Table As String, ByVal ParamArray NameValues() As Object) As Integer
        ' Takes the even-indexed entries as column names. Integer division drops a trailing
        ' unpaired entry. For example, ("Name", "X", "Class", 5) has length 4, so Names is
        ' {"Name", "Class"}.
        Dim Names = Enumerable.Range(0, NameValues.Length \ 2).Select(Function(I) CStr(NameValues(2 * I))).ToArray
        ' Builds, for example, "Insert Into Master_Section(Name,Class)Values(@Name,@Class)". Table
        ' and column names go into the text as given; only the values are passed as parameters.
        Using C As New SqlClient.SqlCommand("Insert Into " & Table & "(" & Join(Names, ",") & ")Values(@" & Join(Names, ",@") & ")", Con_Open)
            For I = 0 To Names.Length - 1
                C.Parameters.AddWithValue("@" & Names(I), NameValues(2 * I + 1))
            Next
            C.ExecuteNonQuery()
            ' Reuses the same command, so the first column's parameter is still bound with the
            ' inserted value. Max(ID) returns the newest row when older rows share that value,
            ' which is why callers give the first column a fresh name from Gui.Unique or Letters.
            C.CommandText = "Select Max(ID) From " & Table & " Where " & Names(0) & "=@" & Names(0)
            ' ExecuteScalar returns an Object, and it is converted to the Integer return type on
            ' the way out.
            Return C.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Fills AdmissionNo and Name with the same text, RollNo "1" and a fixed admission date, then
    ''' appends More. AdmissionNo comes first, so Row finds the new ID by the admission number. The
    ''' edit and save-check tests assert against these default values.
    ''' </summary>
    Friend Shared Function Student(ByVal Name As String, ByVal ParamArray More() As Object) As Integer
        Return Row("Master_Student", {"AdmissionNo", Name, "Name", Name, "RollNo", "1", "AdmissionDate", #6/1/2026#}.Concat(More).ToArray)
    End Function

    ''' <summary>One value of the student's row.</summary>
    Friend Shared Function Field(ByVal ID As Integer, ByVal Column As String) As Object
        ' Column and ID are joined into the SQL text. Rows(0) throws when no row has that ID. The
        ' raw value is returned, possibly DBNull, and callers convert it with CInt, CDate or & "".
        Return Get_Datatable("Select " & Column & " From Master_Student Where ID=" & ID).Rows(0)(0)
    End Function

    ''' <summary>Opens the student master from the menu and adds a student with Act (which closes the dialog).</summary>
    Friend Shared Sub NewStudent(ByVal Act As Action(Of frmSTUDENTDATA))
        ' The frmStudentmaster answer is queued first because Menu, called last, is what opens the
        ' master. Inside it, the frmSTUDENTDATA answer has to be queued before BTNNew is clicked,
        ' because that click opens the data dialog.
        Gui.Answer(Of frmStudentmaster)(Sub(M)
                                            Gui.Answer(Of frmSTUDENTDATA)(Act)
                                            Click(M.BTNNew)
                                            ' Setting DialogResult on a modal form closes it,
                                            ' which returns control to Menu once Act has finished.
                                            M.DialogResult = DialogResult.Cancel
                                        End Sub)
        Menu("Student Master")
    End Sub

    ''' <summary>Opens the student master from the menu and edits the student named Name with Act (which closes the dialog).</summary>
    Friend Shared Sub EditStudent(ByVal Name As String, ByVal Act As Action(Of frmSTUDENTDATA))
        ' Filters the master by the name, reloads its grid and makes the first row current, so
        ' that EditData opens that row. Rows(0) throws when the filter leaves the grid empty.
        Gui.Answer(Of frmStudentmaster)(Sub(M)
                                            M.TITLELabel.Text = Name
                                            M.LoadSUBPRODUCT()
                                            M.DGV.CurrentCell = M.DGV.Rows(0).Cells(1)
                                            ' Queued before EditData, which opens frmSTUDENTDATA
                                            ' for the current row.
                                            Gui.Answer(Of frmSTUDENTDATA)(Act)
                                            M.EditData()
                                            M.DialogResult = DialogResult.Cancel
                                        End Sub)
        Menu("Student Master")
    End Sub
End Class

''' <summary>
''' Inherits StudentSteps only so that its Shared helpers can be called without qualification.
''' </summary>
Public Class StudentsTests
    Inherits StudentSteps
    ''' <summary>Letters only (G..V), for names that the section pre-ticking reads digits out of.</summary>
    Private Shared Function Letters() As String
        ' Takes the first 8 hex digits of a new Guid and shifts each value, 0 to 15, onto the
        ' letters G to V. For example, the digit "a" is 10 and gives "Q". The result contains no
        ' digits, so only the digits the tests add themselves ("6", "7", "8") appear in class and
        ' section names.
        Return String.Concat(Guid.NewGuid.ToString("N").Take(8).Select(Function(C) ChrW(AscW("G"c) + Convert.ToInt32(C.ToString, 16))))
    End Function

    <Fact>
    Public Sub AddStudent_SavesTheDialogAndStartsItsClassFees()
        Gui.Run(Sub()
                    ' N names every row this test creates. FY is the main form's financial year,
                    ' which the save is expected to stamp on the student.
                    Dim N = Gui.Unique("STU"), FY = Gui.Main().Financialyear
                    ' Creates a class and a section named N & "A" that belongs to it. The dialog
                    ' will pick both by these names.
                    Dim C = Row("Master_Class", "Name", N), S = Row("Master_Section", "Name", N & "A", "Class", C)
                    ' A CLASSFEES fee of 500 for the class in the current year. The final
                    ' assertion expects the new student to get fee rows for it that add up to 500.
                    Dim Fee = Row("Master_Classfees", "Name", N, "Class", C, "Groupname", "CLASSFEES", "Description", "TERM1", "Amount", 500, "Financialyear", FY)
                    NewStudent(Sub(D)
                                   ' The name is typed in lower case but is asserted below as N,
                                   ' so the check expects the saved name in the case N has.
                                   D.Admissiontxt.Text = N : D.Nametxt.Text = N.ToLower : D.Rollnotxt.Text = "7"
                                   ' The date picker's answer is queued before F5 is raised in the
                                   ' admission date box, because that key is what opens the
                                   ' picker.
                                   Gui.Answer(Of frmDatesearch)(Sub(P)
                                                                    P.MCalender.Value = #6/15/2026#
                                                                    P.DialogResult = DialogResult.OK
                                                                End Sub)
                                   ' Raise calls the protected OnKeyDown by name, as a real F5 key
                                   ' press would reach the text box.
                                   Raise(D.ADatetxt, "OnKeyDown", New KeyEventArgs(Keys.F5))
                                   ' Two searches are queued in order: the first picks the class N
                                   ' and the second the section N & "A". Both open from the LClass
                                   ' click.
                                   PickRow(N) : PickRow(N & "A")
                                   Click(D.LClass)
                                   ' BTNOk saves and closes the dialog, which NewStudent relies on
                                   ' to return.
                                   Click(D.BTNOk)
                               End Sub)
                    Dim R = Get_Datatable("Select * From Master_Student Where AdmissionNo='" & N & "'").Rows(0)
                    ' Class and Section get & "" so both sides compare as strings whatever the
                    ' column type. AcademicYear and CurrentACYear are both expected to equal FY.
                    Assert.Equal({N, "7", C & "", S & "", FY, "NEWADMISSION", FY}, {R("Name"), R("RollNo"), R("Class") & "", R("Section") & "", R("AcademicYear"), R("AdmissionType"), R("CurrentACYear")})
                    Assert.Equal(#6/15/2026#, CDate(R("AdmissionDate")))
                    ' Sums rather than counts, so the check holds whether the fee was copied as
                    ' one row or several, as long as the amounts add up to 500.
                    Assert.Equal(500, SingleInteger("Select Sum(Amount) From Studentclassfees_Data Where Student=" & R("ID") & " And Classfees=" & Fee, False))
                End Sub)
    End Sub

    <Fact>
    Public Sub EditStudent_UpdatesItsRowKeepingItsOwnAdmissionNo()
        Gui.Run(Sub()
                    ' Seeds Phone and DOB so the test can show that a save which changes only
                    ' Phone leaves the other columns as they were.
                    Dim N = Gui.Unique("STU"), ID = Student(N, "Phone", "111", "DOB", #3/4/2015#)
                    EditStudent(N, Sub(D)
                                       D.Phonetxt.Text = "999"
                                       Click(D.BTNOk)
                                   End Sub)
                    ' No message was recorded during the save, so the duplicate admission number
                    ' check did not count the student's own row against itself.
                    Assert.Empty(Gui.Messages)
                    ' AdmissionNo and RollNo keep the values Student wrote, because only the phone
                    ' box was changed.
                    Assert.Equal({"999", N, "1"}, {Field(ID, "Phone"), Field(ID, "AdmissionNo"), Field(ID, "RollNo")})
                    Assert.Equal({#6/1/2026#, #3/4/2015#}, {CDate(Field(ID, "AdmissionDate")), CDate(Field(ID, "DOB"))})
                End Sub)
    End Sub

    <Fact>
    Public Sub SaveChecks_RefuseDuplicateAdmissionNoBlankRollNoNameAndDate()
        Gui.Run(Sub()
                    Dim N = Gui.Unique("STU")
                    ' An existing row holds admission number N, so the first save attempt below
                    ' collides with it.
                    Student(N)
                    NewStudent(Sub(D)
                                   ' Each rejected save shows exactly one message. Save queues one
                                   ' default answer and then clicks OK, so every attempt consumes
                                   ' its own answer.
                                   Dim Save = Sub()
                                                  Gui.AnswerMsgBox()
                                                  Click(D.BTNOk)
                                              End Sub
                                   ' Each attempt fixes the previous error and leaves the next
                                   ' one. This first attempt reuses N, and its expected message is
                                   ' "Roll No Already Exist", the wording the dialog gives for a
                                   ' duplicate admission number.
                                   D.Admissiontxt.Text = N : Save()
                                   ' A roll number made only of spaces is rejected as "Required
                                   ' Roll Number", so whitespace counts as blank.
                                   D.Admissiontxt.Text = N & "X" : D.Rollnotxt.Text = "  " : Save()
                                   D.Rollnotxt.Text = "1" : D.Nametxt.Text = " " : Save()
                                   ' The admission date was never set in this dialog, so the last
                                   ' remaining error is the missing date.
                                   D.Nametxt.Text = "A" : Save()
                                   ' Cancel closes the dialog after the four refusals. Nothing may
                                   ' have been saved, which the count below confirms.
                                   D.DialogResult = DialogResult.Cancel
                               End Sub)
                    Assert.Equal({"Roll No Already Exist", "Required Roll Number", "Required Name", "Required Admission Date"}, Gui.Messages)
                    Assert.Equal(0, SingleInteger("Select Count(*) From Master_Student Where AdmissionNo='" & N & "X'", False))
                End Sub)
    End Sub

    <Fact>
    Public Sub SaveChecks_HostelOrBusTickedNeedDateAndRoute()
        Gui.Run(Sub()
                    Dim N = Gui.Unique("STU")
                    NewStudent(Sub(D)
                                   ' The admission date is supplied through ADatetxt.Tag rather
                                   ' than the picker. The expected messages contain no date
                                   ' complaint, so the Tag value passes the date check.
                                   D.Admissiontxt.Text = N : D.Nametxt.Text = N : D.Rollnotxt.Text = "1" : D.ADatetxt.Tag = "06/01/2026"
                                   ' Ticking hostel with no hostel date or route leaves the save
                                   ' to refuse with the hostel message.
                                   Click(D.hostelchk)
                                   Gui.AnswerMsgBox() : Click(D.BTNOk)
                                   ' Ticking bus without a route opens the bus admission; it is cancelled.
                                   Gui.Answer(Of frmAdmbus)(Sub(A) A.DialogResult = DialogResult.Cancel)
                                   Click(D.buschk)
                                   ' The bus is ticked but the route dialog was cancelled, so this
                                   ' save is refused with the bus message.
                                   Gui.AnswerMsgBox() : Click(D.BTNOk)
                                   D.DialogResult = DialogResult.Cancel
                               End Sub)
                    ' The expected texts keep their leading, trailing and doubled spaces exactly.
                    Assert.Equal({" Required  Hostel Date, Hostel Route ", " Required  Bus Date, Bus Route "}, Gui.Messages)
                    Assert.Equal(0, SingleInteger("Select Count(*) From Master_Student Where AdmissionNo='" & N & "'", False))
                End Sub)
    End Sub

    <Fact>
    Public Sub DeleteStudent_AsksAndDeletesOnYes()
        Gui.Run(Sub()
                    Dim N = Gui.Unique("STU"), ID = Student(N)
                    ' Raises OnLinkClicked on LinkLabel9 with its first link, as a click on the
                    ' link text would.
                    Dim Link = Sub(D As frmSTUDENTDATA) Raise(D.LinkLabel9, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(D.LinkLabel9.Links(0)))
                    EditStudent(N, Sub(D)
                                       ' Answering No must leave the row in place, which the count
                                       ' inside the dialog checks before the second attempt.
                                       Gui.AnswerMsgBox(DialogResult.No) : Link(D)
                                       Assert.Equal(1, SingleInteger("Select Count(*) From Master_Student Where ID=" & ID, False))
                                       Gui.AnswerMsgBox(DialogResult.Yes) : Link(D)
                                   End Sub)
                    ' Messages(1) is the second prompt, the one answered Yes. It names the student
                    ' in its text.
                    Assert.Equal("Confirm to Delete " & N & " Details?", Gui.Messages(1))
                    Assert.Equal(0, SingleInteger("Select Count(*) From Master_Student Where ID=" & ID, False))
                End Sub)
    End Sub

    <Fact>
    Public Sub SerialNo_IsAskedAndStoredThroughVal()
        Gui.Run(Sub()
                    ' SerialNo starts at 5 so the test can show that the dialog displays the
                    ' stored value.
                    Dim N = Gui.Unique("STU"), ID = Student(N, "SerialNo", 5)
                    Dim Shown As String = ""
                    EditStudent(N, Sub(D)
                                       ' Captured before any click, so it reflects the value
                                       ' loaded from the row.
                                       Shown = D.SerialNO.Text
                                       ' The value is checked while the dialog is still open, so a
                                       ' SerialNO click writes to the table at once rather than
                                       ' waiting for OK.
                                       Gui.AnswerInputBox("12") : Click(D.SerialNO)
                                       Assert.Equal(12, CInt(Field(ID, "SerialNo")))
                                       ' Val("abc") is 0 in Visual Basic, so non-numeric input is
                                       ' expected to store 0.
                                       Gui.AnswerInputBox("abc") : Click(D.SerialNO)
                                       D.DialogResult = DialogResult.Cancel
                                   End Sub)
                    Assert.Equal("5", Shown)
                    ' The dialog was cancelled, yet 0 remains, so the write made by the click
                    ' stays in the table.
                    Assert.Equal(0, CInt(Field(ID, "SerialNo")))
                End Sub)
    End Sub

    <Fact>
    Public Sub ClassChange_MovesTheFeesAndReceiptsToTheNewClass()
        Gui.Run(Sub()
                    Dim N = Gui.Unique("STU"), FY = Gui.Main().Financialyear
                    ' Two classes, and a section SB that belongs only to the new class CB.
                    Dim CA = Row("Master_Class", "Name", N & "A"), CB = Row("Master_Class", "Name", N & "B"), SB = Row("Master_Section", "Name", N & "SB", "Class", CB)
                    ' FA and FB are the TERM1 fee of each class, 100 and 300. They share
                    ' Description, group and year, and differ in class and amount.
                    Dim FA = Row("Master_Classfees", "Name", N & "A", "Class", CA, "Groupname", "CLASSFEES", "Description", "TERM1", "Amount", 100, "Financialyear", FY)
                    Dim FB = Row("Master_Classfees", "Name", N & "B", "Class", CB, "Groupname", "CLASSFEES", "Description", "TERM1", "Amount", 300, "Financialyear", FY)
                    Dim ID = Student(N, "Class", CA)
                    ' The student's existing fee row, on FA. A receipt of 40 below points at both
                    ' FA and this row.
                    Dim SF = Row("Studentclassfees_Data", "Student", ID, "Class", CA, "Classfees", FA, "Description", "TERM1", "Amount", 100, "AcademicYear", FY)
                    Dim RB = Row("Feesreceipt_Body", "VNo", N, "Student", ID, "Classfees", FA, "Studentfees", SF, "Amount", 40)
                    EditStudent(N, Sub(D)
                                       ' Queues the class search for CB and then the section
                                       ' search for SB. The LClass click opens them in that order.
                                       PickRow(N & "B") : PickRow(N & "SB") : Click(D.LClass)
                                       Assert.Equal(N & "B", D.LClass.Text)
                                       Click(D.BTNOk)
                                   End Sub)
                    Assert.Equal({CB & "", SB & ""}, {Field(ID, "Class") & "", Field(ID, "Section") & ""})
                    Dim F = Get_Datatable("Select Classfees,Class,Amount From Studentclassfees_Data Where Student=" & ID & " And Classfees In (" & FA & "," & FB & ")")
                    ' Exactly one row on FA or FB means the old fee row was moved to the new
                    ' class, not kept beside a new one.
                    Assert.Equal(1, F.Rows.Count)
                    Assert.Equal({FB, CB, 300}, {CInt(F.Rows(0)(0)), CInt(F.Rows(0)(1)), CInt(F.Rows(0)(2))})
                    ' The receipt's Classfees is expected to follow the student's fee from FA to
                    ' FB.
                    Assert.Equal(FB, SingleInteger("Select Classfees From Feesreceipt_Body Where ID=" & RB, False))
                End Sub)
    End Sub

    <Fact>
    Public Sub ClassChange_ToTCMovesNoFees_CancelledSectionKeepsTheLabels()
        Gui.Run(Sub()
                    ' TC is the existing class named 'TC', looked up rather than created.
                    Dim N = Gui.Unique("STU"), FY = Gui.Main().Financialyear, TC = SingleInteger("Select ID From Master_Class Where Name='TC'", False)
                    Dim CA = Row("Master_Class", "Name", N & "A"), CB = Row("Master_Class", "Name", N & "B")
                    Dim FA = Row("Master_Classfees", "Name", N & "A", "Class", CA, "Groupname", "CLASSFEES", "Description", N, "Amount", 100, "Financialyear", FY)
                    Dim FB = Row("Master_Classfees", "Name", N & "B", "Class", CB, "Groupname", "CLASSFEES", "Description", N, "Amount", 300, "Financialyear", FY)
                    ' A fee of the same description in the class TC, removed again below.
                    Dim FT = Row("Master_Classfees", "Name", N & "TC", "Class", TC, "Groupname", "CLASSFEES", "Description", N, "Amount", 0, "Financialyear", FY)
                    Dim ID = Student(N, "Class", CA)
                    Dim SF = Row("Studentclassfees_Data", "Student", ID, "Class", CA, "Classfees", FA, "Description", N, "Amount", 100, "AcademicYear", FY)
                    ' Set inside the dialog once TC has been picked, so the fee row can be checked
                    ' between the two class picks.
                    Dim AfterTC = 0
                    ' Finally removes FT and any fee rows on it even when an assertion fails, so
                    ' the shared TC class does not keep this test's fee.
                    Try
                        EditStudent(N, Sub(D)
                                           Gui.Answer(Of frmSEARCH)(Sub(S)
                                                                        S.TITLELabel.Text = "TC" : S.LoadData()
                                                                        ' Picks the row whose first cell is TC's ID rather
                                                                        ' than the first row starting with "TC", because
                                                                        ' another class name can also start with those
                                                                        ' letters.
                                                                        S.DGV.CurrentCell = S.DGV.Rows.Cast(Of DataGridViewRow).First(Function(R) R.Cells(0).Value = TC).Cells(1)
                                                                        S.SelectRow()
                                                                    End Sub)
                                           ' The section search that follows the TC pick is
                                           ' cancelled.
                                           Gui.Answer(Of frmSEARCH)(Sub(S) S.DialogResult = DialogResult.Cancel)
                                           Click(D.LClass)
                                           ' Although FT in TC carries the same description as FA,
                                           ' the fee row is expected to stay on FA after TC is
                                           ' picked.
                                           AfterTC = SingleInteger("Select Classfees From Studentclassfees_Data Where ID=" & SF, False)
                                           PickRow(N & "B")
                                           ' The section search after class B is cancelled too.
                                           ' The assertion below expects the class label to stay
                                           ' on N & "A".
                                           Gui.Answer(Of frmSEARCH)(Sub(S) S.DialogResult = DialogResult.Cancel)
                                           Click(D.LClass)
                                           Assert.Equal(N & "A", D.LClass.Text)
                                           ' Cancelling ends the edit without saving.
                                           D.DialogResult = DialogResult.Cancel
                                       End Sub)
                    Finally
                        Cmd_Execute("Delete From Studentclassfees_Data Where Classfees=" & FT)
                        Cmd_Execute("Delete From Master_Classfees Where ID=" & FT)
                    End Try
                    Assert.Equal(FA, AfterTC)
                    Assert.Equal(FA, SingleInteger("Select Classfees From Studentclassfees_Data Where ID=" & SF, False))
                End Sub)
    End Sub

    ''' <summary>Two routes with a bus fee of the same description, and a student on the first with its fee row.</summary>
    Private Shared Function OnRoute(ByVal N As String, ByRef R1 As Integer, ByRef R2 As Integer, ByRef F2 As Integer, ByRef SF As Integer) As Integer
        ' Fills R1, R2, F2 and SF for the caller through ByRef and returns the student ID. F1 and
        ' F2 share the Description "BUS" and differ in route and amount (1000 and 1500). The
        ' student is saved with Bus = 1 on R1, and SF is that student's BUSFEES row on F1.
        Dim FY = Gui.Main().Financialyear
        R1 = Row("Master_BusRoute", "Name", N & "R1", "Amount", 1000) : R2 = Row("Master_BusRoute", "Name", N & "R2", "Amount", 1500)
        Dim F1 = Row("Master_Classfees", "Name", N & "R1", "RouteID", R1, "Groupname", "BUSFEES", "Description", "BUS", "Amount", 1000, "Financialyear", FY)
        F2 = Row("Master_Classfees", "Name", N & "R2", "RouteID", R2, "Groupname", "BUSFEES", "Description", "BUS", "Amount", 1500, "Financialyear", FY)
        Dim ID = Student(N, "Bus", 1, "BusRoute", R1, "BusJoinDate", #6/2/2026#)
        SF = Row("Studentclassfees_Data", "Student", ID, "Classfees", F1, "RouteID", R1, "GroupName", "BUSFEES", "Description", "BUS", "Amount", 1000, "AcademicYear", FY)
        Return ID
    End Function

    <Fact>
    Public Sub BusRouteChange_MovesTheBusFeesAndReceiptsToTheNewRoute()
        Gui.Run(Sub()
                    Dim N = Gui.Unique("STU"), R1, R2, F2, SF As Integer
                    Dim ID = OnRoute(N, R1, R2, F2, SF)
                    ' The receipt takes its Classfees from SF's row, which is F1, and points at SF
                    ' through Studentfees.
                    Dim RB = Row("Feesreceipt_Body", "VNo", N, "Student", ID, "Classfees", SingleInteger("Select Classfees From Studentclassfees_Data Where ID=" & SF, False), "Studentfees", SF, "Amount", 100)
                    EditStudent(N, Sub(D)
                                       ' The route search is queued before F5 is raised in the
                                       ' route box, because that key opens it.
                                       PickRow(N & "R2") : Raise(D.busroutetxt, "OnKeyDown", New KeyEventArgs(Keys.F5))
                                       Click(D.BTNOk)
                                   End Sub)
                    Assert.Equal(R2, CInt(Field(ID, "BusRoute")))
                    Dim F = Get_Datatable("Select Classfees,RouteID,Amount From Studentclassfees_Data Where Student=" & ID & " And Classfees In (Select ID From Master_Classfees Where RouteID In (" & R1 & "," & R2 & "))")
                    ' One row among both routes' fees means the R1 fee row was moved to R2, not
                    ' duplicated.
                    Assert.Equal(1, F.Rows.Count)
                    Assert.Equal({F2, R2, 1500}, {CInt(F.Rows(0)(0)), CInt(F.Rows(0)(1)), CInt(F.Rows(0)(2))})
                    Assert.Equal(F2, SingleInteger("Select Classfees From Feesreceipt_Body Where ID=" & RB, False))
                End Sub)
    End Sub

    <Fact>
    Public Sub BusRouteChange_WithoutReceiptsGivesTheNewRouteFeesOnly()
        Gui.Run(Sub()
                    Dim N = Gui.Unique("STU"), R1, R2, F2, SF As Integer
                    Dim ID = OnRoute(N, R1, R2, F2, SF)
                    EditStudent(N, Sub(D)
                                       PickRow(N & "R2") : Raise(D.busroutetxt, "OnKeyDown", New KeyEventArgs(Keys.F5))
                                       Click(D.BTNOk)
                                   End Sub)
                    ' Without a receipt, the test still expects only F2's row to remain among the
                    ' two routes' fees. xUnit compares the array with the selected sequence
                    ' element by element.
                    Assert.Equal({F2}, Get_Datatable("Select Classfees From Studentclassfees_Data Where Student=" & ID & " And Classfees In (Select ID From Master_Classfees Where RouteID In (" & R1 & "," & R2 & "))").Rows.Cast(Of DataRow).Select(Function(R) CInt(R(0))))
                End Sub)
    End Sub

    <Fact>
    Public Sub RemoveBus_AsksAndDropsTheRouteFees_UnlessReceiptsUseThem()
        Gui.Run(Sub()
                    Dim N = Gui.Unique("STU"), R1, R2, F2, SF, Paid As Integer
                    ' The second OnRoute call overwrites R1, R2 and F2 with its own routes. Paid
                    ' receives the second student's fee row, while SF still holds the first
                    ' student's.
                    Dim ID = OnRoute(N, R1, R2, F2, SF), ID2 = OnRoute(N & "P", R1, R2, F2, Paid)
                    ' A receipt that points at Paid makes the second student's bus fee row one
                    ' that a receipt uses.
                    Row("Feesreceipt_Body", "VNo", N, "Student", ID2, "Studentfees", Paid, "Amount", 100)
                    EditStudent(N & "P", Sub(D)
                                             Click(D.buschk)
                                             Click(D.BTNOk)
                                         End Sub)
                    ' Unticking the bus for the student with a receipt raised no message at all,
                    ' not even the removal prompt.
                    Assert.Empty(Gui.Messages)
                    EditStudent(N, Sub(D)
                                       Gui.AnswerMsgBox(DialogResult.Yes)
                                       Click(D.buschk)
                                       Click(D.BTNOk)
                                   End Sub)
                    ' Single means the whole test saw only one message: the prompt for the student
                    ' without receipts, answered Yes.
                    Assert.Equal("Confirm To Remove Bus Transport from This Student", Gui.Messages.Single)
                    Assert.Equal(0, SingleInteger("Select Count(*) From Studentclassfees_Data Where ID=" & SF, False))
                    Assert.Equal({0, 0}, {CInt(Field(ID, "Bus")), CInt(Field(ID, "BusRoute"))})
                    ' The fee row that a receipt uses is still there after the bus was unticked
                    ' and saved.
                    Assert.Equal(1, SingleInteger("Select Count(*) From Studentclassfees_Data Where ID=" & Paid, False))
                End Sub)
    End Sub

    <Fact>
    Public Sub BusAdmission_PicksARouteAndJoinsTheStudentToItsFees()
        Gui.Run(Sub()
                    Dim N = Gui.Unique("STU"), FY = Gui.Main().Financialyear
                    Dim Bus = Row("Master_Bus", "Name", N & "BUS")
                    ' Distance 12 and Amount 750 are the values the bus dialog is expected to show
                    ' once this route is chosen.
                    Dim R = Row("Master_BusRoute", "Name", N, "BusNo", Bus, "Distance", 12, "Amount", 750)
                    Dim Fee = Row("Master_Classfees", "Name", N, "RouteID", R, "Groupname", "BUSFEES", "Description", "BUS", "Amount", 750, "Financialyear", FY)
                    Dim ID = Student(N)
                    Dim Shown As String = ""
                    EditStudent(N, Sub(D)
                                       Gui.Answer(Of frmAdmbus)(Sub(A)
                                                                    ' With no route selected, OK must leave DialogResult
                                                                    ' at None, so the dialog stays open.
                                                                    A.TRoute.SelectedIndex = -1
                                                                    A.OK_Button.PerformClick()
                                                                    Assert.Equal(DialogResult.None, A.DialogResult)
                                                                    ' Choosing the route by value fills LBus, LDistance
                                                                    ' and LFees. Val reads the leading number of each
                                                                    ' label, so trailing text or decimals do not change
                                                                    ' 12 or 750.
                                                                    A.TRoute.SelectedValue = R
                                                                    Shown = A.LBus.Text & " " & Val(A.LDistance.Text) & " " & Val(A.LFees.Text)
                                                                    A.TDate.Value = #6/20/2026#
                                                                    ' With a route and date set, OK closes the dialog
                                                                    ' and returns to the student dialog.
                                                                    A.OK_Button.PerformClick()
                                                                End Sub)
                                       ' Ticking the bus is what opens frmAdmbus, whose answer was
                                       ' queued just above.
                                       Click(D.buschk)
                                       Click(D.BTNOk)
                                   End Sub)
                    Assert.Equal(N & "BUS 12 750", Shown)
                    Assert.Equal({1, R}, {CInt(Field(ID, "Bus")), CInt(Field(ID, "BusRoute"))})
                    Assert.Equal(#6/20/2026#, CDate(Field(ID, "BusJoinDate")))
                    ' The student's fee row for the route's BUSFEES fee carries the route amount,
                    ' 750.
                    Assert.Equal(750, SingleInteger("Select Amount From Studentclassfees_Data Where Student=" & ID & " And Classfees=" & Fee, False))
                End Sub)
    End Sub

    ''' <summary>Ticks or unticks a grid check box as a click would: on the current cell.</summary>
    Private Shared Sub Tick(ByVal G As DataGridView, ByVal RowIndex As Integer, ByVal Column As String, ByVal Value As Boolean)
        ' Making the cell current first lets the value change go through the grid's current-cell
        ' handling, as a user's click would.
        G.CurrentCell = G.Rows(RowIndex).Cells(Column)
        G.CurrentCell.Value = Value
    End Sub

    Private Shared Function RowOf(ByVal G As DataGridView, ByVal Name As String) As Integer
        ' Matches by Contains and returns the first match, so a name that is part of another
        ' student's name can find the wrong row.
        Return G.Rows.Cast(Of DataGridViewRow).First(Function(R) CStr(R.Cells("Studentname").Value).Contains(Name)).Index
    End Function

    ''' <summary>Promotion from the menu: old class, new class, then Act drives frmClasschange.</summary>
    Private Shared Sub Promote(ByVal OldClass As String, ByVal NewClass As String, ByVal Act As Action(Of frmClasschange))
        ' The old-class and new-class searches are queued in the order the Promotion menu opens
        ' them.
        PickRow(OldClass) : PickRow(NewClass)
        Gui.Answer(Of frmClasschange)(Sub(P)
                                          Act(P)
                                          ' Cancel closes frmClasschange after Act, so Menu
                                          ' returns.
                                          P.DialogResult = DialogResult.Cancel
                                      End Sub)
        Menu("Promotion")
    End Sub

    <Fact>
    Public Sub Promotion_MovesTickedStudentsAndStampsTheYearOnAll()
        Gui.Run(Sub()
                    Dim L1 = Letters(), L2 = Letters(), FY = Gui.Main().Financialyear
                    ' Class names end in 7 and 8, and section names start with those digits. The
                    ' letters-only L1 and L2 add no other digits.
                    Dim C7 = Row("Master_Class", "Name", L1 & "7"), C8 = Row("Master_Class", "Name", L1 & "8")
                    ' The class-7 section's name, "7 " & L1, is what the promotion is expected to
                    ' store in LastClass.
                    Dim S7 = Row("Master_Section", "Name", "7 " & L1, "Class", C7)
                    ' The grid gets one column per section of the new class, named by the section
                    ' name, so these two sections become columns "8 " & L1 and "8 " & L2.
                    Dim S8 = Row("Master_Section", "Name", "8 " & L1, "Class", C8) : Row("Master_Section", "Name", "8 " & L2, "Class", C8)
                    Dim Pass = Student(L1 & "P", "Class", C7, "Section", S7), Fail = Student(L1 & "F", "Class", C7, "Section", S7)
                    Dim PreTicked As Object = Nothing
                    Promote(L1 & "7", L1 & "8", Sub(P)
                                                    ' Reads the Pass student's "8 " & L1 cell before
                                                    ' anything is changed, so the test can check that
                                                    ' the form pre-ticked it.
                                                    PreTicked = P.DGV.Rows(RowOf(P.DGV, L1 & "P")).Cells("8 " & L1).Value
                                                    Dim F = RowOf(P.DGV, L1 & "F")
                                                    ' Unticking both Promote and the section makes this
                                                    ' row a plain fail, not an invalid row.
                                                    Tick(P.DGV, F, "Promote", False) : Tick(P.DGV, F, "8 " & L1, False)
                                                    ' Three answers are queued in order: OK to the
                                                    ' tally, Yes to the year confirmation and OK to the
                                                    ' success message.
                                                    Gui.AnswerMsgBox() : Gui.AnswerMsgBox(DialogResult.Yes) : Gui.AnswerMsgBox()
                                                    Click(P.BTNSave)
                                                End Sub)
                    Assert.Equal(CheckState.Checked, PreTicked)
                    ' The tally counts one pass, one fail and no invalid or double-ticked rows,
                    ' and the confirmation names FY.
                    Assert.Equal({"Pass:1" & vbCrLf & "Fail:1" & vbCrLf & "Invalid:0" & vbCrLf & "Double Class Checked:0", "Are You Sure Update Entries To " & FY & "?", "Submitted successfully.."}, Gui.Messages)
                    Dim R = Get_Datatable("Select Class,Section,CurrentACYear,Promotedstatus,LastClass From Master_Student Where ID In (" & Pass & "," & Fail & ") Order By ID")
                    ' Ordered by ID, so the Pass student, inserted first, is row 0. It moves to C8
                    ' and S8 with Promotedstatus "1", and LastClass holds the old section's name.
                    Assert.Equal({C8 & "", S8 & "", FY, "1", "7 " & L1}, R.Rows(0).ItemArray.Select(Function(V) V & ""))
                    ' The Fail student keeps C7 and S7 but is still stamped with FY and "7 " & L1,
                    ' with Promotedstatus "0".
                    Assert.Equal({C7 & "", S7 & "", FY, "0", "7 " & L1}, R.Rows(1).ItemArray.Select(Function(V) V & ""))
                End Sub)
    End Sub

    <Fact>
    Public Sub Promotion_RefusesPromoteWithoutSectionSectionWithoutPromoteAndTwoSections()
        Gui.Run(Sub()
                    Dim L1 = Letters(), L2 = Letters()
                    Dim C7 = Row("Master_Class", "Name", L1 & "7"), C8 = Row("Master_Class", "Name", L1 & "8")
                    Dim S7 = Row("Master_Section", "Name", "7 " & L1, "Class", C7)
                    Row("Master_Section", "Name", "8 " & L1, "Class", C8) : Row("Master_Section", "Name", "8 " & L2, "Class", C8)
                    Dim IDs = {Student(L1 & "A", "Class", C7, "Section", S7), Student(L1 & "B", "Class", C7, "Section", S7), Student(L1 & "C", "Class", C7, "Section", S7)}
                    Promote(L1 & "7", L1 & "8", Sub(P)
                                                    ' A keeps Promote but loses its section, which makes
                                                    ' it invalid.
                                                    Tick(P.DGV, RowOf(P.DGV, L1 & "A"), "8 " & L1, False)
                                                    ' B keeps its pre-ticked section but loses Promote,
                                                    ' which is also invalid. The tally shows Fail:0, so
                                                    ' B is not counted as a fail.
                                                    Tick(P.DGV, RowOf(P.DGV, L1 & "B"), "Promote", False)
                                                    ' C ticks a second section. The tally counts it
                                                    ' under Pass and under Double Class Checked, while
                                                    ' the refusal message counts only the two invalid
                                                    ' rows.
                                                    Tick(P.DGV, RowOf(P.DGV, L1 & "C"), "8 " & L2, True)
                                                    ' Only two answers are queued, for the tally and the
                                                    ' refusal. No confirmation is expected, because the
                                                    ' save stops.
                                                    Gui.AnswerMsgBox() : Gui.AnswerMsgBox()
                                                    Click(P.BTNSave)
                                                End Sub)
                    Assert.Equal({"Pass:1" & vbCrLf & "Fail:0" & vbCrLf & "Invalid:2" & vbCrLf & "Double Class Checked:1", "2 Invalid Details Found,Please Correct IT"}, Gui.Messages)
                    ' None of the students has a CurrentACYear after the refused save, so nothing
                    ' was written.
                    Assert.Equal(0, SingleInteger("Select Count(*) From Master_Student Where ID In (" & Join(IDs.Select(Function(I) I & "").ToArray, ",") & ") And CurrentACYear Is Not Null", False))
                End Sub)
    End Sub

    ''' <summary>Section change from the menu for the class Name, then Act drives frmSectionchange.</summary>
    Private Shared Sub ChangeSections(ByVal ClassName As String, ByVal Act As Action(Of frmSectionchange))
        ' One search is queued, for the class whose sections are listed.
        PickRow(ClassName)
        Gui.Answer(Of frmSectionchange)(Sub(P)
                                            Act(P)
                                            P.DialogResult = DialogResult.Cancel
                                        End Sub)
        Menu("Section Change")
    End Sub

    <Fact>
    Public Sub SectionChange_WritesTheTickedSection()
        Gui.Run(Sub()
                    Dim L1 = Letters(), L2 = Letters()
                    ' The class name is L1 alone, and its two sections become grid columns "6 " &
                    ' L1 and "6 " & L2.
                    Dim C = Row("Master_Class", "Name", L1), S1 = Row("Master_Section", "Name", "6 " & L1, "Class", C), S2 = Row("Master_Section", "Name", "6 " & L2, "Class", C)
                    Dim ID = Student(L1, "Class", C, "Section", S1)
                    ChangeSections(L1, Sub(P)
                                           Dim R = RowOf(P.DGV, L1)
                                           ' Moves the tick from the current section to the other
                                           ' one, leaving exactly one section ticked.
                                           Tick(P.DGV, R, "6 " & L1, False) : Tick(P.DGV, R, "6 " & L2, True)
                                           ' As in promotion, three answers are queued: the tally,
                                           ' Yes to the confirmation and the success message.
                                           Gui.AnswerMsgBox() : Gui.AnswerMsgBox(DialogResult.Yes) : Gui.AnswerMsgBox()
                                           Click(P.BTNSave)
                                       End Sub)
                    Assert.Equal("Submitted successfully..", Gui.Messages.Last)
                    Assert.Equal(S2, CInt(Field(ID, "Section")))
                End Sub)
    End Sub

    <Fact>
    Public Sub SectionChange_RefusesRowsWithNoneOrTwoSections()
        Gui.Run(Sub()
                    Dim L1 = Letters(), L2 = Letters()
                    Dim C = Row("Master_Class", "Name", L1), S1 = Row("Master_Section", "Name", "6 " & L1, "Class", C)
                    Row("Master_Section", "Name", "6 " & L2, "Class", C)
                    Dim A = Student(L1 & "A", "Class", C, "Section", S1), B = Student(L1 & "B", "Class", C, "Section", S1)
                    ChangeSections(L1, Sub(P)
                                           ' A ends with no section ticked, and the tally counts
                                           ' it as invalid.
                                           Tick(P.DGV, RowOf(P.DGV, L1 & "A"), "6 " & L1, False)
                                           ' B ends with both sections ticked. It is counted under
                                           ' Double Class Checked, while the refusal names only
                                           ' the one invalid row.
                                           Tick(P.DGV, RowOf(P.DGV, L1 & "B"), "6 " & L2, True)
                                           Gui.AnswerMsgBox() : Gui.AnswerMsgBox()
                                           Click(P.BTNSave)
                                       End Sub)
                    Assert.Equal({"Invalid:1" & vbCrLf & "Double Class Checked:1", "1 Invalid Details Found,Please Correct IT"}, Gui.Messages)
                    ' Both students keep S1, so the refusal wrote nothing for either row.
                    Assert.Equal({S1, S1}, {CInt(Field(A, "Section")), CInt(Field(B, "Section"))})
                End Sub)
    End Sub
End Class
