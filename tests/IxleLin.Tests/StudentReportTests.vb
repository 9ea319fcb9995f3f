''' <summary>Jobs 42-67: the reports of Reports › Student Report (frmStudentform).</summary>
Public Class StudentReportTests
    Inherits ReportData
    ''' <summary>
    ''' The form opens from the "Student Report" menu caption, and each test disposes it with Using.
    ''' </summary>
    Private Shared Function Open() As frmStudentform
        Return Gui.Open(Of frmStudentform)("Student Report")
    End Function

    <Fact>
    Public Sub StudentProfileShowsRecordLedgerBalanceAndShortAttendance()
        Gui.Run(Sub()
                    ' The new ReportPupil is alone in a fresh class and section, owes a fee of
                    ' 1000 and has paid 300 of it.
                    Dim P As New ReportPupil
                    ' She has one absent day (0) and one present day (1), so her short-attendance
                    ' average is 1 of 2, or 50.
                    Attend(P.ID, #6/2/2026#, 0) : Attend(P.ID, #6/3/2026#, 1)
                    Using F = Open()
                        ' The student pick is queued before the button that opens it.
                        PickStudent(P.Adm) : F.BTN_Student_With_Photo.PerformClick()
                        Dim V = F.CrystalReportViewer1
                        Assert.IsType(Of CRTStudent)(V.ReportSource)
                        ' AddStudent names her "P" followed by her admission number.
                        Assert.Equal("P" & P.Adm, Shown(V, "VIEW_Student_Master").Rows(0)("Name"))
                        Assert.Equal(300D, CDec(Shown(V, "View_Studentledgerinfo").Rows(0)("Amount")))
                        ' The balance is 1000 - 300 = 700.
                        Assert.Equal(700D, CDec(Shown(V, "View_Studentbalance").Rows(0)("Balance")))
                        Assert.Equal(50D, CDec(Shown(V, "Shortattendance").Rows(0)("Average")))
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub SectionDiscountAndCommunityListsHoldTheirStudent()
        Gui.Run(Sub()
                    Dim P As New ReportPupil
                    ' Giving her fee rows the discount reason "D" + Adm makes her the only student
                    ' under that reason.
                    Exec("Update Master_StudentClassfees Set ReasonofDiscount=@P0 Where Student=@P1", "D" & P.Adm, P.ID)
                    Using F = Open()
                        Dim V = F.CrystalReportViewer1
                        ' Single holds because the fresh section has only her.
                        Tick(P.Sec) : F.ToolStripMenuItem7.PerformClick()
                        Assert.Equal(P.Adm, Shown(V, "Section_Data").Rows.Cast(Of DataRow).Single()("AdmissionNo"))
                        Tick("D" & P.Adm) : F.Bydiscountlist.PerformClick()
                        Assert.IsType(Of CRT_DiscountSectiondata)(V.ReportSource)
                        Assert.Equal(P.Adm, Shown(V, "Section_Data").Rows.Cast(Of DataRow).Single()("AdmissionNo"))
                        ' Her caste, "K" + Adm, is the default AddStudent gives, so only she is
                        ' listed under it.
                        Tick("K" & P.Adm) : F.ByCommunitylistToolStripMenuItem.PerformClick()
                        Assert.Equal(P.Adm, Shown(V, "Section_Data").Rows.Cast(Of DataRow).Single()("AdmissionNo"))
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub NewAdmissionListsAndStrengthTakeOnlyThisYearsNewAdmissions()
        Gui.Run(Sub()
                    Dim P As New ReportPupil
                    ' Old joins the same class and section as P.
                    Dim Old = Gui.Unique("A")
                    AddStudent(Old, P.ClsID, P.SecID)
                    ' The student master adds new admissions; Old stands for one promoted from the year before (frmClasschange clears AdmissionType).
                    Exec("Update Master_Student Set AdmissionType='' Where AdmissionNo=@P0", Old)
                    Using F = Open()
                        Dim V = F.CrystalReportViewer1
                        F.BTN_Newadmission.PerformClick()
                        ' The list may hold other tests' students, so only the rows of these two
                        ' are kept; Single means P is listed and Old is not.
                        Assert.Equal(P.Adm, Shown(V, "Section_Data").Select("AdmissionNo In ('" & P.Adm & "','" & Old & "')").Single()("AdmissionNo"))
                        Tick(P.Cls) : F.ClasswiseToolStripMenuItem.PerformClick()
                        Assert.Equal(P.Adm, Shown(V, "Section_Data").Rows.Cast(Of DataRow).Single()("AdmissionNo"))
                        F.BTN_AdmissionStrength.PerformClick()
                        ' Only P counts: female 1, male 0, total 1.
                        Dim R = Shown(V, "Strength_Data").Select("Section='" & P.Sec & "'").Single()
                        Assert.Equal({1, 0, 1}, {R("Female"), R("Male"), R("Total")}.Select(Function(X) CInt(X)))
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub AbsenteeAndBirthdayListsMatchTheDay()
        Gui.Run(Sub()
                    Dim P As New ReportPupil
                    Attend(P.ID, #6/2/2026#, 0) : Attend(P.ID, #6/3/2026#, 1)
                    Using F = Open()
                        Dim V = F.CrystalReportViewer1
                        ' On the absent day the absentee list holds her; on the present day it
                        ' does not.
                        PickDate(#6/2/2026#) : F.BTN_AbsentiesDe.PerformClick()
                        Assert.Single(Shown(V, "Section_Data").Select("AdmissionNo='" & P.Adm & "'"))
                        PickDate(#6/3/2026#) : F.BTN_AbsentiesDe.PerformClick()
                        Assert.Empty(Listed(V, "Section_Data", P.Adm))
                        ' Born 15 March 2015: found on any 15 March.
                        PickDate(#3/15/2021#) : F.ToolStripMenuItem5.PerformClick()
                        Assert.Single(Shown(V, "Section_Data").Select("AdmissionNo='" & P.Adm & "'"))
                        ' A day later the birthday list leaves her out.
                        PickDate(#3/16/2021#) : F.ToolStripMenuItem5.PerformClick()
                        Assert.Empty(Listed(V, "Section_Data", P.Adm))
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub AdmissionReportsCountWhoPaidThatDay()
        Gui.Run(Sub()
                    Dim P As New ReportPupil
                    ' P stands for a student promoted from the year before (frmClasschange clears AdmissionType).
                    Exec("Update Master_Student Set AdmissionType='' Where ID=@P0", P.ID)
                    ' By Admission Date lists only the section named NEWADMISSION (made once, in a class of its own).
                    Dim NCls = AddClass(Gui.Unique("C"))
                    AddFee(NCls, Gui.Unique("F"), P.Feestype)
                    ' AddSection keeps an existing section of that name, so NSec may belong to an
                    ' earlier test's class; the class is therefore read back from Master_Section,
                    ' not taken from NCls.
                    Dim NSec = AddSection("NEWADMISSION", NCls)
                    Dim NAdm = Gui.Unique("A")
                    AddStudent(NAdm, SingleInteger("Select Class From Master_Section Where ID=" & NSec, False), NSec)
                    ' NAdm pays today, so the by-admission-date list for today finds NAdm.
                    Pay(NAdm, 100)
                    Using F = Open()
                        Dim V = F.CrystalReportViewer1
                        PickDate(Today) : F.BTN_ByAdmission.PerformClick()
                        Assert.Single(Shown(V, "Section_Data").Select("AdmissionNo='" & NAdm & "'"))
                        ' P also paid today when ReportPupil was built, but she is not in the
                        ' NEWADMISSION section.
                        Assert.Empty(Listed(V, "Section_Data", P.Adm))
                        PickDate(Today) : F.AllToolStripMenuItem.PerformClick()
                        Dim R = Shown(V, "AdmissionStudent").Select("T=1 And Cls='" & P.Cls & "'").Single()
                        ' With AdmissionType cleared she counts as OLDADMISSION, and as FEMALE.
                        Assert.Equal({"OLDADMISSION", "FEMALE"}, {R("A_Type"), R("G")})
                        ' Her fee type is P.Feestype, so ticking "Bus Fees" leaves her class out
                        ' and ticking her own type brings it back.
                        Tick("Bus Fees") : PickDate(Today) : F.FeeswiseToolStripMenuItem.PerformClick()
                        Assert.Empty(Shown(V, "AdmissionStudent").Select("T=1 And Cls='" & P.Cls & "'"))
                        Tick(P.Feestype) : PickDate(Today) : F.FeeswiseToolStripMenuItem.PerformClick()
                        Assert.Single(Shown(V, "AdmissionStudent").Select("T=1 And Cls='" & P.Cls & "'"))
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub StrengthAndCommunityCountsLeaveOutClassLeftOnlyByGender()
        Gui.Run(Sub()
                    Gui.Main() ' signed in first, so that the students below are this year's new admissions
                    Dim P As New ReportPupil
                    ' AddClass keeps an existing "left" class, so Gone's class is read back from
                    ' the new section.
                    Dim Left = AddSection(Gui.Unique("S"), AddClass("left"))
                    Dim Gone = Gui.Unique("A")
                    AddStudent(Gone, SingleInteger("Select Class From Master_Section Where ID=" & Left, False), Left)
                    ' A student moved into class TC is counted by neither strength report.
                    Dim TCSec = Gui.Unique("S"), TC = SingleInteger("Select ID From Master_Class Where Name='TC'", False)
                    AddStudent(Gui.Unique("A"), TC, AddSection(TCSec, TC))
                    Using F = Open()
                        Dim V = F.CrystalReportViewer1
                        F.ByStrengthToolStripMenuItem.PerformClick()
                        Dim R = Shown(V, "Strength_Data").Select("Section='" & P.Sec & "'").Single()
                        ' Gone and the student in class TC do not change P's section: female 1,
                        ' male 0, total 1.
                        Assert.Equal({1, 0, 1}, {R("Female"), R("Male"), R("Total")}.Select(Function(X) CInt(X)))
                        Assert.Empty(Shown(V, "Strength_Data").Select("Section='" & TCSec & "'"))
                        ' Clearing ReportSource makes Shown's NotNull check prove that the
                        ' admission strength report set a new source.
                        V.ReportSource = Nothing : F.BTN_AdmissionStrength.PerformClick()
                        Assert.Empty(Shown(V, "Strength_Data").Select("Section='" & TCSec & "'"))
                        F.ByCoToolStripMenuItem.PerformClick()
                        ' G holds the caste, and Cls holds the class name after a leading space.
                        Assert.Equal(" " & P.Cls, Shown(V, "AdmissionStudent").Select("G='K" & P.Adm & "'").Single()("Cls"))
                        ' Gone is in the community list but left out of the list by gender.
                        Assert.Single(Shown(V, "AdmissionStudent").Select("G='K" & Gone & "'"))
                        F.BTNCommunityBG.PerformClick()
                        Assert.Equal("F", Shown(V, "AdmissionStudent").Select("G='K" & P.Adm & "'").Single()("Gender"))
                        Assert.Empty(Shown(V, "AdmissionStudent").Select("G='K" & Gone & "'"))
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub MarkListsShowTheMarkItsTotalAndGrades()
        Gui.Run(Sub()
                    Dim P As New ReportPupil
                    ' The exam name is unique to this student, and the subject code is the same in
                    ' every run.
                    Dim Exam = "E" & P.Adm, Code = "RPT9"
                    Using X As New frmExammaster
                        ' The tag stands for the picked class; the subject dialog is answered
                        ' before BTN_addSubject, the click that opens it.
                        X.LClass.Tag = P.ClsID
                        X.BTNSubject.PerformClick()
                        Gui.Answer(Of frmADDExamsubject)(Sub(D)
                                                             D.Nametxt.Text = "MATHS" : D.Subjectcodetxt.Text = Code : D.MaxMarktxt.Text = "1000"
                                                             Click(D.BTNOk)
                                                         End Sub)
                        X.BTN_addSubject.PerformClick()
                    End Using
                    ' No screen writes exams, grade slabs or (outside the exam screen's grid) marks. The slab, far above
                    ' the usual marks, and one of a second Type over the same range that the grades must not take, are written once.
                    Exec("Insert Into Master_Exam(Name) Values(@P0)", Exam)
                    ' The slabs are written only once per database because the Type is fixed; S9
                    ' and S8 both cover 900 to 999, but under different Types.
                    If SingleInteger("Select Count(*) From Marklist_Gradeslab Where Type='" & Code & "'", False) = 0 Then Exec("Insert Into Marklist_Gradeslab(Name,Type,Min,Max) Values('S9',@P0,900,999),('S8','RPT8',900,999)", Code)
                    ' The subject is picked by class, so it is the one subject just added to this
                    ' fresh class; 950 falls in the S9 slab.
                    Exec("Insert Into Exams_Marklist(Exam,Student,Subject,Mark) Values((Select ID From Master_Exam Where Name=@P0),@P1,(Select ID From Master_Examsubject Where Class=@P2),950)", Exam, P.ID, P.ClsID)
                    Using F = Open()
                        Dim V = F.CrystalReportViewer1
                        Tick(Exam) : Tick(P.Sec) : F.ClassMarkListToolStripMenuItem.PerformClick()
                        Assert.Equal(950D, CDec(Shown(V, "Exammark").Rows.Cast(Of DataRow).Single()("Mark")))
                        Tick(Exam) : Tick(P.Sec) : F.BTNGradeList.PerformClick()
                        ' The subject's row (Code/G) and the total row (T/G) both grade 950 as S9,
                        ' not S8.
                        Assert.Equal({"S9", "S9"}, Shown(V, "Exammark").Select("Type In ('" & Code & "/G','T/G')").Select(Function(R) R("Grade")))
                        Tick(Exam) : Tick(P.Sec) : F.Classmarklistwithgrade.PerformClick()
                        ' This report's Grade column holds each mark, 950.00, followed by its
                        ' grade, for both the subject and the total.
                        Assert.Equal({"950.00", "S9", "950.00", "S9"}, Shown(V, "Exammark").Rows.Cast(Of DataRow).Select(Function(R) R("Grade")))
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub MonthlyAttendanceGivesEachDayAndThePresentAbsentTotalCounts()
        Gui.Run(Sub()
                    Dim P As New ReportPupil
                    Attend(P.ID, #6/2/2026#, 0) : Attend(P.ID, #6/3/2026#, 1) : Attend(P.ID, #6/4/2026#, 1)
                    Using F = Open()
                        ' A later day of the same month selects that month.
                        PickDate(#6/20/2026#) : Tick(P.Sec) : F.ByContactToolStripMenuItem.PerformClick()
                        Dim T = Shown(F.CrystalReportViewer1, "Classattendance")
                        ' Each day has a row with its status, plus A, P and T rows counting 1
                        ' absent, 2 present and 3 in all; the sort makes the order fixed.
                        Assert.Equal("02=0 03=1 04=1 A=1 P=2 T=3", String.Join(" ", T.Rows.Cast(Of DataRow).Select(Function(R) R("Day") & "=" & CInt(R("Status"))).OrderBy(Function(X) X)))
                        Assert.Equal(P.Sec & " Class Report", T.Rows(0)("Report"))
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub CertificatesFillInTheStudentAndYear()
        Gui.Run(Sub()
                    Dim P As New ReportPupil
                    Attend(P.ID, #6/2/2026#, 1) : Attend(P.ID, #6/3/2026#, 1)
                    ' The conduct and attendance certificates take the student's own current year.
                    Exec("Update Master_Student Set CurrentACYear='2025-2026' Where ID=@P0", P.ID)
                    Using F = Open()
                        Dim V = F.CrystalReportViewer1
                        ' The bonafide certificate does not use the year set above, so its year is
                        ' checked only by pattern.
                        PickStudent(P.Adm) : F.ByBonofideToolStripMenuItem.PerformClick()
                        Dim Text As String = Shown(V, "BONOFIDE").Rows(0)("Descriptions")
                        ' "daughter of" follows from her gender, and "F" + Adm is the father
                        ' AddStudent writes.
                        Assert.StartsWith("This is to certify that P" & P.Adm & ", daughter of F" & P.Adm & ", is a bonafide student", Text)
                        Assert.Matches(" during the academic year \d{4}-\d{4}\.$", Text)
                        PickStudent(P.Adm) : F.ConductCertificateToolStripMenuItem.PerformClick()
                        Assert.EndsWith("during the academic year 2025-2026. Her conduct and character were GOOD.", Shown(V, "CONDUCTCERTIFICATE").Rows(0)("Descriptions"))
                        PickStudent(P.Adm) : F.AttendanceCertificateToolStripMenuItem.PerformClick()
                        ' The 2 days are her two present records.
                        Assert.EndsWith("attended the school on 2 days during the academic year 2025-2026.", Shown(V, "ATTENDANCECERTIFICATE").Rows(0)("Descriptions"))
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub GeneralListShowsTheSectionsStudents()
        Gui.Run(Sub()
                    Dim P As New ReportPupil
                    Using F = Open()
                        Tick(P.Sec) : F.ByGenerallistToolStripMenuItem.PerformClick()
                        Assert.IsType(Of Studentdata)(F.CrystalReportViewer1.ReportSource)
                        Assert.Equal(P.Adm, Shown(F.CrystalReportViewer1, "VIEW_Student_Master").Rows.Cast(Of DataRow).Single()("AdmissionNo"))
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub TransferCertificatesFindTheTCStudentByStudentSerialOrRegister()
        Gui.Run(Sub()
                    ' Her caste "BC" shows in the certificate's BC column.
                    Dim P As New ReportPupil(Caste:="BC")
                    Using T As New frmTCEntry
                        ' The student pick and a Yes to the confirmation are queued before
                        ' BTN_AddClass, which issues the TC and gives her a TCSerialNo.
                        PickStudent(P.Adm) : Gui.AnswerMsgBox(DialogResult.Yes)
                        T.BTN_AddClass.PerformClick()
                    End Using
                    Dim SN = SingleInteger("Select TCSerialNo From Master_Student Where ID=" & P.ID, False)
                    ' No screen writes the TC register number.
                    Exec("Update Master_Student Set TCRegister=@P0 Where ID=@P1", 900000 + P.ID, P.ID)
                    Using F = Open()
                        Dim V = F.CrystalReportViewer1
                        F.BTN_TCIssued.PerformClick()
                        Assert.Equal(SN, CInt(Shown(V, "Section_Data").Select("AdmissionNo='" & P.Adm & "'").Single()("SerialNo")))
                        PickStudent(P.Adm) : F.ByStudentToolStripMenuItem.PerformClick()
                        Assert.Equal({"P" & P.Adm, "BC"}, {Shown(V, "TransferCertificate").Rows(0)("Name"), Shown(V, "TransferCertificate").Rows(0)("BC")})
                        ' The input box takes a From-To range, here just her serial number.
                        Gui.AnswerInputBox(SN & "-" & SN) : F.BySerialNoToolStripMenuItem.PerformClick()
                        Assert.Single(Listed(V, "TransferCertificate", P.Adm))
                        ' In VB, + binds tighter than &, so an ID of 42 gives "900042-900042".
                        Gui.AnswerInputBox(900000 + P.ID & "-" & 900000 + P.ID) : F.ByRegisterToolStripMenuItem.PerformClick()
                        Assert.Equal(P.Adm, Shown(V, "TransferCertificate").Rows.Cast(Of DataRow).Single()("AdmissionNo"))
                        PickStudent(P.Adm) : F.ToolStripMenuItem2.PerformClick()
                        Assert.IsType(Of CRTTransfercerticate12)(V.ReportSource)
                        Assert.Equal(SN, CInt(Shown(V, "TransferCertificate").Rows(0)("TCSerialNo")))
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub CustomTCTakesTheSchoolSetByItsSettings()
        Gui.Run(Sub()
                    Dim P As New ReportPupil
                    Using F = Open()
                        ' The three input boxes are answered in order: school, address, district.
                        Gui.AnswerInputBox("SCH" & P.Adm) : Gui.AnswerInputBox("ADDR") : Gui.AnswerInputBox("DIST")
                        F.BySettingsToolStripMenuItem.PerformClick()
                        PickStudent(P.Adm) : F.ByStudentToolStripMenuItem1.PerformClick()
                        Dim R = Shown(F.CrystalReportViewer1, "TransferCertificate").Rows(0)
                        ' Studiedschool joins the school and the district with "-".
                        Assert.Equal({"SCH" & P.Adm, "ADDR", "SCH" & P.Adm & "-DIST"}, {R("School"), R("Address"), R("Studiedschool")})
                    End Using
                End Sub)
    End Sub

    <Fact>
    Public Sub CancelledOrEmptyPicksOpenNoReport()
        Gui.Run(Sub()
                    Using F = Open()
                        ' Each pick is cancelled or left empty: the student search, the class list
                        ' (cancelled, then OK with nothing ticked), the date, and a serial answer
                        ' without the From-To form; no report opens.
                        Gui.Answer(Of frmSEARCH)(Sub(D) Click(D.BTNCancel))
                        F.BTN_Student_Without_Photo.PerformClick()
                        Gui.Answer(Of frmClasssearch)(Sub(D) Click(D.BTNCancel))
                        F.ToolStripMenuItem7.PerformClick()
                        Tick() : F.ToolStripMenuItem7.PerformClick()
                        Gui.Answer(Of frmDate)(Sub(D) Click(D.BTNCancel))
                        F.BTN_AbsentiesDe.PerformClick()
                        Gui.AnswerInputBox("5") : F.BySerialNoToolStripMenuItem.PerformClick()
                        Assert.Null(F.CrystalReportViewer1.ReportSource)
                    End Using
                End Sub)
    End Sub
End Class

''' <summary>A class with one section, one fee of 1000 and a girl in that section who paid 300 of it.</summary>
Friend Class ReportPupil
    Inherits ReportData
    ''' <summary>
    ''' Cls, Sec, Adm and Fee come from Gui.Unique, while Feestype is kept so tests can tick it in
    ''' the fee-wise report.
    ''' </summary>
    Public Cls, Sec, Adm, Fee, Feestype As String
    Public ClsID, SecID, ID As Integer

    ''' <summary>
    ''' The fee comes before the student because she gets her class's fees when she is added, and
    ''' Pay needs that fee row; paying 300 leaves a balance of 700.
    ''' </summary>
    Public Sub New(Optional ByVal Feestype As String = "Extracurricular Fees", Optional ByVal Caste As String = "")
        Cls = Gui.Unique("C") : Adm = Gui.Unique("A") : Fee = Gui.Unique("F") : Me.Feestype = Feestype
        ClsID = AddClass(Cls)
        Sec = Gui.Unique("S") : SecID = AddSection(Sec, ClsID)
        AddFee(ClsID, Fee, Feestype)
        ID = AddStudent(Adm, ClsID, SecID, Caste)
        Pay(Adm, 300)
    End Sub
End Class

''' <summary>
''' Writes what the reports read the way the user does, through the program's own forms; what no screen
''' writes (a fee's type and term, attendance, and in the tests a new admission, a discount reason, a TC
''' register number, exams, marks and grade slabs) gets plain SQL. Opens a report and answers its dialogs.
''' </summary>
Public Class ReportData
    ''' <summary>The class named Name (Masters › Class; an existing name is kept).</summary>
    Public Shared Function AddClass(ByVal Name As String) As Integer
        ' The class dialog is queued before BTNNew opens it; Controllertxt gets "9".
        Using F As New frmClassmaster
            Gui.Answer(Of frmAddClass)(Sub(D)
                                           D.Nametxt.Text = Name : D.Controllertxt.Text = "9" : D.DialogResult = DialogResult.OK
                                       End Sub)
            Click(F.BTNNew)
        End Using
        ' Min(ID) returns the oldest class with that name when the name already exists.
        Return SingleInteger("Select Min(ID) From Master_Class Where Name='" & Name & "'", False)
    End Function

    ''' <summary>The section named Name (Masters › Section; an existing name is kept, with its class).</summary>
    Public Shared Function AddSection(ByVal Name As String, ByVal ClsID As Integer) As Integer
        Using F As New frmSectionmaster
            ' The tag stands for the class picked on the form.
            F.LClass.Tag = ClsID
            Gui.Answer(Of frmADDSECTION)(Sub(D)
                                             D.Nametxt.Text = Name : D.DialogResult = DialogResult.OK
                                         End Sub)
            Click(F.BTNNew)
        End Using
        ' The section is looked up by name across all classes.
        Return SingleInteger("Select Min(ID) From Master_Section Where Name='" & Name & "'", False)
    End Function

    ''' <summary>A class fee of 1000 for June 2026 (Fees Master); no screen gives a fee its type and term.</summary>
    Public Shared Sub AddFee(ByVal ClsID As Integer, ByVal Name As String, ByVal Feestype As String)
        Using F As New frmFEESMASTER
            ' The class goes in the tag as a string; the start and last date tags take
            ' month/day/year text.
            F.LGroupname.Text = "CLASSFEES" : F.LClass.Tag = CStr(ClsID)
            Gui.Answer(Of frmADDFEES)(Sub(D)
                                          D.Nametxt.Text = Name : D.Descriptiontxt.Text = Name : D.Amounttxt.Text = "1000"
                                          D.Startdatetxt.Tag = "06/01/2026" : D.LastDatetxt.Tag = "06/30/2026" : D.DialogResult = DialogResult.OK
                                      End Sub)
            Click(F.BTNNew)
        End Using
        ' Name=@P1 finds the fee, and Feesterm is set to the fee's own name; every fee with that
        ' name is updated.
        Exec("Update Master_Classfees Set Feestype=@P0,Feesterm=@P1 Where Name=@P1", Feestype, Name)
    End Sub

    ''' <summary>A girl named "P"+Adm, born 15 March 2015, caste Caste or else "K"+Adm (no sub-caste), father "F"+Adm (Student Master); she gets her class's fees.</summary>
    Public Shared Function AddStudent(ByVal Adm As String, ByVal ClsID As Integer, ByVal SecID As Integer, Optional ByVal Caste As String = "") As Integer
        Using F As New frmStudentmaster
            Gui.Answer(Of frmSTUDENTDATA)(Sub(D)
                                              ' The gender is written as lower-case "female", and
                                              ' the dates go in the fields' tags.
                                              D.Admissiontxt.Text = Adm : D.Nametxt.Text = "P" & Adm : D.Rollnotxt.Text = "1" : D.Gendertxt.Text = "female"
                                              D.ADatetxt.Tag = "06/01/2026" : D.DOBTxt.Tag = "03/15/2015" : D.Castetxt.Text = If(Caste = "", "K" & Adm, Caste)
                                              D.Conducttxt.Text = "GOOD" : D.Fathertxt.Text = "F" & Adm : D.LClass.Tag = ClsID : D.LSection.Tag = SecID
                                              Click(D.BTNOk)
                                          End Sub)
            Click(F.BTNNew)
        End Using
        Return SingleInteger("Select ID From Master_Student Where AdmissionNo='" & Adm & "'", False)
    End Function

    ''' <summary>A cash receipt of today paying Amount on the student's first fee line (F5 finds the student).</summary>
    Public Shared Sub Pay(ByVal Adm As String, ByVal Amount As Integer)
        Using R As New frmCASHRECEIPT
            ' Showing the form runs its load before F5 is raised; OnKeyDown is called directly
            ' because ReportData does not inherit Fees.Press.
            R.Show()
            PickStudent(Adm)
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(R, {New KeyEventArgs(Keys.F5)})
            ' Setting the value directly raises no edit events, so RowSummations(0) recomputes the
            ' row the save reads; row 0 is the first fee line.
            R.PGrid.Rows(0).Cells("Receipt").Value = Amount : R.RowSummations(0)
            R.TCashreceipt.Text = CStr(Amount)
            Click(R.BTNSave)
        End Using
    End Sub

    Public Shared Sub Attend(ByVal Student As Integer, ByVal Day As Date, ByVal Status As Integer)
        ' Status 1 is stored for present and 0 for absent, as the tests read it.
        Exec("Insert Into Studentattendance_Body(Student,Date,Status) Values(@P0,@P1,@P2)", Student, Day, Status)
    End Sub

    ''' <summary>The next frmClasssearch gets Names ticked and OK.</summary>
    Public Shared Sub Tick(ByVal ParamArray Names() As String)
        Gui.Answer(Of frmClasssearch)(Sub(D)
                                          ' Each item is ticked exactly when its text is in Names,
                                          ' so Tick() with no names clears every tick.
                                          For I = 0 To D.CHKList.Items.Count - 1
                                              D.CHKList.SetItemChecked(I, Names.Contains(D.CHKList.Items(I).ToString))
                                          Next
                                          Click(D.BTNOk)
                                      End Sub)
    End Sub

    Public Shared Sub PickDate(ByVal Day As Date)
        Gui.Answer(Of frmDate)(Sub(D)
                                   D.MCalender.SetDate(Day)
                                   Click(D.BTNOk)
                               End Sub)
    End Sub

    ''' <summary>The next frmSEARCH gets Adm typed and its first row taken.</summary>
    Public Shared Sub PickStudent(ByVal Adm As String)
        Gui.Answer(Of frmSEARCH)(Sub(D)
                                     ' This is the same filter-and-first-row pick as
                                     ' Fees.AnswerSearch.
                                     D.TITLELabel.Text = Adm : D.LoadData()
                                     D.DGV.CurrentCell = D.DGV.Rows(0).Cells(1)
                                     D.SelectRow()
                                 End Sub)
    End Sub

    ''' <summary>The table the viewer shows under Name; an empty one when it shows none.</summary>
    Public Shared Function Shown(ByVal V As CrystalDecisions.Windows.Forms.CrystalReportViewer, ByVal Name As String) As DataTable
        Assert.NotNull(V.ReportSource)
        ' The viewer must hold exactly one TableLayoutPanel; each of its grids is bound to a
        ' DataTable, and the first whose TableName matches Name, ignoring case, is returned.
        Dim Grids = V.Controls.OfType(Of TableLayoutPanel).Single.Controls.OfType(Of DataGridView)
        Return If(Grids.Select(Function(G) CType(G.DataSource, DataTable)).FirstOrDefault(Function(T) String.Equals(T.TableName, Name, StringComparison.OrdinalIgnoreCase)), New DataTable)
    End Function

    ''' <summary>The shown rows of the student Adm (none when the table is not shown).</summary>
    Public Shared Function Listed(ByVal V As CrystalDecisions.Windows.Forms.CrystalReportViewer, ByVal Name As String, ByVal Adm As String) As DataRow()
        Dim T = Shown(V, Name)
        ' An empty table has no columns, so a Select on AdmissionNo would throw; an empty array is
        ' returned instead.
        If Not T.Columns.Contains("AdmissionNo") Then Return {}
        Return T.Select("AdmissionNo='" & Adm & "'")
    End Function
End Class
