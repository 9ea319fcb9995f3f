Imports System.Reflection
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>The reports of CrystalReport (jobs 73-91) opened from MAINFORM's Reports menu, and its Config item (job 92).</summary>
Public Class CrystalReportTests
    ''' <summary>
    ''' Shows MAINFORM first when it is hidden, then clicks the dropdown item whose text matches
    ''' exactly; First throws when Top has no such item, failing the test.
    ''' </summary>
    Private Shared Sub Menu(ByVal Top As ToolStripMenuItem, ByVal Text As String)
        If Not Gui.Main().Visible Then Gui.Main().Show()
        Top.DropDownItems.Cast(Of ToolStripItem).First(Function(I) I.Text = Text).PerformClick()
    End Sub

    ''' <summary>The next frmSEARCH (Studentsearch too) takes the first row starting with Text, as typing it and pressing Enter do; Nothing cancels it.</summary>
    Private Shared Sub AnswerSearch(ByVal Text As String)
        Gui.Answer(Of frmSEARCH)(Sub(S)
                                     If Text Is Nothing Then S.DialogResult = DialogResult.Cancel : Exit Sub
                                     ' The title holds the typed text before LoadData runs, and
                                     ' SelectRow then takes the first matching row.
                                     S.TITLELabel.Text = Text
                                     S.LoadData()
                                     S.SelectRow()
                                 End Sub)
    End Sub

    ''' <summary>The next frmDate takes Day; Nothing cancels it.</summary>
    Private Shared Sub AnswerDate(ByVal Day As Date?)
        Gui.Answer(Of frmDate)(Sub(D)
                                   If Day Is Nothing Then D.DialogResult = DialogResult.Cancel : Exit Sub
                                   D.MCalender.SetDate(Day.Value)
                                   ' Clicking BTNOk, unlike setting DialogResult, runs the
                                   ' button's own handler.
                                   Click(D.BTNOk)
                               End Sub)
    End Sub

    ''' <summary>Opens Text from the Reports menu and closes it again; the report its viewer showed.</summary>
    Private Shared Function Report(ByVal Text As String) As ReportDocument
        Menu(Gui.Main().MNUReports, Text)
        ' Single fails unless exactly one viewer is open; the form is closed before its
        ' ReportSource is returned, and Rows still reads that document afterwards.
        Dim R = Application.OpenForms.OfType(Of CrystalReport).Single()
        R.Close()
        Return R.CrystalReportViewer1.ReportSource
    End Function

    ''' <summary>The rows of table Name in the DataSet the report was given.</summary>
    Private Shared Function Rows(ByVal Doc As ReportDocument, ByVal Name As String) As DataRow()
        ' The DataSet handed to the report is read back from ReportDocument's non-public
        ' DataSource instance field; GetField gives Nothing if that field is absent and
        ' Tables(Name) gives Nothing for an unknown table, either way ending in an exception.
        Dim DS As DataSet = GetType(ReportDocument).GetField("DataSource", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Doc)
        Return DS.Tables(Name).Rows.Cast(Of DataRow).ToArray
    End Function

    Private Shared Function Id(ByVal Table As String, ByVal Name As String) As Integer
        ' Max(ID) picks the newest row when several share the name.
        Return SingleInteger("Select Max(ID) From " & Table & " Where Name='" & Name & "'", True)
    End Function

    ''' <summary>A class and its section, entered through Masters › Class and Masters › Section.</summary>
    Private Shared Sub NewSection(ByVal Cls As String, ByVal Sec As String)
        ' The nested add dialog's answer is queued inside the master's handler before BTNNew opens
        ' it; the master is then cancelled so the menu click returns.
        Gui.Answer(Of frmClassmaster)(Sub(C)
                                          Gui.Answer(Of frmAddClass)(Sub(D)
                                                                         D.Nametxt.Text = Cls
                                                                         Click(D.BTNOk)
                                                                     End Sub)
                                          Click(C.BTNNew)
                                          C.DialogResult = DialogResult.Cancel
                                      End Sub)
        Menu(Gui.Main().MNUMasters, "Class")
        ' The Section menu asks for the class through frmSEARCH before the section master opens,
        ' so this answer is queued first and the new section belongs to Cls.
        AnswerSearch(Cls)
        Gui.Answer(Of frmSectionmaster)(Sub(S)
                                            Gui.Answer(Of frmADDSECTION)(Sub(D)
                                                                             D.Nametxt.Text = Sec
                                                                             Click(D.BTNOk)
                                                                         End Sub)
                                            Click(S.BTNNew)
                                            S.DialogResult = DialogResult.Cancel
                                        End Sub)
        Menu(Gui.Main().MNUMasters, "Section")
    End Sub

    ''' <summary>A student of section Sec entered through Students › Student Master; Fill sets more of the dialog. Returns the admission number.</summary>
    Private Shared Function NewStudent(ByVal Sec As String, Optional ByVal Fill As Action(Of frmSTUDENTDATA) = Nothing) As String
        Dim AdmNo = Gui.Unique("A")
        Gui.Answer(Of frmStudentmaster)(Sub(M)
                                            Gui.Answer(Of frmSTUDENTDATA)(Sub(D)
                                                                              D.Admissiontxt.Text = AdmNo
                                                                              D.Nametxt.Text = "N" & AdmNo
                                                                              D.Rollnotxt.Text = "1"
                                                                              ' The Tag is month first: 06/01/2026 here reaches
                                                                              ' the Admission Register as 01/06/2026.
                                                                              D.ADatetxt.Tag = "06/01/2026"
                                                                              ' Section and class IDs go straight into the Tags;
                                                                              ' the class is read from the section's own row, so
                                                                              ' the two always agree.
                                                                              D.LSection.Tag = Id("Master_Section", Sec)
                                                                              D.LClass.Tag = SingleInteger("Select Class From Master_Section Where ID=" & D.LSection.Tag, True)
                                                                              ' Fill runs after the defaults, so it can override
                                                                              ' any of them before OK is clicked.
                                                                              If Fill IsNot Nothing Then Fill(D)
                                                                              Click(D.BTNOk)
                                                                          End Sub)
                                            Click(M.BTNNew)
                                            M.DialogResult = DialogResult.Cancel
                                        End Sub)
        Menu(Gui.Main().MNUStudents, "Student Master")
        Return AdmNo
    End Function

    <Fact>
    Public Sub StudentRecordAndList_BySectionClassOrStudent()
        Gui.Run(Sub()
                    Dim Cls = Gui.Unique("CLS"), Sec = Gui.Unique("SEC")
                    NewSection(Cls, Sec)
                    Dim A1 = NewStudent(Sec), A2 = NewStudent(Sec)
                    ' The same search dialog sets what the report covers: a section name here, an
                    ' admission number and a class name below.
                    AnswerSearch(Sec)
                    Dim Doc = Report("Student Record")
                    Assert.IsType(Of CRTStudent)(Doc)
                    ' Rows are filtered to Sec and both sides are sorted, so other students in the
                    ' view and the row order do not matter.
                    Assert.Equal({A1, A2}.OrderBy(Function(A) A), Rows(Doc, "VIEW_Student_Master").Where(Function(R) R("Section") = Sec).Select(Function(R) R("AdmissionNo").ToString).OrderBy(Function(A) A))
                    AnswerSearch(A2)
                    Assert.Equal(Cls, Rows(Report("Student Record"), "VIEW_Student_Master").Single(Function(R) R("AdmissionNo") = A2)("Class"))
                    AnswerSearch(Cls)
                    Doc = Report("Student List")
                    Assert.IsType(Of Studentdata)(Doc)
                    ' Two rows of Sec under the class search means both students of the new
                    ' section are listed.
                    Assert.Equal(2, Rows(Doc, "VIEW_Student_Master").Count(Function(R) R("Section") = Sec))
                End Sub)
    End Sub

    ''' <summary>Credits of 500 before the period and 300 in it give 500, 300 and 800; the summaries add the accounts of a group.</summary>
    <Fact>
    Public Sub IncomeAndExpense_OpeningPeriodAndClosingBalance()
        Gui.Run(Sub()
                    Dim Group = Gui.Unique("GRP"), A = Gui.Unique("ACC"), B = Gui.Unique("ACC")
                    For Each Acc In {A, B}
                        ' Both are income accounts under Group, so the summary reports add them
                        ' together.
                        Exec("Insert Into Master_Account(Name,AccountType,IsGroup,Parent,Root) Values(@P0,20,0,@P1,'INCOME')", Acc, Group)
                    Next
                    ' Each entry is account, date, credit and debit: A gets 500 before the period,
                    ' 300 and a 200 debit within it; B gets 100 within it and 900 after it.
                    For Each P In {New Object() {A, #11/15/2026#, 500, 0}, New Object() {A, #12/10/2026#, 300, 0}, New Object() {A, #12/12/2026#, 0, 200}, New Object() {B, #12/20/2026#, 100, 0}, New Object() {B, #1/5/2027#, 900, 0}}
                        Exec("Insert Into S_AccountLedger(AccountID,Date,Usertype,Credit,Debit) Values(@P0,@P1,'ADMIN',@P2,@P3)", Id("Master_Account", P(0)), P(1), P(2), P(3))
                    Next
                    ' Each report asks for a from date and a to date and uses up both answers, so
                    ' Period is called again before every report.
                    Dim Period = Sub()
                                     AnswerDate(#12/1/2026#)
                                     AnswerDate(#12/31/2026#)
                                 End Sub
                    Period()
                    Dim Income = Rows(Report("Income Statement"), "View_Summarybalance").Single(Function(R) R("Name") = A)
                    Assert.Equal({500D, 300D, 800D}, {Income("Openingbalance"), Income("Amount"), Income("Balance")})
                    ' The picked dates appear day first in the heading.
                    Assert.Equal("ADMIN INCOME STATEMENTS FROM 01/12/2026 TO 31/12/2026", Income("Ledger"))
                    Period()
                    ' The expense statement's Amount for A is its 200 debit within the period.
                    Assert.Equal(200D, CDec(Rows(Report("Expense Statement"), "View_Summarybalance").Single(Function(R) R("Name") = A)("Amount")))
                    Period()
                    Dim Summary = Rows(Report("Income Summary"), "View_Summarybalance").Single(Function(R) R("Name") = Group)
                    ' For Group the opening 500 is A's credit before the period, the amount 400 is
                    ' A's 300 plus B's 100, and the balance is 900; B's 900 after the period is
                    ' left out.
                    Assert.Equal({500D, 400D, 900D}, {Summary("Openingbalance"), Summary("Amount"), Summary("Balance")})
                    Period()
                    ' The group's expense balance is A's 200, the only debit.
                    Assert.Equal(200D, CDec(Rows(Report("Expense Summary"), "View_Summarybalance").Single(Function(R) R("Name") = Group)("Balance")))
                End Sub)
    End Sub

    ''' <summary>By section the TC lists each student of the section, none with a TC entry; by student a register range adds the students numbered in it, on the register layout.</summary>
    <Fact>
    Public Sub TransferCertificate_ByStudentOrRegisterRange()
        Gui.Run(Sub()
                    Dim Sec = Gui.Unique("SEC"), Reg = New Random().Next(100000000, 900000000)
                    NewSection(Gui.Unique("CLS"), Sec)
                    ' A1 gets register number Reg and A2 gets Reg + 1; the Integer is assigned to
                    ' Text as its string.
                    Dim A1 = NewStudent(Sec, Sub(D) D.Registernotxt.Text = Reg), A2 = NewStudent(Sec, Sub(D) D.Registernotxt.Text = Reg + 1)
                    AnswerDate(#12/15/2026#)
                    AnswerSearch(Sec)
                    ' With an empty range the section search alone yields both students, each
                    ' dated from the picked day as 15/12/2026.
                    Gui.AnswerInputBox("")
                    Dim Doc = Report("Transfer Certificate (10th)")
                    Assert.IsType(Of CRTTransfercerticate)(Doc)
                    Assert.Equal({A1, A2}.Select(Function(A) A & " 15/12/2026").OrderBy(Function(A) A), Rows(Doc, "TransferCertificate").Select(Function(R) CStr(R("AdmissionNo") & " " & R("CertificateDate"))).OrderBy(Function(A) A))
                    AnswerDate(#12/15/2026#)
                    AnswerSearch(A1)
                    ' & binds more loosely than +, so the range reads (Reg + 1)-(Reg + 1); for Reg
                    ' 500000000 it is 500000001-500000001, which covers A2 alone.
                    Gui.AnswerInputBox(Reg + 1 & "-" & Reg + 1)
                    Doc = Report("Transfer Certificate (12th)")
                    Assert.IsType(Of CRTTransfercerticate12Reg)(Doc)
                    ' A1 comes from the student search and A2 from the range, in that order.
                    Assert.Equal({A1, A2}, Rows(Doc, "TransferCertificate").Where(Function(R) R("Section") = Sec).Select(Function(R) R("AdmissionNo").ToString))
                End Sub)
    End Sub

    ''' <summary>The month of the date picked selects the section's attendance rows; by student every month of that student.</summary>
    <Fact>
    Public Sub ClassAndStudentAttendance_MonthOfSection()
        Gui.Run(Sub()
                    Dim Sec = Gui.Unique("SEC")
                    NewSection(Gui.Unique("CLS"), Sec)
                    Dim AdmNo = NewStudent(Sec)
                    Dim Student = SingleInteger("Select ID From Master_Student Where AdmissionNo='" & AdmNo & "'", True)
                    ' Each entry is date and status, 1 present and 0 absent: two present days and
                    ' one absent day in December, plus one present day in January.
                    For Each P In {New Object() {#12/1/2026#, 1}, New Object() {#12/2/2026#, 0}, New Object() {#12/3/2026#, 1}, New Object() {#1/4/2027#, 1}}
                        Exec("Insert Into Studentattendance_Body(Student,Date,Status) Values(@P0,@P1,@P2)", Student, P(0), P(1))
                    Next
                    AnswerDate(#12/20/2026#)
                    AnswerSearch(Sec)
                    Dim Doc = Report("Class Attendance")
                    Assert.IsType(Of Classattendance)(Doc)
                    Dim Month = Rows(Doc, "Studentattendance").Single()
                    ' The December row counts 2 present and 1 absent; day column 1 holds status 1
                    ' and day column 2 holds 0, and January stays out because the picked date is
                    ' in December.
                    Assert.Equal({"2026-12", "2", "1", "1", "0"}, {Month("Month"), Month("Present"), Month("Absent"), Month("1"), Month("2")}.Select(Function(V) V.ToString))
                    AnswerSearch(AdmNo)
                    Doc = Report("Student Attendance")
                    Assert.IsType(Of shortattendancereports)(Doc)
                    ' By student there is one row per month, December and January.
                    Assert.Equal(2, Rows(Doc, "Studentattendance").Length)
                End Sub)
    End Sub

    <Fact>
    Public Sub AdmissionRegister_StudentsOfTheAcademicYearNumbered()
        Gui.Run(Sub()
                    Dim Sec = Gui.Unique("SEC"), Year = Gui.Unique("Y")
                    NewSection(Gui.Unique("CLS"), Sec)
                    Dim A1 = NewStudent(Sec, Sub(D) D.Accademicyeartxt.Text = Year), A2 = NewStudent(Sec, Sub(D) D.Accademicyeartxt.Text = Year)
                    Gui.AnswerInputBox(Year)
                    Dim Register = Rows(Report("Admission Register"), "AdmissionLedger")
                    ' SNo numbers the students from 1 in admission-number order, so the sorted
                    ' admission numbers pair with 1 and 2.
                    Assert.Equal({A1, A2}.OrderBy(Function(A) A).Select(Function(A, I) I + 1 & " " & A), Register.Select(Function(R) CStr(R("SNo") & " " & R("AdmissionNo"))))
                    ' The admission date is shown day first from the month-first Tag set in
                    ' NewStudent.
                    Assert.Equal({"01/06/2026", "REGISTER OF ADMISSIONS AND WITHDRAWALS OF " & Year}, {Register(0)("AdmissionDate"), Register(0)("Financialyear")})
                End Sub)
    End Sub

    ''' <summary>A class's pending fees of one fee type; the blank class row means every class.</summary>
    <Fact>
    Public Sub FeesPending_ByClassOrAll()
        Gui.Run(Sub()
                    Dim Cls = Gui.Unique("CLS"), Sec = Gui.Unique("SEC"), Fees = Gui.Unique("Fees ")
                    NewSection(Cls, Sec)
                    ' The fee row is tied to the class and the main form's current financial year,
                    ' with a fee type named like itself and an amount of 1000.
                    Exec("Insert Into Master_Classfees(Name,Class,Groupname,Description,Amount,Financialyear,Feestype) Values(@P0,@P1,'CLASSFEES',@P0,1000,@P2,@P0)", Fees, Id("Master_Class", Cls), Gui.Main().Financialyear)
                    Dim AdmNo = NewStudent(Sec)
                    AnswerSearch(Cls)
                    ' Fees Pending asks for the class and then the fee type, both through
                    ' frmSEARCH.
                    AnswerSearch(Fees)
                    Dim Pending = Rows(Report("Fees Pending"), "Consolidatefeespending").Single()
                    ' Student is the name with the admission number in brackets, and Balance is
                    ' the full 1000 since no payment was entered.
                    Assert.Equal({"N" & AdmNo & " (" & AdmNo & ")", Cls, "1000.00"}, {Pending("Student"), Pending("Class"), Format(Pending("Balance"), "0.00")})
                    ' Empty text picks the blank class row, meaning every class; the fee type
                    ' belongs to this test alone, so one row remains.
                    AnswerSearch("")
                    AnswerSearch(Fees)
                    Assert.Single(Rows(Report("Fees Pending"), "Consolidatefeespending"))
                End Sub)
    End Sub

    ''' <summary>The academic year typed, or with none the financial year; the conduct typed fills #personality#.</summary>
    <Fact>
    Public Sub Certificates_YearAndConductFilled()
        Gui.Run(Sub()
                    Dim Sec = Gui.Unique("SEC")
                    NewSection(Gui.Unique("CLS"), Sec)
                    Dim AdmNo = NewStudent(Sec)
                    AnswerSearch(AdmNo)
                    Gui.AnswerInputBox("2025-2026")
                    Assert.Contains("academic year 2025-2026.", Rows(Report("Bonafide Certificate"), "BONOFIDE").Single()("Descriptions"))
                    AnswerSearch(AdmNo)
                    Gui.AnswerInputBox("")
                    ' With no year typed it is the financial year, which in January to May of its first year means the year before.
                    Dim FY = Gui.Main().Financialyear
                    ' Val reads the leading year of the financial year text; when that is the
                    ' current year and the month is January to May, a financial year of 2026-2027
                    ' makes the expected text 2025-2026.
                    If Val(FY) = Now.Year And Now.Month <= 5 Then FY = Now.Year - 1 & "-" & Now.Year
                    Assert.Contains("academic year " & FY & ".", Rows(Report("Attendance Certificate"), "ATTENDANCECERTIFICATE").Single()("Descriptions"))
                    AnswerSearch(AdmNo)
                    ' The Conduct Certificate asks two input boxes, first the year and then the
                    ' conduct, answered in that order.
                    Gui.AnswerInputBox("2025-2026")
                    Gui.AnswerInputBox("EXCELLENT")
                    Assert.Contains("conduct and character were EXCELLENT.", Rows(Report("Conduct Certificate"), "CONDUCTCERTIFICATE").Single()("Descriptions"))
                End Sub)
    End Sub

    ''' <summary>Activities entered through the Activities screens: the days between two dates, and one student's.</summary>
    <Fact>
    Public Sub Activities_BetweenDatesAndOfAStudent()
        Gui.Run(Sub()
                    Dim Sec = Gui.Unique("SEC"), Head = Gui.Unique("HEAD")
                    NewSection(Gui.Unique("CLS"), Sec)
                    Dim AdmNo = NewStudent(Sec)
                    ' Each day gets an activity with the same Head through the add dialog, whose
                    ' OK button is clicked.
                    For Each Day In {#12/10/2026#, #12/12/2026#}
                        AnswerDate(Day)
                        Gui.Answer(Of frmDialyactivitis)(Sub(F)
                                                             Gui.Answer(Of frmADDActivities)(Sub(D)
                                                                                                 D.Headtxt.Text = Head
                                                                                                 Click(D.BTNOk)
                                                                                             End Sub)
                                                             Click(F.BTNNew)
                                                             F.DialogResult = DialogResult.Cancel
                                                         End Sub)
                        Menu(Gui.Main().MNUActivities, "Daily Activities")
                    Next
                    ' The range runs from the 10th to the 11th, so of the two entries only the
                    ' 10th's is counted.
                    AnswerDate(#12/10/2026#)
                    AnswerDate(#12/11/2026#)
                    Assert.Equal(1, Rows(Report("Daily Activities Report"), "Master_DaIlyactivities").Count(Function(R) R("Head") = Head))
                    ' Student Activities asks for the date and then the student before its list
                    ' opens.
                    AnswerDate(#12/10/2026#)
                    AnswerSearch(AdmNo)
                    Gui.Answer(Of frmMasterstudentactivitis)(Sub(F)
                                                                 Gui.Answer(Of frmSTUDENTActivities)(Sub(D)
                                                                                                         D.Headtxt.Text = Head
                                                                                                         Click(D.BTNOk)
                                                                                                     End Sub)
                                                                 Click(F.BTNNew)
                                                                 F.DialogResult = DialogResult.Cancel
                                                             End Sub)
                    Menu(Gui.Main().MNUActivities, "Student Activities")
                    AnswerSearch(AdmNo)
                    Dim Activity = Rows(Report("Student Activities Report"), "Master_Studentactivities").Single()
                    ' Studentname joins the name, roll number and admission number that NewStudent
                    ' entered, with the section shown under Class.
                    Assert.Equal({Head, "Name:N" & AdmNo & ",RollNo:1,AdmissionNo:" & AdmNo & ",Class:" & Sec}, {Activity("Head"), Activity("Studentname")})
                End Sub)
    End Sub

    ''' <summary>A mark at or above the subject's minimum passes; by section one exam, by student every exam.</summary>
    <Fact>
    Public Sub MarkLists_PassAndFailBySectionAndStudent()
        Gui.Run(Sub()
                    Dim Cls = Gui.Unique("CLS"), Sec = Gui.Unique("SEC"), Exam = Gui.Unique("EXAM")
                    NewSection(Cls, Sec)
                    Dim AdmNo = NewStudent(Sec)
                    Exec("Insert Into Master_Exam(Name) Values(@P0)", Exam)
                    For Each Mark In {35, 34}
                        ' Two subjects of the exam with minimum 35 and maximum 100, coded and
                        ' marked 35 and 34; each mark is stored for the student under its subject.
                        Exec("Insert Into Master_Examsubject(Name,Subjectcode,Min,Max,Class) Values(@P0,@P1,35,100,@P2)", Exam & Mark, Mark, Id("Master_Class", Cls))
                        Exec("Insert Into Exams_Marklist(Exam,Student,Subject,Mark) Values(@P0,@P1,@P2,@P3)", Id("Master_Exam", Exam), SingleInteger("Select ID From Master_Student Where AdmissionNo='" & AdmNo & "'", True), Id("Master_Examsubject", Exam & Mark), Mark)
                    Next
                    ' Exam Mark List asks for the exam, then the section.
                    AnswerSearch(Exam)
                    AnswerSearch(Sec)
                    Dim Marks = Rows(Report("Exam Mark List"), "View_Studentmarklist")
                    ' 35 equals the minimum and passes; 34 is below it and fails.
                    Assert.Equal({"35.00 PASS", "34.00 FAIL"}, Marks.OrderByDescending(Function(R) R("Mark")).Select(Function(R) R("Mark") & " " & R("Result")))
                    AnswerSearch(AdmNo)
                    ' By student one row comes back per subject, both of this exam.
                    Assert.Equal({Exam, Exam}, Rows(Report("Student Mark List"), "View_Studentmarklist").Select(Function(R) R("Exam").ToString))
                End Sub)
    End Sub

    ''' <summary>Rows of the month typed, headed by the month and year of the date picked.</summary>
    <Fact>
    Public Sub StaffSalaryAndAttendance_OfTheMonth()
        Gui.Run(Sub()
                    Dim Staff = Gui.Unique("STAFF"), Month = Gui.Unique("M")
                    Exec("Insert Into Master_Account(Name,AccountType,IsGroup,Parent,Root) Values(@P0,30,0,'STAFF','STAFF')", Staff)
                    ' The payroll and attendance rows share the unique Month text, which the input
                    ' box answer selects.
                    Exec("Insert Into Staffpayroll(Account,Day,Present,Monthnames) Values(@P0,'Monday',1,@P1)", Id("Master_Account", Staff), Month)
                    Exec("Insert Into Staffattendance(Account,Day,Present,Monthnames) Values(@P0,'Monday',1,@P1)", Id("Master_Account", Staff), Month)
                    For Each Entry In {"Staff Salary", "Staff Attendance"}
                        AnswerDate(#12/15/2026#)
                        Gui.AnswerInputBox(Month)
                        Dim Doc = Report(Entry)
                        ' The report's type decides which table holds the row and which word heads
                        ' it.
                        Dim Row = Rows(Doc, If(TypeOf Doc Is CRTPayroll, "Staffpayroll", "Staffattendance")).Single()
                        ' December-2026 in the heading comes from the picked date, not from the
                        ' typed month.
                        Assert.Equal({Staff, If(TypeOf Doc Is CRTPayroll, "Salary", "Attendance") & " Report for December-2026"}, {Row("Staffname"), Row("Reportdata")})
                    Next
                End Sub)
    End Sub

    <Fact>
    Public Sub CancelledDialog_OpensNoReport()
        Gui.Run(Sub()
                    ' Each menu gets a cancelled first dialog; Income Statement's first date is
                    ' answered and only its second is cancelled.
                    AnswerSearch(Nothing)
                    Menu(Gui.Main().MNUReports, "Student Record")
                    AnswerDate(#12/1/2026#)
                    AnswerDate(Nothing)
                    Menu(Gui.Main().MNUReports, "Income Statement")
                    AnswerSearch(Nothing)
                    Menu(Gui.Main().MNUReports, "Bonafide Certificate")
                    ' An empty input box answer to the Admission Register opens no report either.
                    Gui.AnswerInputBox("")
                    Menu(Gui.Main().MNUReports, "Admission Register")
                    ' No viewer may be left open, and MAINFORM must still be visible after the
                    ' cancels.
                    Assert.Empty(Application.OpenForms.OfType(Of CrystalReport))
                    Assert.True(Gui.Main().Visible)
                End Sub)
    End Sub

    ''' <summary>Job 92: the viewer's Config item adds a GENERATE_REPORT tab naming the report and its ID to MAINFORM.</summary>
    <Fact>
    Public Sub Config_AddsGenerateReportTabToMainform()
        Gui.Run(Sub()
                    ' An empty search still opens Student List.
                    AnswerSearch("")
                    Menu(Gui.Main().MNUReports, "Student List")
                    Dim R = Application.OpenForms.OfType(Of CrystalReport).Single()
                    ' Config is found by its text in the viewer's context menu and clicked while
                    ' the report is open.
                    R.CrystalReportViewer1.ContextMenuStrip.Items.Cast(Of ToolStripItem).First(Function(I) I.Text = "Config").PerformClick()
                    R.Close()
                    ' Last takes the tab just added when earlier GENERATE_REPORT tabs exist.
                    Dim Tab = Gui.Main().MDITAB.TabPages.OfType(Of GENERATE_REPORT).Last()
                    Assert.Equal({"Student List", "Student List", "M10_1_6"}, {Tab.Text, Tab.REPORTNAME, Tab.REPORTID})
                    ' Removing the tab leaves MAINFORM's tabs as they were.
                    Gui.Main().MDITAB.TabPages.Remove(Tab)
                End Sub)
    End Sub
End Class
