Imports System.Data.SqlClient
Imports System.Math
Public Class frmfeesbalancereport
    Dim Da As SqlDataAdapter
    Dim DT As DataTable
    Public Birthdate As String
    Public Star As String
    Public Gender As String
    Public Community As String
    Public Caste As String
    Public Searchstar As String
    Public Resultstar As String
    Public Operators As String
    Public DataID As String
    Public datareport As String = ""
    Function Classsearch() As String
        Try
            Dim SectionStr As String = ""
            Using SmartSearch As New frmClasssearch
                If SmartSearch.ShowDialog = Windows.Forms.DialogResult.OK Then
                    SectionStr = SmartSearch.SectionStr
                End If
            End Using
            Return Sectionstr
        Catch ex As Exception
            Return ""
        End Try
    End Function
    Function Class_search() As String
        Try
            Dim SectionStr As String = ""
            Using SmartSearch As New frmClasssearch
                SmartSearch.ClassQry = "select Name  from Master_Class  Order BY ControllerName ,Name"
                If SmartSearch.ShowDialog = Windows.Forms.DialogResult.OK Then
                    SectionStr = SmartSearch.SectionStr
                End If
            End Using
            Return Sectionstr
        Catch ex As Exception
            Return ""
        End Try
    End Function
    Public Function Studentsearch() As String
        Try
            Dim ID$, IDS$, IdList$, AdmID$, AdmIDin$, Quoation$
            Dim OnlyTc As Integer
            ID = ""
            IDS = ""
            IdList = ""
            AdmID = ""
            Quoation = ""
            AdmIDin = ""
            Try
                OnlyTc = Val(MAINFORM.GENERAL_OPTIONS_1.Item("Stop_TC_Show"))
                If Abs(OnlyTc) = 1 Then
                    Dim Classid As Integer = SingleInteger("select ID from Master_Class Where Upper(Name)='TC'", False)
                    AdmID = " And Class<>'" & Classid & "'"
                End If
            Catch ex As Exception
            End Try
            Quoation = ""
            Using Smartsearch As New frmSEARCH
                Smartsearch.Query = "SELECT Top(50) ID,AdmissionNo as AdmNo,Name,RollNo,Gender,(Select Name from Master_Section Where S.Section=ID) as Class FROM MASTER_STUDENT s " & _
                                    " Where (RollNo Like '#values#%' or AdmissionNo Like '#values#%' or Name Like '#values#%') " & AdmID & " Order By AdmissionNo,RollNo"
                Smartsearch.AccessibleName = "Student"
                If Smartsearch.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Quoation = Smartsearch.Quota
                End If
            End Using
            Return Quoation
        Catch ex As Exception
            Return ""
        End Try
    End Function
    'FEESTYPE class wise 
    Sub BySection(ByVal Feestype As String)
        Try
            ConOpen()
            Dim Stud = Classsearch()
            If Stud = "'NO SECTION'" Or Stud = "" Then Exit Sub
            Dim Num As Integer = SingleInteger("Select Count(*) from Generalfees_Settings Where Feestype='" & Feestype & "'", False)
            Dim ColCount As Integer = SingleInteger("Select Count(*) from (select Distinct(Academicyear ) from Master_StudentClassfees Where Feestype='" & Feestype & "')T", False)
            Dim Qry As String = "With T as (Select (Select Name from Master_Company where ID=1) as School,(Select City from Master_Company where ID=1) as Address,'Report for " & Feestype & "' as ReportTitle, (Select ' '+Name +'('+AdmissionNo+')' from Master_Student Where S.Student=ID) AS Name, (Select AdmissionNo from Master_Student Where S.Student=ID) AS AdmissionNo, (Select Name from Master_Class Where (Select Class  from Master_Student Where S.Student =ID) =ID) AS Class, (Select ControllerName from Master_Class Where (Select Class  from Master_Student Where S.Student =ID) =ID) as CID,(Select Name from Master_Section Where ID=(Select Section from Master_Student Where S.Student =ID)) AS Section,Feestype ,FeesTerm,Balance,AcademicYear from Master_StudentClassfees S Where Balance <>0 And Feestype='" & Feestype & "' And (Select Name from Master_Section Where ID=(Select Section from Master_Student Where S.Student =ID)) In (" & Stud & "))Select * from T  Order By CID,Section,Name"
            Da = New SqlDataAdapter(Qry, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New Dataset
            Dim cryRpt As Object
            If Num * ColCount <= 12 Then
                cryRpt = New CRT_FeestypeBalance_P
            Else
                cryRpt = New CRT_FeestypeBalance_L
            End If
            Da.Fill(ds, "Feestypebalance")
            cryRpt.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = cryRpt
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    'FEES TYPE Class wise ByCustom
    Sub ByCustom(ByVal Feestype As String)
        Try
            ConOpen()
            Dim Stud = Classsearch()
            If Stud = "'NO SECTION'" Or Stud = "" Then Exit Sub
            Dim Num As Integer = SingleInteger("Select Count(*) from Generalfees_Settings Where Feestype In (" & Feestype & ")", False)
            Dim ColCount As Integer = SingleInteger("Select Count(*) from (select Distinct(Academicyear ) from Master_StudentClassfees Where Feestype In (" & Feestype & "))T", False)

            Dim typefees As String = Feestype.Replace("'", "")
            Dim Qry As String = "With T as (Select (Select Name from Master_Company where ID=1) as School,(Select City from Master_Company where ID=1) as Address,'Report for " & typefees & "' as ReportTitle, (Select ' '+Name +'('+AdmissionNo+')' from Master_Student Where S.Student=ID) AS Name, (Select AdmissionNo from Master_Student Where S.Student=ID) AS AdmissionNo, (Select Name from Master_Class Where (Select Class  from Master_Student Where S.Student =ID) =ID) AS Class, (Select ControllerName from Master_Class Where (Select Class  from Master_Student Where S.Student =ID) =ID) as CID,(Select Name from Master_Section Where ID=(Select Section from Master_Student Where S.Student =ID)) AS Section,Feestype ,FeesTerm,Balance,AcademicYear from Master_StudentClassfees S Where Balance <>0 And Feestype In (" & Feestype & ") And (Select Name from Master_Section Where ID=(Select Section from Master_Student Where S.Student =ID)) In (" & Stud & "))Select * from T  Order By CID,Section,Name"
            Da = New SqlDataAdapter(Qry, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New Dataset
            Dim cryRpt As Object
            If Num * ColCount <= 12 Then
                cryRpt = New CRT_FeestypeBalance_P
            Else
                cryRpt = New CRT_FeestypeBalance_L
            End If
            Da.Fill(ds, "Feestypebalance")
            cryRpt.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = cryRpt
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    'Total Fees Balance
    Sub ByTotalFees()
        Try
            ConOpen()
            Dim Stud = Classsearch()
            If Stud = "'NO SECTION'" Or Stud = "" Then Exit Sub
            Dim Qry As String = "With T as (Select (Select Name from Master_Company where ID=1) as School,(Select City from Master_Company where ID=1) as Address,'Report for All balance' as ReportTitle, (Select ' '+Name +'('+AdmissionNo+')' from Master_Student Where S.Student=ID) AS Name, (Select AdmissionNo from Master_Student Where S.Student=ID) AS AdmissionNo, (Select Name from Master_Class Where (Select Class  from Master_Student Where S.Student =ID) =ID) AS Class, (Select ControllerName from Master_Class Where (Select Class  from Master_Student Where S.Student =ID) =ID) as CID,(Select Name from Master_Section Where ID=(Select Section from Master_Student Where S.Student =ID)) AS Section,Feestype ,Feestype as FeesTerm,Balance,AcademicYear from Master_StudentClassfees S Where Balance <>0 And (Select Name from Master_Section Where ID=(Select Section from Master_Student Where S.Student =ID)) In (" & Stud & "))Select * from T  Order By CID,Section,Name"
            Da = New SqlDataAdapter(Qry, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New Dataset
            Dim cryRpt As Object
            cryRpt = New CRT_FeestypeBalance_alL
            Da.Fill(ds, "Feestypebalance")
            cryRpt.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = cryRpt
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
    Private Sub FeesClick_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click, ToolStripMenuItem2.Click, ToolStripMenuItem3.Click, ToolStripMenuItem4.Click, ToolStripMenuItem5.Click, ToolStripMenuItem6.Click, ToolStripMenuItem7.Click, ToolStripMenuItem8.Click, ToolStripMenuItem9.Click, BTN_addSection.Click, ToolStripMenuItem10.Click
        Dim Fees As String = sender.Text
        BySection(Fees)
    End Sub
    Private Sub BTN_Feesbalance_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Feesbalance.Click
        ByTotalFees()
    End Sub
    ' FEESTYPE FOR SEARCH'
    Function Feessearch() As String
        Try
            Dim Stud = ""
            Using Smartsearch As New frmClasssearch
                Smartsearch.Types = "Fees"
                Smartsearch.Query = "Select 'School Fees' as Data Union All Select 'Hostel Fees' Union All Select 'Bus Fees' Union All Select 'Book Fees' Union All Select 'Uniform Fees' Union All Select  'Extracurricular Fees' Union All Select 'Exam Fees' Union All Select 'Admission Fees'"
                If Smartsearch.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Stud = Smartsearch.SectionStr
                End If
            End Using
            Return Stud
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Function Feestermsearch() As String
        Try
            Dim Stud = ""
            Using Smartsearch As New frmClasssearch
                Smartsearch.Types = "Fees"
                Smartsearch.Query = "Select Feestype+'-'+Feesname  from Generalfees_settings order by Feestype,Feesname"
                If Smartsearch.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Stud = Smartsearch.SectionStr
                End If
            End Using
            Return Stud
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Sub ByCustomFeesterm()
        Try
            ConOpen()
            Dim sStud = Feestermsearch()
            If sStud = "'NO SECTION'" Or sStud = "" Then Exit Sub
            Dim typefees As String = sStud.Replace("'", "")
            Dim Stud = Class_search()
            If Stud = "'NO SECTION'" Or Stud = "" Then Exit Sub
            Dim Qry As String = "Select (Select Name from Master_Company where ID=1) as School,(Select City from Master_Company where ID=1) as Address,'Report for " & typefees & "'  as Report ,(Select Name  from Master_Student Where ID=M.Student ) as Student ,(Select AdmissionNo from Master_Student Where ID=M.Student ) as AdmissionNo ,(Select Name from Master_Class Where ID=(Select Class  from Master_Student where M.Student=ID) ) as Class ,(Select Name from Master_Section Where ID=(Select Section from Master_Student where M.Student=ID) ) as Section,Feestype+'-'+FeesTerm  as Feestype,Datename(Month,Startdate)+'-'+DATENAME (Year,Startdate) as Monthyear,isNull(Openingbalance,0)+Amount-IsNull(Discount,0) as Amount,'" & MAINFORM.Financialyear & "' as AcademicYear ,Balance ,(Select ControllerName From Master_Class Where ID=(Select Class from Master_Student Where ID=M.Student)) as CID  from Master_Studentclassfees M Where Feestype+'-'+FeesTerm In(" & sStud & ") And Balance<>0 And (Select Name From Master_Class Where ID=(Select Class from Master_Student Where ID=M.Student))  In (" & Stud & ") "
            Da = New SqlDataAdapter(Qry, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New Dataset
            Dim CryRpt As New Feestermbalances
            Da.Fill(ds, "Feesbalance")
            CryRpt.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = CryRpt
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub


    'customizing fees type'
    Private Sub BTN_Custom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Custom.Click
        Dim sStud = Feessearch()
        If sStud = "'NO SECTION'" Or sStud = "" Then Exit Sub
        ByCustom(sStud)
    End Sub
    Private Sub TermFees_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TermFees.Click
        ByCustomFeesterm()
    End Sub
    Private Sub BTN_Feessummary_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Feessummary.Click
        ByFeessummary()
    End Sub
    Sub ByFeessummary()
        Try
            ConOpen()
            Dim Stud = Class_search()
            If Stud = "'NO SECTION'" Or Stud = "" Then Exit Sub
            Dim Qry As String = "Select (Select Name from Master_Company where ID=1) as Schoolname,(Select City from Master_Company where ID=1) as Address1,(Select Address2 from Master_Company where ID=1) as Address2,'Report for " & Stud.ToString.Replace("'", "") & "'  as Report ,(Select AcademicYear  from Master_Student Where ID=M.Student ) as Batch ,(Select Name  from Master_Student Where ID=M.Student ) as Name ,(Select AdmissionNo from Master_Student Where ID=M.Student ) as AdmissionNo ,(Select Name from Master_Class Where ID=(Select Class  from Master_Student where M.Student=ID) ) as Class ,(Select Name from Master_Section Where ID=(Select Section from Master_Student where M.Student=ID) ) as Section,Sum(IsNull(OpeningBalance,0)+IsNull(Amount,0)) as FeesAmount,Sum(Discount) as AdjLess,0 as AddAdd ,Sum(ISNULL(Openingreceipt ,0) +ISNULL (Feesreceipt ,0)) as Paid,Sum(Balance) as Balance   from Master_StudentClassfees M  Where  (Select Name From Master_Class Where ID=(Select Class from Master_Student Where ID=M.Student))  In (" & Stud & ") Group By Student"
            Da = New SqlDataAdapter(Qry, Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds As New Dataset
            Dim CryRpt As New CRT_Feessummary
            Da.Fill(ds, "Feessummary")
            CryRpt.SetDataSource(ds)
            CrystalReportViewer1.ReportSource = CryRpt
        Catch Ex As Exception
            MsgBox(Ex.Message)
        End Try
    End Sub
End Class
