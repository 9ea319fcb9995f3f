Imports System.Reflection

''' <summary>What the exam and activity tests do as the user: label clicks, typing into grids, menu entries; and their own rows.</summary>
Public Class UserActs
    Public Shared Sub CellClick(ByVal G As DataGridView, ByVal Col As Integer, ByVal Row As Integer)
        ' The event args are those a click on that cell would carry. Unlike CellDoubleClick, this
        ' does not move the current cell.
        Raise(G, "OnCellClick", New DataGridViewCellEventArgs(Col, Row))
    End Sub

    Public Shared Sub CellDoubleClick(ByVal G As DataGridView, ByVal Col As Integer, ByVal Row As Integer)
        ' The current cell is moved first so that the grid's current row matches the cell the
        ' event names.
        G.CurrentCell = G.Rows(Row).Cells(Col)
        Raise(G, "OnCellDoubleClick", New DataGridViewCellEventArgs(Col, Row))
    End Sub

    ''' <summary>Keys typed into a grid (the search and list forms build their filter from them).</summary>
    Public Shared Sub Type(ByVal G As DataGridView, ByVal Text As String)
        For Each C As Char In Text
            ' Each character is raised as its own KeyPress, in order, so the form extends its
            ' filter one key at a time.
            Raise(G, "OnKeyPress", New KeyPressEventArgs(C))
        Next
    End Sub

    ''' <summary>In frmSEARCH: types Text and takes the row it leaves current.</summary>
    Public Shared Sub Choose(ByVal D As frmSEARCH, ByVal Text As String)
        Type(D.DGV, Text)
        ' SelectRow takes whatever row the typing left current, so Text must lead to the wanted
        ' row.
        D.SelectRow()
    End Sub

    Public Shared Sub Menu(ByVal Top As ToolStripMenuItem, ByVal Entry As String)
        ' The entry is matched by exact text. First throws if no drop-down item has that text, and
        ' PerformClick runs the entry's click handlers.
        Top.DropDownItems.Cast(Of ToolStripItem).First(Function(I) I.Text = Entry).PerformClick()
    End Sub

    Public Shared Function Rows(ByVal G As DataGridView, ByVal Col As String, ByVal Value As String) As List(Of DataGridViewRow)
        ' Appending "" turns a Nothing cell into an empty string, so empty cells compare as ""
        ' instead of failing.
        Return G.Rows.Cast(Of DataGridViewRow).Where(Function(R) R.Cells(Col).Value & "" = Value).ToList()
    End Function

    ''' <summary>Inserts a row and returns its ID (Name identifies it).</summary>
    Public Shared Function NewRow(ByVal Table As String, ByVal Name As String, ByVal Columns As String, ByVal Values As String) As Integer
        ' Name and Values go into the SQL as they are. Values must already be SQL literals, and an
        ' apostrophe in Name must be doubled by the caller, as with P & "''Q".
        Assert.True(Cmd_Execute("Insert Into " & Table & "(Name," & Columns & ")Values('" & Name & "'," & Values & ")"))
        ' Max(ID) picks the highest ID among rows of that name, which is the row just written when
        ' IDs grow with each insert.
        Return SingleInteger("Select Max(ID) From " & Table & " Where Name='" & Name & "'", False)
    End Function

    ''' <summary>A class with one section "SEC"; returns the class ID and sets SectionID.</summary>
    Public Shared Function NewClass(ByVal Name As String, ByRef SectionID As Integer) As Integer
        Dim ID = NewRow("Master_Class", Name, "ControllerName,Remarks", "'',''")
        ' The section's Class column gets the new class ID as a quoted literal.
        SectionID = NewRow("Master_Section", "SEC", "Class", "'" & ID & "'")
        Return ID
    End Function

    Public Shared Function NewStudent(ByVal Name As String, ByVal Cls As Integer, ByVal Section As Integer, Optional ByVal Bus As Integer = 0, Optional ByVal Route As Integer = 0) As Integer
        ' The admission number is "A" plus the name and the roll number is 1. Bus and route
        ' default to 0.
        Return NewRow("Master_Student", Name, "AdmissionNo,RollNo,Class,Section,Bus,BusRoute", "'A" & Name & "','1','" & Cls & "','" & Section & "','" & Bus & "','" & Route & "'")
    End Function
End Class

''' <summary>
''' The tests inherit UserActs so that its shared helpers can be called without qualification. Each
''' test opens Exam Settings from the main menu and checks the tables afterwards.
''' </summary>
Public Class ExamsTests
    Inherits UserActs
    ''' <summary>Exams > Exam Settings, the exam typed in its search (Nothing cancels the search); the screen that opened.</summary>
    Private Shared Function ExamSettings(ByVal Exam As String) As frmExammaster
        Gui.Answer(Of frmSEARCH)(Sub(D)
                                     ' The answer is set up before the menu click, because the
                                     ' menu entry opens the search before the screen. With
                                     ' Nothing, the search is cancelled and the screen opens with
                                     ' no exam chosen.
                                     If Exam Is Nothing Then D.DialogResult = DialogResult.Cancel Else Choose(D, Exam)
                                 End Sub)
        Menu(Gui.Main().MNUExams, "Exam Settings")
        ' Last() takes the most recently opened instance. Each test closes its own screen.
        Return Application.OpenForms.OfType(Of frmExammaster).Last()
    End Function

    ''' <summary>Clicks the screen's class label and picks the class, then its section SEC.</summary>
    Private Shared Sub PickClass(ByVal F As frmExammaster, ByVal Cls As String)
        ' The two answers are taken in the order the searches open: the first picks the class, the
        ' second its section SEC.
        Gui.Answer(Of frmSEARCH)(Sub(D) Choose(D, Cls))
        Gui.Answer(Of frmSEARCH)(Sub(D) Choose(D, "SEC"))
        Click(F.LClass)
    End Sub

    Private Shared Function Count(ByVal Sql As String) As Integer
        ' The caller supplies the table name and its Where clause as one string.
        Return SingleInteger("Select Count(*) From " & Sql, False)
    End Function

    <Fact>
    Public Sub AddExam_TheFirstExamFromTheExamScreen()
        Gui.Run(Sub()
                    Dim Name = Gui.Unique("EXAM")
                    Dim F = ExamSettings(Nothing)
                    ' The dialog adds the typed name with its add button, and OK closes it.
                    Gui.Answer(Of frmaddExamInfo)(Sub(D)
                                                      D.TGroupname.Text = Name
                                                      Click(D.BTN_addFees)
                                                      D.DialogResult = DialogResult.OK
                                                  End Sub)
                    F.BTN_AddExam.PerformClick()
                    F.Close()
                    Assert.Equal(1, Count("Master_Exam Where Name='" & Name & "'"))
                End Sub)
    End Sub

    <Fact>
    Public Sub AddExam_BlankOrDuplicateNameIsIgnored()
        Gui.Run(Sub()
                    Dim Name = Gui.Unique("EXAM")
                    ' Blank names present before the test are counted first, so only new blanks
                    ' would change the total.
                    Dim Blanks = Count("Master_Exam Where LTrim(Name)=''")
                    Dim F = ExamSettings(Nothing)
                    Gui.Answer(Of frmaddExamInfo)(Sub(D)
                                                      ' The same name is added twice, then a name of
                                                      ' spaces only. The test expects one row for the name
                                                      ' and no new blank row.
                                                      For Each N In {Name, Name, "  "}
                                                          D.TGroupname.Text = N
                                                          Click(D.BTN_addFees)
                                                      Next
                                                      D.DialogResult = DialogResult.OK
                                                  End Sub)
                    F.BTN_AddExam.PerformClick()
                    F.Close()
                    Assert.Equal(1, Count("Master_Exam Where Name='" & Name & "'"))
                    Assert.Equal(Blanks, Count("Master_Exam Where LTrim(Name)=''"))
                End Sub)
    End Sub

    <Fact>
    Public Sub ExamSettings_SearchListsTheNamesStartingWithWhatIsTyped()
        Gui.Run(Sub()
                    Dim P = Gui.Unique("EX")
                    ' The third name is written with a doubled apostrophe, so it is stored as P'Q.
                    For Each N In {P & "A", P & "B", P & "''Q"}
                        NewRow("Master_Exam", N, "Remarks", "''")
                    Next
                    Dim Listed As Integer
                    Gui.Answer(Of frmSEARCH)(Sub(D)
                                                 ' Typing the prefix lists all three exams.
                                                 Type(D.DGV, P)
                                                 Listed = D.DGV.Rows.Count
                                                 ' The apostrophe is appended to the filter, leaving
                                                 ' P' as the prefix. Only P'Q starts with that, so it
                                                 ' is the row chosen.
                                                 Choose(D, "'")
                                             End Sub)
                    Menu(Gui.Main().MNUExams, "Exam Settings")
                    Dim F = Application.OpenForms.OfType(Of frmExammaster).Last()
                    F.Close()
                    Assert.Equal(3, Listed)
                    Assert.Equal(P & "'Q", F.LExamname.Text)
                    ' The screen's label Tag holds the chosen exam's ID. The lookup doubles the
                    ' apostrophe to match it.
                    Assert.Equal(SingleInteger("Select ID From Master_Exam Where Name='" & P & "''Q'", False), CInt(F.LExamname.Tag))
                End Sub)
    End Sub

    <Fact>
    Public Sub RenameGeneralSubject_AlsoRenamesTheExamSubjects()
        Gui.Run(Sub()
                    Dim Old = Gui.Unique("SUB"), NewName = Gui.Unique("SUB"), Sec As Integer
                    ' NewClass runs inside the argument list and returns the class ID that the
                    ' exam subject is linked to. Sec receives the section ID but is not used.
                    NewRow("Master_Examsubject", Old, "Subjectcode,Min,Max,Remarks,Class", "'C1',35,100,'','" & NewClass(Gui.Unique("CLS"), Sec) & "'")
                    Dim F = ExamSettings(Nothing)
                    Gui.Answer(Of frmGeneralSubject)(Sub(D)
                                                         D.TGroupname.Text = Old
                                                         Click(D.BTN_addFees)
                                                         ' The InputBox answer is set up before the edit-cell
                                                         ' click that asks for the new name.
                                                         Gui.AnswerInputBox(NewName)
                                                         CellClick(D.DGV, D.Edit.Index, Rows(D.DGV, D.Particular.Name, Old).Single.Index)
                                                         D.DialogResult = DialogResult.OK
                                                     End Sub)
                    F.BTN_addClassSubject.PerformClick()
                    F.Close()
                    ' The rename replaces the Grouptable row and also renames the exam subject
                    ' with the old name.
                    Assert.Equal(0, Count("Grouptable Where GroupName='" & Old & "'"))
                    Assert.Equal(1, Count("Grouptable Where Type='Subject' And GroupName='" & NewName & "'"))
                    Assert.Equal(1, Count("Master_Examsubject Where Name='" & NewName & "'"))
                End Sub)
    End Sub

    <Fact>
    Public Sub GeneralSubject_BlankOrDuplicateNameIsIgnored_ABlankRenameAsksAgain()
        Gui.Run(Sub()
                    Dim Name = Gui.Unique("SUB"), NewName = Gui.Unique("SUB")
                    Dim Blanks = Count("Grouptable Where LTrim(GroupName)=''")
                    Dim F = ExamSettings(Nothing)
                    Gui.Answer(Of frmGeneralSubject)(Sub(D)
                                                         For Each N In {Name, Name, "  "}
                                                             D.TGroupname.Text = N
                                                             Click(D.BTN_addFees)
                                                         Next
                                                         ' The first answer is blank. The test expects the
                                                         ' form to ask again, and the second answer supplies
                                                         ' the name.
                                                         Gui.AnswerInputBox(" ")
                                                         Gui.AnswerInputBox(NewName)
                                                         CellClick(D.DGV, D.Edit.Index, Rows(D.DGV, D.Particular.Name, Name).Single.Index)
                                                         D.DialogResult = DialogResult.OK
                                                     End Sub)
                    F.BTN_addClassSubject.PerformClick()
                    F.Close()
                    Assert.Equal(0, Count("Grouptable Where GroupName='" & Name & "'"))
                    Assert.Equal(1, Count("Grouptable Where GroupName='" & NewName & "'"))
                    Assert.Equal(Blanks, Count("Grouptable Where LTrim(GroupName)=''"))
                End Sub)
    End Sub

    <Fact>
    Public Sub DeleteGeneralSubject()
        Gui.Run(Sub()
                    Dim Name = Gui.Unique("SUB")
                    Assert.True(Cmd_Execute("Insert Into Grouptable(Type,GroupName,Description)Values('Subject','" & Name & "','')"))
                    Dim Listed As Integer
                    Dim F = ExamSettings(Nothing)
                    Gui.Answer(Of frmGeneralSubject)(Sub(D)
                                                         ' The delete-cell click removes the subject without
                                                         ' any message being answered.
                                                         CellClick(D.DGV, D.Delete.Index, Rows(D.DGV, D.Particular.Name, Name).Single.Index)
                                                         ' The grid is checked right after the click, inside
                                                         ' the still-open dialog.
                                                         Listed = Rows(D.DGV, D.Particular.Name, Name).Count
                                                         D.DialogResult = DialogResult.OK
                                                     End Sub)
                    F.BTN_addClassSubject.PerformClick()
                    F.Close()
                    Assert.Equal(0, Listed)
                    Assert.Equal(0, Count("Grouptable Where GroupName='" & Name & "'"))
                End Sub)
    End Sub

    <Fact>
    Public Sub ShowSubject_EditAnExamSubjectOfTheClass()
        Gui.Run(Sub()
                    Dim Cls = Gui.Unique("CLS"), Subj = Gui.Unique("SUB"), Sec As Integer
                    Dim ID = NewRow("Master_Examsubject", Subj, "Subjectcode,Min,Max,Remarks,Class", "'M1',35,100,'','" & NewClass(Cls, Sec) & "'")
                    Dim F = ExamSettings(Nothing)
                    PickClass(F, Cls)
                    F.BTNSubject.PerformClick()
                    ' Show Subject hosts a frmshowSubject inside the screen's body panel. Single
                    ' fails if there is none or more than one.
                    Dim S = F.BodyPNL.Controls.OfType(Of frmshowSubject).Single
                    ' The first row of the list holds the class name in the class column.
                    Assert.Equal(Cls, S.DGV.Rows(0).Cells(S.SClass.Name).Value)
                    Gui.Answer(Of frmADDExamsubject)(Sub(D)
                                                         ' The edit dialog opens with the subject's name as
                                                         ' its title.
                                                         Assert.Equal(Subj, D.TITLELabel.Text)
                                                         D.Subjectcodetxt.Text = "M2"
                                                         D.MaxMarktxt.Text = "50"
                                                         D.DialogResult = DialogResult.OK
                                                     End Sub)
                    CellClick(S.DGV, S.SClass.Index, Rows(S.DGV, S.SClass.Name, Subj).Single.Index)
                    F.Close()
                    ' Max is cast to int before the text join, so the value reads 50 rather than a
                    ' decimal form.
                    Assert.Equal("M2|50", SingleString("Select Subjectcode+'|'+Cast(Cast(Max as int) as nvarchar) From Master_Examsubject Where ID=" & ID))
                End Sub)
    End Sub

    <Fact>
    Public Sub AddExamSubject_ToTheClassShown()
        Gui.Run(Sub()
                    Dim Cls = Gui.Unique("CLS"), Subj = Gui.Unique("SUB"), Sec As Integer
                    Dim ClassID = NewClass(Cls, Sec)
                    Dim F = ExamSettings(Nothing)
                    PickClass(F, Cls)
                    F.BTNSubject.PerformClick()
                    Gui.Answer(Of frmADDExamsubject)(Sub(D)
                                                         D.Nametxt.Text = Subj
                                                         D.Subjectcodetxt.Text = "M1"
                                                         D.MinMarktxt.Text = "35"
                                                         D.MaxMarktxt.Text = "100"
                                                         D.DialogResult = DialogResult.OK
                                                     End Sub)
                    F.BTN_addSubject.PerformClick()
                    Dim S = F.BodyPNL.Controls.OfType(Of frmshowSubject).Single
                    ' The new subject is added to the list already shown, without pressing Show
                    ' Subject again.
                    Assert.Equal(1, Rows(S.DGV, S.SClass.Name, Subj).Count)
                    F.Close()
                    ' The row is written against the class picked on the screen, with the code and
                    ' both limits typed.
                    Assert.Equal(1, Count("Master_Examsubject Where Name='" & Subj & "' And Subjectcode='M1' And Min=35 And Max=100 And Class=" & ClassID))
                End Sub)
    End Sub

    <Fact>
    Public Sub AddExamSubject_NeedsShowSubjectFirst_ADuplicateIsSkipped()
        Gui.Run(Sub()
                    Dim Cls = Gui.Unique("CLS"), Subj = Gui.Unique("SUB"), Sec As Integer
                    NewClass(Cls, Sec)
                    Dim F = ExamSettings(Nothing)
                    PickClass(F, Cls)
                    ' Before "show Subject" no dialog opens (an unanswered one would hang the test).
                    F.BTN_addSubject.PerformClick()
                    F.BTNSubject.PerformClick()
                    ' The same name is added twice. The test expects only one row.
                    For I = 1 To 2
                        Gui.Answer(Of frmADDExamsubject)(Sub(D)
                                                             D.Nametxt.Text = Subj
                                                             D.Subjectcodetxt.Text = "M1"
                                                             D.DialogResult = DialogResult.OK
                                                         End Sub)
                        F.BTN_addSubject.PerformClick()
                    Next
                    F.Close()
                    Assert.Equal(1, Count("Master_Examsubject Where Name='" & Subj & "'"))
                End Sub)
    End Sub

    <Fact>
    Public Sub ACancelledDialogChangesNothing()
        Gui.Run(Sub()
                    Dim Cls = Gui.Unique("CLS"), Subj = Gui.Unique("SUB"), Sec As Integer
                    Dim ID = NewRow("Master_Examsubject", Subj, "Subjectcode,Min,Max,Remarks,Class", "'M1',35,100,'','" & NewClass(Cls, Sec) & "'")
                    Dim F = ExamSettings(Nothing)
                    PickClass(F, Cls)
                    ' Only the class search is answered, so a cancelled class search is expected
                    ' not to go on to the section search, and the class label keeps its value.
                    Gui.Answer(Of frmSEARCH)(Sub(D) D.DialogResult = DialogResult.Cancel)
                    Click(F.LClass)
                    Assert.Equal(Cls, F.LClass.Text)
                    F.BTNSubject.PerformClick()
                    Dim S = F.BodyPNL.Controls.OfType(Of frmshowSubject).Single
                    Gui.Answer(Of frmADDExamsubject)(Sub(D)
                                                         D.MaxMarktxt.Text = "50"
                                                         D.DialogResult = DialogResult.Cancel
                                                     End Sub)
                    CellClick(S.DGV, S.SClass.Index, Rows(S.DGV, S.SClass.Name, Subj).Single.Index)
                    Gui.Answer(Of frmADDExamsubject)(Sub(D)
                                                         D.Nametxt.Text = Gui.Unique("SUB")
                                                         D.DialogResult = DialogResult.Cancel
                                                     End Sub)
                    F.BTN_addSubject.PerformClick()
                    F.Close()
                    Assert.Equal(100, SingleInteger("Select Max From Master_Examsubject Where ID=" & ID, False))
                    ' The label's Tag holds the class ID. The class still has only its one subject
                    ' after the cancelled add.
                    Assert.Equal(1, Count("Master_Examsubject Where Class=" & Val(F.LClass.Tag)))
                End Sub)
    End Sub

    ''' <summary>Exam, class with one subject (Min 35, Max 100) and a student; the mark list of the screen.</summary>
    Private Shared Function MarkList(ByRef Student As Integer, ByRef Subject As Integer, ByRef Exam As Integer) As frmMarklist
        ' A new class with section SEC, one subject with Min 35 and Max 100, and one student. The
        ' three IDs are handed back through ByRef.
        Dim Cls = Gui.Unique("CLS"), ExamName = Gui.Unique("EXAM"), Sec As Integer
        Dim ClassID = NewClass(Cls, Sec)
        Subject = NewRow("Master_Examsubject", Gui.Unique("SUB"), "Subjectcode,Min,Max,Remarks,Class", "'M1',35,100,'','" & ClassID & "'")
        Student = NewStudent(Gui.Unique("STU"), ClassID, Sec)
        Exam = NewRow("Master_Exam", ExamName, "Remarks", "''")
        ' The exam is chosen in the opening search, and the class is picked on the label, before
        ' the mark list is shown.
        Dim F = ExamSettings(ExamName)
        PickClass(F, Cls)
        F.BTNaddMark.PerformClick()
        Return F.BodyPNL.Controls.OfType(Of frmMarklist).Single
    End Function

    ''' <summary>Types Text into the mark cell of the first student and ends the edit.</summary>
    Private Shared Sub EnterMark(ByVal M As frmMarklist, ByVal Text As String)
        ' Column 1 of row 0 is the mark cell of the class's only student.
        M.DGV.CurrentCell = M.DGV.Rows(0).Cells(1)
        ' BeginEdit(True) selects the cell's text, so the typed text replaces any earlier mark.
        M.DGV.BeginEdit(True)
        M.DGV.EditingControl.Text = Text
        ' EndEdit commits the value. This is the step at which the test expects the mark to be
        ' saved and coloured.
        M.DGV.EndEdit()
    End Sub

    <Fact>
    Public Sub EnterMarks_SavedAndShownAgain()
        Gui.Run(Sub()
                    Dim Student, Subject, Exam As Integer
                    Dim M = MarkList(Student, Subject, Exam)
                    EnterMark(M, "80")
                    Dim F = DirectCast(M.Parent.FindForm, frmExammaster)
                    ' Pressing the mark button again builds a fresh list, which must show the
                    ' saved mark.
                    F.BTNaddMark.PerformClick()
                    Assert.Equal(80, Val(F.BodyPNL.Controls.OfType(Of frmMarklist).Single.DGV.Rows(0).Cells(1).Value))
                    F.Close()
                    Assert.Equal(80, SingleInteger("Select Mark From Exams_Marklist Where Exam=" & Exam & " And Student=" & Student & " And Subject=" & Subject, False))
                End Sub)
    End Sub

    <Fact>
    Public Sub Marks_OutOfRangeBecomeZero_BelowMinIsRed()
        Gui.Run(Sub()
                    Dim Student, Subject, Exam As Integer
                    Dim M = MarkList(Student, Subject, Exam)
                    ' Each call reads the saved mark afresh. The int cast makes it compare as
                    ' plain digits.
                    Dim Saved = Function() SingleString("Select Cast(Cast(Mark as int) as nvarchar) From Exams_Marklist Where Exam=" & Exam & " And Student=" & Student & " And Subject=" & Subject)
                    Dim Cell = M.DGV.Rows(0).Cells(1)
                    EnterMark(M, "120")
                    ' 120 is above Max 100, so it becomes 0 in both the cell and the table.
                    Assert.Equal("0|0", Val(Cell.Value) & "|" & Saved())
                    ' Being below Min 35, the 0 is shown in red.
                    Assert.Equal(Drawing.Color.Red, Cell.Style.ForeColor)
                    EnterMark(M, "-5")
                    ' Below zero is also out of range and becomes 0.
                    Assert.Equal("0|0", Val(Cell.Value) & "|" & Saved())
                    EnterMark(M, "30")
                    ' 30 lies within 0–100 and is kept, but it is below Min 35, so it is still
                    ' red.
                    Assert.Equal("30|30", Val(Cell.Value) & "|" & Saved())
                    Assert.Equal(Drawing.Color.Red, Cell.Style.ForeColor)
                    EnterMark(M, "100")
                    Assert.Equal("100|100", Val(Cell.Value) & "|" & Saved())
                    ' 100 equals Max, so it is kept and shown in blue.
                    Assert.Equal(Drawing.Color.Blue, Cell.Style.ForeColor)
                    ' FindForm reaches the exam screen that hosts the list, so the whole screen is
                    ' closed.
                    M.FindForm.Close()
                End Sub)
    End Sub
End Class
