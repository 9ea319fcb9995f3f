Imports System.Reflection

''' <summary>A student made for one test: own class and section, one fee row of the current year, a phone.</summary>
Public Class Pupil
    ''' <summary>
    ''' FeesRow holds the ID of this student's Master_StudentClassfees row for the fee made with
    ''' her, and Balance reads through it; ClassID, SectionID and ID are read back by name after
    ''' each insert.
    ''' </summary>
    Public ID, ClassID, SectionID, FeesRow As Integer
    ''' <summary>
    ''' Every text but Phone comes from Gui.Unique, so a test finds its own rows by name even when
    ''' other tests share the database; Phone is the key SmsSent matches log lines on.
    ''' </summary>
    Public AdmNo, Name, Phone, ClassName, SectionName, Fee As String
End Class

''' <summary>What the fees tests share: test students, and the user's clicks and keys on the fees forms.</summary>
Public Class Fees
    ''' <summary>A student as the student master stores one, with a fee master row of Group and its fee row.</summary>
    Public Shared Function NewStudent(Optional ByVal Group As String = "CLASSFEES", Optional ByVal Amount As Decimal = 1000) As Pupil
        ' Random.Next(100000000, 999999999) returns 100000000 to 999999998, so Phone is always ten
        ' digits starting with 9.
        Dim P As New Pupil With {.AdmNo = Gui.Unique("A"), .Name = Gui.Unique("STU"), .SectionName = Gui.Unique("SEC"), .Fee = Gui.Unique("FEE"),
                                 .ClassName = Gui.Unique("CLS"), .Phone = "9" & New Random().Next(100000000, 999999999)}
        ' The class goes in first because the section, the student and the fee all need its ID,
        ' which is read back by its unique name.
        Exec("Insert Into Master_Class(Name,ControllerName,Remarks) Values(@P0,'','')", P.ClassName)
        P.ClassID = SingleInteger("Select ID From Master_Class Where Name='" & P.ClassName & "'", True)
        Exec("Insert Into Master_Section(Name,Class) Values(@P0,@P1)", P.SectionName, P.ClassID)
        P.SectionID = SingleInteger("Select ID From Master_Section Where Name='" & P.SectionName & "'", True)
        ' @P0 fills both AdmissionNo and RollNo, and CurrentACYear takes the year of Gui.Main(),
        ' the same year the fee row gets below.
        Exec("Insert Into Master_Student(AdmissionNo,Name,RollNo,Class,Section,Phone,CurrentACYear) Values(@P0,@P1,@P0,@P2,@P3,@P4,@P5)",
             P.AdmNo, P.Name, P.ClassID, P.SectionID, P.Phone, Gui.Main().Financialyear)
        P.ID = SingleInteger("Select ID From Master_Student Where AdmissionNo='" & P.AdmNo & "'", True)
        ' @P0 fills both Name and Description; with the default Amount of 1000 a new student owes
        ' 1000, the figure the balance checks start from.
        Exec("Insert Into Master_Classfees(Name,Class,Groupname,Description,Amount,Financialyear,Feestype) Values(@P0,@P1,@P2,@P0,@P3,@P4,'School Fees')",
             P.Fee, P.ClassID, Group, Amount, Gui.Main().Financialyear)
        ' CMD_CLASSFEES_INSERT runs only after the class fee exists, so the student gets a row for
        ' it; if the order were reversed, the lookup below would find no row.
        CMD_CLASSFEES_INSERT(P.ID)
        ' The join picks the student's row for this fee by the fee's unique name.
        P.FeesRow = SingleInteger("Select F.ID From Master_StudentClassfees F Join Master_Classfees C On C.ID=F.Classfees Where F.Student=" & P.ID & " And C.Name='" & P.Fee & "'", True)
        Return P
    End Function

    ''' <summary>
    ''' This is the stored balance of the one fee row: 1000 when the student is new, and 700 after a
    ''' receipt of 300.
    ''' </summary>
    Public Shared Function Balance(ByVal P As Pupil) As Integer
        Return SingleInteger("Select Balance From Master_StudentClassfees Where ID=" & P.FeesRow, True)
    End Function

    ''' <summary>
    ''' Find also searches nested containers and takes the first control named Name; Cast throws if
    ''' that control is not a T, and First throws if there is none.
    ''' </summary>
    Public Shared Function Find(Of T As Control)(ByVal F As Form, ByVal Name As String) As T
        Return F.Controls.Find(Name, True).Cast(Of T).First()
    End Function

    ''' <summary>A click on a label the forms use as a button.</summary>
    Public Shared Sub Press(ByVal C As Control, ByVal K As Keys)
        ' Reflection calls the protected OnKeyDown, so the control's KeyDown handlers run as if
        ' the key were pressed, with no focus or message loop needed.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(C, {New KeyEventArgs(K)})
    End Sub

    ''' <summary>Types Text into a grid cell as the user does: begin the edit, type, leave the cell.</summary>
    Public Shared Sub Type(ByVal G As DataGridView, ByVal Row As Integer, ByVal Col As String, ByVal Text As String)
        ' Making the cell current first makes BeginEdit act on it, and BeginEdit(True) selects any
        ' old text so the new text replaces it.
        G.CurrentCell = G.Rows(Row).Cells(Col)
        G.BeginEdit(True)
        ' Check box cells have no editing control, so their value is set through
        ' IDataGridViewEditingCell; Text must be "True" or "False" for CBool, and
        ' NotifyCurrentCellDirty lets EndEdit commit it.
        If G.EditingControl Is Nothing Then
            DirectCast(G.CurrentCell, IDataGridViewEditingCell).EditingCellFormattedValue = CBool(Text)
            G.NotifyCurrentCellDirty(True)
        Else
            ' Text cells get the text in their editing control; EndEdit then commits it and raises
            ' the grid's end-edit events, the events the forms recalculate on.
            G.EditingControl.Text = Text
        End If
        G.EndEdit()
    End Sub

    Public Shared Function RowOf(ByVal G As DataGridView, ByVal Col As String, ByVal Value As String) As Integer
        ' Concatenating "" turns a Nothing cell into an empty string before the compare; First
        ' throws when no row holds Value.
        Return G.Rows.Cast(Of DataGridViewRow).First(Function(R) R.Cells(Col).Value & "" = Value).Index
    End Function

    ''' <summary>The next frmSEARCH gets Text typed into its filter and takes the first row.</summary>
    Public Shared Sub AnswerSearch(ByVal Text As String)
        ' The answer is registered before the action that opens the dialog, so callers queue it
        ' before pressing the key.
        Gui.Answer(Of frmSEARCH)(Sub(S)
                                     S.TITLELabel.Text = Text
                                     ' LoadData refilters the grid by the label text; if nothing
                                     ' matches, Rows(0) throws.
                                     S.LoadData()
                                     S.DGV.CurrentCell = S.DGV.Rows(0).Cells(1)
                                     S.SelectRow()
                                 End Sub)
    End Sub

    ''' <summary>The next SEARCHDIALOG gets VNo typed and takes that number.</summary>
    Public Shared Sub AnswerNumber(ByVal VNo As String)
        Gui.Answer(Of SEARCHDIALOG)(Sub(S)
                                        S.SEARCHTXT.Text = VNo
                                        ' Here the row is picked by exact VNo rather than row 0,
                                        ' because several receipt numbers can hold the typed text.
                                        S.DGV.CurrentCell = S.DGV.Rows(RowOf(S.DGV, "VNo", VNo)).Cells(0)
                                        S.SelectRow()
                                    End Sub)
    End Sub

    Public Shared Sub AnswerPassword(ByVal Password As String)
        ' Setting DialogResult to OK closes the modal password dialog, and its caller then reads
        ' TextBox1.
        Gui.Answer(Of PASSWORDFORM)(Sub(P)
                                        P.TextBox1.Text = Password
                                        P.DialogResult = DialogResult.OK
                                    End Sub)
    End Sub

    ''' <summary>Waits for a new PDF in the printing user's ~/PDF (from Since on) whose text holds all of Words; its text.</summary>
    Public Shared Function PrintedBill(ByVal Since As DateTime, ByVal ParamArray Words() As String) As String
        ' The search polls up to 60 times, 500 ms apart, so it waits about 30 seconds plus the
        ' conversion time.
        For N As Integer = 1 To 60
            ' The search goes back one second before Since to allow for coarse file times; older
            ' bills are skipped, but each pass converts every newer PDF again.
            For Each File In New IO.DirectoryInfo(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")).GetFiles("*.pdf").Where(Function(I) I.LastWriteTime >= Since.AddSeconds(-1))
                ' With the "-" argument, pdftotext writes the text to standard output; reading all
                ' of it before WaitForExit keeps the child from blocking on a full pipe.
                Dim P = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("pdftotext", "-layout """ & File.FullName & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Dim Text As String = P.StandardOutput.ReadToEnd()
                P.WaitForExit()
                ' All the words must be present, so a bill for another receipt printed at the same
                ' moment is not taken; on timeout "" comes back and the caller's Assert.Contains
                ' fails.
                If Words.All(Function(W) Text.Contains(W)) Then Return Text
            Next
            Threading.Thread.Sleep(500)
        Next
        Return ""
    End Function

    Public Shared Function SmsSent(ByVal Phone As String, ByVal VNo As String) As String
        ' The check polls 20 times, 250 ms apart, about five seconds in all.
        For N As Integer = 1 To 20
            If IO.File.Exists("/var/tmp/ixlelin-sms.log") Then
                ' A log line starts with the phone number and a tab; the last match is taken, so
                ' after an edit the newest message for that receipt number is returned.
                Dim Line = IO.File.ReadAllLines("/var/tmp/ixlelin-sms.log").LastOrDefault(Function(L) L.StartsWith(Phone & vbTab) AndAlso L.Contains(VNo))
                If Line IsNot Nothing Then Return Line
            End If
            Threading.Thread.Sleep(250)
        Next
        Return ""
    End Function
End Class

''' <summary>
''' Inheriting Fees lets the tests call its shared helpers without qualifying them.
''' </summary>
Public Class ReceiptTests
    Inherits Fees
    ''' <summary>Picks P with F5, enters Amount on P's fee row and Cash, and returns the number the form shows.</summary>
    Private Function Enter(ByVal F As frmCASHRECEIPT, ByVal P As Pupil, ByVal Amount As String, ByVal Cash As String) As String
        ' The student search is queued before F5 because F5 opens frmSEARCH.
        AnswerSearch(P.AdmNo)
        Press(F, Keys.F5)
        ' The row is found by the fee's name, not by its position in the grid.
        Type(F.PGrid, RowOf(F.PGrid, "Particular", P.Fee), "Receipt", Amount)
        ' TCashreceipt is the cash handed over; the form works out the refund and shortfall from
        ' it, for example 500 against 300 gives 200.
        F.TCashreceipt.Text = Cash
        ' The number is read before any save, because saving or printing clears the form.
        Return Find(Of Label)(F, "TVNo").Text
    End Function

    ''' <summary>A stored receipt of Amount for P, made through the form; its number.</summary>
    Private Function Collect(ByVal F As frmCASHRECEIPT, ByVal P As Pupil, ByVal Amount As String) As String
        ' Cash equal to the amount leaves no refund and no shortfall.
        Dim VNo As String = Enter(F, P, Amount, Amount)
        Click(Find(Of Label)(F, "BTNSave"))
        Return VNo
    End Function

    Private Function Stored(ByVal Sql As String) As Integer
        Return SingleInteger(Sql, True)
    End Function

    <Fact>
    Public Sub Job23_CollectReceipt_StoresBillLowersBalancePrintsAndTexts()
        ' P, VNo and Since live outside Gui.Run, so the SMS and PDF checks run after the UI block;
        ' Since is taken before printing so only newer bills are considered.
        Dim P As Pupil = Nothing, VNo As String = "", Since As DateTime = Now
        Gui.Run(Sub()
                    P = NewStudent()
                    Dim F = Open(Of frmCASHRECEIPT)("Cash Receipt")
                    VNo = Enter(F, P, "300", "500")
                    Assert.Equal("200", Find(Of Label)(F, "LRefund").Text)
                    Click(Find(Of Label)(F, "BTNPrint"))
                    Assert.Equal(0, F.PGrid.Rows.Count)
                    F.Close()
                    Dim H = Get_Datatable("Select Student,Amount,Cashreceipt,Cashrefund,Mode From Feesreceipt_Header Where VNo='" & VNo & "'")
                    ' Decimal values become Integer, so 300.00 joins as "300"; the order follows
                    ' the select list: Student, Amount, Cashreceipt, Cashrefund, Mode.
                    Assert.Equal(P.ID & " 300 500 200 CASH", String.Join(" ", H.Rows(0).ItemArray.Select(Function(V) If(TypeOf V Is Decimal, CInt(V), V))))
                    Assert.Equal(300, Stored("Select Sum(Amount) From Feesreceipt_Body Where VNo='" & VNo & "' And Studentfees=" & P.FeesRow))
                    ' 1000 - 300 = 700.
                    Assert.Equal(700, Balance(P))
                End Sub)
        Assert.Contains("Rs.300.00 received for " & P.Name, SmsSent(P.Phone, VNo))
        Dim Bill = PrintedBill(Since, VNo, P.Name)
        Assert.Contains("FEES RECEIPT", Bill)
        Assert.Contains(P.Fee, Bill)
    End Sub

    <Fact>
    Public Sub ReceiptNumbers_CarryTheBillDateAndCountUp_OrRunOnWithSerialNumbers()
        Gui.Run(Sub()
                    Dim P = NewStudent(), M = Gui.Main()
                    Dim F = Open(Of frmCASHRECEIPT)("Cash Receipt")
                    ' Two saves in a row with today's date prefix: for example, if First ends in
                    ' 7, Second must end in 8.
                    Dim First = Collect(F, P, "100"), Second = Collect(F, P, "100"), Prefix = Format(Now, "dd/MM/yy") & "-"
                    F.Close()
                    Assert.StartsWith(Prefix, First)
                    ' Val reads the digits after the prefix, and the Double sum concatenates
                    ' without decimals, so 7 + 1 gives "8".
                    Assert.Equal(Prefix & (Val(First.Substring(Prefix.Length)) + 1), Second)
                    Assert.Equal(2, Stored("Select Count(*) From Feesreceipt_Header Where Student=" & P.ID & " And VNo In ('" & First & "','" & Second & "')"))
                    ' The option is changed before a new form opens, so that form's number is
                    ' plain digits.
                    M.GENERAL_OPTIONS_1("SERIALNO_RECEIPT_BILL") = "1"
                    Try
                        F = Open(Of frmCASHRECEIPT)("Cash Receipt")
                        Assert.Matches("^[0-9]+$", Find(Of Label)(F, "TVNo").Text)
                        F.Close()
                    Finally
                        ' Both the option text and the field on the shared main form go back to
                        ' zero, so later tests get dated numbers again.
                        M.GENERAL_OPTIONS_1("SERIALNO_RECEIPT_BILL") = "0" : M.SERIALNO_RECEIPT_BILL = 0
                    End Try
                End Sub)
    End Sub

    <Fact>
    Public Sub CashBelowTheAmount_SavesNothing()
        Gui.Run(Sub()
                    Dim P = NewStudent()
                    Dim F = Open(Of frmCASHRECEIPT)("Cash Receipt")
                    ' A receipt of 300 against cash of 200 shows a shortfall of 100.
                    Enter(F, P, "300", "200")
                    Assert.Equal("100", Find(Of Label)(F, "LBalance").Text)
                    Click(Find(Of Label)(F, "BTNSave"))
                    Press(F.TCashreceipt, Keys.Home)
                    ' After the refused save the grid still holds the student's rows.
                    Assert.NotEqual(0, F.PGrid.Rows.Count)
                    F.Close()
                    ' No header was written, and the balance is still the full 1000.
                    Assert.Equal(0, Stored("Select Count(*) From Feesreceipt_Header Where Student=" & P.ID))
                    Assert.Equal(1000, Balance(P))
                End Sub)
    End Sub

    <Fact>
    Public Sub NoStudent_SaysRequiredStudent()
        Gui.Run(Sub()
                    Dim F = Open(Of frmCASHRECEIPT)("Cash Receipt")
                    ' Only cash is entered, so the save has no student.
                    F.TCashreceipt.Text = "100"
                    Click(Find(Of Label)(F, "BTNSave"))
                    Assert.Equal("Required Student...", F.LStatus.Text)
                    F.Close()
                End Sub)
    End Sub

    <Fact>
    Public Sub F9PicksClassSectionStudent_TickFillsBalance_ReceiptAboveBalanceResetToZero()
        Gui.Run(Sub()
                    Dim P = NewStudent()
                    Dim F = Open(Of frmCASHRECEIPT)("Cash Receipt")
                    ' F9 opens three searches in turn, for class, section and student, so the
                    ' answers are queued in that order.
                    AnswerSearch(P.ClassName) : AnswerSearch(P.SectionName) : AnswerSearch(P.AdmNo)
                    Press(F, Keys.F9)
                    Dim R = RowOf(F.PGrid, "Particular", P.Fee)
                    ' Ticking goes through the check box branch of Type, and the form fills
                    ' Receipt with the row's whole balance of 1000.
                    Type(F.PGrid, R, "Chkselect", "True")
                    Assert.Equal(1000, Val(F.PGrid.Rows(R).Cells("Receipt").Value))
                    ' 1500 is more than the balance of 1000, so Receipt goes back to 0 and
                    ' Currentbalance stays 1000.
                    Type(F.PGrid, R, "Receipt", "1500")
                    Assert.Equal(0, Val(F.PGrid.Rows(R).Cells("Receipt").Value))
                    Assert.Equal(1000, Val(F.PGrid.Rows(R).Cells("Currentbalance").Value))
                    F.Close()
                End Sub)
    End Sub

    <Fact>
    Public Sub Job24_OpenAndEditReceipt_StoresTheNewAmount()
        Dim P As Pupil = Nothing, VNo As String = ""
        Gui.Run(Sub()
                    P = NewStudent()
                    Dim F = Open(Of frmCASHRECEIPT)("Cash Receipt")
                    VNo = Collect(F, P, "300")
                    AnswerNumber(VNo)
                    Click(F.BTNSearch)
                    ' The student has no father or mother stored; the labels are filled all the same.
                    Assert.Equal(P.AdmNo, Find(Of Label)(F, "Admissiontxt").Text)
                    Dim R = RowOf(F.PGrid, "Particular", P.Fee)
                    ' When editing, Balance is the balance before this receipt: the stored 700
                    ' plus its 300.
                    Assert.Equal(1000, Val(F.PGrid.Rows(R).Cells("Balance").Value))
                    Assert.Equal(300, Val(F.PGrid.Rows(R).Cells("Receipt").Value))
                    Click(F.BTNSearch)
                    ' A second search while a receipt is loaded is refused with this status text.
                    Assert.Equal("Please Clear/Save Data...,", F.LStatus.Text)
                    ' 450 replaces 300, so the balance becomes 1000 - 450 = 550.
                    Type(F.PGrid, R, "Receipt", "450")
                    F.TCashreceipt.Text = "450"
                    Click(Find(Of Label)(F, "BTNSave"))
                    ' A line the server refuses on the next edit leaves the stored receipt as it was.
                    AnswerNumber(VNo)
                    Click(F.BTNSearch)
                    Type(F.PGrid, R, "Receipt", "777")
                    F.TCashreceipt.Text = "777"
                    ' Cmd_Execute returns True when the constraint is added; the constraint is
                    ' dropped in Finally so later saves of 777 are not refused.
                    Assert.True(Cmd_Execute("Alter Table Feesreceipt_Body Add Constraint Refused777 Check (Amount<>777)"))
                    Try
                        ' The queued answer closes the failure message, and Gui.Messages must then
                        ' hold exactly that one text.
                        Gui.AnswerMsgBox(DialogResult.OK)
                        Click(Find(Of Label)(F, "BTNSave"))
                    Finally
                        Cmd_Execute("Alter Table Feesreceipt_Body Drop Constraint Refused777")
                    End Try
                    Assert.Equal({VNo & " failed, please check the error"}, Gui.Messages.ToArray)
                    F.Close()
                    Assert.Equal(450, Stored("Select Sum(Amount) From Feesreceipt_Header Where VNo='" & VNo & "'"))
                    Assert.Equal(450, Stored("Select Sum(Amount) From Feesreceipt_Body Where VNo='" & VNo & "'"))
                    Assert.Equal(550, Balance(P))
                End Sub)
        ' The newest SMS line for this number reports the change.
        Assert.Contains("changed", SmsSent(P.Phone, VNo))
    End Sub

    <Fact>
    Public Sub Job25_DeleteReceipt_RefusesAWrongPasswordAndDeletesWithTheAdminOne()
        Gui.Run(Sub()
                    Dim P = NewStudent()
                    Dim F = Open(Of frmCASHRECEIPT)("Cash Receipt")
                    Dim VNo = Collect(F, P, "300")
                    AnswerNumber(VNo)
                    Click(F.BTNSearch)
                    ' The delete button shows once a stored receipt is loaded.
                    Assert.True(F.BTNDELETE.Visible)
                    ' The wrong password is queued with an answer for the message box that
                    ' follows; the receipt stays, so the balance is still 700.
                    AnswerPassword("wrong") : Gui.AnswerMsgBox()
                    Click(F.BTNDELETE)
                    Assert.Equal("Wrong Password!", Gui.Messages.Last)
                    Assert.Equal(700, Balance(P))
                    ' With the admin password and Yes to the confirmation, header and body rows
                    ' are both removed (their counts sum to 0) and the balance goes back to 1000.
                    AnswerPassword(Gui.AdminPassword) : Gui.AnswerMsgBox(DialogResult.Yes)
                    Click(F.BTNDELETE)
                    Assert.Equal("Confirm To Delete?", Gui.Messages.Last)
                    F.Close()
                    Assert.Equal(0, Stored("Select Count(*) From Feesreceipt_Header Where VNo='" & VNo & "'") + Stored("Select Count(*) From Feesreceipt_Body Where VNo='" & VNo & "'"))
                    Assert.Equal(1000, Balance(P))
                End Sub)
    End Sub

    <Fact>
    Public Sub Job26_Reprint_PrintsTheChosenReceipt()
        Dim P As Pupil = Nothing, VNo As String = "", Since As DateTime
        Gui.Run(Sub()
                    P = NewStudent()
                    Dim F = Open(Of frmCASHRECEIPT)("Cash Receipt")
                    VNo = Collect(F, P, "250")
                    ' Since is taken after the save, so only the reprint's PDF counts.
                    Since = Now
                    AnswerNumber(VNo)
                    Click(F.BTNReprint)
                    F.Close()
                End Sub)
        Assert.Contains("250.00", PrintedBill(Since, VNo, P.Name))
    End Sub

    <Fact>
    Public Sub Job27_SaveTemplate_StoresTheColumnWidthsTheNextFormUses()
        Gui.Run(Sub()
                    ' The existing FEESRECEIPT rows are kept so Finally can restore their widths
                    ' and delete any row with a higher ID.
                    Dim Seed = Get_Datatable("Select ID,Width From GridAdjustment Where GridName='FEESRECEIPT'")
                    Dim F = Open(Of frmCASHRECEIPT)("Cash Receipt")
                    Try
                        ' The column is widened by 40 pixels, and that width must be what the save
                        ' stores.
                        F.PGrid.Columns("Particular").Width += 40
                        Dim Width = F.PGrid.Columns("Particular").Width
                        Gui.AnswerMsgBox()
                        F.BTNSaveTemplate.PerformClick()
                        Assert.Equal("Stored successfully", Gui.Messages.Last)
                        Assert.Equal(Width, Stored("Select Width From GridAdjustment Where GridName='FEESRECEIPT' And Field='Particular'"))
                    Finally
                        F.Close()
                        For Each R As DataRow In Seed.Rows
                            Exec("Update GridAdjustment Set Width=@P0 Where ID=@P1", R("Width"), R("ID"))
                        Next
                        Exec("Delete From GridAdjustment Where GridName='FEESRECEIPT' And ID>@P0", Seed.Rows.Cast(Of DataRow).Max(Function(R) CInt(R("ID"))))
                    End Try
                End Sub)
    End Sub

    <Fact>
    Public Sub Job28_AdvancePayments_StoredForTheDatedRowsOfTheSection()
        Gui.Run(Sub()
                    ' Other is a second student of the same section, written by SQL with no
                    ' advance.
                    Dim P = NewStudent(), Other = Gui.Unique("A")
                    Exec("Insert Into Master_Student(AdmissionNo,Name,Class,Section) Values(@P0,@P0,@P1,@P2)", Other, P.ClassID, P.SectionID)
                    Dim F = Open(Of frmAdvance)("Advance Receipt")
                    AnswerSearch(P.SectionName)
                    Click(F.BTNStudent)
                    ' The date dialog is queued before the VDate cell is typed, and it is answered
                    ' with the same day.
                    Gui.Answer(Of frmDate)(Sub(D)
                                               D.MCalender.SetDate(New Date(2026, 6, 1))
                                               D.DialogResult = DialogResult.OK
                                           End Sub)
                    Type(F.PGRID, RowOf(F.PGRID, "AdmissionNo", P.AdmNo), "VDate", "01/06/2026")
                    Type(F.PGRID, RowOf(F.PGRID, "AdmissionNo", P.AdmNo), "Amount", "250")
                    Type(F.PGRID, RowOf(F.PGRID, "AdmissionNo", P.AdmNo), "Remarks", "BY CHEQUE")
                    ' Other gets an amount but no date; the check below expects nothing stored for
                    ' that student.
                    Type(F.PGRID, RowOf(F.PGRID, "AdmissionNo", Other), "Amount", "150")
                    Click(F.BTNSave)
                    Assert.True(F.PGRID.Rows(RowOf(F.PGRID, "AdmissionNo", P.AdmNo)).ReadOnly)
                    ' Style 103 writes the date as dd/mm/yyyy, and Replace strips ".00" from the
                    ' amount.
                    Assert.Equal("250 01/06/2026", SingleString("Select Convert(nVarchar(10),AdvanceReceipt) + ' ' + Convert(nVarchar(10),AdvanceDate,103) From Master_Student Where ID=" & P.ID).Replace(".00", ""))
                    Assert.Equal(0, Stored("Select Count(*) From Master_Student Where AdmissionNo='" & Other & "' And (AdvanceReceipt<>0 Or AdvanceDate Is Not Null)"))
                    Assert.Equal("BY CHEQUE", SingleString("Select AdvanceNotes From Master_Student Where ID=" & P.ID))
                    ' The Edit cell of a saved row unlocks its Amount and Date only; 700 is stored, then 0 clears the advance.
                    Dim EditAmount = Sub(Amount As String)
                                         Dim Saved = RowOf(F.PGRID, "AdmissionNo", P.AdmNo)
                                         ' Raise calls the grid's protected OnCellClick with the
                                         ' Edit column's index on the saved row.
                                         Raise(F.PGRID, "OnCellClick", New DataGridViewCellEventArgs(F.Edit.Index, Saved))
                                         Assert.True(F.PGRID.Rows(Saved).Cells(F.Student.Index).ReadOnly)
                                         Type(F.PGRID, Saved, "Amount", Amount)
                                         Click(F.BTNSave)
                                     End Sub
                    EditAmount("700")
                    Assert.Equal(700, Stored("Select AdvanceReceipt From Master_Student Where ID=" & P.ID))
                    ' Saving 0 must clear the amount to zero and the date to null.
                    EditAmount("0")
                    Assert.Equal(0, Stored("Select Count(*) From Master_Student Where ID=" & P.ID & " And (AdvanceReceipt<>0 Or AdvanceDate Is Not Null)"))
                    F.Close()
                End Sub)
    End Sub
End Class
