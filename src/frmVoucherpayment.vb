''' <summary>
''' Records fee receipts (vouchers) for one student in the PGRID grid and saves them to
''' Voucher_Body. F5 or the student button opens a search; the chosen student's individual fee heads
''' load under a new voucher number, and a voucher found through the search button reloads its saved
''' rows. The grid keeps shared state in tags: the row Tag holds the Master_StudentClassfees ID, the
''' VNo cell Tag holds the Voucher_Body ID (0 for a new row), the VDate cell Tag holds the
''' month-first date built on save, and BTNStudent.Tag holds the student ID. A read-only trailing
''' row follows the data rows, and the loops that run to Count - 2 skip it.
''' </summary>
Public Class frmVoucherpayment
    Private Sub frmOpeningreceipt_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F5 Then
            Datainfo()
        End If
    End Sub
    ''' <summary>
    ''' Fills the grid from the saved lines of one voucher number, so that saving later updates
    ''' those lines by ID instead of inserting new ones.
    ''' </summary>
    Sub Get_Voucherinfo(ByVal VNo As String)
        Dim SDT As New DataTable
        PGRID.Rows.Clear()
        Dim ID As Integer = 0
        ' The subqueries follow Studentfees to Master_StudentClassfees to get the fee head ID, its
        ' name and its current balance. Single quotes in VNo are doubled so they stay inside the
        ' SQL literal.
        SDT = Get_Datatable("Select ID,VNo,Date,Student,(Select Classfees  From Master_StudentClassfees Where ID=B.Studentfees  ) as ClassfeesID ,(Select Name From Master_Classfees Where ID= (Select Classfees  From Master_StudentClassfees Where ID=B.Studentfees  )) as Description,Amount ,Studentfees,(Select Balance From Master_StudentClassfees   Where ID=B.Studentfees) as Balance,Remarks  from Voucher_Body B Where VNo='" & Replace(VNo & "", "'", "''") & "'")
        For i As Integer = 0 To SDT.Rows.Count - 1
            PGRID.Rows.Add()
            ID = Val(SDT.Rows(i).Item("Student"))
            PGRID.Rows(i).Cells("VNo").Value = VNo
            ' A non-zero Voucher_Body ID here makes the save step issue an UPDATE for this row.
            PGRID.Rows(i).Cells("VNo").Tag = SDT.Rows(i).Item("ID")
            PGRID.Rows(i).Cells("Particular").Value = SDT.Rows(i).Item("Description")
            PGRID.Rows(i).Cells("Particular").Tag = SDT.Rows(i).Item("ClassfeesID")
            ' Amount shows the stored balance less this voucher's amount. For example, a balance
            ' of 500 with a receipt of 200 shows 300.
            PGRID.Rows(i).Cells("Amount").Value = Val(SDT.Rows(i).Item("Balance")) - Val(SDT.Rows(i).Item("Amount"))
            Try
                ' If the date cannot be formatted, the error is swallowed and VDate stays empty.
                PGRID.Rows(i).Cells("VDate").Value = Format(SDT.Rows(i).Item("Date"), "dd/MM/yyyy")
            Catch ex As Exception
            End Try
            PGRID.Rows(i).Cells("Receipt").Value = Val(SDT.Rows(i).Item("Amount"))
            PGRID.Rows(i).Cells("Balance").Value = Val(SDT.Rows(i).Item("Balance"))
            PGRID.Rows(i).Cells("Remarks").Value = SDT.Rows(i).Item("Remarks")
            PGRID.Rows(i).Tag = SDT.Rows(i).Item("Studentfees")
            PGRID.Focus()
            PGRID.CurrentCell = PGRID.Rows(0).Cells("VDate")
        Next
        ' Adds the trailing read-only row. With no voucher lines it is row 0, and ID stays 0 for
        ' the student lookup below.
        PGRID.Rows.Add()
        PGRID.Rows(SDT.Rows.Count).ReadOnly = True
        PGRID.Rows(SDT.Rows.Count).DefaultCellStyle.BackColor = Color.AntiqueWhite
        ' ID comes from the last loaded line, so a voucher is taken to belong to one student.
        SET_StudentDetails(ID)
        Summations()
    End Sub
    ''' <summary>
    ''' Loads every INDIVIDUAL fee head of a student as a new, unsaved voucher line, with no date
    ''' and zero receipt.
    ''' </summary>
    Sub Studentfeesassign(ByVal stuid As Integer)
        Dim Classtype As String
        Dim SDT As New DataTable
        PGRID.Rows.Clear()
        Dim Userroletype As String = MAINFORM.Usertype.Text
        Classtype = " And Groupname='INDIVIDUAL'"
        Dim VNo As String
        ' Strips the "VN-" prefix, takes the highest number and adds 1. For example, VN-41 as the
        ' top entry gives VN-42.
        VNo = "VN-" & SingleInteger("select Max(Convert(BigInt,Replace(VNO,'VN-',''))) from Voucher_Body Where VNo Like 'VN-%'", False) + 1
        ' Outstanding amount = opening balance + amount - discount + penalty - paid, with each
        ' NULL counted as 0. For example, 100 + 1000 - 50 + 0 - 300 = 750.
        SDT = Get_Datatable("Select ID,(Select Name From Master_Classfees Where ID=s.Classfees ) as Classfees,Classfees as ClassfeesID,Description ,IsNull(Openingbalance,0)+Amount-IsNull(Discount,0)+ISNULL(Penaltyamount,0 )-IsNull(Paid,0) as Amount,IsNull(Paid,0) as Paid,Balance from Master_Studentclassfees s Where Student='" & stuid & "' " & Classtype & "  order by id")
        For i As Integer = 0 To SDT.Rows.Count - 1
            PGRID.Rows.Add()
            PGRID.Rows(i).Cells("VNo").Value = VNo
            ' Tag 0 marks the line as new, so the save step INSERTs it.
            PGRID.Rows(i).Cells("VNo").Tag = 0
            PGRID.Rows(i).Cells("Particular").Value = SDT.Rows(i).Item("Description")
            PGRID.Rows(i).Cells("Particular").Tag = SDT.Rows(i).Item("ClassfeesID")
            PGRID.Rows(i).Cells("Amount").Value = SDT.Rows(i).Item("Amount")
            Try
                PGRID.Rows(i).Cells("VDate").Value = ""
            Catch ex As Exception
            End Try
            PGRID.Rows(i).Cells("Receipt").Value = 0
            Try
                ' With a receipt of 0, Balance starts equal to Amount.
                PGRID.Rows(i).Cells("Balance").Value = Val(PGRID.Rows(i).Cells("Amount").Value) - Val(PGRID.Rows(i).Cells("Receipt").Value)
            Catch ex As Exception
            End Try
            PGRID.Rows(i).Cells("Remarks").Value = ""
            ' The row Tag carries the Master_StudentClassfees ID that is saved as Studentfees.
            PGRID.Rows(i).Tag = SDT.Rows(i).Item("ID")
            PGRID.Focus()
            PGRID.CurrentCell = PGRID.Rows(0).Cells("VDate")
        Next
        PGRID.Rows.Add()
        PGRID.Rows(SDT.Rows.Count).ReadOnly = True
        PGRID.Rows(SDT.Rows.Count).DefaultCellStyle.BackColor = Color.AntiqueWhite
        SET_StudentDetails(stuid)
        Summations()
    End Sub
    ''' <summary>
    ''' Fills the detail label and the student button text. The columns are read by position because
    ''' the query returns two columns named Name: item 9 is the class name and item 11 is the
    ''' section name.
    ''' </summary>
    Sub SET_StudentDetails(ByVal stuid As Integer)
        Dim DT As New DataTable
        LDetails.Text = ""
        BTNStudent.Text = ""
        DT = Get_Datatable("Select Father,Mother,IsNull(Convert(nVarchar(20),DOB,103),'') as DOB,Phone,Convert(nVarchar(20),AdmissionDate,103) as AdmissionDate,RollNo,Name,AdmissionNo,Class,(Select Name From Master_Class Where ID=s.Class) as Name,Section,(Select Name From Master_Section Where ID=s.Section) as Name From Master_Student s Where ID='" & stuid & "' ")
        For i As Integer = 0 To DT.Rows.Count - 1
            LDetails.Text = "Father :" & DT.Rows(i).Item(0)
            LDetails.Text &= "Name :" & DT.Rows(i).Item(6)
            LDetails.Text &= "Mother :" & DT.Rows(i).Item(1)
            LDetails.Text &= "     DOB :" & DT.Rows(i).Item(2)
            LDetails.Text &= "Phone :" & DT.Rows(i).Item(3)
            LDetails.Text &= "AdmissionDate :" & DT.Rows(i).Item(4)
            LDetails.Text &= "RollNO :" & DT.Rows(i).Item(5)
            LDetails.Text &= "Admission :" & DT.Rows(i).Item(7)
            LDetails.Text &= "Class :" & DT.Rows(i).Item(9)
            LDetails.Text &= "Section :" & DT.Rows(i).Item(11)
            ' The button shows AdmissionNo-RollNo-Name. If several rows came back, the last one
            ' would win.
            BTNStudent.Text = DT.Rows(i).Item(7) & "-" & DT.Rows(i).Item(5) & "-" & DT.Rows(i).Item(6)
        Next
    End Sub
    ''' <summary>
    ''' Totals the Receipt and Balance columns over every row, the trailing one included. Val turns
    ''' empty cells into 0.
    ''' </summary>
    Sub Summations()
        Dim Receipt, Balance As Decimal
        Receipt = 0 : Balance = 0
        For i As Integer = 0 To PGRID.Rows.Count - 1
            Receipt += Val(PGRID.Rows(i).Cells("Receipt").Value)
            Balance += Val(PGRID.Rows(i).Cells("Balance").Value)
        Next
        LReceipt.Text = Receipt
        LBalance.Text = Balance
    End Sub
    Sub Datainfo()
        Try
            Using FRM As New frmSEARCH
                ' frmSEARCH fills the #values# placeholder with the typed text, and the query
                ' matches it as a prefix of roll number, admission number or name.
                FRM.Query = "SELECT Top(50) ID,AdmissionNo,Name,RollNo,Gender FROM MASTER_STUDENT  Where (RollNo Like '#values#%' or AdmissionNo Like '#values#%' or Name Like '#values#%')  Order By AdmissionNo,RollNo"

                If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                    BTNStudent.Text = FRM.LName.Text
                    ' The tag returned by the search becomes the student ID that later saves write
                    ' into the Student column.
                    BTNStudent.Tag = FRM.LName.Tag
                    Studentfeesassign(Val(BTNStudent.Tag))
                End If
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub BTNStudent_Click(sender As System.Object, e As System.EventArgs) Handles BTNStudent.Click
        Datainfo()
    End Sub

    Private Sub BTNSave_Click(sender As System.Object, e As System.EventArgs) Handles BTNSave.Click
        Dim Success As Boolean = False
        Dim i, INCR As Integer
        INCR = 0
        ' At least one data row must have a date before anything is saved.
        For i = 0 To PGRID.Rows.Count - 2
            If PGRID.Rows(i).Cells("Vdate").Value <> "" Then
                INCR = 1

            End If
        Next
        If INCR = 0 Then
            MsgBox("ATLEAST ONE ROW CAN FILL DATE , OTHERWISE NEVER SAVE")
            Exit Sub
        End If
        i = 0
        ' Removes data rows that have no date. Stepping i back keeps the row that shifts into
        ' position i from being skipped. The loop stops once one data row is left (Count - 2 = 0),
        ' so that row stays even without a date.
        Do While i <= PGRID.Rows.Count - 2
            If PGRID.Rows.Count - 2 <> 0 Then
                If PGRID.Rows(i).Cells("Vdate").Value = "" Then
                    PGRID.Rows.RemoveAt(i)
                    i = i - 1
                End If
            Else
                Exit Do
            End If
            i = i + 1
        Loop
        For i = 0 To PGRID.Rows.Count - 2
            PGRID.Rows(i).ErrorText = ""
        Next

        ' After the pruning, only a surviving last row can still have a receipt but no date. This
        ' check stops such a row.
        For i = 0 To PGRID.Rows.Count - 2
            If Val(PGRID.Rows(i).Cells("Receipt").Value) <> 0 Then
                If PGRID.Rows(i).Cells("Vdate").Value = "" Then
                    PGRID.Rows(i).ErrorText = "Required Date.."
                    MsgBox(PGRID.Rows(i).ErrorText)
                    Exit Sub
                End If
            End If
        Next
        Dim Splt() As String
        Dim stdate As String
        Try
            ' Each date must be dd/MM/yyyy with day 1–31, month 1–12 and year 2010–2050, and the
            ' day must not exceed the days in that month. For example, 30/02/2024 fails because
            ' February 2024 has 29 days.
            For i = 0 To PGRID.RowCount - 2
                stdate = PGRID.Rows(i).Cells("VDate").Value
                If stdate Is Nothing Then
                    PGRID.Rows(i).ErrorText = " Error In DateFormat ||"
                    Exit Sub
                End If
                Dim MM = stdate.ToString
                Splt = MM.Split("/")
                If Splt.Length = 3 Then
                    If Val(Splt(0)) >= 1 And Val(Splt(0)) <= 31 And Val(Splt(1)) >= 1 And Val(Splt(1)) <= 12 And Val(Splt(2)) >= 2010 And Val(Splt(2)) <= 2050 Then
                        ' DaysInMonth gets the split strings converted implicitly. Text that
                        ' cannot convert throws and is caught below.
                        If DateTime.DaysInMonth(Splt(2), Splt(1)) >= Val(Splt(0)) Then
                        Else
                            PGRID.Rows(i).ErrorText = " Error In DateFormat ||"
                            Exit Sub
                        End If
                    Else
                        PGRID.Rows(i).ErrorText = " Error In DateFormat ||"
                        Exit Sub
                    End If
                    Dim DD, MO, YY As Integer
                    ' TryParse rejects parts that Val accepts, such as "5.5", which would pass the
                    ' range check above.
                    If Not (Integer.TryParse(Splt(0).Trim, DD) AndAlso Integer.TryParse(Splt(1).Trim, MO) AndAlso Integer.TryParse(Splt(2).Trim, YY)) Then
                        PGRID.Rows(i).ErrorText = " Error In DateFormat ||"
                        Exit Sub
                    End If
                    ' The date is stored month-first. For example, "05/03/2024" becomes "3/5/2024"
                    ' for the SQL below.
                    PGRID.Rows(i).Cells("VDate").Tag = MO & "/" & DD & "/" & YY
                Else
                    PGRID.Rows(i).ErrorText = " Error In DateFormat ||"
                    Exit Sub
                End If
                PGRID.Rows(i).ErrorText = ""
            Next
        Catch ex As Exception
            ' i still points at the row being parsed, so the error mark lands on the failing row.
            PGRID.Rows(i).ErrorText = " Error In DateFormat ||"
            Exit Sub
        End Try

        ' Rows with a zero receipt are not written. A VNo tag of 0 means INSERT; otherwise the
        ' line is updated by its Voucher_Body ID.
        For i = 0 To PGRID.RowCount - 2
            If Val(PGRID.Rows(i).Cells("Receipt").Value) = 0 Then Continue For
            If Val(PGRID.Rows(i).Cells("VNo").Tag) = 0 Then
                ' Removes ",'" from the remarks, and the INSERT below doubles any remaining
                ' quotes.
                PGRID.Rows(i).Cells("Remarks").Value = PGRID.Rows(i).Cells("Remarks").Value.ToString.Replace(",'", "")
                Success = Cmd_Execute("INSERT INTO Voucher_Body ( VNo , Date , Studentfees , Amount ,  Time , Username , Type,Student,Classfees ,Remarks)VALUES('" & PGRID.Rows(i).Cells("VNo").Value & "','" & PGRID.Rows(i).Cells("VDate").Tag & "','" & Val(PGRID.Rows(i).Tag) & "','" & Val(PGRID.Rows(i).Cells("Receipt").Value) & "','" & Format(Now, "hh:mm tt") & "'," & Val(MAINFORM.Username.Tag) & ",'','" & Val(BTNStudent.Tag) & "','" & PGRID.Rows(i).Cells("Particular").Tag & "','" & Replace(PGRID.Rows(i).Cells("Remarks").Value & "", "'", "''") & "' )")
            Else
                Success = Cmd_Execute("UPDATE Voucher_Body SET Date='" & PGRID.Rows(i).Cells("VDate").Tag & "' , Amount='" & Val(PGRID.Rows(i).Cells("Receipt").Value) & "',Remarks='" & Replace(PGRID.Rows(i).Cells("Remarks").Value & "", "'", "''") & "' Where ID='" & PGRID.Rows(i).Cells("VNo").Tag & "'")
            End If
            ' The save stops at the first failed command. Rows written before it stay saved.
            If Not Success Then
                MsgBox("Invalid Rows(" & i + 1 & ") Date")
                Exit Sub
            End If

            ' Printing is offered after each saved row, with the voucher number of that row.
            If MsgBox("Do You Need Print?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Set_PrintInfo(TSType.Text, PGRID.Rows(i).Cells("VNo").Value, False)
            End If
        Next
        ' Success holds the result of the last command only. If no row had a receipt, it stays
        ' False, so the grid is kept and no message appears.
        If Success = True Then
            PGRID.Rows.Clear()
            Summations()
            MsgBox("Stored Successfully")
        End If
    End Sub

    ''' <summary>
    ''' After any cell edit, the current row's Balance is recomputed as Amount plus Receipt and the
    ''' totals are refreshed.
    ''' </summary>
    Private Sub PGRID_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PGRID.CellEndEdit
        Dim Header As String
        Dim RowIndex As Integer
        Header = PGRID.Columns(e.ColumnIndex).Name.ToLower
        RowIndex = PGRID.CurrentRow.Index

        Try
            PGRID.Rows(RowIndex).Cells("Balance").Value = Val(PGRID.Rows(RowIndex).Cells("Amount").Value) + Val(PGRID.Rows(RowIndex).Cells("Receipt").Value)
        Catch ex As Exception
        End Try

        Summations()
    End Sub

    Private Sub PGRID_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles PGRID.KeyDown
        If e.KeyCode = Keys.F5 Then
            Datainfo()
        End If
    End Sub

    Private Sub frmOpeningreceipt_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        PGRID.Focus()
    End Sub

    Private Sub BTNSearch_Click(sender As System.Object, e As System.EventArgs) Handles BTNSearch.Click
        ' The "VOUCHER" tag tells the dialog what to search. The text it returns is used as the
        ' voucher number.
        Dim F As New SEARCHDIALOG

        F.Tag = "VOUCHER"

        If F.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Get_Voucherinfo(F.SEARCHTXT.Text)
        End If
        F.Dispose()
    End Sub

    Private Sub BTNDelete_Click(sender As System.Object, e As System.EventArgs) Handles BTNDelete.Click
        Using F As New PASSWORDFORM
            If F.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Deletion goes ahead only when the entered password matches at least one ADMIN
                ' user. Quotes are doubled for the query.
                If 0 <> SingleInteger("Select Count(*) from Master_User Where UserType ='ADMIN' And Password='" & Replace(F.TextBox1.Text & "", "'", "''") & "'", False) Then

                    ' Each data row repeats the same VNo, so the first DELETE removes the whole
                    ' voucher and the later ones find nothing.
                    For i As Integer = 0 To PGRID.RowCount - 2
                        Cmd_Execute("Delete from Voucher_Body where VNo='" & PGRID.Rows(i).Cells("VNo").Value & "'")
                    Next
                    PGRID.Rows.Clear()

                Else
                    MsgBox("Wrong Password!")
                    Exit Sub
                End If
            End If
        End Using
    End Sub
End Class
