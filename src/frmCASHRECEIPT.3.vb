Partial Public Class frmCASHRECEIPT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills PGrid with the student's fee lines. Rows are filtered by the logged-in user type, but
    ''' an Advance row for the student is always included. Each row keeps the fee record ID in its
    ''' row Tag and the class-fee ID in the Particular cell Tag, and SaveHeader writes both to the
    ''' receipt body.
    ''' </summary>
    Sub Studentfeesassign(ByVal stuid As Integer)
        Dim S As New DataTable
        PGrid.Rows.Clear()
        Dim P As String
        ' The user type picks an extra condition inside the first OR branch. "bus" keeps only
        ' BUSFEES or Bus Fees, "school" excludes the hostel, book and bus groups, and any other
        ' type adds only a space, so every unpaid line is listed.
        Select Case MAINFORM.Usertype.Text.ToLower
            Case "hostel"
                P = " And (Groupname='HOSTELFEES' or Groupname='INDIVIDUAL' or Feestype='Hostel Fees') "
            Case "bookfees"
                P = " And (Groupname='BOOKFEES' or Groupname='SAMACHEERBOOK' or Feestype='Book Fees') "
            Case "bus"
                P = " And (Groupname='BUSFEES' or  Feestype='Bus Fees')"
            Case "school"
                P = " And (Groupname Not In ('BOOKFEES','HOSTELFEES','BUSFEES','INDIVIDUAL') And Feestype Not In('Hostel Fees','Book Fees','Bus Fees'))"
            Case Else
                P = " "
        End Select
        ' Amount is the opening balance plus the carried amount plus the fee, minus the discount,
        ' plus the penalty, with nulls as zero: 500 + 0 + 2000 - 200 + 50 gives 2350. Rows with
        ' zero Balance are dropped unless their Feestype is Advance.
        S = Get_Datatable("Select ID,(Select Name From Master_Classfees Where ID=s.Classfees ) as Classfees,Classfees as ClassfeesID,Description ,IsNull(Openingbalance,0)+IsNull(Carriedby,0)+IsNull(Amount,0)-IsNull(Discount,0)+ISNULL(Penaltyamount,0 ) as Amount,IsNull(Paid,0) as Paid,Balance from Master_Studentclassfees s Where ( Student='" & stuid & "' and Balance<>0 " & P & ") or  (Student='" & stuid & "' And Feestype='Advance')   order by id")
        For I As Integer = 0 To S.Rows.Count - 1
            PGrid.Rows.Add()
            PGrid.Rows(I).Cells("Particular").Value = S.Rows(I)("Classfees")
            PGrid.Rows(I).Cells("Particular").Tag = S.Rows(I)("ClassfeesID")
            PGrid.Rows(I).Cells("Description").Value = S.Rows(I)("Description")
            PGrid.Rows(I).Cells("Amount").Value = S.Rows(I)("Amount")
            PGrid.Rows(I).Cells("Paid").Value = S.Rows(I)("Paid")
            PGrid.Rows(I).Cells("Balance").Value = S.Rows(I)("Balance")
            ' Currentbalance starts equal to Balance and Receipt starts at 0, so before any entry
            ' the amount left equals the outstanding balance.
            PGrid.Rows(I).Cells("Currentbalance").Value = S.Rows(I)("Balance")
            PGrid.Rows(I).Cells("Receipt").Value = 0
            PGrid.Rows(I).Tag = S.Rows(I)("ID")
            PGrid.Focus()
            ' Column visibility is applied inside the loop, so an empty result leaves it
            ' unchanged. The cursor goes to row 0's Receipt cell, or to the checkbox when Receipt
            ' is hidden.
            If ChkSelectVisible Then PGrid.Columns(Chkselect.Name).Visible = True
            If ChkReceiptVisible = False Then PGrid.Columns(Receipt.Name).Visible = False
            If Receipt.Visible Then
                PGrid.CurrentCell = PGrid.Rows(0).Cells("Receipt")
            ElseIf Chkselect.Visible Then
                PGrid.CurrentCell = PGrid.Rows(0).Cells(Chkselect.Name)
            End If
        Next
        ' Details and totals are filled after the grid is loaded so that Summations sees every
        ' loaded row.
        SET_StudentDetails(stuid)
        Summations()
    End Sub

    Sub SET_StudentDetails(ByVal stuid As Integer)
        ' Class and section names both share the alias Name with the student name, so all fields
        ' are read by position below. The SELECT order must match those indexes.
        Dim S As DataTable = Get_Datatable("Select Father,Mother,IsNull(Convert(nVarchar(20),DOB,103),'') as DOB,Phone,Convert(nVarchar(20),AdmissionDate,103) as AdmissionDate,RollNo,Name,AdmissionNo,Class,(Select Name From Master_Class Where ID=s.Class) as Name,Section,(Select Name From Master_Section Where ID=s.Section) as Name From Master_Student s Where ID='" & stuid & "' ")
        For I As Integer = 0 To S.Rows.Count - 1
            ' The outer Try stops at the first field that fails and leaves the later fields
            ' unchanged. The inner Try lets a failing admission date be skipped without losing the
            ' rest.
            Try
                Fathertxt.Text = S.Rows(I)(0).ToString
                Mothertxt.Text = S.Rows(I)(1).ToString
                DOBtxt.Text = S.Rows(I)(2)
                Phonetxt.Text = S.Rows(I)(3).ToString
                Try
                    AdmissionDatetxt.Text = S.Rows(I)(4)
                Catch ex As Exception

                End Try
                RollNOtxt.Text = S.Rows(I)(5).ToString
                Nametxt.Text = S.Rows(I)(6)
                Admissiontxt.Text = S.Rows(I)(7)
                ' Class and section IDs go in Tag, and their display names go in Text.
                Classtxt.Tag = S.Rows(I)(8)
                Classtxt.Text = S.Rows(I)(9).ToString
                SectionTXT.Tag = S.Rows(I)(10)
                SectionTXT.Text = S.Rows(I)(11).ToString
            Catch ex As Exception

            End Try
        Next
    End Sub
    ''' <summary>
    ''' Any key in the grid puts the current cell on the current row's Receipt column, or on the
    ''' checkbox when Receipt is hidden. The Try absorbs the case where there is no current row.
    ''' </summary>
    Private Sub PGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PGrid.KeyDown
        Try
            If Receipt.Visible Then
                PGrid.CurrentCell = PGrid.CurrentRow.Cells("Receipt")
            Else
                PGrid.CurrentCell = PGrid.CurrentRow.Cells(Chkselect.Name)

            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' A checkbox value whose absolute numeric value is 1 fills Receipt with the full Balance. Any
    ''' other value sets the box and Receipt to 0. Advance rows skip this step so that their typed
    ''' amount stays.
    ''' </summary>
    Private Sub PGrid_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PGrid.CellEndEdit
        Try
            If PGrid.Rows(e.RowIndex).Cells(Particular.Name).Value.ToString.ToLower.Contains("advance") Then
                Exit Try

            End If
            If PGrid.Columns(e.ColumnIndex).Name = Chkselect.Name Then
                Dim I As Integer
                I = Math.Abs(Val(PGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value))
                If I = 1 Then
                    PGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = 1
                    PGrid.Rows(e.RowIndex).Cells("Receipt").Value = Val(PGrid.Rows(e.RowIndex).Cells("Balance").Value)
                Else
                    PGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = 0
                    PGrid.Rows(e.RowIndex).Cells("Receipt").Value = 0
                End If
            End If
        Catch ex As Exception

        End Try
        ' This sits outside the Try, so totals refresh even when the edit logic exits early or
        ' fails.
        RowSummations(e.RowIndex)
    End Sub
    ''' <summary>
    ''' Sets Currentbalance to Balance minus Receipt. A receipt above the balance is reset to 0, not
    ''' capped: Balance 1000 with Receipt 1200 gives Receipt 0 and Currentbalance 1000, while
    ''' Receipt 400 gives 600. Advance rows are untouched because their receipt may exceed the
    ''' balance.
    ''' </summary>
    Sub RowSummations(ByVal I As Integer)
        Try

            If PGrid.Rows(I).Cells(Particular.Name).Value.ToString.ToLower.Contains("advance") Then
                Exit Try
            End If
            If Val(PGrid.Rows(I).Cells("Balance").Value) - Val(PGrid.Rows(I).Cells("Receipt").Value) < 0 Then PGrid.Rows(I).Cells("Receipt").Value = 0
            PGrid.Rows(I).Cells("Currentbalance").Value = Val(PGrid.Rows(I).Cells("Balance").Value) - Val(PGrid.Rows(I).Cells("Receipt").Value)
        Catch ex As Exception

        End Try
        Summations()
    End Sub
    ''' <summary>
    ''' LAmount is the sum of receipts, LTotalBalance the sum of balances left after them, and
    ''' LOpeningbalance the sum before them. AdvanceAmount is reset first, then takes the Advance
    ''' row's receipt (the last such row wins). The cash handler is then called so that its display
    ''' follows the new total.
    ''' </summary>
    Sub Summations()
        Dim Amount As Decimal = 0, AmtoPay As Decimal = 0, BalanceAt As Decimal = 0
        AdvanceAmount = 0
        For I As Integer = 0 To PGrid.Rows.Count - 1
            Amount = Amount + Val(PGrid.Rows(I).Cells("Receipt").Value)
            AmtoPay = AmtoPay + Val(PGrid.Rows(I).Cells("Currentbalance").Value)
            BalanceAt = BalanceAt + Val(PGrid.Rows(I).Cells("Balance").Value)
            If PGrid.Rows(I).Cells(Particular.Name).Value.ToString.ToLower.Contains("advance") Then AdvanceAmount = Val(PGrid.Rows(I).Cells("receipt").Value)
        Next

        LOpeningbalance.Text = BalanceAt
        LTotalBalance.Text = AmtoPay
        LAmount.Text = Amount
        TCashreceipt_TextChanged(Nothing, Nothing)
    End Sub
    Private Sub BTNSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal PStr As String = "")
        ' Saving needs the cash tendered to cover the receipt total; otherwise focus returns to
        ' the cash box.
        If Val(TCashreceipt.Text) < Val(LAmount.Text) Then TCashreceipt.Focus() : Exit Sub
        If Val(LAmount.Text < 0) <> 0 Then
            If AdvanceAmount = 0 Then
                Exit Sub
            End If
        End If
        ' After a successful save the receipt prints when PStr is "PRINT", the SMS is sent with
        ' the insert or update action, and the form resets. Each step is wrapped in its own Try,
        ' so a failed print or SMS does not block the reset.
        If SaveHeader() Then
            PGrid.Focus()
            If PStr = "PRINT" Then
                Try
                    Set_PrintInfo(TSType.Text, TVNo.Text, False)
                Catch ex As Exception

                End Try
            End If
            Try
                Call Send_sms(TSType.Text, Action, TVNo.Text)
            Catch ex As Exception

            End Try
            Try
                BTNNew_Click(sender, e)
                Clear()
            Catch ex As Exception

            End Try

        End If
    End Sub
    ''' <summary>
    ''' Header, body lines and the student's advance total are written in one transaction and
    ''' committed together. Returns False before the transaction starts when Validation fails. A new
    ''' voucher number is generated only in NEW mode; otherwise the current number is reused.
    ''' </summary>
    Function SaveHeader() As Boolean
        If Validation() = False Then Exit Function
        If Mode = "NEW" Then
            TVNo.Text = InvoiceID("FEESRECEIPT", "FEESRECEIPT_HEADER", "", "", 0, Format(DateValue, "dd/MM/yy"))
        End If
        Dim Str As String = ""
        ' The payment account's root is stored as the header Mode, and its ID as Contra.
        Str = SingleString("SELECT root FROM MASTER_ACCOUNT WHERE ID='" & LMode.Tag & "'").ToUpper
        Dim CmdExc As Boolean
        ' Apostrophes are doubled because the voucher number is concatenated into SQL text.
        Dim VNo As String = TVNo.Text.Replace("'", "''")
        ' The header and its lines are stored together or not at all: a failure rolls back the whole save.
        Cmd_Execute("BEGIN TRANSACTION")
        ' An existing voucher number means update, and no match means insert. Action records which
        ' one for the SMS. Amount, Total and Advance all take LAmount.
        If SingleInteger("Select Count(*) From Feesreceipt_Header Where VNo='" & VNo & "'", False) = 0 Then
            CmdExc = Cmd_Execute("INSERT INTO Feesreceipt_Header(VNo , Date , Time , Student , Amount , Cashreceipt , Cashrefund , Payerdetails,Username,Type,Mode,Contra,Total,Advance) Values('" & VNo & "','" & Format(DateValue, "MM/dd/yyyy") & "','" & Format(Now, "hh:mm tt") & "','" & Val(Nametxt.Tag) & "','" & Val(LAmount.Text) & "','" & Val(TCashreceipt.Text) & "','" & Val(LRefund.Text) & "','" & LDDInfo.Text.Replace("'", "''") & "','" & MAINFORM.Username.Tag & "','','" & Str & "','" & Val(LMode.Tag) & "','" & Val(LAmount.Text) & "','" & Val(LAmount.Text) & "')")
            If CmdExc = False Then Cmd_Execute("ROLLBACK TRANSACTION") : MsgBox(TVNo.Text & " storing failed, please check the error") : Return False
            Action = "insert"
        Else
            CmdExc = Cmd_Execute("UPDATE Feesreceipt_Header SET  Advance='" & Val(LAmount.Text) & "', Total='" & Val(LAmount.Text) & "',Payerdetails='" & LDDInfo.Text.Replace("'", "''") & "',Date='" & Format(DateValue, "MM/dd/yyyy") & "',Time='" & Format(Now, "hh:mm tt") & "',Student='" & Val(Nametxt.Tag) & "',Amount='" & Val(LAmount.Text) & "',Cashreceipt='" & Val(TCashreceipt.Text) & "',Cashrefund='" & Val(LRefund.Text) & "',Username='" & Val(MAINFORM.Username.Tag) & "',Type='',Mode='" & Str & "',Contra='" & Val(LMode.Tag) & "' Where VNo='" & VNo & "'")
            ' Old body lines are deleted only after the header update succeeds, so the loop below
            ' rewrites them.
            If CmdExc = True Then Cmd_Execute("delete from Feesreceipt_body where vno='" & VNo & "'")
            Action = "update"
        End If

        If CmdExc = True Then
            For I As Integer = 0 To PGrid.RowCount - 1
                ' Lines with no receipt are not stored, so a receipt covering 2 of 5 fee lines
                ' writes 2 body rows.
                If Val(PGrid.Rows(I).Cells("Receipt").Value) = 0 Then Continue For
                CmdExc = Cmd_Execute("INSERT INTO Feesreceipt_Body ( VNo , Date , Studentfees , Amount ,  Time , Username , Type,Student,Classfees )VALUES('" & VNo & "','" & Format(DateValue, "MM/dd/yyyy") & "','" & Val(PGrid.Rows(I).Tag) & "','" & Val(PGrid.Rows(I).Cells("Receipt").Value) & "','" & Format(Now, "hh:mm tt") & "'," & Val(MAINFORM.Username.Tag) & ",'','" & Val(Nametxt.Tag) & "','" & PGrid.Rows(I).Cells("Particular").Tag & "' )")
                If CmdExc = False Then
                    ' The status label reports the grid line as 1-based: row index 2 shows as Line
                    ' No 3.
                    CmdExc = Cmd_Execute("Delete from Feesreceipt_header where vno='" & VNo & "'")
                    Cmd_Execute("ROLLBACK TRANSACTION")
                    MsgBox(TVNo.Text & " failed, please check the error") : LStatus.Text = "Please Check Line No " & I + 1 : Return False
                End If
            Next
            If CmdExc = True Then
                ' AdvancePayment becomes the sum of Advance over all of the student's headers. It
                ' runs before the commit, so it includes this receipt.
                Cmd_Execute("Update Master_Student Set AdvancePayment =(Select SUM(Advance) from Feesreceipt_Header Where Master_Student.ID=Student) Where ID='" & Val(Nametxt.Tag) & "'")
                Cmd_Execute("COMMIT TRANSACTION")
                Return True
            Else
                MsgBox(TVNo.Text & " failed, please check the error")
                Return False
            End If

        Else
            ' Only the header update path reaches this point, because a failed insert has already
            ' rolled back and returned.
            Cmd_Execute("ROLLBACK TRANSACTION")
            MsgBox(TVNo.Text & " failed, please check the error")
            Return False
        End If
    End Function
    ''' <summary>
    ''' The DATEFIXED option set to 1 blocks date changes. A picked date updates both the shown text
    ''' and DateValue, which the save uses. Outside EDIT mode the voucher number is regenerated,
    ''' because InvoiceID takes the date.
    ''' </summary>
    Private Sub TDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TDate.Click, Label81.Click
        If MAINFORM.GENERAL_OPTIONS_1.Item("DATEFIXED") = 1 Then Exit Sub
        Dim F As New DATESEARCH
        Try
            F.MCalender.SetDate(DateValue)
        Catch ex As Exception

        End Try
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            TDate.Text = Format(F.MCalender.SelectionStart.Date, "dddd dd,MMMM,yyyy")
            DateValue = F.MCalender.SelectionStart.Date
            If Mode <> "EDIT" Then TVNo.Text = InvoiceID("FEESRECEIPT", "FEESRECEIPT_HEADER", "", "", 0, Format(DateValue, "dd/MM/yy"))
        End If
        F.Dispose()
    End Sub
    Sub Clear()
        PGrid.Rows.Clear()
        Admissiontxt.Text = "0.00"
        Nametxt.Text = "0.00"
        RollNOtxt.Text = "0.00"
        Classtxt.Text = "0.00"
        LAmount.Text = "0.00"
        AdvanceAmount = "0.00"
        LDDInfo.Text = ""
        LAmount.Text = "0.00"
        SectionTXT.Text = "0.00"
        Fathertxt.Text = "0.00"
        Mothertxt.Text = "0.00"
        Fathertxt.Text = "0.00"
        DOBtxt.Text = "0.00"
        Phonetxt.Text = "0.00"
        AdmissionDatetxt.Text = "0.00"
        LLastBill.Text = "0.00"
        LLastInvoice.Text = "0.00"
        LLastamount.Text = "0.00"
        ' A nonzero MANUALDATE keeps the previously chosen date, so consecutive receipts share it.
        ' The date is set before InvoiceID below.
        If Val(MAINFORM.GENERAL_OPTIONS_1.Item("MANUALDATE")) = 0 Then
            TDate.Text = Format(Now, "dddd dd,MMMM,yyyy")
            DateValue = Now
        End If
        LOpeningbalance.Text = "0.00"
        LAmount.Text = "0.00"
        LOpeningbalance.Text = "0.00"
        TCashreceipt.Text = ""
        LTotalBalance.Text = "0.00"
        ' A fresh voucher number is drawn for DateValue, and Mode returns to NEW, so the next save
        ' inserts.
        TVNo.Text = InvoiceID("FEESRECEIPT", "FEESRECEIPT_HEADER", "", "", 0, Format(DateValue, "dd/MM/yy"))
        BTNDELETE.Visible = False
        Mode = "NEW"
        CASHINHAND()
    End Sub
    ''' <summary>
    ''' The payment account is the non-group account with ACCOUNTTYPE 1, with its ID in Tag and its
    ''' name in Text. Any name other than CASH IN HAND is shown in orange-red.
    ''' </summary>
    Sub CASHINHAND()
        LMode.Tag = SingleInteger("SELECT ID  FROM MASTER_ACCOUNT WHERE ACCOUNTTYPE=1 AND ISGROUP=0 ", False)
        LMode.Text = SingleString("SELECT Name  FROM MASTER_ACCOUNT WHERE ID='" & Val(LMode.Tag) & "'")
        LMode.Name = "0"
        If LMode.Text = "CASH IN HAND" Then LMode.ForeColor = Color.Black Else LMode.ForeColor = Color.OrangeRed
    End Sub
    ''' <summary>
    ''' Shared by the New and Refresh buttons and by the form load. Column visibility is reapplied
    ''' after ModeDetails. Cursor placement on an empty grid fails inside the Try.
    ''' </summary>
    Private Sub BTNNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Refresh.Click, BTNNew.Click
        Clear()
        ModeDetails()
        Try
            If ChkSelectVisible Then PGrid.Columns(Chkselect.Name).Visible = True
            If ChkReceiptVisible = False Then PGrid.Columns(Receipt.Name).Visible = False
            If Receipt.Visible Then PGrid.CurrentCell = PGrid.Rows(0).Cells("Receipt") : Exit Sub
            If Chkselect.Visible Then PGrid.CurrentCell = PGrid.Rows(0).Cells(Chkselect.Name)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmCASHRECEIPT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Template runs first, then today's date is set before BTNNew_Click, so the first voucher
        ' number uses the current date.
        Template()
        TDate.Text = Format(Now, "dddd dd,MMMM,yyyy")
        DateValue = Now
        BTNNew_Click(sender, e)

    End Sub

End Class
