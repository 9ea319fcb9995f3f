''' <summary>
''' Runs the main window. The Load handler fills the menus, then asks for a user name and password
''' until SignIn accepts them; SignIn loads the General_Settings options and the financial year that
''' General_Class reads. Master screens open modally through ShowList and are disposed on close,
''' while working screens open maximized and non-modal through ShowWork. Most entries first ask for
''' a class, date, group or exam through frmSEARCH or frmDate, filling a label's Text and Tag, and a
''' cancelled dialog disposes the unopened form. Report entries build a CrystalReport and run a
''' chain of such dialogs that fill its fields before it is shown.
''' </summary>
Public Class MAINFORM
    Public Financialyear As String = ""
    ' The General_Settings rows by Description (SERIALNO_RECEIPT_BILL, DATEFIXED, MANUALDATE, Stop_TC_Show, ...).
    Public GENERAL_OPTIONS_1 As New Hashtable(StringComparer.OrdinalIgnoreCase)
    ''' <summary>
    ''' InvoiceID puts the bill date into the prefix whenever this is not 1, so at its starting 0
    ''' each bill date gets its own numbering.
    ''' </summary>
    Public SERIALNO_RECEIPT_BILL As Integer = 0

    ''' <summary>Checks the user against Master_User and loads the options; False on a wrong name or password.</summary>
    Public Function SignIn(ByVal Name As String, ByVal Password As String) As Boolean
        ' Name and password go as the parameters @P0 and @P1. How the text compares is decided by
        ' the SQL Server column, not by this code.
        Dim DT As DataTable = ParamTable("Select ID,UserType From Master_User Where Username=@P0 And Password=@P1", Name, Password)
        ' No match changes nothing on the form, so Username.Tag stays Nothing and the Load loop
        ' asks again.
        If DT.Rows.Count = 0 Then Return False
        Username.Text = Name
        ' A non-Nothing Tag is what ends the sign-in loop in MAINFORM_Load.
        Username.Tag = DT.Rows(0).Item("ID")
        Usertype.Text = DT.Rows(0).Item("UserType").ToString
        ' Cleared so that no option from an earlier sign-in survives. The table ignores case, so
        ' rows whose descriptions differ only in case overwrite one another, and the last row read
        ' wins.
        GENERAL_OPTIONS_1.Clear()
        For Each R As DataRow In Get_Datatable("Select Description,Value1 From General_Settings").Rows
            GENERAL_OPTIONS_1(R.Item("Description").ToString) = R.Item("Value1").ToString
        Next
        ' A Hashtable gives Nothing for a key it lacks, so without a FINANCIALYEAR row the year is
        ' Nothing.
        Financialyear = GENERAL_OPTIONS_1("FINANCIALYEAR")
        Usertype.Tag = Financialyear
        LFinancialyear.Text = Financialyear
        Return True
    End Function

    ''' <summary>
    ''' Menus are built before sign-in. Each item runs a lambda or handler that creates a new form
    ''' per click.
    ''' </summary>
    Private Sub MAINFORM_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        MNUMasters.DropDownItems.Add("Class", Nothing, Sub() ShowList(New frmClassmaster))
        MNUMasters.DropDownItems.Add("Section", Nothing, AddressOf Section_Click)
        MNUMasters.DropDownItems.Add("Bus", Nothing, Sub() ShowList(New frmBusmaster))
        MNUMasters.DropDownItems.Add("Hostel Room", Nothing, Sub() ShowList(New frmhostelmaster))
        MNUMasters.DropDownItems.Add("Bus Route", Nothing, Sub() ShowList(New frmRoutemaster))
        MNUStudents.DropDownItems.Add("Student Master", Nothing, Sub() ShowList(New frmStudentmaster))
        MNUStudents.DropDownItems.Add("Promotion", Nothing, AddressOf Promotion_Click)
        MNUStudents.DropDownItems.Add("Section Change", Nothing, AddressOf Sectionchange_Click)
        MNUStudents.DropDownItems.Add("TC Entry", Nothing, Sub() ShowWork(New frmTCEntry))
        MNUFees.DropDownItems.Add("Fees Settings", Nothing, Sub() ShowList(New frmFeessettings))
        MNUFees.DropDownItems.Add("Fees Master", Nothing, AddressOf Feesmaster_Click)
        MNUFees.DropDownItems.Add("Cash Receipt", Nothing, Sub() ShowWork(New frmCASHRECEIPT))
        MNUFees.DropDownItems.Add("Opening Balance Voucher", Nothing, Sub() ShowWork(New frmVoucherpayment))
        MNUFees.DropDownItems.Add("Advance Receipt", Nothing, Sub() ShowWork(New frmAdvance))
        MNUExams.DropDownItems.Add("Exam Settings", Nothing, AddressOf Exam_Click)
        MNUActivities.DropDownItems.Add("Daily Activities", Nothing, AddressOf Dailyactivities_Click)
        MNUActivities.DropDownItems.Add("Student Activities", Nothing, AddressOf Studentactivities_Click)
        MNUTransport.DropDownItems.Add("Bus Members", Nothing, Sub() ShowWork(New frmBusMembers))
        MNUReports.DropDownItems.Add("Student Report", Nothing, Sub() ShowWork(New frmStudentform))
        MNUReports.DropDownItems.Add("Fees Balance", Nothing, Sub() ShowWork(New frmfeesbalancereport))
        ' Each Reports entry pairs a report code with the dialogs that fill the CrystalReport
        ' fields that code reads.
        AddReport("Student Record", "M10_1_5", Function(R) PickInto(R, StudentClassSection))
        AddReport("Student List", "M10_1_6", Function(R) PickInto(R, ClassSection))
        AddReport("Income Summary", "M10_9_1", AddressOf AskPeriod)
        AddReport("Income Statement", "M10_9_2", AddressOf AskPeriod)
        AddReport("Expense Summary", "M10_9_3", AddressOf AskPeriod)
        AddReport("Expense Statement", "M10_9_4", AddressOf AskPeriod)
        AddReport("Transfer Certificate (10th)", "M10_4_2", AddressOf AskTC)
        AddReport("Transfer Certificate (12th)", "M10_4_15", AddressOf AskTC)
        AddReport("Admission Register", "M10_4_3", Function(R) AskText("Academic Year", R.textname1))
        ' Sql:= sends only the MM/dd/yyyy form to fromdate; the printed form is dropped.
        AddReport("Class Attendance", "M10_4_5", Function(R) AskDate(Sql:=R.fromdate) AndAlso PickText(Sections, R.textname1))
        AddReport("Student Attendance", "M10_4_6", Function(R) AskStudent(R.textname1))
        ' The leading row of ID 0 and a blank class lets the user choose no class. Every fee type
        ' row has ID 0, so only the picked text is used.
        AddReport("Fees Pending", "M10_4_7", Function(R) PickText("Select 0 as ID,'' as Class Union All Select ID,Name From Master_Class Where Name Like '#values#%'", R.textname1) AndAlso PickText("Select Distinct 0 as ID,Feestype From Master_Classfees Where Feestype Like '#values#%'", R.textname2))
        AddReport("Bonafide Certificate", "M10_4_8", Function(R) AskStudent(R.textname1) AndAlso AskText(AcademicYear, R.textname3, False))
        ' WithTC True keeps students of the TC class in the search, for certificates of leaving
        ' students.
        AddReport("Attendance Certificate", "M10_4_16", Function(R) AskStudent(R.textname1, True) AndAlso AskText(AcademicYear, R.textname3, False))
        AddReport("Conduct Certificate", "M10_4_17", Function(R) AskStudent(R.textname1, True) AndAlso AskText(AcademicYear, R.textname3, False) AndAlso AskText("Conduct and character", R.textname2))
        AddReport("Daily Activities Report", "M10_4_9", AddressOf AskPeriod)
        AddReport("Student Activities Report", "M10_4_10", Function(R) AskStudent(R.textname1))
        AddReport("Exam Mark List", "M10_4_11", Function(R) PickText("Select ID,Name From Master_Exam Where Name Like '#values#%' Order By ID", R.textname1) AndAlso PickText(Sections, R.textname2))
        AddReport("Student Mark List", "M10_4_12", Function(R) AskStudent(R.textname1))
        AddReport("Staff Salary", "M10_4_13", Function(R) AskDate(Sql:=R.fromdate) AndAlso AskText("Month", R.frommonth))
        AddReport("Staff Attendance", "M10_4_14", Function(R) AskDate(Sql:=R.fromdate) AndAlso AskText("Month", R.frommonth))
        ' An empty name, or a cancelled password dialog, closes the form and leaves Load. A wrong
        ' password shows a message and loops back to the name prompt.
        Do Until Username.Tag IsNot Nothing
            Dim Name As String = InputBox("User Name", "Sign in")
            ' Normal first: Mono's Show fails on a maximized form closed while it loads.
            If Name = "" Then WindowState = FormWindowState.Normal : Close() : Exit Sub
            Using PWD As New PASSWORDFORM
                If PWD.ShowDialog() <> Windows.Forms.DialogResult.OK Then WindowState = FormWindowState.Normal : Close() : Exit Sub
                If Not SignIn(Name, PWD.TextBox1.Text) Then MsgBox("Wrong Password!")
            End Using
        Loop
    End Sub

    ''' <summary>
    ''' Using disposes the form as soon as the modal dialog closes.
    ''' </summary>
    Private Sub ShowList(ByVal F As Form)
        Using F
            F.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Not disposed here, because the form stays open non-modally after Show returns.
    ''' </summary>
    Private Sub ShowWork(ByVal F As Form)
        F.WindowState = FormWindowState.Maximized
        F.Show()
    End Sub

    ''' <summary>Asks for one row of Query through frmSEARCH into Target's Text and Tag; False when cancelled.</summary>
    Private Function Pick(ByVal Query As String, ByVal Target As Control) As Boolean
        Using F As New frmSEARCH
            F.Query = Query
            If F.ShowDialog() <> Windows.Forms.DialogResult.OK Then Return False
            Target.Text = F.LName.Text
            ' Appending "" turns a Nothing Tag into a String. Callers read it back through Val or
            ' as the textname suffix.
            Target.Tag = F.LName.Tag & ""
        End Using
        Return True
    End Function

    Private Function PickClass(ByVal Target As Control) As Boolean
        Return Pick("Select ID,Name From Master_Class Where Name Like '#values#%' Order By Name", Target)
    End Function

    ''' <summary>Asks for a day through frmDate: Tag MM/dd/yyyy, Text dd/MM/yyyy, as the forms keep dates.</summary>
    Private Function PickDate(ByVal Target As Control) As Boolean
        Using F As New frmDate
            If F.ShowDialog() <> Windows.Forms.DialogResult.OK Then Return False
            ' Both forms come from the same selected day, with time removed by .Date.
            Target.Tag = Format(F.MCalender.SelectionStart.Date, "MM/dd/yyyy")
            Target.Text = Format(F.MCalender.SelectionStart.Date, "dd/MM/yyyy")
        End Using
        Return True
    End Function

    Private Sub Section_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim F As New frmSectionmaster
        ' LClass must hold the class before the form opens. On cancel the form was never shown and
        ' is only disposed.
        If PickClass(F.LClass) Then ShowList(F) Else F.Dispose()
    End Sub

    Private Sub Promotion_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim F As New frmClasschange
        Dim OldClass As New Label
        ' AndAlso asks for the new class only after the old one was picked. The old class goes
        ' into a throwaway Label.
        If PickClass(OldClass) AndAlso PickClass(F.LClass) Then
            ' Val turns the Tag string into the class ID, 0 if empty.
            F.OldClassid = Val(OldClass.Tag)
            F.OldClassname = OldClass.Text
            F.Classname = F.LClass.Text
            ShowList(F)
        Else
            F.Dispose()
        End If
    End Sub

    Private Sub Sectionchange_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim F As New frmSectionchange
        If PickClass(F.LClass) Then ShowList(F) Else F.Dispose()
    End Sub

    Private Sub Feesmaster_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim F As New frmFEESMASTER
        ' The group list is built inline and every row has ID 0, so only the picked Text matters.
        If Pick("With T as (Select 'CLASSFEES' as Groupname Union All Select 'BOOKFEES' Union All Select 'BUSFEES' Union All Select 'HOSTELFEES' Union All Select 'COMMONFEES' Union All Select 'INDIVIDUAL' Union All Select 'APPLICATIONFEES') Select 0 as ID,Groupname From T Where Groupname Like '#values#%'", F.LGroupname) Then
            ' Defaults the class to the text NULL. The groups in the Case below open with it,
            ' while the others overwrite it with the picked class ID in PickClass.
            F.LClass.Tag = "NULL"
            Select Case F.LGroupname.Text
                Case "BUSFEES", "HOSTELFEES", "COMMONFEES", "INDIVIDUAL", "APPLICATIONFEES"
                    ShowWork(F)
                    Exit Sub
            End Select
            ' Groups not listed above, such as CLASSFEES and BOOKFEES, need a class. Cancelling
            ' that pick falls through to Dispose.
            If PickClass(F.LClass) Then ShowWork(F) : Exit Sub
        End If
        F.Dispose()
    End Sub

    Private Sub Exam_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim F As New frmExammaster
        ' The screen opens without an exam too: its own "add Exam" is where a school enters the first one.
        Pick("Select ID,Name From Master_Exam Where Name Like '#values#%' Order By ID", F.LExamname)
        ' Opens even when Pick was cancelled and LExamname stayed empty.
        ShowWork(F)
    End Sub

    Private Sub Dailyactivities_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim F As New frmDialyactivitis
        If PickDate(F.LDate) Then ShowList(F) Else F.Dispose()
    End Sub

    Private Sub Studentactivities_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim F As New frmMasterstudentactivitis
        ' The date is asked first; the student search opens only after a date was picked.
        If PickDate(F.LDate) AndAlso Pick("Select ID,Name,AdmissionNo,RollNo From Master_Student Where Name Like '#values#%' Or AdmissionNo Like '#values#%' Order By Name", F.LStudent) Then ShowList(F) Else F.Dispose()
    End Sub

