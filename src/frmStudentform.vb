Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
''' <summary>
''' Windows form that builds student reports and certificates. Each report method asks for its
''' filter through a picker dialog, builds a SQL Server query as text, fills a DataSet table whose
''' name the Crystal report layout expects, binds the DataSet and hands the report to
''' CrystalReportViewer1. The menu and button handlers below only route to those methods.
''' </summary>
Public Class frmStudentform
    ''' <summary>
    ''' Adapter and table shared by the report methods; each run replaces both with new instances,
    ''' so nothing carries over from one report to the next.
    ''' </summary>
    Dim Da As SqlDataAdapter
    Dim DT As DataTable
    Public Birthdate, Star, Gender, Community, Caste As String
    Public Searchstar As String
    Public Resultstar As String
    Public Operators As String
    Public DataID As String
    Public datareport As String = ""
    ''' <summary>
    ''' Passes two extra column names so the profile query also returns the photo and logo fields;
    ''' the empty string in the sibling handler leaves them out.
    ''' </summary>
    Private Sub BTN_Student_With_Photo_Click(sender As Object, e As EventArgs) Handles BTN_Student_With_Photo.Click
        Try
            By_Student(",[Images],[Logo]")

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BTN_Student_Without_Photo_Click(sender As Object, e As EventArgs) Handles BTN_Student_Without_Photo.Click
        Try
            By_Student("")

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the picker with its default source and returns its SectionStr when the user confirms
    ''' with OK; cancel or any exception gives "". Callers place the result straight inside an SQL
    ''' IN (...) list, so SectionStr has to be a quoted, comma-separated list, and callers treat the
    ''' text 'NO SECTION' as no choice.
    ''' </summary>
    Function Classsearch() As String
        Try
            Dim RET As String = ""

            ' Using disposes the dialog on every exit, including the early Return inside the If.
            Using Student As New frmClasssearch
                If Student.ShowDialog = Windows.Forms.DialogResult.OK Then

                    Return Student.SectionStr
                End If
            End Using
            Return RET
        Catch ex As Exception
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' Same picker in discount mode: it lists the distinct discount reasons stored against class
    ''' fees, and the chosen reasons come back for ByDiscountSection.
    ''' </summary>
    Function Discount_search() As String
        Try
            Dim RET As String = ""

            Using Student As New frmClasssearch
                Student.Types = "Discount"

                ' DISTINCT keeps each reason once even when many fee rows carry it.
                Student.Query = "Select Distinct Reasonofdiscount from Master_Studentclassfees"
                Student.Text = "Discount"
                If Student.ShowDialog = Windows.Forms.DialogResult.OK Then

                    Return Student.SectionStr
                End If
            End Using
            Return RET
        Catch ex As Exception
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' Points the picker at class names ordered by ControllerName and then Name; the result feeds
    ''' the optional class filter in ByNEWAdmissionSection.
    ''' </summary>
    Function Class_search() As String
        Try
            Dim RET As String = ""

            Using Student As New frmClasssearch
                Student.ClassQry = "select Name  from Master_Class  Order BY ControllerName ,Name"

                If Student.ShowDialog = Windows.Forms.DialogResult.OK Then

                    Return Student.SectionStr
                End If
            End Using
            Return RET
        Catch ex As Exception
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' Lists the distinct Caste values recorded on students, so only castes already in use can be
    ''' chosen; ByComunityList filters on them.
    ''' </summary>
    Function Community_Search() As String
        Try
            Dim RET As String = ""

            Using Student As New frmClasssearch
                Student.ClassQry = "Select Distinct Caste from Master_Student"

                If Student.ShowDialog = Windows.Forms.DialogResult.OK Then

                    Return Student.SectionStr
                End If
            End Using
            Return RET
        Catch ex As Exception
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' Lists exam names in ID order for the mark and grade reports; the chosen names are matched by
    ''' name, not by ID.
    ''' </summary>
    Function Class_Exam() As String
        Try
            Dim RET As String = ""

            Using Student As New frmClasssearch
                Student.ClassQry = "Select Name From Master_Exam  Order BY ID"

                If Student.ShowDialog = Windows.Forms.DialogResult.OK Then

                    Return Student.SectionStr
                End If
            End Using
            Return RET
        Catch ex As Exception
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' Returns the chosen calendar day twice, joined by a comma: month-first for SQL comparisons,
    ''' then day-first for report titles. Cancel or any failure gives "".
    ''' </summary>
    Function Datesearch() As String
        Try
            Dim RET As String = ""

            Using Student As New frmDate
                If Student.ShowDialog = Windows.Forms.DialogResult.OK Then

                    ' For the 5th day of the 3rd month this reads 03/05/yyyy,05/03/yyyy. Most
                    ' callers split on the comma and use index 0 in WHERE clauses and index 1 in
                    ' titles; Attendancereport splits on "/" instead.
                    Return Format(Student.MCalender.SelectionStart.Date, "MM/dd/yyyy") + "," + Format(Student.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                End If
            End Using
            Return RET
        Catch ex As Exception
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' Profile report for one student. Str is appended right after the fixed column list, so it
    ''' must be empty or start with a comma.
    ''' </summary>
    Sub By_Student(ByVal Str As String)
        Try
            Dim i As Integer = 0
            Dim Query As String
            ConOpen()
            Dim AdmissionNo As Object


            ' An empty return from the student picker means nothing was chosen, and the report
            ' stops before any query runs.
            AdmissionNo = Studentsearch(False)
            If AdmissionNo = "" Then Exit Sub
            ' Quotes are doubled before the value goes inside the SQL literal, so A'1 becomes
            ' A''1.
            AdmissionNo = AdmissionNo.ToString.Replace("'", "''")

            Query = "Select [SchoolName] ,[SchoolAddress1],[SchoolAddress2],[AdmissionNo] ,[Name],[AdmissionDate] ,[RollNo] ,[PHONE],[Class],[Section] ,[Gender] ,[Groupdata],[Bus],[BusRoute],[BusJoinDate] ,[Hostel],[HostelRoomNo] ,[HostelJoindate],[Father]  ,[Mother] ,[Parents] ,[Fatherdetails] ,[Motherdetails] ,[Course1] ,[Course2],[Course3] ,[Coursedetails1] ,[Coursedetails2] ,[Coursedetails3] ,[Caste],[Subcaste],[Community],[Religion],[dob] ,[MailID] ,[Blood] ,[IdentityMarks] ,[Presentaddress] ,[Permanentaddress] ,[Physicalstatus]  ,[Study]  ,[DOBName] ,[AdmissionClass] ,[ReleaveClass] ,[ReleaveDate]  ,[Promotion] ,[Scholorship] ,[MedicalInspection] ,[TCApplyDate] ,[TCDate] ,[AcademicYear]  ,[Mothertongue] ,[MediumofInstruction]  ,[AdmissionDatename] ,[Standardstudied],[SerialNo] ,[TC],[Birthcertificate]  ,[Communitycertificate] ,[Marksheet] ,[Certify],[Markinfo] ,[Tamilname] ,[Conduct],[City],[Certificatestatus] ,[Groupfield] " + Str + " From VIEW_Student_Master Where (AdmissionNo='" & AdmissionNo & "') "
            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim Rpt As New CRTStudent
            ' Fills the view table and binds it with at most two attempts. On success i stays 0
            ' and the loop exits. A first failure sets i to 1, which passes the check and becomes
            ' 2, so a second pass runs. Whether that pass succeeds (i stays 2) or fails (i becomes
            ' 3), i is no longer 1 and the loop ends.
            Do
                Try
                    Da.Fill(DS, "VIEW_Student_Master")
                    Rpt.SetDataSource(DS)
                Catch ex As Exception
                    i = i + 1
                End Try
                If i <> 1 Then Exit Do
                i = i + 1
            Loop

            ' Ledger, balance and short-attendance rows are added as further named tables in the
            ' same DataSet. The ledger view is matched on its Name column against the admission
            ' number, and the balance view on AdmNo.
            Query = "Select * From View_Studentledgerinfo  Where (Name='" & AdmissionNo & "')"
            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim RptLeader As New CRTStudentledger
            Da.Fill(DS, "View_Studentledgerinfo")
            RptLeader.SetDataSource(DS)

            Query = "Select * From View_Studentbalance Where AdmNo='" & AdmissionNo & "' "
            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)

            Da.Fill(DS, "View_Studentbalance")
            RptLeader.SetDataSource(DS)

            Query = "Select * From Shortattendance Where AdmissionNo='" & AdmissionNo & "' "
            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Da.Fill(DS, "Shortattendance")
            RptLeader.SetDataSource(DS)
            ' Hides the group tree for this single-record report. Transfercertificate turns it on
            ' or off per mode, so each report sets the tree as it needs.
            CrystalReportViewer1.DisplayGroupTree = False
            CrystalReportViewer1.ReportSource = Rpt
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub


    ''' <summary>
    ''' Class-wise student list for the chosen sections. School name and city come from the
    ''' Master_Company row with ID 1, and gender is cut to its first letter. DOB uses SQL Server
    ''' style 103 (dd/mm/yyyy). Groupname joins class and section names for grouping. Rows are
    ''' ordered by section name and then student name.
    ''' </summary>
    Sub BySection()
        Try
            Dim Query As String
            ConOpen()
            Dim SectionObject As Object
            SectionObject = Classsearch()
            ' Both 'NO SECTION' and "" mean the picker produced nothing usable, so no query is
            ' built.
            If SectionObject = "'NO SECTION'" Or SectionObject = "" Then Exit Sub
            Query = "Select (Select Name from Master_Company where ID=1) as School,'Class Wise Student Report' as ReportTitle,(Select City from Master_Company where ID=1) as Address,RollNo,Name,AdmissionNo,Left(IsNull(Gender,''),1) as Gender,Convert(NVarchar(20),DOB,103) as DOB,'Class:'+(Select Name  from Master_Class  Where M.Class =ID)+', Section:'+(Select Name  from Master_Section Where M.Section =ID) as Groupname,(Select Name  from Master_Section Where M.Section =ID) as Section ,Phone ,Father  from Master_Student M Where (Select Name  from Master_Section Where M.Section =ID) In (" + SectionObject + ") Order By (Select Name  from Master_Section Where M.Section =ID),Name"
            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim Rpt As New CRT_Sectiondata
            ' The table name Section_Data must match what the layout expects. Several list reports
            ' below reuse this name and column set, so they can share CRT_Sectiondata.
            Da.Fill(DS, "Section_Data")
            Rpt.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = Rpt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists students who have any class-fee row whose discount reason is among those picked.
    ''' </summary>
    Sub ByDiscountSection()
        Try
            Dim Query As String
            ConOpen()
            Dim SectionObject As Object
            SectionObject = Discount_search()
            If SectionObject = "'NO SECTION'" Or SectionObject = "" Then Exit Sub
            ' The title is the picked list with its quotes stripped, so 'Sibling','Staff' becomes
            ' "Sibling,Staff Studentlist"; the same list with quotes kept drives the IN filter.
            Query = "Select (Select Name from Master_Company where ID=1) as School,'" + SectionObject.ToString.Replace("'", "") + " Studentlist' as ReportTitle,(Select City from Master_Company where ID=1) as Address,RollNo,Name,AdmissionNo,Left(IsNull(Gender,''),1) as Gender,Convert(NVarchar(20),DOB,103) as DOB,'Class:'+(Select Name  from Master_Class  Where M.Class =ID)+', Section:'+(Select Name  from Master_Section Where M.Section =ID) as Groupname,(Select Name  from Master_Section Where M.Section =ID) as Section ,Phone ,Father  from Master_Student M Where ID In (Select Student from Master_Studentclassfees Where ReasonofDiscount In  (" + SectionObject + ")) Order By (Select Name  from Master_Section Where M.Section =ID),Name"
            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim Rpt As New CRT_DiscountSectiondata
            Da.Fill(DS, "Section_Data")
            Rpt.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = Rpt
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Lists students with TCAdmitted = 1 in serial-number order. A missing serial shows as 0, and
    ''' RELEAVECLASS stands in for both the group label and the section.
    ''' </summary>
    Sub ByTCIssued()
        Try
            Dim Query As String
            ConOpen()
            ' IsNull makes a NULL TCAdmitted count as 0, so such students are left out.
            Query = "Select (Select Name from Master_Company where ID=1) as School,'TC Issued Report' as ReportTitle,(Select City from Master_Company where ID=1) as Address,RollNo,Name,AdmissionNo,Left(IsNull(Gender,''),1) as Gender,Convert(NVarchar(20),DOB,103) as DOB,'Class:'+RELEAVECLASS as Groupname,RELEAVECLASS as Section ,IsNull(TCSerialNo,0) as SerialNo,Phone ,Father  from Master_Student M Where  IsNull(TCAdmitted,0)=1  Order By TCSerialNo"
            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim Rpt As New CRT_TCDetails
            Da.Fill(DS, "Section_Data")
            Rpt.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = Rpt
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' New admissions for the financial year held in MAINFORM.Financialyear. When Str is "Class"
    ''' the user also picks classes and an extra AND clause limits rows to them. Any other Str, such
    ''' as the empty string from BTN_Newadmission, lists every class.
    ''' </summary>
    Sub ByNEWAdmissionSection(ByVal Str As String)
        Try
            Dim Query As String
            ConOpen()

            Dim Admitclass As String = ""
            Dim ClassObject As Object


            If Str = "Class" Then


                ClassObject = Class_search()
                If ClassObject = "'NO SECTION'" Or ClassObject = "" Then Exit Sub
                ' The leading " And" lets this fragment sit directly after the fixed WHERE
                ' conditions; it stays empty when no class filter is wanted.
                Admitclass = " And (Select Name  from Master_Class Where M.Class =ID) In (" + ClassObject + ") "
            End If
            Query = "Select (Select Name from Master_Company where ID=1) as School,'Class Wise Student Report' as ReportTitle,(Select City from Master_Company where ID=1) as Address,RollNo,Name,AdmissionNo,Left(IsNull(Gender,''),1) as Gender,Convert(NVarchar(20),DOB,103) as DOB,'Class:'+(Select Name  from Master_Class  Where M.Class =ID)+', Section:'+(Select Name  from Master_Section Where M.Section =ID) as Groupname,(Select Name  from Master_Section Where M.Section =ID) as Section ,Phone ,Father  from Master_Student M Where AdmissionType='NEWADMISSION' AND CurrentACYear ='" + MAINFORM.Financialyear + "' " + Admitclass + " Order By (Select Name  from Master_Section Where M.Section =ID),Name"
            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim Rpt As New CRT_Sectiondata
            Da.Fill(DS, "Section_Data")
            Rpt.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = Rpt
        Catch ex As Exception

        End Try
    End Sub
    'School With Same Admissiondate
    Sub BySectionAdmission()
        ' Students count when their section is named NEWADMISSION and they have a fee receipt
        ' header on the picked date. The filter uses the month-first form (index 0), and the title
        ' shows the day-first form (index 1).
        Try
            Dim Query As String
            ConOpen()
            Dim SectionObject As Object
            SectionObject = Datesearch()
            If SectionObject = "" Then Exit Sub
            Dim ArrDate() As String = SectionObject.ToString.Split(",")
            Query = "Select (Select Name from Master_Company where ID=1) as School,'New Admission Student Report On " + ArrDate(1) + "' as ReportTitle,(Select City from Master_Company where ID=1) as Address,RollNo,Name,AdmissionNo,Left(IsNull(Gender,''),1) as Gender,Convert(NVarchar(20),DOB,103) as DOB,'Class:'+(Select Name  from Master_Class  Where M.Class =ID)+', Section:'+(Select Name  from Master_Section Where M.Section =ID) as Groupname,(Select Name  from Master_Section Where M.Section =ID) as Section ,Phone ,Father  from Master_Student M Where (Select Name  from Master_Section Where M.Section =ID) In ('NEWADMISSION') AND ID IN (SELECT STUDENT FROM FEESRECEIPT_HEADER WHERE DATE='" & ArrDate(0) & "') Order By (Select Name  from Master_Section Where M.Section =ID),Name"
            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim Rpt As New CRT_Sectiondata
            Da.Fill(DS, "Section_Data")
            Rpt.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = Rpt
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Gender and admission-type counts per class for receipts on a picked date. With Fees empty,
    ''' any student with a receipt header that day counts. Otherwise only students whose receipt
    ''' body lines that day belong to class fees of the chosen fee types count.
    ''' </summary>
    Sub ByReceiptAdmission(Optional ByVal Fees As String = "")
        Try

            Dim Query As String
            ConOpen()
            Dim SectionObject As Object
            SectionObject = Datesearch()
            If SectionObject = "" Then Exit Sub
            Dim ArrDate() As String = SectionObject.ToString.Split(",")
            Dim Admitclass As String = "", Query1 As String
            Query1 = ""
            ' Query1 is a sub-select of student IDs that the first union part uses inside ID IN
            ' (...). Fees must already be a quoted list, as returned by Feessearch.
            If Fees = "" Then Query1 = "SELECT STUDENT FROM FEESRECEIPT_HEADER WHERE DATE='" & ArrDate(0) & "'" Else Query1 = "SELECT Student  from FEESRECEIPT_body where classfees in (select ID from Master_Classfees Where Feestype In (" + Fees + ")) And DATE='" & ArrDate(0) & "'"
            ' Real students become rows with T = 1, their upper-cased gender, and NEWADMISSION or
            ' OLDADMISSION taken from AdmissionType.
            Admitclass = "  With T as (Select (Select Name from Master_Company where ID=1) as School,(Select City from Master_Company where ID=1) as Address,'Feesreceipt On " + ArrDate(1) + "' as ReportTitle,(Case When 'NEWADMISSION' =AdmissionType Then 'NEWADMISSION' Else 'OLDADMISSION' END) as A_Type,UPPER(GENDER) as G,1 AS T,(Select Name from Master_Class Where ID=S.Class ) as Cls,(Select ControllerName  from Master_Class Where S.Class =ID) as CID FROM Master_Student  S  Where ID IN (" + Query1 + ")"
            Admitclass += " Union All "
            ' This part and the next add one MALE and one FEMALE row with T = 0 for every class,
            ' so each class and gender still appears when nobody in it paid; T separates real rows
            ' from these fillers. A filler's A_Type is NEWADMISSION only for a class named '1'.
            Admitclass += " Select (Select Name from Master_Company where ID=1) as School,(Select City from Master_Company where ID=1) as Address,'New Admission Student Report On " + ArrDate(1) + "' as ReportTitle,(CasE When Name='1' Then 'NEWADMISSION' Else 'OLDADMISSION' END)  AS  A_Type,'MALE' as G,0 as T,Name,ControllerName   from Master_Class"
            Admitclass += " Union All"
            ' The final select pads class names so that text order follows grade order. PKG gets
            ' three spaces, LKG and UKG two, and one-character names one. So "9" becomes " 9",
            ' which sorts before "10" because a space sorts before digits. Rows for class TC are
            ' dropped, and output is ordered by ControllerName.
            Admitclass += " Select (Select Name from Master_Company where ID=1) as School,(Select City from Master_Company where ID=1) as Address,'New Admission Student Report On " + ArrDate(1) + "' as ReportTitle,(CasE When Name='1' Then 'NEWADMISSION' Else 'OLDADMISSION' END) AS A_Type,'FEMALE' as G,0 as T,Name,ControllerName   from Master_Class)Select School,Address,ReportTitle As Report,A_Type,G,T,(Case When Len(Cls)=1 Then ' '+Cls When Cls='PKG' Then '   PKG' When Cls='LKG' Then '  LKG'  When Cls='UKG' Then '  UKG' else Cls End) as Cls,CID from T  Where Cls<>'TC' Order by CID"

            Query = Admitclass

            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim Rpt As New CRT_AdmissionStudent
            ' AdmissionStudent is also the table name the two community reports fill.
            Da.Fill(DS, "AdmissionStudent")
            Rpt.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = Rpt
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Community report grouped by caste (G) and a gender letter: male and female, in any case,
    ''' become M and F, and anything else, including NULL, becomes U. Students in classes named tc
    ''' or left, in any case, are excluded. A student whose class row is missing gets NULL from that
    ''' sub-select, fails the NOT IN test and is left out too.
    ''' </summary>
    Sub ByCommunityBG()
        Try
            Dim Query As String
            ConOpen()

            Dim Admitclass As String = ""

            ' Class names starting with 10, 11 or 12 stay as they are, PKG gets three leading
            ' spaces, LKG and UKG two, and others one. So text order runs PKG, LKG, UKG, " 1" to "
            ' 9", then 10 to 12. The title date comes from the client clock.
            Admitclass = "  With T as (Select (Select Name from Master_Company where ID=1) as School,(Select City from Master_Company where ID=1) as Address,'Community Report On  " + Format(Now, " MMMM dd yyyy") + "' as Report,'' as A_Type,Caste as G,1 AS T,(Select Case When Name Like '10%' Or Name Like '11%' or Name Like '12%' Then Name When Name Like 'PKG%' Then '   '+Name  When Name Like 'LKG%' Or  Name Like 'UKG%' Then '  '+Name Else ' '+Name End from Master_Class Where ID=S.Class ) as Cls,(Select ControllerName  from Master_Class Where S.Class =ID) as CID,(Case When lower(Gender)='male' then  'M' When lower(Gender)='female' Then 'F' else 'U' End) as Gender FROM Master_Student  S Where (Select lower(Name) from Master_Class Where S.Class=ID) Not In ('tc','left') )Select * from T oRDER bY cid"

            Query = Admitclass

            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim Rpt As New CRT_CommunityBG
            Da.Fill(DS, "AdmissionStudent")
            Rpt.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = Rpt
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same community dataset without the gender column and with no class excluded, so every
    ''' student row is counted; it feeds CRT_Community.
    ''' </summary>
    Sub ByCommunity()
        Try
            Dim Query As String
            ConOpen()

            Dim Admitclass As String = ""

            Admitclass = "  With T as (Select (Select Name from Master_Company where ID=1) as School,(Select City from Master_Company where ID=1) as Address,'Community Report On  " + Format(Now, " MMMM dd yyyy") + "' as Report,'' as A_Type,Caste as G,1 AS T,(Select Case When Name Like '10%' Or Name Like '11%' or Name Like '12%' Then Name When Name Like 'PKG%' Then '   '+Name  When Name Like 'LKG%' Or  Name Like 'UKG%' Then '  '+Name Else ' '+Name End from Master_Class Where ID=S.Class ) as Cls,(Select ControllerName  from Master_Class Where S.Class =ID) as CID FROM Master_Student  S  )Select * from T oRDER bY cid"

            Query = Admitclass

            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim Rpt As New CRT_Community
            Da.Fill(DS, "AdmissionStudent")
            Rpt.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = Rpt
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Strength per class and section. Each student adds 1 to Total and 1 to Male or Female by the
    ''' first letter of Gender, in any case, so "Male" and "m" both count as male. A blank or other
    ''' gender counts only in Total.
    ''' </summary>
    Sub ByStrength()
        Try
            Dim Query As String
            ConOpen()


            ' Class labels look like "Code:<ControllerName> Class:<Name>", and labels ending in
            ' ":TC" are dropped. A NULL ControllerName becomes '' so the label still forms.
            Query = "Select (Select Name from Master_Company where ID=1) as School,(Select City from Master_Company where ID=1) as Address,Class,Section,Sum(Female) as Female,Sum(Male) as Male,Sum(Total) as Total from (Select 1 as Total,(Case When Lower(Left(IsNull(Gender,''),1))='m' then 1 else 0 end) as Male,(Case When Lower(Left(IsNull(Gender,''),1))='f' then 1 else 0 end) as Female,(Select 'Code:'+IsNull(ControllerName,'')+' Class:'+Name  from Master_Class  Where M.Class =ID) as Class,(Select Name  from Master_Section Where M.Section =ID) as Section from Master_Student M)T Where Class Not Like '%:TC' Group By Class,Section"
            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim Rpt As New CRT_Strength
            Da.Fill(DS, "Strength_Data")
            Rpt.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = Rpt
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same strength table limited to new admissions of the financial year in
    ''' MAINFORM.Financialyear. IsNull turns missing AdmissionType and CurrentACYear values into ''
    ''' before the outer filter compares them.
    ''' </summary>
    Sub ByAdmissionStrength()
        Try
            Dim Query As String
            ConOpen()


            Query = "Select (Select Name from Master_Company where ID=1) as School,(Select City from Master_Company where ID=1) as Address,Class,Section,Sum(Female) as Female,Sum(Male) as Male,Sum(Total) as Total from (Select 1 as Total,(Case When Lower(Left(IsNull(Gender,''),1))='m' then 1 else 0 end) as Male,(Case When Lower(Left(IsNull(Gender,''),1))='f' then 1 else 0 end) as Female,(Select 'Code:'+IsNull(ControllerName,'')+' Class:'+Name  from Master_Class  Where M.Class =ID) as Class,(Select Name  from Master_Section Where M.Section =ID) as Section,IsNull(CurrentACYear,'') as CurrentACYear,IsNull(AdmissionType,'') as AdmissionType from Master_Student M)T Where AdmissionType='NEWADMISSION' AND CurrentACYear ='" + MAINFORM.Financialyear + "' And Class Not Like '%:TC' Group By Class,Section"
            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim Rpt As New CRT_Strength
            Da.Fill(DS, "Strength_Data")
            Rpt.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = Rpt
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Lists students with an attendance body row of Status 0 on the picked date. The title uses
    ''' the day-first form, and the filter uses the month-first form.
    ''' </summary>
    Sub BYAbsenties()
        Try
            Dim Query As String
            ConOpen()
            Dim SectionObject As Object
            SectionObject = Datesearch()
            If SectionObject = "" Then Exit Sub
            Dim ArrDate() As String = SectionObject.ToString.Split(",")
            Query = "Select (Select Name from Master_Company where ID=1) as School,'" + ArrDate(1) + " Absenties Student Report' as ReportTitle,(Select City from Master_Company where ID=1) as Address,RollNo,Name,AdmissionNo,Left(IsNull(Gender,''),1) as Gender,Convert(NVarchar(20),DOB,103) as DOB,'Class:'+(Select Name  from Master_Class  Where M.Class =ID)+', Section:'+(Select Name  from Master_Section Where M.Section =ID) as Groupname,(Select Name  from Master_Section Where M.Section =ID) as Section ,Phone ,Father  from Master_Student M Where ID In (select Student from Studentattendance_Body Where Date='" & ArrDate(0) & "' And Status=0) Order By (Select Name  from Master_Section Where M.Section =ID),Name"
            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim Rpt As New CRT_Sectiondata
            Da.Fill(DS, "Section_Data")
            Rpt.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = Rpt
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Birthday list: a student matches when the month name and day of their DOB equal those of the
    ''' picked date, so the year is ignored. For the 5th of March both sides read "March5".
    ''' </summary>
    Sub BYBirthdayDetails()
        Try
            Dim Query As String
            ConOpen()
            Dim SectionObject As Object
            SectionObject = Datesearch()
            If SectionObject = "" Then Exit Sub
            Dim ArrDate() As String = SectionObject.ToString.Split(",")
            Query = "Select (Select Name from Master_Company where ID=1) as School,'" + ArrDate(1) + " Birthday Student Report' as ReportTitle,(Select City from Master_Company where ID=1) as Address,RollNo,Name,AdmissionNo,Left(IsNull(Gender,''),1) as Gender,Convert(NVarchar(20),DOB,103) as DOB,'Class:'+(Select Name  from Master_Class  Where M.Class =ID)+', Section:'+(Select Name  from Master_Section Where M.Section =ID) as Groupname,(Select Name  from Master_Section Where M.Section =ID) as Section ,Phone ,Father  from Master_Student M Where ID In (Select ID from MasteR_student Where DATENAME (MM,'" & ArrDate(0) & "') + DATENAME (DD,'" & ArrDate(0) & "')=DATENAME (MM,DOB) + DATENAME (DD,DOB )) Order By (Select Name  from Master_Section Where M.Section =ID),Name"
            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim Rpt As New CRT_Sectiondata
            Da.Fill(DS, "Section_Data")
            Rpt.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = Rpt
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Wired to the Bydiscountlist item; it runs the discount-reason student list.
    ''' </summary>
    Private Sub BySectionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Bydiscountlist.Click
        ByDiscountSection()
    End Sub

    Private Sub ByStrengthToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByStrengthToolStripMenuItem.Click
        ByStrength()
    End Sub

    Private Sub ByCommunityToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByCommunityToolStripMenuItem.Click
    End Sub
    ''' <summary>
    ''' General list taken straight from VIEW_Student_Master for the picked sections, ordered by
    ''' section and then GroupData. Errors close the connection and are shown in a message box.
    ''' </summary>
    Sub Studentlist()
        Try
            Dim Query As String
            ConOpen()
            Dim SectionObject As Object
            SectionObject = Classsearch()
            If SectionObject = "'NO SECTION'" Or SectionObject = "" Then Exit Sub
            ' Here the picked names are compared with the view's Section column directly, with no
            ' lookup through Master_Section.
            Query = "Select * From VIEW_Student_Master Where   Section In (" + SectionObject + ") Order By Section,GroupData"
            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim Rpt As New Studentdata
            Da.Fill(DS, "VIEW_Student_Master")
            Rpt.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = Rpt
        Catch ex As Exception
            ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ByGenerallistToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByGenerallistToolStripMenuItem.Click
        Studentlist()
    End Sub
    ''' <summary>
    ''' Bonafide certificate for one student. The academic-year text replaces the '#accademic#'
    ''' marker in the stored description inside SQL, so the wording comes from the BONOFIDE data.
    ''' </summary>
    Sub Bonofidecertificate()
        Try
            Dim Year As String = ""
            Dim Query As String
            ConOpen()
            Dim AdmissionNo As Object


            AdmissionNo = Studentsearch(False)
            If AdmissionNo = "" Then Exit Sub
            AdmissionNo = AdmissionNo.ToString.Replace("'", "''")

            ' Year is empty here, so this block always runs. It takes MAINFORM.Usertype.Tag in
            ' "start-end" form. When the start equals the current year Y and the month is January
            ' to May, the text becomes "(Y-1)-Y". Otherwise the tag is kept. An exception during
            ' the split also keeps the tag value.
            If Year = "" Then
                Year = MAINFORM.Usertype.Tag
                Try
                    Dim Arr() As String = Year.Split("-")
                    If Val(Arr(0)) = Now.Year Then
                        If Now.Month >= 1 And Now.Month <= 5 Then
                            Year = (Now.Year - 1).ToString + "-" + Now.Year.ToString
                        End If
                    End If
                Catch ex As Exception

                End Try
            End If

            ' Year goes into the SQL literal without quote doubling.
            Query = "SELECT [AdmissionNo],[Headmaster],[Class],[Gender],[Section],[Schoolname],[Address1],[Address2],[Name] ,[RollNo],[AcademicYear],[Father],[Mother]  ,[Permanentaddress] ,[Presentaddress]  ,REPLACE([Descriptions],'#accademic#','" & Year & "') AS Descriptions FROM BONOFIDE Where (AdmissionNo='" & AdmissionNo & "')"
            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim RTP As New Bonofide
            Da.Fill(DS, "BONOFIDE")
            RTP.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = RTP
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub

    ''' <summary>
    ''' Transfer certificate in three modes chosen by Type. ByStudent picks one student. BySerialNo
    ''' and ByRegister read a "from-to" range and keep only rows whose TCAdmittedYear is the current
    ''' calendar year. STR "10" or "12" picks the layout.
    ''' </summary>
    Sub Transfercertificate(ByVal STR As String, ByVal Type As String)
        Dim Columns As String = ""
        Try
            ' Get_Columns supplies the select list for TransferCertificate. The list is
            ' lower-cased, and the certificatedate column is replaced by today's date as a literal
            ' named CertificateDate. If this step fails, Columns stays "", and the later query
            ' fails inside its own catch.
            Columns = General_Class.Get_Columns("TransferCertificate")
            Columns = Columns.ToLower.Replace("certificatedate", "'" + Format(Now.Date, "dd/MM/yyyy") + "' as CertificateDate")

        Catch ex As Exception
        End Try

        Dim Query As String = ""
        If Type = "ByStudent" Then
            CrystalReportViewer1.DisplayGroupTree = False
            Dim AdmissionNo As Object = Studentsearch(True)
            If AdmissionNo = "" Then Exit Sub
            AdmissionNo = AdmissionNo.ToString.Replace("'", "''")
            ' Quotes in the admission number were doubled above before it is spliced here.
            Query = "Select " + Columns + " From TransferCertificate H Where (AdmissionNo='" + AdmissionNo + "') "

        ElseIf Type = "BySerialNo" Then
            Try
                CrystalReportViewer1.DisplayGroupTree = True
                ' Entering "1-100" gives F = 1 and T = 100, and Val reads leading digits, so "5 -
                ' 20" gives 5 and 20. With no dash, or on Cancel (which returns ""), Arr(1) does
                ' not exist, so the exception is caught and the method exits without a report.
                Dim Str1 As String = Microsoft.VisualBasic.InputBox("Enter SerialNo Like 1-100 !", "Serial No", "")
                Dim Arr() As String = Str1.ToString().Split("-")
                Dim F, T As Integer
                F = Val(Arr(0))
                T = Val(Arr(1))
                ' TCSerialNo is converted to a whole decimal so that the BETWEEN test compares
                ' numbers, not text; otherwise "9" would sort after "100".
                Query = "Select " + Columns + " From TransferCertificate H Where TCAdmittedYear='" & Now.Year & "'  And Convert(Decimal(15,0),TCSerialNo) Between " & F & " And  " & T & ""
            Catch ex As Exception
                Exit Sub
            End Try
        ElseIf Type = "ByRegister" Then
            Try
                CrystalReportViewer1.DisplayGroupTree = True
                Dim Str1 As String = Microsoft.VisualBasic.InputBox("Enter RegisterNo Like 1-100 !", "Register No", "")
                Dim Arr() As String = Str1.ToString().Split("-")
                Dim F, T As Integer
                F = Val(Arr(0))
                T = Val(Arr(1))
                ' Same range handling, applied to TCRegister.
                Query = "Select " + Columns + " From TransferCertificate H Where  TCAdmittedYear='" & Now.Year & "'  And Convert(Decimal(15,0),TCRegister) Between " & F & " And  " & T & ""
            Catch ex As Exception
                Exit Sub
            End Try
        End If

        Dim i As Integer = 0
        Try
            ConOpen()

            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim RTP As Object
            ' Only "10" and "12" create a layout, and the shown handlers pass exactly these
            ' values.
            If STR = "10" Then
                RTP = New CRTTransfercerticate
            ElseIf STR = "12" Then
                RTP = New CRTTransfercerticate12
            End If
            ' Same two-attempt fill-and-bind loop as in By_Student: one retry after a first
            ' failure, then it stops either way.
            Do
                Try
                    Da.Fill(DS, "TransferCertificate")
                    RTP.SetDataSource(DS)
                Catch ex As Exception
                    i = i + 1
                End Try
                If i <> 1 Then Exit Do
                i = i + 1
            Loop
            Me.CrystalReportViewer1.ReportSource = RTP
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub

    ''' <summary>
    ''' Shared by three menu items. The item text with spaces removed becomes the mode, so the text
    ''' must read like "By Student", "By Serial No" or "By Register". Any other text leaves the
    ''' query empty, and the fill fails inside the catch. Uses the 12 layout.
    ''' </summary>
    Private Sub HSCClick_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click, ToolStripMenuItem3.Click, ToolStripMenuItem2.Click
        Dim Type As String = sender.Text.ToString.Replace(" ", "")
        Transfercertificate("12", Type)
    End Sub

    Private Sub frmStudentform_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub BTN_ByAdmission_Click(sender As Object, e As EventArgs) Handles BTN_ByAdmission.Click
        BySectionAdmission()
    End Sub

    ''' <summary>
    ''' Same dispatch, using the 10 layout.
    ''' </summary>
    Private Sub SSLC_Click(sender As Object, e As EventArgs) Handles BySerialNoToolStripMenuItem.Click, ByStudentToolStripMenuItem.Click, ByRegisterToolStripMenuItem.Click
        Dim Type As String = sender.Text.ToString.Replace(" ", "")
        Transfercertificate("10", Type)
    End Sub

    Private Sub BTN_Newadmission_Click(sender As Object, e As EventArgs) Handles BTN_Newadmission.Click
        ByNEWAdmissionSection("")
    End Sub

    Private Sub BTN_AdmissionStrength_Click(sender As Object, e As EventArgs) Handles BTN_AdmissionStrength.Click
        ByAdmissionStrength()
    End Sub
    ''' <summary>
    ''' Stores a custom school name, address and district in the General_Settings row keyed
    ''' CUSTOM_SCHOOL, and offers the saved values as defaults. InputBox returns "" on Cancel, so an
    ''' empty answer cancels only when a saved value exists. With nothing saved, an empty answer is
    ''' accepted and stored.
    ''' </summary>
    Private Sub ByStudentCustom_Click(sender As Object, e As EventArgs) Handles BySettingsToolStripMenuItem.Click
        Try
            Dim Value1, Value2, Value3 As String
            Dim School, Address, District As String

            Value1 = General_Class.SingleString("Select Value1  from General_Settings Where Description='CUSTOM_SCHOOL'")
            Value2 = General_Class.SingleString("Select Value2  from General_Settings Where Description='CUSTOM_SCHOOL'")
            Value3 = General_Class.SingleString("Select Value3  from General_Settings Where Description='CUSTOM_SCHOOL'")

            School = InputBox("Enter School", "", Value1)
            If School = "" And Value1 <> "" Then Exit Sub
            Address = InputBox("Enter Address", "", Value2)
            If Address = "" And Value2 <> "" Then Exit Sub
            District = InputBox("Enter District", "", Value3)
            If District = "" And Value3 <> "" Then Exit Sub

            ' A count of zero inserts the row; otherwise every row with this key is updated. Both
            ' branches double quotes in the three values and set Value4 to ''.
            If General_Class.SingleInteger("Select COUNT(*) from General_Settings Where Description='CUSTOM_SCHOOL' ", False) = 0 Then
                General_Class.Cmd_Execute("Insert Into General_Settings (Description ,Value1,Value2,Value3 ,Value4 )" +
                                "Values('CUSTOM_SCHOOL','" + Replace(School, "'", "''") + "','" + Replace(Address, "'", "''") + "','" + Replace(District, "'", "''") + "','')")
            Else
                General_Class.Cmd_Execute("Update General_Settings Set Value1 ='" + Replace(School, "'", "''") + "',Value2 ='" + Replace(Address, "'", "''") + "',Value3 ='" + Replace(District, "'", "''") + "',Value4 ='' Where Description='CUSTOM_SCHOOL'")
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Transfer certificate for one student, using the custom school settings in place of the
    ''' stored school fields. ",school" and ",address" in the column list become literals holding
    ''' Value1 and Value2, and ",studiedschool" becomes "Value1-Value3". The leading comma stops
    ''' ",school" from matching inside ",studiedschool".
    ''' </summary>
    Private Sub ByStudentToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ByStudentToolStripMenuItem1.Click
        Dim Columns As String = ""
        Dim Query1 As String

        Dim Value1, Value2, Value3 As String

        Value1 = General_Class.SingleString("Select Value1  from General_Settings Where Description='CUSTOM_SCHOOL'")
        Value2 = General_Class.SingleString("Select Value2  from General_Settings Where Description='CUSTOM_SCHOOL'")
        Value3 = General_Class.SingleString("Select Value3  from General_Settings Where Description='CUSTOM_SCHOOL'")

        Try
            Columns = General_Class.Get_Columns("TransferCertificate")
            Columns = Columns.ToLower.Replace("certificatedate", "'" + Format(Now.Date, "dd/MM/yyyy") + "' as CertificateDate")
            ' Each step lower-cases the whole list again, including literals already inserted, and
            ' the final ToUpper upper-cases everything. A saved name Rock's Hill therefore ends up
            ' as 'ROCK''S HILL', with its quote doubled for SQL.
            Columns = Columns.ToLower.Replace(",school", ",'" + Replace(Value1, "'", "''") + "' as School")
            Columns = Columns.ToLower.Replace(",address", ",'" + Replace(Value2, "'", "''") + "' as Address")
            Columns = Columns.ToLower.Replace(",studiedschool", ",'" + Replace(Value1, "'", "''") + "-" + Replace(Value3, "'", "''") + "' as Studiedschool").ToUpper

        Catch ex As Exception
        End Try

        Query1 = ""
        CrystalReportViewer1.DisplayGroupTree = False
        Dim AdmissionNo As Object = Studentsearch(True)
        ' An empty pick ends the handler before any connection is opened.
        If AdmissionNo = "" Then Exit Sub
        AdmissionNo = AdmissionNo.ToString.Replace("'", "''")
        Query1 = "Select " + Columns + " From TransferCertificate H Where (AdmissionNo='" + AdmissionNo + "') "

        Try
            General_Class.ConOpen()

            Da = New SqlDataAdapter(Query1, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim RTP As New CRTTransfercerticate
            Da.Fill(DS, "TransferCertificate")
            RTP.SetDataSource(DS)
            Me.CrystalReportViewer1.ReportSource = RTP
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub

    ''' <summary>
    ''' Conduct certificate. It reads the student's CurrentACYear and Conduct, then fills the
    ''' '#accademic#' and '#personality#' markers in the stored description inside SQL. Conduct has
    ''' its quotes doubled before it is placed in the literal.
    ''' </summary>
    Sub Conduct_Certificate()
        Try
            General_Class.ConOpen()

            Dim AdmissionNo As Object = General_Class.Studentsearch(True)
            If AdmissionNo = "" Then Exit Sub
            AdmissionNo = AdmissionNo.ToString.Replace("'", "''")

            Dim Year As String = General_Class.SingleString("Select CurrentACYear from Master_Student Where AdmissionNo='" + AdmissionNo + "'")
            Dim Personality As String = General_Class.SingleString("Select Conduct from Master_Student Where AdmissionNo='" + AdmissionNo + "'")

            Dim Query As String = "SELECT [AdmissionNo],[Headmaster],[Class],[Gender],[Section],[Schoolname],[Address1],[Address2],[Name] ,[RollNo],[AcademicYear],[Father],[Mother]  ,[Permanentaddress] ,[Presentaddress]  ,REPLACE(REPLACE([Descriptions],'#accademic#','" + Year + "'),'#personality#','" + Replace(Personality, "'", "''") + "') AS Descriptions FROM CONDUCTCERTIFICATE Where (AdmissionNo='" + AdmissionNo + "')"

            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim RTP As New Conductcertificate
            Da.Fill(DS, "CONDUCTCERTIFICATE")
            RTP.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = RTP
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub
    Private Sub ConductCertificateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ConductCertificateToolStripMenuItem.Click
        Conduct_Certificate()
    End Sub
    ''' <summary>
    ''' Attendance certificate; only the '#accademic#' marker is filled, from the student's
    ''' CurrentACYear.
    ''' </summary>
    Sub Attendace_Certificate()
        Try
            General_Class.ConOpen()

            Dim AdmissionNo As Object = General_Class.Studentsearch(True)
            If AdmissionNo = "" Then Exit Sub
            AdmissionNo = AdmissionNo.ToString.Replace("'", "''")

            Dim Year As String = General_Class.SingleString("Select CurrentACYear from Master_Student Where AdmissionNo='" + AdmissionNo + "'")

            Dim Query As String = "SELECT [AdmissionNo],[Headmaster],[Class],[Gender],[Section],[Schoolname],[Address1],[Address2],[Name] ,[RollNo],[AcademicYear],[Father],[Mother]  ,[Permanentaddress] ,[Presentaddress]  ,REPLACE([Descriptions],'#accademic#','" + Year + "') AS Descriptions FROM ATTENDANCECERTIFICATE Where (AdmissionNo='" + AdmissionNo + "')"

            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim RTP As New Attendancecertificate
            Da.Fill(DS, "ATTENDANCECERTIFICATE")
            RTP.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = RTP
        Catch ex As Exception
            ConClosed()
        End Try
    End Sub
    Private Sub AttendanceCertificateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AttendanceCertificateToolStripMenuItem.Click
        Try
            Attendace_Certificate()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Picks fee types first, then runs the dated receipt report limited to them; 'NO SECTION' or
    ''' "" stops before the date prompt.
    ''' </summary>
    Private Sub FeeswiseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeeswiseToolStripMenuItem.Click
        Dim Fees As Object = Feessearch()
        If Fees = "'NO SECTION'" Or Fees = "" Then Exit Sub
        ByReceiptAdmission(Fees)
    End Sub
    ''' <summary>
    ''' Offers eight fixed fee-type names, built by a UNION ALL query, in the picker. The chosen
    ''' names go into "Feestype In (...)" in ByReceiptAdmission.
    ''' </summary>
    Function Feessearch() As String
        Try
            Dim RET As Object = ""

            Using Student As New frmClasssearch
                Student.Types = "Fees"
                Student.Query = "Select 'School Fees' as Data Union All Select 'Hostel Fees' Union All Select 'Bus Fees' Union All Select 'Book Fees' Union All Select 'Uniform Fees' Union All Select  'Extracurricular Fees' Union All Select 'Exam Fees' Union All Select 'Admission Fees'"

                If Student.ShowDialog = Windows.Forms.DialogResult.OK Then

                    RET = Student.SectionStr
                End If
            End Using
            Return RET
        Catch ex As Exception
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' No fee filter, so every receipt header on the picked date counts.
    ''' </summary>
    Private Sub AllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AllToolStripMenuItem.Click
        ByReceiptAdmission()
    End Sub

    Private Sub BTN_AbsentiesDe_Click(sender As Object, e As EventArgs) Handles BTN_AbsentiesDe.Click
        BYAbsenties()
    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem5.Click
        BYBirthdayDetails()
    End Sub

    Private Sub ByBonofideToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByBonofideToolStripMenuItem.Click
        Bonofidecertificate()
    End Sub
    ''' <summary>
    ''' Monthly attendance grid for the chosen sections. The picked day only chooses the month; all
    ''' days of that month are read.
    ''' </summary>
    Sub Attendancereport()
        Try
            Dim Query As String
            ConOpen()
            Dim SectionObject As Object
            SectionObject = Datesearch()
            If SectionObject = "" Then Exit Sub
            ' Splitting "MM/dd/yyyy,dd/MM/yyyy" on "/" gives five parts. For the 5th day of the
            ' 3rd month they are "03","05","yyyy,05","03","yyyy", so index 3 is the month and
            ' index 4 the year. Val turns "03" into 3, which matches the un-padded "yyyy-3" text
            ' built in SQL from Year and Month.
            Dim ArrDate() As String = SectionObject.ToString.Split("/")
            SectionObject = Classsearch()
            If SectionObject = "'NO SECTION'" Or SectionObject = "" Then Exit Sub


            Query = ""
            Query = " With T as ("
            ' The first part gives one row per attendance entry, with its Status and a two-digit
            ' Day such as "07", so day columns sort in text order.
            Query += " select (Select Name from Master_Company  where ID=1) as School,(Select Address1 +' '+City  from Master_Company  where ID=1) as Address1,(Select Name+'-'+AdmissionNo from Master_Student Where S.Student=ID) as Student,(Select AdmissionNo from Master_Student Where S.Student=ID) as AdmissionNo,(Select (Select Name from Master_Section  Where Ms.Section = ID)  from Master_Student MS Where S.Student=ID) as Section,(Select (Select Name from Master_Section  Where Ms.Section = ID)  from Master_Student MS Where S.Student=ID) as Description,Status,(Case When Len(Day(Date))=1 Then '0'+CONVERT(NVarchar(20),Day(Date)) Else CONVERT(NVarchar(20),Day(Date))  End)  as Day,Convert(NVarchar(20),Year(Date))+'-'+Convert(Nvarchar(20),Month(Date)) as Month from Studentattendance_Body S Where Convert(NVarchar(20),Year(Date))+'-'+Convert(Nvarchar(20),Month(Date))='" & Val(ArrDate(4)) & "-" & Val(ArrDate(3)) & "' And (Select (Select Name from Master_Section  Where Ms.Section = ID)  from Master_Student MS Where S.Student=ID) In (" + SectionObject + ")"
            Query += " Union All"
            ' The next three parts add per-student monthly totals with Day set to P (count of
            ' Status 1), A (count of Status 0) and T (all entries). Each uses SUM(1) grouped by
            ' month and student.
            Query += " select (Select Name from Master_Company  where ID=1) as School,(Select Address1 +' '+City  from Master_Company  where ID=1) as Address1,(Select Name+'-'+AdmissionNo from Master_Student Where S.Student=ID) as Student,(Select AdmissionNo from Master_Student Where S.Student=ID) as AdmissionNo,(Select (Select Name from Master_Section  Where Ms.Section = ID)  from Master_Student MS Where S.Student=ID) as Section,(Select (Select Name from Master_Section  Where Ms.Section = ID)  from Master_Student MS Where S.Student=ID) as Description,SUM(1) as Status,'P' as Day ,Convert(NVarchar(20),Year(Date))+'-'+Convert(Nvarchar(20),Month(Date)) as Month from Studentattendance_Body S Where Convert(NVarchar(20),Year(Date))+'-'+Convert(Nvarchar(20),Month(Date))='" & Val(ArrDate(4)) & "-" & Val(ArrDate(3)) & "'  And (Select (Select Name from Master_Section  Where Ms.Section = ID)  from Master_Student MS Where S.Student=ID) In (" + SectionObject + ") And Status=1 Group By Convert(NVarchar(20),Year(Date))+'-'+Convert(Nvarchar(20),Month(Date)),Student"
            Query += " Union All"
            Query += " select (Select Name from Master_Company  where ID=1) as School,(Select Address1 +' '+City  from Master_Company  where ID=1) as Address1,(Select Name+'-'+AdmissionNo from Master_Student Where S.Student=ID) as Student,(Select AdmissionNo from Master_Student Where S.Student=ID) as AdmissionNo,(Select (Select Name from Master_Section  Where Ms.Section = ID)  from Master_Student MS Where S.Student=ID) as Section,(Select (Select Name from Master_Section  Where Ms.Section = ID)  from Master_Student MS Where S.Student=ID) as Description,SUM(1) as Status,'A' as Day ,Convert(NVarchar(20),Year(Date))+'-'+Convert(Nvarchar(20),Month(Date)) as Month from Studentattendance_Body S Where Convert(NVarchar(20),Year(Date))+'-'+Convert(Nvarchar(20),Month(Date))='" & Val(ArrDate(4)) & "-" & Val(ArrDate(3)) & "'  And (Select (Select Name from Master_Section  Where Ms.Section = ID)  from Master_Student MS Where S.Student=ID) In (" + SectionObject + ") And Status=0 Group By Convert(NVarchar(20),Year(Date))+'-'+Convert(Nvarchar(20),Month(Date)),Student"
            Query += " Union All"
            Query += " select (Select Name from Master_Company  where ID=1) as School,(Select Address1 +' '+City  from Master_Company  where ID=1) as Address1,(Select Name+'-'+AdmissionNo from Master_Student Where S.Student=ID) as Student,(Select AdmissionNo from Master_Student Where S.Student=ID) as AdmissionNo,(Select (Select Name from Master_Section  Where Ms.Section = ID)  from Master_Student MS Where S.Student=ID) as Section,(Select (Select Name from Master_Section  Where Ms.Section = ID)  from Master_Student MS Where S.Student=ID) as Description,SUM(1) as Status,'T' as Day ,Convert(NVarchar(20),Year(Date))+'-'+Convert(Nvarchar(20),Month(Date)) as Month from Studentattendance_Body S Where Convert(NVarchar(20),Year(Date))+'-'+Convert(Nvarchar(20),Month(Date))='" & Val(ArrDate(4)) & "-" & Val(ArrDate(3)) & "'  And (Select (Select Name from Master_Section  Where Ms.Section = ID)  from Master_Student MS Where S.Student=ID) In (" + SectionObject + ") Group By Convert(NVarchar(20),Year(Date))+'-'+Convert(Nvarchar(20),Month(Date)),Student"
            ' The picked section list is spliced in as an expression, so one section '6A' gives
            ' '6A' + ' Class Report', which reads "6A Class Report".
            Query += " )SELECT [School],[Address1],[Student]," + SectionObject + " + ' Class Report' as Report,[Status] ,[Day]  FROM T"
            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim Rpt As New Classattendance
            Da.Fill(DS, "Classattendance")
            Rpt.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = Rpt
        Catch ex As Exception
            ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ByContactToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByContactToolStripMenuItem.Click
        Attendancereport()
    End Sub

    Private Sub BTN_TCIssued_Click(sender As Object, e As EventArgs) Handles BTN_TCIssued.Click
        Try
            ByTCIssued()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ClasswiseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClasswiseToolStripMenuItem.Click
        ByNEWAdmissionSection("Class")
    End Sub

    Private Sub ClassMarkListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClassMarkListToolStripMenuItem.Click
        Class_Marklist()
    End Sub
    ''' <summary>
    ''' Marks for the chosen exams and sections, one row per mark entry, with the subject code as
    ''' Type. Student and section are looked up through Master_Student for each mark row.
    ''' </summary>
    Sub Class_Marklist()
        Try
            Dim Query As String
            ConOpen()
            Dim ExamObject As Object
            ExamObject = Class_Exam()
            If ExamObject = "'NO SECTION'" Or ExamObject = "" Then Exit Sub

            Dim SectionObject As Object
            SectionObject = Classsearch()
            If SectionObject = "'NO SECTION'" Or SectionObject = "" Then Exit Sub
            ' Quotes are stripped for the title only, so "'6A','6B'" gives "Class:6A,6B"; the
            ' quoted form drives the IN filter.
            Dim SectionStr As String = SectionObject.ToString.Replace("'", "")
            Query = "Select  (Select Name from Master_Company Where ID=1) as School,(Select Address1 +', '+Address2+' '+City  from Master_Company Where ID=1) as Address,(Select Name +' ('+AdmissionNo+')' From Master_Student Where ID=E.Student ) as Student,'Class:" + SectionStr + "' as Class, (Select Name  from Master_Exam Where ID=E.Exam ) as Exam ,(Select Name from Master_Examsubject Where ID=E.Subject ) as Subject ,(Select Subjectcode from Master_Examsubject Where ID=E.Subject ) as Type ,Mark   from Exams_MarkList E Where   (Select Name from Master_Section Where ID=(Select Section From Master_Student Where ID=E.Student ) ) In (" + SectionObject + ") And (Select Name  from Master_Exam Where ID=E.Exam ) In ( " + ExamObject + ")"
            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim Rpt As New StudentClassMark
            Da.Fill(DS, "Exammark")
            Rpt.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = Rpt
        Catch ex As Exception
            ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds four row kinds in one UNION ALL: each mark as code+'/M', its grade as code+'/G', the
    ''' summed mark as 'T/M' and the grade of that sum as 'T/G'. The totals skip subjects with an
    ''' empty code and group by student, subject, exam and class.
    ''' </summary>
    Sub Class_Marklist_Grade()
        Try
            Dim Query As String
            ConOpen()
            Dim ExamObject As Object
            ExamObject = Class_Exam()
            If ExamObject = "'NO SECTION'" Or ExamObject = "" Then Exit Sub

            Dim SectionObject As Object
            SectionObject = Classsearch()
            If SectionObject = "'NO SECTION'" Or SectionObject = "" Then Exit Sub
            Dim SectionStr As String = SectionObject.ToString.Replace("'", "")
            ' Mark is converted to text so this column lines up with the grade names in the later
            ' parts. The union takes its column names from this first part, so the last column is
            ' called Grade in every row.
            Query = "Select  (Select Name from Master_Company Where ID=1) as School,(Select Address1 +', '+Address2+' '+City  from Master_Company Where ID=1) as Address,(Select Name +' ('+AdmissionNo+')' From Master_Student Where ID=E.Student ) as Student,'Class:" + SectionStr + "' as Class, (Select Name  from Master_Exam Where ID=E.Exam ) as Exam ,(Select Name from Master_Examsubject Where ID=E.Subject ) as Subject ,(Select Subjectcode from Master_Examsubject Where ID=E.Subject )+'/M' as Type ,Convert(NVarchar(20),Mark) as Grade   from Exams_MarkList E Where   (Select Name from Master_Section Where ID=(Select Section From Master_Student Where ID=E.Student ) ) In (" + SectionObject + ") And (Select Name  from Master_Exam Where ID=E.Exam ) In ( " + ExamObject + ")"
            ' The grade is the Marklist_Gradeslab name whose Type equals the subject code and
            ' whose Min to Max range holds the mark. With no matching slab the grade is NULL.
            Query += " Union All   Select  (Select Name from Master_Company Where ID=1) as School,(Select Address1 +', '+Address2+' '+City  from Master_Company Where ID=1) as Address,(Select Name +' ('+AdmissionNo+')' From Master_Student Where ID=E.Student ) as Student,'Class:" + SectionStr + "' as Class, (Select Name  from Master_Exam Where ID=E.Exam ) as Exam ,(Select Name from Master_Examsubject Where ID=E.Subject ) as Subject ,(Select Subjectcode from Master_Examsubject Where ID=E.Subject )+'/G' as Type ,(Select Name from Marklist_Gradeslab Where Type=(Select Subjectcode from Master_Examsubject Where ID=E.Subject ) And E.Mark Between Min And Max  )   from Exams_MarkList E Where   (Select Name from Master_Section Where ID=(Select Section From Master_Student Where ID=E.Student ) ) In (" + SectionObject + ") And (Select Name  from Master_Exam Where ID=E.Exam ) In ( " + ExamObject + ")"
            Query += " Union All   Select (Select Name from Master_Company Where ID=1) as School,(Select Address1 +', '+Address2+' '+City  from Master_Company Where ID=1) as Address,Student ,Class ,Exam ,Subject,'T/M' as Type ,Convert(NVarchar(20),Sum(Mark)) as Mark from (Select  (Select Name +' ('+AdmissionNo+')' From Master_Student Where ID=E.Student ) as Student,'Class:" + SectionStr + "' as Class, (Select Name  from Master_Exam Where ID=E.Exam ) as Exam ,(Select Name from Master_Examsubject Where ID=E.Subject ) as Subject,(Select Subjectcode from Master_Examsubject Where ID=E.Subject ) as SCode ,E.Mark    from Exams_MarkList E Where  (Select Name from Master_Section Where ID=(Select Section From Master_Student Where ID=E.Student ) ) In (" + SectionObject + ") And (Select Name  from Master_Exam Where ID=E.Exam ) In ( " + ExamObject + "))T Where SCode <>'' Group By Student,Subject  ,Exam ,Class"

            ' SCode is not in the GROUP BY, so Max(SCode) is used to get the group's code for the
            ' slab lookup on the summed mark.
            Query += " Union All   Select (Select Name from Master_Company Where ID=1) as School,(Select Address1 +', '+Address2+' '+City  from Master_Company Where ID=1) as Address,Student ,Class ,Exam ,Subject,'T/G' as Type ,(Select Name from Marklist_Gradeslab Where Type=Max(SCode) And Sum(Mark) Between Min And Max ) as Mark from (Select  (Select Name +' ('+AdmissionNo+')' From Master_Student Where ID=E.Student ) as Student,'Class:" + SectionStr + "' as Class, (Select Name  from Master_Exam Where ID=E.Exam ) as Exam ,(Select Name from Master_Examsubject Where ID=E.Subject ) as Subject,(Select Subjectcode from Master_Examsubject Where ID=E.Subject ) as SCode ,E.Mark    from Exams_MarkList E Where  (Select Name from Master_Section Where ID=(Select Section From Master_Student Where ID=E.Student ) ) In (" + SectionObject + ") And (Select Name  from Master_Exam Where ID=E.Exam ) In ( " + ExamObject + ") )T Where SCode <>'' Group By Student,Subject  ,Exam ,Class"
            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim Rpt As New StudentClassMarkWithGrade
            Da.Fill(DS, "Exammark")
            Rpt.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = Rpt
        Catch ex As Exception
            ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Grade sheet with three row kinds: each subject grade, a 'T/G' grade for each subject total,
    ''' and an overall 'Grade' row per student and exam, based on the total divided by the subject
    ''' count.
    ''' </summary>
    Sub Class_Gradelist()
        Try
            Dim Query As String
            ConOpen()
            Dim ExamObject As Object
            ExamObject = Class_Exam()
            If ExamObject = "'NO SECTION'" Or ExamObject = "" Then Exit Sub

            Dim SectionObject As Object
            SectionObject = Classsearch()
            If SectionObject = "'NO SECTION'" Or SectionObject = "" Then Exit Sub
            Dim SectionStr As String = SectionObject.ToString.Replace("'", "")
            Dim Str As String = " "
            ' Count is the number of distinct subject names set up for the classes behind the
            ' chosen sections.
            Dim Count As Integer = General_Class.SingleInteger("SELECT COUNT(*) FROM (Select dISTINCT(nAME) from Master_ExamSubject Where Class In (Select cLASS from Master_Section Where Name In (" + SectionObject + ")))t", False)

            Str += " Select  (Select Name from Master_Company Where ID=1) as School,(Select Address1 +', '+Address2+' '+City  from Master_Company Where ID=1) as Address,(Select Name +' ('+AdmissionNo+')' From Master_Student Where ID=E.Student ) as Student,'Class:" + SectionStr + "' as Class, (Select Name  from Master_Exam Where ID=E.Exam ) as Exam ,(Select Name from Master_Examsubject Where ID=E.Subject ) as Subject ,(Select Subjectcode from Master_Examsubject Where ID=E.Subject )+'/G' as Type ,(Select Name from Marklist_Gradeslab Where Type=(Select Subjectcode from Master_Examsubject Where ID=E.Subject ) And E.Mark Between Min And Max  ) as Grade  from Exams_MarkList E Where   (Select Name from Master_Section Where ID=(Select Section From Master_Student Where ID=E.Student ) ) In (" + SectionObject + ") And (Select Name  from Master_Exam Where ID=E.Exam ) In ( " + ExamObject + ")"
            Str += " Union All   Select (Select Name from Master_Company Where ID=1) as School,(Select Address1 +', '+Address2+' '+City  from Master_Company Where ID=1) as Address,Student ,Class ,Exam ,Subject,'T/G' as Type ,(Select Name from Marklist_Gradeslab Where Type=Max(SCode) And Sum(Mark) Between Min And Max ) as Mark from (Select  (Select Name +' ('+AdmissionNo+')' From Master_Student Where ID=E.Student ) as Student,'Class:" + SectionStr + "' as Class, (Select Name  from Master_Exam Where ID=E.Exam ) as Exam ,(Select Name from Master_Examsubject Where ID=E.Subject ) as Subject,(Select Subjectcode from Master_Examsubject Where ID=E.Subject ) as SCode ,E.Mark    from Exams_MarkList E Where  (Select Name from Master_Section Where ID=(Select Section From Master_Student Where ID=E.Student ) ) In (" + SectionObject + ") And (Select Name  from Master_Exam Where ID=E.Exam ) In ( " + ExamObject + ") )T Where SCode <>'' Group By Student,Subject  ,Exam ,Class"

            ' NULLIF turns a zero Count into NULL, so the overall lookup gives no grade instead of
            ' a divide error. A total of 450 over 5 subjects looks up 90 in the slab whose Type is
            ' ''.
            Str += " Union All   Select (Select Name from Master_Company Where ID=1) as School,(Select Address1 +', '+Address2+' '+City  from Master_Company Where ID=1) as Address,Student ,'Class:" + SectionStr + "' as Class ,Exam ,'Total' as Subject,'Grade' as Type ,(Select Name from Marklist_Gradeslab Where Type='' And Sum(Mark)/NULLIF(" & Count & ",0) Between Min And Max ) as Mark from (Select  (Select Name +' ('+AdmissionNo+')' From Master_Student Where ID=E.Student ) as Student, (Select Name  from Master_Exam Where ID=E.Exam ) as Exam ,E.Mark    from Exams_MarkList E Where  (Select Name from Master_Section Where ID=(Select Section From Master_Student Where ID=E.Student ) ) In (" + SectionObject + ") And (Select Name  from Master_Exam Where ID=E.Exam ) In ( " + ExamObject + ") )T Group By Student  ,Exam "

            Query = Str

            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim Rpt As New StudentClassGrade
            Da.Fill(DS, "Exammark")
            Rpt.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = Rpt
        Catch ex As Exception
            ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ByCoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByCoToolStripMenuItem.Click
        ByCommunity()
    End Sub

    Private Sub ByCommunitylistToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ByCommunitylistToolStripMenuItem.Click
        ByComunityList()
    End Sub
    ''' <summary>
    ''' Students whose Caste is among the picked values, shown in the section-list layout.
    ''' </summary>
    Sub ByComunityList()
        Try
            Dim Query As String
            ConOpen()
            Dim SectionObject As Object
            SectionObject = Community_Search()
            If SectionObject = "'NO SECTION'" Or SectionObject = "" Then Exit Sub
            Query = "Select (Select Name from Master_Company where ID=1) as School,'Class Wise Student Report' as ReportTitle,(Select City from Master_Company where ID=1) as Address,RollNo,Name,AdmissionNo,Left(IsNull(Gender,''),1) as Gender,Convert(NVarchar(20),DOB,103) as DOB,'Class:'+(Select Name  from Master_Class  Where M.Class =ID)+', Section:'+(Select Name  from Master_Section Where M.Section =ID) as Groupname,(Select Name  from Master_Section Where M.Section =ID) as Section ,Phone ,Father  from Master_Student M Where Caste In (" + SectionObject + ") Order By (Select Name  from Master_Section Where M.Section =ID),Name"
            Da = New SqlDataAdapter(Query, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim DS As New Dataset
            Dim Rpt As New CRT_Sectiondata
            Da.Fill(DS, "Section_Data")
            Rpt.SetDataSource(DS)
            CrystalReportViewer1.ReportSource = Rpt
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Errors from the grade mark list are already reported inside the method; this outer Try
    ''' catches anything left over.
    ''' </summary>
    Private Sub Classmarklistwithgrade_Click(sender As Object, e As EventArgs) Handles Classmarklistwithgrade.Click
        Try
            Class_Marklist_Grade()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub BTNGradeList_Click(sender As Object, e As EventArgs) Handles BTNGradeList.Click
        Class_Gradelist()
    End Sub

    Private Sub BTNCommunityBG_Click(sender As Object, e As EventArgs) Handles BTNCommunityBG.Click
        ByCommunityBG()
    End Sub

    ''' <summary>
    ''' ToolStripMenuItem7 runs the class-wise section list.
    ''' </summary>
    Private Sub ToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click
        BySection()
    End Sub
End Class
