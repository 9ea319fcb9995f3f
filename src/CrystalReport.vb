' Builds and shows one Crystal Reports document in the form's viewer, picked by the report code
' the caller stores in the public string fields before the form loads. Loading the form runs the
' dispatcher, which calls one report method. Each method builds a SQL string from those fields,
' fills a DataSet through the shared adapter, binds it to a report object and assigns that object
' to CrystalReportViewer1. The two account reports first drop and recreate the database view
' View_Summarybalance, so that view always holds the filters of the most recent account report.
' Any error closes the connection and shows its message.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports System
Public Class CrystalReport
    ''' <summary>
    ''' Shared by every report method; each method replaces it with a new adapter for its own query,
    ''' so it only holds the last query run.
    ''' </summary>
    Dim Da As SqlDataAdapter
    Dim DT As DataTable
    ''' <summary>
    ''' Public inputs that the caller sets before the form loads; datareport holds the report code
    ''' that picks the report, and the textname fields carry the filters, whose meaning differs per
    ''' report.
    ''' </summary>
    Public Birthdate, Star, Gender, Community, Caste, Searchstar, Resultstar, Operators, DataID, datareport As String
    ''' <summary>
    ''' fromdate and todate feed the SQL date filters, while vfromdate and vtodate appear only in
    ''' heading text and in the transfer certificate date.
    ''' </summary>
    Public textname1, textname2, textname3, textname4, textname5, textname6, tomonth, frommonth, fromdate, todate, textname, vfromdate, vtodate As String
    Public reportname, reportid As String

    ''' <summary>
    ''' Blanks the fields the report methods read most, so the code comparisons and the embedded
    ''' filters start from empty text rather than Nothing; fields not assigned here start as
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        Me.datareport = ""
        Me.textname1 = ""
        Me.textname2 = ""
        Me.textname3 = ""
        Me.textname4 = ""
        Me.textname5 = ""
        Me.textname6 = ""
        Me.fromdate = ""
        Me.todate = ""
        Me.textname = ""
        Me.vfromdate = ""
        Me.vtodate = ""
        reportname = ""
        reportid = ""

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Doubles each single quote so a value stays one SQL string literal when placed between
    ''' quotes, e.g. O'Neil becomes O''Neil; values are always embedded this way, never sent as
    ''' parameters.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Maps the report code in datareport to one report method; two code pairs share a method that
    ''' reads datareport again to choose credit or debit, and the transfer certificate gets "10" or
    ''' "12" to choose its layout. An unknown code runs nothing and leaves the viewer empty.
    ''' </summary>
    Private Sub TITLELabel_Click()
        If datareport = "M10_1_5" Then
            Call Daybook()
        ElseIf datareport = "M10_9_1" Or datareport = "M10_9_3" Then
            Call Incomesummary()
        ElseIf datareport = "M10_9_2" Or datareport = "M10_9_4" Then
            Call Incomebalance()
        ElseIf datareport = "M10_4_2" Then
            Call Transfercertificate("10")
        ElseIf datareport = "M10_4_3" Then
            Call AdmissionLedger()
        ElseIf datareport = "M10_4_5" Then
            Call Attendancereport()
        ElseIf datareport = "M10_4_6" Then
            Call IN_Attendancereport()
        ElseIf datareport = "M10_4_7" Then
            Call Feespendingreport()
        ElseIf datareport = "M10_4_8" Then
            Call Bonofidecertificate()
        ElseIf datareport = "M10_1_6" Then
            Call Studentlist()
        ElseIf datareport = "M10_4_9" Then
            Call Dailyactivities()
        ElseIf datareport = "M10_4_10" Then
            Call Extraactivities()
        ElseIf datareport = "M10_4_11" Then
            Call Marklist()
        ElseIf datareport = "M10_4_12" Then
            Call studentMarklist()
        ElseIf datareport = "M10_4_13" Then
            Call payrollREPORT()
        ElseIf datareport = "M10_4_14" Then
            Call staffattendanceREPORT()
        ElseIf datareport = "M10_4_15" Then
            Call Transfercertificate("12")
        ElseIf datareport = "M10_4_16" Then
            Call Attendace_Certificate()
        ElseIf datareport = "M10_4_17" Then
            Call Conduct_Certificate()
        End If
    End Sub

    ''' <summary>
    ''' Brings the main form back into view whenever this report window closes.
    ''' </summary>
    Private Sub Marriagereport_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MAINFORM.Show()
    End Sub

    ''' <summary>
    ''' Salary report for one month: rows come from Staffpayroll filtered by frommonth, while
    ''' fromdate only supplies the month name and year shown in the Reportdata heading.
    ''' </summary>
    Sub payrollREPORT()
        Try

            Dim SqlStr As String
            ' Company name and address come from Master_Company row ID 1 and repeat on every row
            ' so the report can print them in its header; if fromdate falls in March, Reportdata
            ' reads "Salary Report for March-" followed by the year.
            SqlStr = "SELECT (Select Name from Master_Account Where M.account=id ) as Staffname,(Select Name from Master_Company Where ID=1 ) as Companyname,(Select Address1  from Master_Company Where ID=1 ) as Address1,(Select Address2  from Master_Company Where ID=1 ) as Address2,'Salary Report for '+Datename(Month,'" & SqlText(Me.fromdate) & "') +'-'+Convert(NVarchar(20),Year('" & SqlText(Me.fromdate) & "')) as Reportdata,Account,Day,Present  FROM Staffpayroll M   Where Monthnames='" & SqlText(frommonth) & "'"

            Da = New SqlDataAdapter(SqlStr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds1 As New Dataset
            Dim cryRpt As New CRTPayroll
            ' The table name given to Fill is the name under which these rows sit in the DataSet
            ' handed to the report.
            Da.Fill(ds1, "Staffpayroll")
            cryRpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = cryRpt
        Catch ex As Exception
            ' Any failure above ends here: the connection is closed, the error message is shown, and the
            ' viewer keeps its previous source because ReportSource is assigned last.
            General_Class.ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same query and binding as payrollREPORT, but reads Staffattendance and titles the heading as
    ''' an attendance report.
    ''' </summary>
    Sub staffattendanceREPORT()
        Try
            Dim SqlStr As String
            SqlStr = "SELECT (Select Name from Master_Account Where M.account=id ) as Staffname,(Select Name from Master_Company Where ID=1 ) as Companyname,(Select Address1  from Master_Company Where ID=1 ) as Address1,(Select Address2  from Master_Company Where ID=1 ) as Address2,'Attendance Report for '+Datename(Month,'" & SqlText(Me.fromdate) & "') +'-'+Convert(NVarchar(20),Year('" & SqlText(Me.fromdate) & "')) as Reportdata,Account,Day,Present  FROM Staffattendance M Where Monthnames='" & SqlText(Me.frommonth) & "'"
            Da = New SqlDataAdapter(SqlStr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds1 As New Dataset
            Dim cryRpt As New CRTAttendance
            Da.Fill(ds1, "Staffattendance")
            cryRpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = cryRpt
        Catch ex As Exception
            General_Class.ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the report as soon as the form loads, so every public field has to be set before the
    ''' form is shown.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call TITLELabel_Click()
    End Sub
    ''' <summary>
    ''' Student report: selects rows whose admission number, class or section matches textname1,
    ''' textname2 or textname3. Because the tests are joined with OR, an empty field matches rows
    ''' whose column is empty.
    ''' </summary>
    Sub Daybook()
        Try
            Dim sqlstr As String
            General_Class.ConOpen()
            sqlstr = "Select * From VIEW_Student_Master Where (AdmissionNo='" & SqlText(textname1) & "') or (Class='" & SqlText(textname2) & "') or (Section='" & SqlText(textname3) & "')"
            Da = New SqlDataAdapter(sqlstr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds1 As New Dataset
            Dim cryrpt As New CRTStudent
            Da.Fill(ds1, "VIEW_Student_Master")
            cryrpt.SetDataSource(ds1)


            ' The ledger, balance and short-attendance queries add three more tables to the same
            ' ds1 and bind it to a second report object; only cryrpt is given to the viewer.
            sqlstr = "Select * From View_Studentledgerinfo "
            Da = New SqlDataAdapter(sqlstr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim CRTStudentledger As New CRTStudentledger
            Da.Fill(ds1, "View_Studentledgerinfo")
            CRTStudentledger.SetDataSource(ds1)


            sqlstr = "Select * From View_Studentbalance "
            Da = New SqlDataAdapter(sqlstr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Da.Fill(ds1, "View_Studentbalance")
            CRTStudentledger.SetDataSource(ds1)


            sqlstr = "Select * From Shortattendance "
            Da = New SqlDataAdapter(sqlstr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Da.Fill(ds1, "Shortattendance")
            CRTStudentledger.SetDataSource(ds1)

            CrystalReportViewer1.ReportSource = cryrpt
        Catch ex As Exception
            General_Class.ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Per-account income or expense report. Code M10_9_2 sums the CREDIT column under an income
    ''' heading and M10_9_4 sums DEBIT under an expense heading; the report reads a view rebuilt on
    ''' each call with these values written into its text.
    ''' </summary>
    Sub Incomebalance()
        Try
            General_Class.ConOpen()
            Dim sqlstr, WHERESTR, GroupBy, AccountHead As String
            WHERESTR = ""
            AccountHead = ""
            ' The old view is dropped first because CREATE VIEW cannot replace a view of the same
            ' name.
            General_Class.Cmd_Execute("DROP View [dbo].[View_Summarybalance]")
            If Me.datareport = "M10_9_2" Then
                WHERESTR = "CREDIT"
                AccountHead = MAINFORM.Usertype.Text & " INCOME STATEMENTS FROM " & Me.vfromdate & " TO " & Me.vtodate
            ElseIf Me.datareport = "M10_9_4" Then
                WHERESTR = "DEBIT"
                AccountHead = MAINFORM.Usertype.Text & " EXPENSE STATEMENTS FROM " & Me.vfromdate & " TO " & Me.vtodate
            End If
            GroupBy = ""
            GroupBy = GroupBy & "CREATE View View_Summarybalance as "
            GroupBy = GroupBy & " Select Name,Groupname,(Select Name from Master_Company Where ID=1) as Schoolname,(Select Address1 from Master_Company Where ID=1) as SchoolAddress1,(Select Address2 from Master_Company Where ID=1) as SchoolAddress2 ,"
            GroupBy = GroupBy & " ABS(Openingbalance) as Openingbalance"
            GroupBy = GroupBy & " ,Amount"
            GroupBy = GroupBy & " ,Balance  ,'" & SqlText(AccountHead) & "' As Ledger "
            GroupBy = GroupBy & " From ("
            GroupBy = GroupBy & " Select  Name,Parent as Groupname,"

            ' Three sums per account: Openingbalance covers entries before fromdate, Amount covers
            ' fromdate to todate inclusive, and Balance covers everything up to todate. E.g. 100
            ' credited before the range and 50 inside it gives 100, 50 and 150.
            GroupBy = GroupBy & " (Select abs(IsNull(SUM(" & WHERESTR & "),0))  From S_AccountLedger Where DATE<'" & SqlText(Me.fromdate) & "' and  Mp.ID=AccountID and Usertype='" & SqlText(MAINFORM.Usertype.Text) & "' ) as Openingbalance,"
            GroupBy = GroupBy & " (Select abs(IsNull(SUM(" & WHERESTR & "),0)) From S_AccountLedger Where DATE Between '" & SqlText(Me.fromdate) & "' and '" & SqlText(Me.todate) & "' " & _
                                " and  Mp.ID=AccountID and Usertype='" & SqlText(MAINFORM.Usertype.Text) & "') as Amount,"
            GroupBy = GroupBy & " (Select abs(IsNull(SUM(" & WHERESTR & "),0))  From S_AccountLedger Where DATE <= '" & SqlText(Me.todate) & "'  and Mp.ID=AccountID  and Usertype='" & SqlText(MAINFORM.Usertype.Text) & "') as Balance"
            ' Only non-group accounts outside account types 401 to 411 and type 1 are kept, and
            ' accounts whose Balance is 0 are dropped.
            GroupBy = GroupBy & " from Master_Account mp Where IsGroup=0 and Accounttype not between 401 and 411 AND Accounttype<>1) T Where Balance<>0"
            ' The view is a database object, so it keeps this call's dates, user type and heading
            ' until the next account report rebuilds it.
            General_Class.Cmd_Execute(GroupBy)
            sqlstr = "SELECT Name ,Groupname,Ledger,Schoolname,SchoolAddress1,SchoolAddress2,Openingbalance,Amount,Balance FROM View_Summarybalance"
            Da = New SqlDataAdapter(sqlstr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds1 As New Dataset
            Dim cryrpt As New CRTAccount
            Da.Fill(ds1, "View_Summarybalance")
            cryrpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = cryrpt
        Catch ex As Exception
            General_Class.ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Group-level version of Incomebalance: codes M10_9_1 and M10_9_3 choose CREDIT or DEBIT in
    ''' the same way, but the view adds up the account figures per parent group.
    ''' </summary>
    Sub Incomesummary()
        Try
            General_Class.ConOpen()
            Dim sqlstr, WHERESTR, GroupBy, AccountHead As String
            WHERESTR = ""
            AccountHead = ""
            General_Class.Cmd_Execute("DROP View [dbo].[View_Summarybalance]")
            If Me.datareport = "M10_9_1" Then
                WHERESTR = "CREDIT"
                AccountHead = MAINFORM.Usertype.Text & " INCOME STATEMENTS FROM " & Me.vfromdate & " TO " & Me.vtodate
            ElseIf Me.datareport = "M10_9_3" Then
                WHERESTR = "DEBIT"
                AccountHead = MAINFORM.Usertype.Text & " EXPENSE STATEMENTS FROM " & Me.vfromdate & " TO " & Me.vtodate
            End If

            GroupBy = ""

            ' Name repeats Groupname so that both account views expose the same columns and the
            ' SELECT below can read either one.
            GroupBy = GroupBy & " create View [dbo].[View_Summarybalance] as "
            GroupBy = GroupBy & " Select Groupname as Name,Groupname,(Select Name from Master_Company Where ID=1) as Schoolname,(Select Address1 from Master_Company Where ID=1) as SchoolAddress1,(Select Address2 from Master_Company Where ID=1) as SchoolAddress2 ,"
            GroupBy = GroupBy & " ABS(sum(Openingbalance)) as Openingbalance"
            GroupBy = GroupBy & " ,abs(sum(Amount)) as Amount"
            GroupBy = GroupBy & " ,abs(sum(Balance)) as Balance ,'" & SqlText(AccountHead) & "' As Ledger "
            GroupBy = GroupBy & " From ("
            GroupBy = GroupBy & " Select Name,Parent as Groupname,"
            GroupBy = GroupBy & " (Select abs(IsNull(SUM(" & WHERESTR & "),0))  From S_AccountLedger Where DATE<'" & SqlText(Me.fromdate) & "' and Mp.ID=AccountID  and Usertype='" & SqlText(MAINFORM.Usertype.Text) & "' ) as Openingbalance,"
            GroupBy = GroupBy & " (Select abs(IsNull(SUM(" & WHERESTR & "),0)) From S_AccountLedger Where DATE Between '" & SqlText(Me.fromdate) & "' and '" & SqlText(Me.todate) & "' and Mp.ID=AccountID  and Usertype='" & SqlText(MAINFORM.Usertype.Text) & "') as Amount,"
            GroupBy = GroupBy & " (Select abs(IsNull(SUM(" & WHERESTR & "),0))  From S_AccountLedger Where DATE <= '" & SqlText(Me.todate) & "' and Mp.ID=AccountID  and Usertype='" & SqlText(MAINFORM.Usertype.Text) & "') as Balance"
            ' Unlike the per-account view there is no IsGroup filter here. Zero-balance accounts
            ' are removed before grouping; e.g. two accounts under "Fees" with balances 30 and 70
            ' give one row with Balance 100.
            GroupBy = GroupBy & " from Master_Account mp where Accounttype not between 401 and 411  AND Accounttype<>1)T Where Balance<>0 Group By Groupname"

            General_Class.Cmd_Execute(GroupBy)
            sqlstr = "SELECT Name ,Groupname,Ledger,Schoolname,SchoolAddress1,SchoolAddress2,Openingbalance,Amount,Balance FROM View_Summarybalance"
            Da = New SqlDataAdapter(sqlstr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds1 As New Dataset
            Dim cryrpt As New CRTAccountsummary
            Da.Fill(ds1, "View_Summarybalance")
            cryrpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = cryrpt
        Catch ex As Exception
            General_Class.ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Transfer certificate; STR "10" or "12" picks the layout, and a register-number range picks
    ''' the register variant of that layout.
    ''' </summary>
    Sub Transfercertificate(ByVal STR As String)
        Dim Fields As String = ""
        Try
            ' The column list is read from the table and lowercased so that the certificatedate
            ' column can be swapped for the literal vfromdate under the name CertificateDate. If
            ' this step fails Fields stays empty, the SELECT below cannot run, and its Catch shows
            ' the error.
            Fields = General_Class.Get_Columns("TransferCertificate")
            Fields = Fields.ToLower.Replace("certificatedate", "'" & SqlText(vfromdate) & "' as CertificateDate")
        Catch ex As Exception
        End Try
        Dim SubQstr As String = ""
        ' Val turns non-numeric text into 0, so the range is added only when both bounds are
        ' non-zero numbers; e.g. 100 and 120 add every row with Registerno from 100 through 120
        ' and sort by Registerno, then Admissionno.
        If Val(textname4) <> 0 And Val(textname5) <> 0 Then
            SubQstr = "  Or (Registerno Is Not Null And Registerno <>'' And CONVERT(Bigint,Registerno) Between " & Val(textname4) & " And " & Val(textname5) & ") Order By Registerno,Admissionno "

        End If
        Try
            General_Class.ConOpen()
            Dim sqlstr As String
            sqlstr = "Select " & Fields & " From TransferCertificate H Where (AdmissionNo='" & SqlText(textname1) & "') or (Class='" & SqlText(textname2) & "') or (Section='" & SqlText(textname3) & "') " & SubQstr
            Da = New SqlDataAdapter(sqlstr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds1 As New Dataset
            Dim cryrpt As Object
            ' A non-empty SubQstr means a range was given, which chooses the register layout.
            If STR = "10" Then
                If SubQstr <> "" Then
                    cryrpt = New CRTTransfercerticateReg
                Else
                    cryrpt = New CRTTransfercerticate
                End If
            ElseIf STR = "12" Then
                If SubQstr <> "" Then
                    cryrpt = New CRTTransfercerticate12Reg
                Else
                    cryrpt = New CRTTransfercerticate12
                End If
            End If
            Da.Fill(ds1, "TransferCertificate")
            cryrpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = cryrpt
        Catch ex As Exception
            General_Class.ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Admission register for the academic year held in textname1, which also goes into the
    ''' Financialyear heading.
    ''' </summary>
    Sub AdmissionLedger()
        Try
            General_Class.ConOpen()
            Dim sqlstr As String
            ' Row_Number numbers the rows 1, 2, 3 in admission-number order, and CONVERT style 103
            ' formats dates as dd/mm/yyyy.
            sqlstr = "Select Row_Number() Over (Order by AdmissionNo) as  SNo,AdmissionNo,'REGISTER OF ADMISSIONS AND WITHDRAWALS OF " & SqlText(Me.textname1) & "' as Financialyear,Name,Father + '  ' + Mother as FMName,Permanentaddress,Fatherdetails as Occupation,CourseDetails1 + ' '+Course1 as Previouseschool,CONVERT(NVarchar(20),AdmissionDate  ,103) as AdmissionDate,CONVERT(NVarchar(20),DOB,103)+' ['+ISNULL(DOBName,'')+']' as  DOB,'INDIAN' As Nationality,Religion,Caste,Subcaste,Mothertongue ,AdmissionClass ,MediumofInstruction   from Master_Student Where AcademicYear='" & SqlText(Me.textname1) & "' Order by AdmissionNo"
            Da = New SqlDataAdapter(sqlstr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds1 As New Dataset
            Dim cryrpt As New Admissionregistery

            Da.Fill(ds1, "AdmissionLedger")
            cryrpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = cryrpt
        Catch ex As Exception
            General_Class.ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Class attendance for the section in textname1 and the month taken from fromdate.
    ''' </summary>
    Sub Attendancereport()
        Try
            General_Class.ConOpen()
            Dim sqlstr As String

            ' fromdate is split on "/", and the Month key is built from the third part, a dash and
            ' the first part. Val drops leading zeros, so a first part of 07 becomes 7. Text with
            ' fewer than three parts makes the indexing throw, which the Catch reports.
            Dim result As String() = fromdate.Split(New Char() {"/"c})
            sqlstr = "Select * From Studentattendance Where  (Section='" & SqlText(Me.textname1) & "') And Month='" & Val(result(2)) & "-" & Val(result(0)) & "'"
            Da = New SqlDataAdapter(sqlstr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds1 As New Dataset
            Dim cryrpt As New Classattendance
            Da.Fill(ds1, "Studentattendance")
            cryrpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = cryrpt
        Catch ex As Exception
            General_Class.ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Students whose class matches textname1 or whose section matches textname2, sorted by section
    ''' and then GroupData.
    ''' </summary>
    Sub Studentlist()
        Try
            General_Class.ConOpen()
            Dim sqlstr As String
            Dim result As String() = fromdate.Split(New Char() {"/"c})
            sqlstr = "Select * From VIEW_Student_Master Where  (Class='" & SqlText(Me.textname1) & "') Or (Section='" & SqlText(Me.textname2) & "') Order By Section,GroupData"
            Da = New SqlDataAdapter(sqlstr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds1 As New Dataset
            Dim cryrpt As New Studentdata
            Da.Fill(ds1, "VIEW_Student_Master")
            cryrpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = cryrpt
        Catch ex As Exception
            General_Class.ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Pending fees for the fee head in textname2; an empty textname1 makes the class test compare
    ''' '' with '' and so returns every class.
    ''' </summary>
    Sub Feespendingreport()
        Try
            General_Class.ConOpen()
            Dim sqlstr As String
            sqlstr = "Select * From Consolidatefeespending Where  (Class='" & SqlText(Me.textname1) & "' or '" & SqlText(Me.textname1) & "'='') And Fees='" & SqlText(Me.textname2) & "'"
            Da = New SqlDataAdapter(sqlstr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds1 As New Dataset
            Dim cryrpt As New Feespending
            Da.Fill(ds1, "Consolidatefeespending")
            cryrpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = cryrpt
        Catch ex As Exception
            General_Class.ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Bonafide certificate for the admission number in textname1. The academic-year text goes into
    ''' the #accademic# placeholder of the stored description.
    ''' </summary>
    Sub Bonofidecertificate()
        Try
            General_Class.ConOpen()
            Dim sqlstr, STR As String
            ' textname3 wins when given. Otherwise the year comes from MAINFORM.Usertype.Tag, and
            ' if its part before "-" is the current year and the month is January to May, it
            ' becomes last year-this year. E.g. a tag starting with this year, read in March,
            ' gives (Y-1)-Y.
            STR = Me.textname3
            If STR = "" Then
                STR = MAINFORM.Usertype.Tag
                Try
                    Dim result As String() = STR.Split(New Char() {"-"c})
                    If Val(result(0)) = Now.Year Then
                        If Now.Month >= 1 And Now.Month <= 5 Then
                            STR = (Now.Year - 1).ToString & "-" & Now.Year.ToString
                        End If
                    End If
                Catch ex As Exception

                End Try

            End If
            sqlstr = "SELECT [AdmissionNo],[Headmaster],[Class],[Gender],[Section],[Schoolname],[Address1],[Address2],[Name] ,[RollNo],[AcademicYear],[Father],[Mother]  ,[Permanentaddress] ,[Presentaddress]  ,REPLACE([Descriptions],'#accademic#','" & SqlText(STR) & "') AS Descriptions FROM BONOFIDE Where (AdmissionNo='" & SqlText(Me.textname1) & "')"
            Da = New SqlDataAdapter(sqlstr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds1 As New Dataset
            Dim cryrpt As New Bonofide
            Da.Fill(ds1, "BONOFIDE")
            cryrpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = cryrpt
        Catch ex As Exception
            General_Class.ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Attendance certificate that uses the same academic-year rule and placeholder as
    ''' Bonofidecertificate, read from ATTENDANCECERTIFICATE.
    ''' </summary>
    Sub Attendace_Certificate()
        Try
            General_Class.ConOpen()
            Dim sqlstr, STR As String

            STR = Me.textname3
            If STR = "" Then
                STR = MAINFORM.Usertype.Tag
                Try
                    Dim result As String() = STR.Split(New Char() {"-"c})
                    If Val(result(0)) = Now.Year Then
                        If Now.Month >= 1 And Now.Month <= 5 Then
                            STR = (Now.Year - 1).ToString & "-" & Now.Year.ToString
                        End If
                    End If
                Catch ex As Exception

                End Try

            End If
            sqlstr = "SELECT [AdmissionNo],[Headmaster],[Class],[Gender],[Section],[Schoolname],[Address1],[Address2],[Name] ,[RollNo],[AcademicYear],[Father],[Mother]  ,[Permanentaddress] ,[Presentaddress]  ,REPLACE([Descriptions],'#accademic#','" & SqlText(STR) & "') AS Descriptions FROM ATTENDANCECERTIFICATE Where (AdmissionNo='" & SqlText(Me.textname1) & "')"
            Da = New SqlDataAdapter(sqlstr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds1 As New Dataset
            Dim cryrpt As New Attendancecertificate
            Da.Fill(ds1, "ATTENDANCECERTIFICATE")
            cryrpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = cryrpt
        Catch ex As Exception
            General_Class.ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Conduct certificate with the same academic-year rule as Bonofidecertificate, read from
    ''' CONDUCTCERTIFICATE.
    ''' </summary>
    Sub Conduct_Certificate()
        Try
            General_Class.ConOpen()
            Dim sqlstr, STR As String

            STR = Me.textname3
            If STR = "" Then
                STR = MAINFORM.Usertype.Tag
                Try
                    Dim result As String() = STR.Split(New Char() {"-"c})
                    If Val(result(0)) = Now.Year Then
                        If Now.Month >= 1 And Now.Month <= 5 Then
                            STR = (Now.Year - 1).ToString & "-" & Now.Year.ToString
                        End If
                    End If
                Catch ex As Exception

                End Try

            End If
            ' The nested REPLACE fills #accademic# first and then #personality# with textname2.
            sqlstr = "SELECT [AdmissionNo],[Headmaster],[Class],[Gender],[Section],[Schoolname],[Address1],[Address2],[Name] ,[RollNo],[AcademicYear],[Father],[Mother]  ,[Permanentaddress] ,[Presentaddress]  ,REPLACE(REPLACE([Descriptions],'#accademic#','" & SqlText(STR) & "'),'#personality#','" & SqlText(Me.textname2) & "') AS Descriptions FROM CONDUCTCERTIFICATE Where (AdmissionNo='" & SqlText(Me.textname1) & "')"
            Da = New SqlDataAdapter(sqlstr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds1 As New Dataset
            Dim cryrpt As New Conductcertificate
            Da.Fill(ds1, "CONDUCTCERTIFICATE")
            cryrpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = cryrpt
        Catch ex As Exception
            General_Class.ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Daily activities dated from fromdate to todate, both ends included by Between.
    ''' </summary>
    Sub Dailyactivities()
        Try
            General_Class.ConOpen()
            ' Fills textname2 from the main form's tag when it is empty; the field keeps that
            ' value on later calls.
            If Me.textname2 = "" Then
                Me.textname2 = MAINFORM.Usertype.Tag
            End If

            Dim sqlstr As String
            sqlstr = "SELECT Date,(sELECT nAME From Master_Company where ID=1) as Schoolname,(sELECT Address1  From Master_Company where ID=1) as Address1,(sELECT Address2  From Master_Company where ID=1) as Address2,[Time],[Head],[Message],[Remarks] FROM [Master_DaIlyactivities] Where Date Between '" & SqlText(fromdate) & "' and '" & SqlText(todate) & "'"
            Da = New SqlDataAdapter(sqlstr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds1 As New Dataset
            Dim cryrpt As New Dailyactivities
            Da.Fill(ds1, "Master_DaIlyactivities")
            cryrpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = cryrpt
        Catch ex As Exception
            General_Class.ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Activity log of the single student whose admission number is textname1, with the student
    ''' matched through Master_Student.ID.
    ''' </summary>
    Sub Extraactivities()
        Try
            General_Class.ConOpen()
            If Me.textname2 = "" Then
                Me.textname2 = MAINFORM.Usertype.Tag
            End If

            Dim sqlstr As String
            ' Studentname joins name, roll number, admission number and section name with +; with
            ' SQL Server's default settings a NULL in any part makes the whole value NULL.
            sqlstr = "SELECT Date,(sELECT 'Name:'+Name+',RollNo:'+RollNo+',AdmissionNo:'+AdmissionNo+',Class:'+(Select Name From master_Section Where ID=M.Section)   From Master_Student M where ID=S.Student) as Studentname,(sELECT nAME From Master_Company where ID=1) as Schoolname,(sELECT Address1  From Master_Company where ID=1) as Address1,(sELECT Address2  From Master_Company where ID=1) as Address2,[Time],[Head],[Message],[Remarks] FROM [Master_Studentactivities] S Where (select AdmissionNo From Master_Student Where ID=S.Student)='" & SqlText(Me.textname1) & "'"
            Da = New SqlDataAdapter(sqlstr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds1 As New Dataset
            Dim cryrpt As New Studentactivities
            Da.Fill(ds1, "Master_Studentactivities")
            cryrpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = cryrpt
        Catch ex As Exception
            General_Class.ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Mark list for exam textname1 and section textname2. The section name is first turned into
    ''' its Master_Section ID, because the view is filtered by ID.
    ''' </summary>
    Sub Marklist()
        Try
            General_Class.ConOpen()
            Dim sqlstr As String

            Dim result As String() = fromdate.Split(New Char() {"/"c})
            Dim sectionid As Integer = General_Class.SingleInteger("Select ID from Master_Section Where Name='" & SqlText(textname2) & "'", False)
            sqlstr = "SELECT 'REPORT FOR " & SqlText(textname1) & "  TO " & SqlText(textname2) & "' AS Reportname,(Select Name from Master_Company Where ID=1) as Schoolname,(Select Address1  from Master_Company Where ID=1) as Address1,(Select Address2  from Master_Company Where ID=1) as Address2,[Student],[Subject],[Minimum],[Maximum],[Mark],[Result] FROM [View_Studentmarklist] Where Exam='" & SqlText(textname1) & "'  And  Section='" & sectionid & "'"
            Da = New SqlDataAdapter(sqlstr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds1 As New Dataset
            Dim cryrpt As New CRTMarklist
            Da.Fill(ds1, "View_Studentmarklist")
            cryrpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = cryrpt
        Catch ex As Exception
            General_Class.ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    Sub studentMarklist()
        Try
            Dim Str As String
            General_Class.ConOpen()
            Dim Sqlstr As String

            Dim result As String() = fromdate.Split(New Char() {"/"c})

            ' The student's ID drives the filter, and a second lookup builds the heading text from
            ' admission number, name, roll number and class.
            Dim accountid As Integer = General_Class.SingleInteger("Select ID from Master_Student Where AdmissionNo='" & SqlText(textname1) & "'", False)
            Str = General_Class.SingleString("Select 'AdmissionNo:'+ AdmissionNo+' Name: '+ Name+ ' RollNo: '+RollNo + ' Class:'+(Select Name from Master_Section Where M.Section=ID) from Master_Student M Where AdmissionNo='" & SqlText(textname1) & "'")
            Sqlstr = "SELECT 'REPORT FOR " & SqlText(Str) & "' AS Reportname,Exam,(Select Name from Master_Company Where ID=1) as Schoolname,(Select Address1  from Master_Company Where ID=1) as Address1,(Select Address2  from Master_Company Where ID=1) as Address2,[Student],[Subject],[Minimum],[Maximum],[Mark],[Result] FROM [View_Studentmarklist] Where StudentID='" & accountid & "'"
            Da = New SqlDataAdapter(Sqlstr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds1 As New Dataset
            Dim cryrpt As New CRTStudentmarklist
            Da.Fill(ds1, "View_Studentmarklist")
            cryrpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = cryrpt
        Catch ex As Exception
            General_Class.ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' All attendance rows of the student whose admission number is textname1, shown in the
    ''' short-attendance layout.
    ''' </summary>
    Sub IN_Attendancereport()
        Try
            General_Class.ConOpen()
            Dim sqlstr As String

            Dim result As String() = fromdate.Split(New Char() {"/"c})
            sqlstr = "Select * From Studentattendance Where  (AdmissionNo='" & SqlText(textname1) & "')"
            Da = New SqlDataAdapter(sqlstr, General_Class.Con_Open)
            DT = New DataTable
            Da.Fill(DT)
            Dim ds1 As New Dataset
            Dim cryrpt As New shortattendancereports
            Da.Fill(ds1, "Studentattendance")
            cryrpt.SetDataSource(ds1)
            CrystalReportViewer1.ReportSource = cryrpt
        Catch ex As Exception
            General_Class.ConClosed()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the report-configuration form for this report's name and ID as a new tab in the main
    ''' form, titled with the report name.
    ''' </summary>
    Private Sub Config_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigToolStripMenuItem.Click
        Dim FRM As New GENERATE_REPORT
        FRM.REPORTNAME = Me.reportname
        FRM.REPORTID = Me.reportid
        FRM.Text = FRM.REPORTNAME
        MAINFORM.MDITAB.TabPages.Add(FRM)
    End Sub
End Class
