' Keeps a grid of students flagged as admitted for a transfer certificate, grouped under month
' headings, and lets the user add, remove and edit them in the Master_Student table.
' LoadSUBPRODUCT rebuilds the grid from the database, and every add, remove or grid reload calls
' it again so the display follows the table. New entries get serial numbers one above the current
' year's highest, either singly by admission number or in bulk by a register-number range. Edits
' to Attendance or Conduct are written straight back by student ID, and errors in most handlers
' are swallowed, leaving the grid as it was.
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Collections
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Color


Public Class frmTCEntry
    


    Public Const WM_LBLKeyDown As Integer = 161
    Public Const HTCaption As Integer = 2
    Public Groupname As String = ""
    Public AccountType As String = ""
    Public TMembers As Integer = 0
    Public DTS As New DataTable
    Public Typeofdata As String = ""
    ''' <summary>
    ''' Maps a student ID to the grid row index where it was placed; the Contains check keeps the
    ''' first index recorded for an ID.
    ''' </summary>
    Dim DCList As New SortedList

    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a SQL string literal, and appending ""
    ''' turns Nothing into an empty string; for example O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal Value As Object) As String
        Return Replace(Value & "", "'", "''")
    End Function

    Private Sub TITLELabel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Sends the default window procedure a caption-hit mouse-down, so a left-drag on the
            ' label moves the form as if the title bar were dragged.
            Me.DefWndProc(Message.Create(Me.Handle, WM_LBLKeyDown, New IntPtr(HTCaption), IntPtr.Zero))
        End If
    End Sub

    Private Sub frmSTUDENTMASTER_KeyDown(ByVal sender As Object, ByVal e As Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.N Then

            End If
        End If
    End Sub

    Private Sub POINTSCUSTOMER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSUBPRODUCT("")
    End Sub
    ''' <summary>
    ''' Each record adds one grid row, and the first record of each year/month group adds one more
    ''' as a bold heading. Example: with two records in one month, rows 0, 1 and 2 hold the heading
    ''' and the two records, and RowNo ends at 3. Because the query sorts by TCDate descending, each
    ''' month's records are contiguous, so comparing with the previous label is enough to start a
    ''' new group. Any exception stops filling and leaves the rows built so far.
    ''' </summary>
    Sub LoadSUBPRODUCT(ByVal Str As String)
        Try
            Try
                DGV.Rows.Clear()
            Catch ex As Exception
            End Try

            Dim DT As New DataTable
            Dim RowNo As Integer = 0
            Dim PrevClass As String = ""
            ' A null TCDate is replaced before DATENAME, so such rows still get a group label
            ' instead of failing.
            DT = Get_Datatable("Select ID,SerialNo,datename(Year,IsNull(TCDate,''))+'/'+datename(MONTH ,IsNull(TCDate,'')) as Class,Name,AdmissionNo,Gender,Father,City ,RegisterNo,IsNull(Conduct,'') as Conduct,IsNull(Attendance,0) as Attendance from Master_Student M Where TCAdmitted=1 Order by TCDate Desc,Convert(Decimal(15,0),SerialNo) Desc  ")
            For i As Integer = 0 To DT.Rows.Count - 1
                DGV.Rows.Add()
                Dim Col As String = "Class"
                If PrevClass <> DT.Rows(i)(Col) Or i = 0 Then
                    DGV.Rows.Add()
                    DGV.Rows(RowNo).DefaultCellStyle.BackColor = Color.LightGreen
                    DGV.Rows(RowNo).DefaultCellStyle.ForeColor = Color.Brown
                    DGV.Rows(RowNo).Cells(SerialNo.Name).Value = DT.Rows(i)(Col)
                    ' The heading carries its first student's ID too, but its GEdit cell is never
                    ' set to "Remove", which is what the click and edit handlers check before
                    ' touching the database.
                    DGV.Rows(RowNo).Tag = DT.Rows(i)("ID")

                    DGV.Rows(RowNo).Cells(SerialNo.Name).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    DGV.Rows(RowNo).DefaultCellStyle.Font = New Font(DGV.Font, FontStyle.Bold)
                    RowNo = RowNo + 1

                End If
                PrevClass = DT.Rows(i)(Col)
                DGV.Rows(RowNo).Tag = DT.Rows(i)("ID")
                Dim ID As Integer = DGV.Rows(RowNo).Tag
                If Not DCList.Contains(ID) Then
                    DCList.Add(ID, RowNo)
                End If
                ' Row numbers in the header cell count records only, so heading rows do not shift
                ' the numbering.
                DGV.Rows(RowNo).HeaderCell.Value = (i + 1).ToString
                DGV.Rows(RowNo).Cells(SerialNo.Name).Value = DT.Rows(i)("SerialNo")
                DGV.Rows(RowNo).Cells(Admno.Name).Value = DT.Rows(i)("AdmissionNo")
                DGV.Rows(RowNo).Cells(SName.Name).Value = DT.Rows(i)("Name")
                DGV.Rows(RowNo).Cells(Fathername.Name).Value = DT.Rows(i)("Father")
                DGV.Rows(RowNo).Cells(Gender.Name).Value = DT.Rows(i)("Gender")
                DGV.Rows(RowNo).Cells(Place.Name).Value = DT.Rows(i)("City")
                DGV.Rows(RowNo).Cells(RegisterNo.Name).Value = DT.Rows(i)("RegisterNo")
                DGV.Rows(RowNo).Cells(Conduct.Name).Value = DT.Rows(i)("Conduct")
                DGV.Rows(RowNo).Cells(Attendance.Name).Value = DT.Rows(i)("Attendance")
                DGV.Rows(RowNo).Cells(GEdit.Name).Value = "Remove"
                RowNo = RowNo + 1
            Next
            DGV.Focus()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub DGV_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellClick
        Try
            ' A click on the column header gives row index -1, and the resulting exception is
            ' caught here.
            If DGV.Columns(e.ColumnIndex).Name = GEdit.Name Then
                If DGV.Rows(e.RowIndex).Cells(GEdit.Name).Value = "Remove" Then
                    RemoveStudent(Val(DGV.Rows(e.RowIndex).Tag))
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub frmSTUDENTMASTER_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        DGV.Focus()
    End Sub
    Sub RemoveStudent(ByVal ID As Integer)
        Try
            If MsgBox("Confirm To Remove?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Clearing TCAdmitted and both serial fields takes the student out of the grid
                ' query and makes them eligible again for the register-range add.
                Cmd_Execute("Update Master_Student Set TCAdmitted=0,TCAdmittedYear='',SerialNo='',TCSerialNo='' Where ID='" & ID & "'")
               
                LoadSUBPRODUCT("")
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub LStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LStatus.Click
        LoadSUBPRODUCT("")
    End Sub

    Private Sub BTN_AddClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_AddClass.Click
        Dim Admno = Studentsearch(False)
        If Admno = "" Then Exit Sub
        If MsgBox("Confirm To Add Student " & Admno & "?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' The next serial is the highest numeric serial of up to four characters for the
            ' current year plus one; if this year's highest is 37, the student gets 38 in both
            ' SerialNo and TCSerialNo.
            Dim SN As Integer = SingleInteger("Select Max(Convert(Decimal(15,0),SerialNo))  from Master_Student Where Len(SerialNo )<=4 And TCAdmittedYear='" & Now.Year & "'", False) + 1
            Cmd_Execute("Update Master_Student Set TCAdmitted=1,TCAdmittedYear='" & Now.Year & "',SerialNo='" & SN & "',TCSerialNo='" & SN & "' Where AdmissionNo='" & SqlText(Admno) & "'")
            LoadSUBPRODUCT("")
        End If
    End Sub
    Private Sub BTN_addSection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Class_Name As String = ""
        Dim ClassID As String = ""
        Using SearchForm As New frmSEARCH
            With SearchForm
                ' frmSEARCH fills the #values# placeholder with the typed text; cancelling the
                ' search ends the whole operation.
                .Query = "SELECT top(20) ID,Name as Class,Remarks,ControllerName  FROM [Master_Class] Where Name Like '#values#%'  Order By ID"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    Class_Name = .LName.Text
                    ClassID = .LName.Tag
                Else
                    Exit Sub
                End If
            End With
        End Using
        Using SectionForm As New frmADDSECTION
            With SectionForm
                .Classtxt.Text = Class_Name
                .Classtxt.Tag = ClassID
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' A section whose name already exists is skipped without a message, and the
                    ' inserted Class value is the class ID from the search form's tag, not its
                    ' name.
                    If SingleInteger("Select Count(*) From Master_Section Where Name='" & SqlText(.Nametxt.Text) & "'", False) = 0 Then
                        Cmd_Execute("Insert Into Master_Section(Name,Tutorname,RoomNo,RoomName,FloorName,Assert,Remarks,Class )Values('" & SqlText(.Nametxt.Text) & "','" & SqlText(.Tutortxt.Text) & "','" & SqlText(.RoomNotxt.Text) & "','" & SqlText(.RoomNametxt.Text) & "','" & SqlText(.Floortxt.Text) & "','" & SqlText(.Asserttxt.Text) & "','" & SqlText(.Remarkstxt.Text) & "','" & SqlText(.Classtxt.Tag) & "')")
                        LoadSUBPRODUCT("")
                    End If
                End If
            End With
        End Using
    End Sub
    Private Sub BTN_AddByRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_AddByRegister.Click
        ' Input such as 5-7 splits into two bounds; text without a dash exits, and a non-numeric
        ' bound becomes 0 through Val.
        Dim RegisterNo = InputBox("Enter RegisterNo Like 1-100 !", "Register No").ToString
        Dim Bits() As String = RegisterNo.Split("-")
        If Bits.Length < 2 Then Exit Sub
        Dim FRegisterNo As Integer = Val(Bits(0))
        Dim ERegisterNo As Integer = Val(Bits(1))
        ' BETWEEN includes both bounds, and only students whose TCSerialNo is null or zero are
        ' picked, in TCRegister order.
        Dim DT As DataTable = Get_Datatable("Select ID From Master_Student Where TCRegister Between " & FRegisterNo & " And  " & ERegisterNo & " And IsNull(TCSerialNo,0)=0 Order By TCRegister")
        ' Unlike the single add, this maximum leaves out students whose class is named 'TC'.
        Dim SN As Integer = SingleInteger("Select Max(Convert(Decimal(15,0),SerialNo))  from Master_Student M Where Len(SerialNo )<=4 And TCAdmittedYear='" & Now.Year & "' And (Select Name from Master_Class Where ID=M.Class)<>'TC'", False) + 1
        For i As Integer = 0 To DT.Rows.Count - 1
            ' Serials go up one per student in register order; with a maximum of 40 and three
            ' matches, they receive 41, 42 and 43.
            Cmd_Execute("Update Master_Student Set TCAdmitted=1,TCAdmittedYear='" & Now.Year & "',SerialNo='" & SN & "',TCSerialNo='" & SN & "' Where ID='" & DT.Rows(i)("ID") & "'")
            SN = SN + 1
        Next
        LoadSUBPRODUCT("")
    End Sub

    Private Sub DGV_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEndEdit
        Try
            ' Only student rows carry "Remove", so edits on heading rows never reach the database.
            If DGV.Rows(e.RowIndex).Cells(GEdit.Name).Value & "" <> "Remove" Then Exit Sub
            If DGV.Columns(e.ColumnIndex).Name = Attendance.Name Then
                ' Val turns non-numeric attendance text into 0 before it is stored.
                Cmd_Execute("Update Master_Student Set Attendance='" & Val(DGV.Rows(e.RowIndex).Cells(Attendance.Name).Value) & "' Where ID='" & Val(DGV.Rows(e.RowIndex).Tag) & "'")
            ElseIf DGV.Columns(e.ColumnIndex).Name = Conduct.Name Then
                Cmd_Execute("Update Master_Student Set Conduct='" & SqlText(DGV.Rows(e.RowIndex).Cells(Conduct.Name).Value) & "' Where ID='" & Val(DGV.Rows(e.RowIndex).Tag) & "'")
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