#Region "Reports"
    ' CrystalReport's reports by student, class or section match any one of textname1, 2, 3 (by class or section:
    ' textname1, 2); the ID of the picked row says which one takes its name.
    Private Const StudentClassSection As String = "Select 1 as ID,AdmissionNo as Name,Name as Detail From Master_Student Where AdmissionNo Like '#values#%' Union All Select 2,Name,'Class' From Master_Class Where Name Like '#values#%' Union All Select 3,Name,'Section' From Master_Section Where Name Like '#values#%'"
    Private Const ClassSection As String = "Select 1 as ID,Name,'Class' as Detail From Master_Class Where Name Like '#values#%' Union All Select 2,Name,'Section' From Master_Section Where Name Like '#values#%'"
    Private Const Sections As String = "Select ID,Name From Master_Section Where Name Like '#values#%' Order By Name"
    ''' <summary>
    ''' The prompt for AskText with Required False, where a blank answer still opens the report.
    ''' </summary>
    Private Const AcademicYear As String = "Academic Year (blank for the current one)"

    ''' <summary>A Reports entry: CrystalReport with report Code opens once Ask has set what that code reads; a cancelled dialog opens nothing.</summary>
    Private Sub AddReport(ByVal Text As String, ByVal Code As String, ByVal Ask As Func(Of CrystalReport, Boolean))
        MNUReports.DropDownItems.Add(Text, Nothing, Sub()
                                                        ' A new report per click. datareport and reportid
                                                        ' both carry the code.
                                                        Dim R As New CrystalReport With {.datareport = Code, .reportname = Text, .reportid = Code}
                                                        ' The main form hides only when every dialog in Ask
                                                        ' returned True. Otherwise the unshown report is
                                                        ' disposed.
                                                        If Ask(R) Then Hide() : R.Show() Else R.Dispose()
                                                    End Sub)
    End Sub

    Private Function PickInto(ByVal R As CrystalReport, ByVal Query As String) As Boolean
        Dim L As New Label
        If Not Pick(Query, L) Then Return False
        ' Late-bound assignment to the member named textname plus the row ID. For example, a
        ' Section row of StudentClassSection has ID 3, so the section name goes to textname3.
        CallByName(R, "textname" & L.Tag, CallType.Let, L.Text)
        Return True
    End Function

    ''' <summary>
    ''' Keeps only the picked Text and drops the row's ID; the ByRef argument receives it.
    ''' </summary>
    Private Function PickText(ByVal Query As String, ByRef Value As String) As Boolean
        Dim L As New Label
        If Not Pick(Query, L) Then Return False
        Value = L.Text
        Return True
    End Function

    ''' <summary>A day: Sql as the reports' SQL reads it (MM/dd/yyyy), Shown as they print it (dd/MM/yyyy).</summary>
    Private Function AskDate(Optional ByRef Sql As String = "", Optional ByRef Shown As String = "") As Boolean
        Dim L As New Label
        If Not PickDate(L) Then Return False
        ' Tag holds the MM/dd/yyyy form that PickDate set, and Text holds the dd/MM/yyyy form.
        Sql = L.Tag : Shown = L.Text
        Return True
    End Function

    Private Function AskPeriod(ByVal R As CrystalReport) As Boolean
        ' From-date then to-date, each filling both its SQL and printed field. Cancelling the
        ' second leaves the first set, but AddReport then disposes the report.
        Return AskDate(R.fromdate, R.vfromdate) AndAlso AskDate(R.todate, R.vtodate)
    End Function

    Private Function AskStudent(ByRef AdmissionNo As String, Optional ByVal WithTC As Boolean = False) As Boolean
        ' Studentsearch returns "" on cancel, so an empty number means the user backed out.
        AdmissionNo = Studentsearch(WithTC)
        Return AdmissionNo <> ""
    End Function

    ''' <summary>Free text; a blank (or cancelled) answer stops the report unless the report has its own default.</summary>
    Private Function AskText(ByVal Prompt As String, ByRef Value As String, Optional ByVal Required As Boolean = True) As Boolean
        ' InputBox gives "" for Cancel as well, so a cancel counts as a blank answer. With
        ' Required False the result is always True.
        Value = InputBox(Prompt)
        Return Value <> "" Or Not Required
    End Function

    ''' <summary>The certificate date, the student, class or section, and an optional register-number range "101-150".</summary>
    Private Function AskTC(ByVal R As CrystalReport) As Boolean
        ' Only the printed form of the date is kept, in vfromdate.
        If Not (AskDate(Shown:=R.vfromdate) AndAlso PickInto(R, StudentClassSection)) Then Return False
        ' The added "-" makes Split give at least two parts. "101-150" becomes {101, 150, empty},
        ' "101" becomes {101, empty}, and a blank answer becomes {empty, empty}.
        Dim Range() As String = (InputBox("Register No. like 101-150 (blank for none)") & "-").Split("-"c)
        ' Parts after the second are ignored. Empty parts leave the range end unset.
        R.textname4 = Range(0) : R.textname5 = Range(1)
        Return True
    End Function
#End Region
End Class
