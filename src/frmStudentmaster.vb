Imports System.Data.SqlClient
''' <summary>The student list (Master_Student) that adds and edits students through frmSTUDENTDATA.</summary>
Public Class frmStudentmaster
    ''' <summary>Columns whose box keeps the value in Tag: dates as MM/dd/yyyy (Text shows dd/MM/yyyy), and ids (Text shows the name).</summary>
    Private Shared ReadOnly Dates() As String = {"AdmissionDate", "DOB", "BusJoinDate", "HostelJoindate", "ReleaveDate", "TCApplyDate", "TCDate"}
    Private Shared ReadOnly Ids() As String = {"Class", "Section", "BusRoute", "HostelRoomNo"}

    ''' <summary>Master_Student's columns and the boxes of the student dialog that hold them. Bus comes after BusRoute, so
    ''' that ticking buschk while filling finds the route already there.</summary>
    Private Function Boxes(ByVal F As frmSTUDENTDATA) As Dictionary(Of String, Control)
        Return New Dictionary(Of String, Control) From {{"AdmissionNo", F.Admissiontxt}, {"Name", F.Nametxt}, {"Tamilname", F.Tamilnametxt},
            {"RollNo", F.Rollnotxt}, {"AdmissionDate", F.ADatetxt}, {"AdmissionClass", F.AdmissionClass}, {"Gender", F.Gendertxt},
            {"DOB", F.DOBTxt}, {"Blood", F.Bloodtxt}, {"MailID", F.MailIDTxt}, {"Physicalstatus", F.Physicalstatustxt},
            {"IdentityMarks", F.Identity1Markstxt}, {"IDentityMarks2", F.Identity2Markstxt}, {"BusRoute", F.busroutetxt},
            {"BusJoinDate", F.Busjoindatetxt}, {"Bus", F.buschk}, {"HostelRoomNo", F.hostelroomtxt}, {"HostelJoindate", F.hosteljoindatetxt},
            {"Hostel", F.hostelchk}, {"Othertransport", F.Othertransporttxt}, {"Phone", F.Phonetxt}, {"City", F.Citytxt},
            {"Father", F.Fathertxt}, {"Fatherdetails", F.Fatherdetailstxt}, {"Mother", F.Mothertxt}, {"Motherdetails", F.Motherdetailstxt},
            {"Presentaddress", F.Presentaddresstxt}, {"Permanentaddress", F.Permanentaddresstxt}, {"ReleaveClass", F.Releaveclasstxt},
            {"ReleaveDate", F.Releavedatetxt}, {"Conduct", F.Conducttxt}, {"Promotion", F.Promotetxt}, {"TCApplyDate", F.TCAppliedtxt},
            {"TCDate", F.TCIssuedtxt}, {"Caste", F.Castetxt}, {"Subcaste", F.Subcastetxt}, {"Religion", F.Religiontxt},
            {"Mothertongue", F.Firstlanguagetxt}, {"MediumofInstruction", F.Mediumtxt}, {"Scholorship", F.Scholarshiptxt},
            {"Graduate", F.GraduateTxt}, {"Generalcourse", F.Generaltxt}, {"Vocationalcourse", F.Vocationaltxt}, {"RegisterNo", F.Registernotxt},
            {"TMRCodeNo", F.TMRCodeNotxt}, {"CertificateNo", F.CertificateNotxt}, {"Course1", F.Course1txt},
            {"CourseDetails1", F.Coursedetails1txt}, {"Emis", F.EMIStxt}, {"Markinfo", F.Marksinfotxt}, {"TC", F.TCChk},
            {"Marksheet", F.Marksheetchk}, {"Communitycertificate", F.CCertificatechk}, {"Birthcertificate", F.BCertificatechk},
            {"Study", F.Studytxt}, {"Aadhar", F.aadhartxt}, {"Income", F.Incometxt}, {"Class", F.LClass}, {"Section", F.LSection},
            {"Quota", F.LQuota}, {"AcademicYear", F.Accademicyeartxt}}
    End Function

    ''' <summary>A command on the program's connection, each of Values given as the parameter @key.</summary>
    Private Function Command(ByVal Sql As String, ByVal Values As Dictionary(Of String, Object)) As SqlCommand
        Dim CMD As New SqlCommand(Sql, Con_Open)
        For Each V In Values
            CMD.Parameters.AddWithValue("@" & V.Key, V.Value)
        Next
        Return CMD
    End Function

    Private Sub frmStudentmaster_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSUBPRODUCT()
    End Sub

    Private Sub frmStudentmaster_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    Sub LoadSUBPRODUCT()
        Dim DT As New DataTable
        ' ID is column 0 (hidden) and Name column 1. Only names starting with the typed filter are
        ' listed, at most 100 rows.
        Using DA As New SqlDataAdapter(Command("SELECT Top(100) ID,Name,AdmissionNo,RollNo,(Select Name From Master_Class Where ID=S.Class) as Class,(Select Name From Master_Section Where ID=S.Section) as Section,Gender,Father,Phone FROM Master_Student S Where Name Like @Name Order By ID", New Dictionary(Of String, Object) From {{"Name", TITLELabel.Text & "%"}}))
            DA.Fill(DT)
        End Using
        DGV.DataSource = DT
        Setcurrent("N")
        DGV.Focus()
    End Sub

    Private Sub DGV_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGV.KeyDown
        If e.KeyCode = Keys.Enter Then EditData()
        If e.KeyCode = Keys.Back Then
            Try
                ' On an empty filter Substring throws, so Backspace then does nothing.
                TITLELabel.Text = TITLELabel.Text.Substring(0, TITLELabel.Text.Length - 1)
                LoadSUBPRODUCT()
            Catch ex As Exception
            End Try
        End If
    End Sub

    Sub Setcurrent(Optional ByVal STR As String = "")
        Try
            DGV.Focus()
            DGV.Columns(0).Visible = False
            If STR = "" Then DGV.CurrentCell = DGV.Rows(0).Cells(1)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DGV_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEnter
        Try
            LName.Text = DGV.CurrentRow.Cells(1).Value
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DGV_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DGV.KeyPress
        ' Codes below 32, such as Enter and Backspace, are not added to the filter.
        If Asc(e.KeyChar) >= 32 And Asc(e.KeyChar) <= 128 Then
            TITLELabel.Text &= e.KeyChar
            LoadSUBPRODUCT()
        End If
    End Sub

    ''' <summary>Writes the student in F's boxes: an Insert when ID is 0, else an Update of that row. Returns the student's ID.</summary>
    Private Function Save(ByVal F As frmSTUDENTDATA, ByVal ID As Integer) As Integer
        Dim P As New Dictionary(Of String, Object)
        For Each B In Boxes(F)
            If TypeOf B.Value Is CheckBox Then
                P(B.Key) = CInt(CType(B.Value, CheckBox).CheckState)
            ElseIf Dates.Contains(B.Key) Then
                ' An unpicked date (no month in Tag) is stored as NULL.
                P(B.Key) = If(Val(B.Value.Tag) = 0, DBNull.Value, CObj(Date.ParseExact(B.Value.Tag, "MM/dd/yyyy", Nothing)))
            ElseIf Ids.Contains(B.Key) Then
                P(B.Key) = Val(B.Value.Tag)
            Else
                P(B.Key) = B.Value.Text
            End If
        Next
        ' The photo is written only when one was chosen (TImage.Tag holds its file).
        If F.TImage.Tag & "" <> "" Then P("Images") = IO.File.ReadAllBytes(F.TImage.Tag)
        If ID = 0 Then
            ' A new student is a new admission of the current year, as the promotion (frmClasschange) and
            ' the new-admission reports read it.
            P("AdmissionType") = "NEWADMISSION"
            P("CurrentACYear") = MAINFORM.Financialyear
        End If
        Dim Names() As String = P.Keys.ToArray
        If ID = 0 Then
            Command("Insert Into Master_Student(" & Join(Names, ",") & ")Values(@" & Join(Names, ",@") & ")", P).ExecuteNonQuery()
            Return SingleInteger("Select Max(ID) From Master_Student", False)
        End If
        P("ID") = ID
        Command("Update Master_Student Set " & Join(Names.Select(Function(N) N & "=@" & N).ToArray, ",") & " Where ID=@ID", P).ExecuteNonQuery()
        Return ID
    End Function

    Private Sub BTNNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNNew.Click
        Using FRM As New frmSTUDENTDATA
            FRM.Mode = "NEW"
            FRM.Accademicyeartxt.Text = MAINFORM.Financialyear
            If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                TITLELabel.Text = ""
                ' The new student's fee rows start as frmSTUDENTDATA's class change starts them.
                CMD_CLASSFEES_INSERT(Save(FRM, 0))
                LoadSUBPRODUCT()
            End If
        End Using
    End Sub

    Sub EditData()
        Try
            Dim ID As Integer = DGV.CurrentRow.Cells(0).Value
            Dim DT As New DataTable
            ' The names of the class, section, route and room come as <column>Name, for the boxes' Text.
            Using DA As New SqlDataAdapter(Command("Select S.*,(Select Name From Master_Class Where ID=S.Class) as ClassName,(Select Name From Master_Section Where ID=S.Section) as SectionName,(Select Name From Master_BusRoute Where ID=S.BusRoute) as BusRouteName,(Select Name From Master_Hostelroom Where ID=S.HostelRoomNo) as HostelRoomNoName From Master_Student S Where S.ID=@ID", New Dictionary(Of String, Object) From {{"ID", ID}}))
                DA.Fill(DT)
            End Using
            Dim R As DataRow = DT.Rows(0)
            Using FRM As New frmSTUDENTDATA
                FRM.Mode = "EDIT"
                FRM.id = ID
                FRM.LID.Text = ID
                FRM.oldclass = Val(R("Class") & "")
                For Each B In Boxes(FRM)
                    Dim V As Object = R(B.Key)
                    If IsDBNull(V) Then Continue For
                    If TypeOf B.Value Is CheckBox Then
                        CType(B.Value, CheckBox).Checked = (V = 1)
                    ElseIf Dates.Contains(B.Key) Then
                        B.Value.Tag = Format(V, "MM/dd/yyyy")
                        B.Value.Text = Format(V, "dd/MM/yyyy")
                    ElseIf Ids.Contains(B.Key) Then
                        B.Value.Tag = V
                        B.Value.Text = R(B.Key & "Name") & ""
                    Else
                        B.Value.Text = V
                    End If
                Next
                If Not IsDBNull(R("Images")) Then FRM.TImage.Image = Image.FromStream(New IO.MemoryStream(CType(R("Images"), Byte())))
                ' A new class, route or room brings its fee rows, as for a new student.
                If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then CMD_CLASSFEES_INSERT(Save(FRM, ID))
                ' Reloads even when the dialog is cancelled.
                LoadSUBPRODUCT()
            End Using
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DGV_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellDoubleClick
        EditData()
    End Sub

End Class
