Partial Public Class frmCASHRECEIPT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves keyboard focus to the fees grid once the form is first displayed, so entry starts in
    ''' the grid rather than on the first tab-stop control.
    ''' </summary>
    Private Sub frmCASHRECEIPT_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        PGrid.Focus()
    End Sub

    ''' <summary>
    ''' Checks that a student is chosen and that every grid row has a fee particular. It stops at
    ''' the first gap, writes the reason to the status label and returns False; otherwise it returns
    ''' True. An empty grid passes, because the loop runs zero times.
    ''' </summary>
    Public Function Validation() As Boolean
        ' The chosen student's ID is kept in Nametxt.Tag. Val turns a missing or non-numeric tag
        ' into 0, which counts as no student.
        If Val(Nametxt.Tag) = 0 Then
            LStatus.Text = "Required Student..."
            Return False
        End If
        For I As Integer = 0 To PGrid.Rows.Count - 1
            If Val(PGrid.Rows(I).Cells("Particular").Tag) = 0 Then
                LStatus.Text = "Required Fees Particular..,Rows No:" & I
                Return False
            End If
        Next
        Return True
    End Function

    Private Sub BTNSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSearch.Click
        ' Loading a receipt appends rows to the grid, so loading is refused while any rows are
        ' present; otherwise two receipts would mix.
        If Not PGrid.Rows.Count = 0 Then LStatus.Text = "Please Clear/Save Data...," : Exit Sub
        Dim f As New SEARCHDIALOG
        f.Tag = "RECEIPT"
        ' Extra filter passed to the search dialog: only receipts dated on the form's current
        ' DateValue (formatted month first) and entered under the logged-in user's tag are listed.
        f.AccessibleDescription = " And Date='" & Format(DateValue, "MM/dd/yyyy") & "' And Username='" & Mainform.Username.Tag & "'"
        If f.ShowDialog = DialogResult.OK Then
            Get_Info(f.SEARCHTXT.Text)
        End If
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Loads every body line of voucher VNo, with its header fields repeated on each line. It fills
    ''' one grid row per line and switches the form to edit mode while handling the first line. If
    ''' an error occurs in the loop, loading stops and the message is shown, but rows already added
    ''' stay in the grid.
    ''' </summary>
    Sub Get_Info(ByVal VNo As String)
        Dim Dt As New DataTable
        ' Quotes in VNo are doubled before the value goes into the literal. The query left-joins
        ' body to header, so a body line with no header gets null header columns.
        Dt = Get_Datatable("Select FH.VNo,FH.Date,FH.Student,IsNull(PayerDetails,'') as PayerDetails,FH.Amount as Netamount,IsNull(Fh.Mode,'') as Mode,IsNull(Total,0) as Total,IsNull(Advance,0) as Advance,IsNull(Fh.Contra,0) as Contra,FH.Cashreceipt,FH.Cashrefund,FB.Studentfees,FB.Amount,FB.Classfees from Feesreceipt_Body FB Left Join Feesreceipt_Header FH On FB.VNo=FH.VNo Where FB.VNo='" & Replace(VNo, "'", "''") & "'")
        Try
            For I As Integer = 0 To Dt.Rows.Count - 1
                PGrid.Rows.Add()
                ' Header-level values are the same on every line, so they are applied once, from
                ' the first line.
                If I = 0 Then
                    Mode = "EDIT"
                    Dim StudentID As Integer = 0
                    Try
                        ' A null or non-numeric Student value leaves StudentID at 0 instead of
                        ' stopping the load.
                        StudentID = Dt.Rows(I).Item("Student")
                    Catch ex As Exception
                    End Try
                    SET_StudentDetails(StudentID)
                    Nametxt.Tag = StudentID
                    TVNo.Text = VNo
                    ' In edit mode the selection checkbox column is hidden and the Receipt amount
                    ' column is shown, so the current cell is placed on Receipt below.
                    PGrid.Columns(Chkselect.Name).Visible = False
                    PGrid.Columns(Receipt.Name).Visible = True
                    Try
                        LDDInfo.Text = Dt.Rows(I).Item("PayerDetails")
                    Catch ex As Exception
                    End Try
                    Try
                        If Receipt.Visible = True Then
                            PGrid.CurrentCell = PGrid.Rows(0).Cells("Receipt")
                        ElseIf Chkselect.Visible = True Then
                            PGrid.CurrentCell = PGrid.Rows(0).Cells(Chkselect.Name)
                        End If
                    Catch Ex11 As Exception
                    End Try
                    TDate.Text = Format(Dt.Rows(I).Item("Date"), "dddd dd,MMMM,yyyy")
                    DateValue = Dt.Rows(I).Item("Date")
                    Try
                        LAmount.Text = Dt.Rows(0).Item("Netamount")
                        LAmount.Text = Dt.Rows(0).Item("Total")
                        TCashreceipt.Text = Dt.Rows(0).Item("Cashreceipt")
                        ' The delete button becomes visible only if the three reads above succeed.
                        ' A failure in any of them leaves it hidden.
                        BTNDELETE.Visible = True
                    Catch ex As Exception
                    End Try
                End If
                Dim ClassFeesID As String = Replace(Dt.Rows(I).Item("Classfees").ToString, "'", "''")
                Dim StudentFeesID As String = Replace(Dt.Rows(I).Item("Studentfees").ToString, "'", "''")
                Dim ClassFees = SingleString("Select Name From Master_Classfees Where ID='" & ClassFeesID & "'")
                Dim StudentFees = SingleString("Select Description From Master_StudentClassfees Where ID='" & StudentFeesID & "'")
                ' Paid, Balance and Amount are read as currently stored for this student-fee ID,
                ' and Paid and Balance are adjusted below by this line's amount.
                Dim Paid As Decimal = SingleInteger("Select Paid From Master_StudentClassfees Where ID='" & StudentFeesID & "'", False)
                Dim Balance As Decimal = SingleInteger("Select Balance From Master_StudentClassfees Where ID='" & StudentFeesID & "'", False)
                Dim Amount As Decimal = SingleInteger("Select Amount From Master_StudentClassfees Where ID='" & StudentFeesID & "'", False)
                ' The row Tag holds the student-fee ID and the Particular cell Tag holds the
                ' class-fee ID. Validation requires the class-fee ID to be non-zero.
                PGrid.Rows(I).Tag = Dt.Rows(I).Item("Studentfees")
                PGrid.Rows(I).Cells("Particular").Value = ClassFees
                PGrid.Rows(I).Cells("Particular").Tag = Dt.Rows(I).Item("Classfees")
                PGrid.Rows(I).Cells("Description").Value = StudentFees
                PGrid.Rows(I).Cells("Amount").Value = Amount
                ' For ordinary fees, this line's amount is taken off Paid and added back to
                ' Balance. For example, stored Paid 700 and Balance 300 with a 200 line show Paid
                ' 500 and Balance 500. If the particular's name contains "advance" (in any case),
                ' Paid shows the line amount and Balance is left unset.
                If Not PGrid.Rows(I).Cells("Particular").Value.ToString.ToLower.Contains("advance") Then
                    PGrid.Rows(I).Cells("Paid").Value = Paid - Val(Dt.Rows(I).Item("Amount"))
                    PGrid.Rows(I).Cells("Balance").Value = Balance + Val(Dt.Rows(I).Item("Amount"))
                Else
                    PGrid.Rows(I).Cells("Paid").Value = Val(Dt.Rows(I).Item("Amount"))
                End If
                PGrid.Rows(I).Cells("Receipt").Value = Dt.Rows(I).Item("Amount")
                Try
                    ' The header's Contra value is the payment account. Its name from
                    ' MASTER_ACCOUNT is shown in black when it is "CASH IN HAND" and in orange-red
                    ' otherwise. This is repeated for every line, although all lines share the
                    ' header value.
                    LMode.Tag = Val(Dt.Rows(I).Item("Contra"))
                    LMode.Text = SingleString("SELECT Name  FROM MASTER_ACCOUNT WHERE ID='" & Val(LMode.Tag) & "'")
                    ' Stores the position of the contra ID within ModeList in the label's Name
                    ' property.
                    LMode.Name = ModeList.IndexOf(Val(LMode.Tag))
                    If LMode.Text = "CASH IN HAND" Then
                        LMode.ForeColor = Color.Black
                    Else
                        LMode.ForeColor = Color.OrangeRed
                    End If
                Catch ex As Exception
                End Try
                PGrid.Focus()
                RowSummations(I)
            Next
        Catch ex222 As Exception
            MsgBox(ex222.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deleting needs a password that matches at least one ADMIN user, then a Yes confirmation.
    ''' Body lines are removed first, then the header. The student's AdvancePayment is then
    ''' recomputed and the form is cleared.
    ''' </summary>
    Private Sub BTNDELETE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNDELETE.Click
        Using f As New PASSWORDFORM
            If f.ShowDialog = DialogResult.OK Then
                If 0 <> SingleInteger("select Count(*) from Master_User Where UserType ='ADMIN' And Password='" & Replace(f.TextBox1.Text, "'", "''") & "'", False) Then
                    If MsgBox("Confirm To Delete?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        Cmd_Execute("Delete from Feesreceipt_Body where VNo='" & Replace(TVNo.Text, "'", "''") & "'")
                        Cmd_Execute("Delete from Feesreceipt_Header where VNo='" & Replace(TVNo.Text, "'", "''") & "'")
                        ' This runs after the header delete, so the removed receipt's Advance is
                        ' no longer summed. If the student has no receipts left, SUM gives NULL.
                        Cmd_Execute("Update Master_Student Set AdvancePayment =(Select SUM(Advance) from Feesreceipt_Header Where Master_Student.ID=Student) Where ID='" & Val(Nametxt.Tag) & "'")
                        Clear()
                    End If
                Else
                    MsgBox("Wrong Password!")
                End If
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Picks a student through the generic search form and loads that student's fee assignments.
    ''' When option Stop_TC_Show is 1 or -1, students whose class is named TC are left out. Errors
    ''' are swallowed silently.
    ''' </summary>
    Private Sub BTNAdmissionNO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNAdmissionNO.Click
        Dim Str As String = ""
        Try
            Dim StopTCShow As Integer = Val(Mainform.GENERAL_OPTIONS_1("Stop_TC_Show"))
            If Math.Abs(StopTCShow) = 1 Then
                Dim TC_ClassID As Integer = SingleInteger("select ID from Master_Class Where Upper(Name)='TC'", False)
                Str = " And Class<>'" & TC_ClassID & "'"
            End If
        Catch ex As Exception
        End Try
        Try
            Using f As New frmSEARCH
                ' The search form replaces #values# with the typed text. The query matches the
                ' start of roll number, admission number or name and returns at most 50 rows.
                f.Query = "SELECT Top(50) ID,AdmissionNo as AdmNo,Name,RollNo,Gender,(Select Name from Master_Section Where S.Section=ID) as Class FROM MASTER_STUDENT s  Where (RollNo Like '#values#%' or AdmissionNo Like '#values#%' or Name Like '#values#%') " & Str & " Order By AdmissionNo,RollNo"
                f.AccessibleName = "Student"
                If f.ShowDialog = DialogResult.OK Then
                    Nametxt.Text = f.LName.Text()
                    Nametxt.Tag = f.LName.Tag
                    Studentfeesassign(Val(Nametxt.Tag))
                End If
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Narrows the choice in three steps: class, then a section of that class, then a student in
    ''' both. Cancelling a step exits, but selections already made stay in their textboxes.
    ''' </summary>
    Private Sub BTNStudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNStudent.Click
        Try
            ' ClassID is a String, so the 0 assignment becomes "0". SectionID is set only when a
            ' section is chosen.
            Dim ClassID As String = 0, CLASSNAME As String = "", SectionID As String, SECTIONname As String = ""
            Using Class_Frm As New frmSEARCH
                Class_Frm.Query = "SELECT top(20) ID,Name as Class,Remarks,ControllerName  FROM [Master_Class] Where Name Like '#values#%'  Order By ID"
                If Class_Frm.ShowDialog() = DialogResult.OK Then
                    CLASSNAME = Class_Frm.LName.Text()
                    ClassID = Class_Frm.LName.Tag
                    Classtxt.Text = CLASSNAME
                    Classtxt.Tag = ClassID
                Else
                    Exit Sub
                End If
            End Using
            Using Section_frm As New frmSEARCH
                Section_frm.Query = "SELECT top(20) ID,Name as Section,Tutorname,RoomNo,RoomName  FROM [Master_Section] Where Name Like '#values#%' and Class='" & ClassID & "' Order By ID"
                If Section_frm.ShowDialog = DialogResult.OK Then
                    SECTIONname = Section_frm.LName.Text()
                    SectionID = Section_frm.LName.Tag
                    SectionTXT.Text = SECTIONname
                    SectionTXT.Tag = SectionID
                Else
                    Exit Sub
                End If
            End Using
            Using STUDENT_FRM As New frmSEARCH
                STUDENT_FRM.Query = "SELECT Top(50) ID,AdmissionNo as AdmNo,Name,RollNo,Gender,(Select Name from Master_Section Where S.Section=ID) as Class FROM MASTER_STUDENT S Where (Name Like '#values#%' or RollNo Like '#values#%' or AdmissionNo Like '#values#%') and Class='" & ClassID & "' And Section='" & SectionID & "' Order By Name"
                STUDENT_FRM.AccessibleName = "Student"
                If STUDENT_FRM.ShowDialog = DialogResult.OK Then
                    Nametxt.Text = STUDENT_FRM.LName.Text()
                    Nametxt.Tag = STUDENT_FRM.LName.Tag
                    Studentfeesassign(Val(Nametxt.Tag))
                End If
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Printing goes through the shared save routine with mode "PRINT".
    ''' </summary>
    Private Sub BTNPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNPrint.Click
        BTNSave_Click(sender, e, "PRINT")
    End Sub

    Private Sub BTNReprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNReprint.Click
        Try
            Using f As New SEARCHDIALOG
                f.Tag = "RECEIPT"
                ' Uses the same date and user filter as BTNSearch_Click, so only the current day's
                ' receipts by this user can be reprinted.
                f.AccessibleDescription = " And Date='" & Format(DateValue, "MM/dd/yyyy") & "' And Username='" & Mainform.Username.Tag & "'"
                If f.ShowDialog = DialogResult.OK Then Set_PrintInfo(TSType.Text, f.SEARCHTXT.Text, False)
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Saves the grid layout under the name FEESRECEIPT. Columns not yet stored are inserted with
    ''' width, header, visibility and display order; stored ones get only their width updated.
    ''' </summary>
    Private Sub BTNSaveTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSaveTemplate.Click
        ' Stored starts True only if the grid has columns. The call is placed before AndAlso, so
        ' every command still runs, and any failure leaves the result False.
        Dim Stored As Boolean = PGrid.ColumnCount > 0, Gridname As String = "FEESRECEIPT"
        For I As Integer = 0 To PGrid.ColumnCount - 1
            If SingleInteger("Select Count(*) From GridAdjustment Where Field='" & PGrid.Columns(I).Name & "' And GridName='" & Gridname & "'", False) = 0 Then
                Stored = Cmd_Execute("Insert Into GridAdjustment(GridName,Field,Width,LabelName,Visiblity,Display_at)Values('" & Gridname & "','" & PGrid.Columns(I).Name & "','" & PGrid.Columns(I).Width & "','" & PGrid.Columns(I).HeaderText & "','" & PGrid.Columns(I).Visible & "','" & PGrid.Columns(I).DisplayIndex & "')") AndAlso Stored
            Else
                Stored = Cmd_Execute("Update GridAdjustment Set Width='" & PGrid.Columns(I).Width & "' Where Field='" & PGrid.Columns(I).Name & "' And GridName='" & Gridname & "'") AndAlso Stored
            End If
        Next
        If Stored = True Then MsgBox("Stored successfully") Else MsgBox("Stored failed")
    End Sub

    ''' <summary>
    ''' Clicking either label prompts for demand draft or cheque details. Cancelling the prompt
    ''' clears the label.
    ''' </summary>
    Private Sub LDDInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LDDInfo.Click, Label37DD.Click
        Try
            Dim str As String = InputBox("Enter Demand Draft/Cheque Details", "DD/Cheque")
            LDDInfo.Text = str
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
    End Sub

    ''' <summary>
    ''' The Save button calls the shared three-argument BTNSave_Click with an empty mode, where the
    ''' Print button passes "PRINT".
    ''' </summary>
    Private Sub BTNSave_ClickDefault(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNSave.Click
        BTNSave_Click(sender, e, "")
    End Sub
End Class
