Imports System.Data.SqlClient

Public Class MAINFORM
    Public Financialyear As String = ""
    ' The General_Settings rows by Description (SERIALNO_RECEIPT_BILL, DATEFIXED, MANUALDATE, Stop_TC_Show, ...).
    Public GENERAL_OPTIONS_1 As New Hashtable(StringComparer.OrdinalIgnoreCase)
    Public SERIALNO_RECEIPT_BILL As Integer = 0

    ''' <summary>Checks the user against Master_User and loads the options; False on a wrong name or password.</summary>
    Public Function SignIn(ByVal Name As String, ByVal Password As String) As Boolean
        Dim DT As New DataTable
        Using DA As New SqlDataAdapter("Select ID,UserType From Master_User Where Username=@Name And Password=@Password", Con_Open)
            DA.SelectCommand.Parameters.AddWithValue("@Name", Name)
            DA.SelectCommand.Parameters.AddWithValue("@Password", Password)
            DA.Fill(DT)
        End Using
        If DT.Rows.Count = 0 Then Return False
        Username.Text = Name
        Username.Tag = DT.Rows(0).Item("ID")
        Usertype.Text = DT.Rows(0).Item("UserType").ToString
        GENERAL_OPTIONS_1.Clear()
        For Each R As DataRow In Get_Datatable("Select Description,Value1 From General_Settings").Rows
            GENERAL_OPTIONS_1(R.Item("Description").ToString) = R.Item("Value1").ToString
        Next
        Financialyear = GENERAL_OPTIONS_1("FINANCIALYEAR")
        Usertype.Tag = Financialyear
        LFinancialyear.Text = Financialyear
        Return True
    End Function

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
        Do Until Username.Tag IsNot Nothing
            Dim Name As String = InputBox("User Name", "Sign in")
            If Name = "" Then Close() : Exit Sub
            Using PWD As New PASSWORDFORM
                If PWD.ShowDialog() <> Windows.Forms.DialogResult.OK Then Close() : Exit Sub
                If Not SignIn(Name, PWD.TextBox1.Text) Then MsgBox("Wrong Password!")
            End Using
        Loop
    End Sub

    Private Sub ShowList(ByVal F As Form)
        Using F
            F.ShowDialog()
        End Using
    End Sub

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
            Target.Tag = F.LName.Tag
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
            Target.Tag = Format(F.MCalender.SelectionStart.Date, "MM/dd/yyyy")
            Target.Text = Format(F.MCalender.SelectionStart.Date, "dd/MM/yyyy")
        End Using
        Return True
    End Function

    Private Sub Section_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim F As New frmSectionmaster
        If PickClass(F.LClass) Then ShowList(F) Else F.Dispose()
    End Sub

    Private Sub Promotion_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim F As New frmClasschange
        Dim OldClass As New Label
        If PickClass(OldClass) AndAlso PickClass(F.LClass) Then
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
        If Pick("With T as (Select 'CLASSFEES' as Groupname Union All Select 'BOOKFEES' Union All Select 'BUSFEES' Union All Select 'HOSTELFEES' Union All Select 'COMMONFEES' Union All Select 'INDIVIDUAL' Union All Select 'APPLICATIONFEES') Select 0 as ID,Groupname From T Where Groupname Like '#values#%'", F.LGroupname) Then
            F.LClass.Tag = "NULL"
            Select Case F.LGroupname.Text
                Case "BUSFEES", "HOSTELFEES", "COMMONFEES", "INDIVIDUAL", "APPLICATIONFEES"
                    ShowWork(F)
                    Exit Sub
            End Select
            ' frmFEESMASTER compares its class Tag with the text "NULL", so the picked ID goes in as text.
            If PickClass(F.LClass) Then F.LClass.Tag = CStr(F.LClass.Tag) : ShowWork(F) : Exit Sub
        End If
        F.Dispose()
    End Sub

    Private Sub Exam_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim F As New frmExammaster
        If Pick("Select ID,Name From Master_Exam Where Name Like '#values#%' Order By ID", F.LExamname) Then ShowWork(F) Else F.Dispose()
    End Sub

    Private Sub Dailyactivities_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim F As New frmDialyactivitis
        If PickDate(F.LDate) Then ShowList(F) Else F.Dispose()
    End Sub

    Private Sub Studentactivities_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim F As New frmMasterstudentactivitis
        If PickDate(F.LDate) AndAlso Pick("Select ID,Name,AdmissionNo,RollNo From Master_Student Where Name Like '#values#%' Or AdmissionNo Like '#values#%' Order By Name", F.LStudent) Then ShowList(F) Else F.Dispose()
    End Sub
End Class
