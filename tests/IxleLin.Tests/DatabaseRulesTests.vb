Imports System.Data.SqlClient
Imports System.Reflection

''' <summary>The T-SQL the forms send, as SQL Server answers it, through the forms and General_Class.</summary>
Public Class DatabaseRulesTests
    ''' <summary>Calls a form's private event handler as the user's click would.</summary>
    Private Shared Sub Handler(ByVal F As Form, ByVal Name As String, ByVal e As EventArgs)
        ' The handler is looked up by name among non-public instance methods, so Private event
        ' handlers are reachable. The form itself is passed as sender, so the handler must not
        ' rely on which control raised the event. A misspelt name makes GetMethod return Nothing,
        ' and the Invoke call then fails with a NullReferenceException.
        F.GetType.GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(F, {F, e})
    End Sub

    <Fact>
    Public Sub TCListNamesTheMonthsListsUndatedLastAndRemoveWritesEmptyNumbers()
        Gui.Run(Sub()
                    Dim U = Gui.Unique("TC")
                    ' Both students are TC admissions of the same year. The first has a TCDate
                    ' written month first; the second has a NULL TCDate, so the grid has to place
                    ' one dated and one undated row.
                    Assert.True(Cmd_Execute("Insert Into Master_Student(AdmissionNo,Name,TCAdmitted,TCAdmittedYear,SerialNo,TCSerialNo,TCDate) Values('" & U & "D','D',1,2024,7,7,'03/05/2024'),('" & U & "N','N',1,2024,8,8,NULL)"))
                    Dim F As New frmTCEntry
                    F.Show()
                    Try
                        ' The grid is read only once, after Show, because showing the form is what
                        ' fills it. The list is a snapshot and is not updated by the removal
                        ' below.
                        Dim Rows = F.DGV.Rows.Cast(Of DataGridViewRow).ToList
                        ' String.Equals(Object) returns False for a Nothing or non-string cell, so
                        ' header rows never match. First throws if this run's admission number was
                        ' not listed.
                        Dim Row = Function(AdmNo As String) Rows.First(Function(R) AdmNo.Equals(R.Cells(F.Admno.Name).Value))
                        ' Header rows are the ones whose edit cell holds Nothing. For a student
                        ' row, the nearest such row above it gives the month label, which is read
                        ' from the SerialNo column.
                        Dim Header = Function(R As DataGridViewRow) Rows.Take(R.Index).Last(Function(H) H.Cells(F.GEdit.Name).Value Is Nothing).Cells(F.SerialNo.Name).Value
                        Dim Dated = Row(U & "D"), Undated = Row(U & "N")
                        ' The stored month comes from the first part of the written date. So the
                        ' header is March, not May.
                        Assert.Equal("2024/March", Header(Dated))
                        ' A NULL TCDate is grouped under the base date, whose label is
                        ' 1900/January.
                        Assert.Equal("1900/January", Header(Undated))
                        ' The base-date group is listed after the 2024 group, even though 1900
                        ' sorts earlier, so the grid is not in plain date order.
                        Assert.True(Dated.Index < Undated.Index)
                        ' This is the answer for the confirmation the edit-cell click shows.
                        Gui.AnswerMsgBox(DialogResult.Yes)
                        Handler(F, "DGV_CellClick", New DataGridViewCellEventArgs(F.GEdit.Index, Undated.Index))
                        ' Exactly one message is expected: the confirmation, with no further
                        ' message after the removal.
                        Assert.Equal({"Confirm To Remove?"}, Gui.Messages.ToArray)
                        Dim Left = Get_Datatable("Select TCAdmitted,TCAdmittedYear,SerialNo,TCSerialNo From Master_Student Where AdmissionNo='" & U & "N'").Rows(0)
                        ' The removed student's four columns must hold zero. CLng of a NULL
                        ' (DBNull) would throw, so this also proves no column was left NULL.
                        Assert.Equal({0L, 0L, 0L, 0L}, Left.ItemArray.Select(Function(V) CLng(V)).ToArray)
                        Assert.DoesNotContain(F.DGV.Rows.Cast(Of DataGridViewRow), Function(R) (U & "N").Equals(R.Cells(F.Admno.Name).Value))
                    Finally
                        ' The form is closed even when an assertion fails, so later tests do not
                        ' find it still open.
                        F.Close()
                    End Try
                End Sub)
    End Sub

    <Fact>
    Public Sub BusDatesAreReadMonthFirstAnEmptyDateIsTheBaseDateAndNamesMatchWithoutCase()
        Gui.Run(Sub()
                    Dim U = Gui.Unique("BUS")
                    Dim F As New frmBusmaster
                    F.Show()
                    Try
                        ' Each pair is a bus name and the date put into the date box's Tag. B has
                        ' no date. C's first part is 15, which is not a month. The last name
                        ' differs from A only by case.
                        For Each Bus In {({U & "A", "03/05/2024"}), ({U & "B", Nothing}), ({U & "C", "15/03/2024"}), ({LCase(U) & "a", "03/06/2024"})}
                            ' The answer fills the frmADDBUS dialog that BTNNew_Click opens: a
                            ' name, a date in Tag rather than Text, and OK.
                            Gui.Answer(Of frmADDBUS)(Sub(D)
                                                         D.Nametxt.Text = Bus(0)
                                                         D.FCDateTxt.Tag = Bus(1)
                                                         D.DialogResult = DialogResult.OK
                                                     End Sub)
                            Handler(F, "BTNNew_Click", EventArgs.Empty)
                        Next
                        ' The filter is typed in lower case, so the listing below must match names
                        ' without regard to case.
                        F.TITLELabel.Text = LCase(U)
                        F.LoadSUBPRODUCT()
                        Dim Rows = F.DGV.Rows.Cast(Of DataGridViewRow).ToList
                        ' Only A and B are listed. Neither the day-first C nor the case-only
                        ' duplicate of A leaves a row that the filter finds.
                        Assert.Equal({U & "A", U & "B"}, Rows.Select(Function(R) R.Cells(1).Value).ToArray)
                        ' Column 5 shows dates day first. A's stored date comes back with day and
                        ' month swapped, and B's empty date shows as the base date.
                        Assert.Equal({"05/03/2024", "01/01/1900"}, Rows.Select(Function(R) R.Cells(5).Value).ToArray)
                        ' EditData works on the current row, here B's row.
                        F.DGV.CurrentCell = Rows(1).Cells(1)
                        Gui.Answer(Of frmADDBUS)(Sub(D)
                                                     D.Nametxt.Text = U & "E"
                                                     D.DialogResult = DialogResult.OK
                                                 End Sub)
                        F.EditData()
                        ' The edit dialog's date Tag is left empty, so the rename stores the base
                        ' date. Style 103 returns the date as dd/mm/yyyy.
                        Assert.Equal("01/01/1900", SingleString("Select Convert(Nvarchar(20),FCDate,103) From Master_Bus Where Name='" & U & "E'"))
                    Finally
                        F.Close()
                    End Try
                End Sub)
    End Sub

    <Fact>
    Public Sub StudentSearchFindsPrefixesWithoutCaseAndListsTheFirstFifty()
        Gui.Run(Sub()
                    Dim U = Gui.Unique("ANU")
                    ' This writes 51 students who share one name. Their admission numbers are the
                    ' name plus a two-digit suffix, so text order matches numeric order (01 … 51).
                    Assert.True(Cmd_Execute("Insert Into Master_Student(AdmissionNo,Name,RollNo) Values " & String.Join(",", Enumerable.Range(1, 51).Select(Function(I) "('" & U & "-" & I.ToString("00") & "','" & U & "','')"))))
                    Dim Listed As New List(Of String)
                    ' The answer runs inside the search dialog that Studentsearch opens. It
                    ' filters by the lower-case name, records the listed admission numbers, and
                    ' takes the first row.
                    Gui.Answer(Of frmSEARCH)(Sub(S)
                                                 S.TITLELabel.Text = LCase(U)
                                                 S.LoadData()
                                                 Listed.AddRange(S.DGV.Rows.Cast(Of DataGridViewRow).Select(Function(R) CStr(R.Cells(1).Value)))
                                                 S.DGV.CurrentCell = S.DGV.Rows(0).Cells(1)
                                                 S.SelectRow()
                                             End Sub)
                    ' Studentsearch returns the admission number of the row chosen in the search.
                    Assert.Equal(U & "-01", Studentsearch(False))
                    ' Only 50 of the 51 students are listed, in ascending admission order, so the
                    ' 51st is left out.
                    Assert.Equal(Enumerable.Range(1, 50).Select(Function(I) U & "-" & I.ToString("00")), Listed)
                End Sub)
    End Sub

    <Fact>
    Public Sub FeeLinePaidAndBalanceFollowReceiptAndVoucherLines()
        Gui.Run(Sub()
                    ' The fee row below carries the main form's financial year.
                    Dim U = Gui.Unique("FEE"), Year = Gui.Main().Financialyear
                    Cmd_Execute("Insert Into Master_Class(Name) Values('" & U & "')")
                    Dim Cls = SingleInteger("Select ID From Master_Class Where Name='" & U & "'", False)
                    Cmd_Execute("Insert Into Master_Student(AdmissionNo,Name,Class) Values('" & U & "','" & U & "'," & Cls & ")")
                    Dim Stud = SingleInteger("Select ID From Master_Student Where AdmissionNo='" & U & "'", False)
                    Cmd_Execute("Insert Into Master_Classfees(Name,Class,Groupname,Amount,Financialyear,Feestype,Feesterm) Values('" & U & "'," & Cls & ",'" & U & "',1000,'" & Year & "','School Fees','" & U & "')")
                    ' The line lookup below depends on this call having written the student's line
                    ' for the class fee.
                    CMD_CLASSFEES_INSERT(Stud)
                    Dim Fee = SingleInteger("Select ID From Master_Classfees Where Name='" & U & "'", False)
                    Dim Line = SingleInteger("Select ID From Master_StudentClassfees Where Student=" & Stud & " And Classfees=" & Fee, False)
                    ' The lines as frmCASHRECEIPT.3.vb:185 and frmVoucherpayment.vb:201 write them (the voucher date as its picker gives it, M/d/yyyy).
                    Assert.True(Cmd_Execute("INSERT INTO Feesreceipt_Body ( VNo , Date , Studentfees , Amount ,  Time , Username , Type,Student,Classfees )VALUES('" & U & "','" & Format(Now, "MM/dd/yyyy") & "','" & Line & "','300','" & Format(Now, "hh:mm tt") & "',1,'','" & Stud & "','" & Fee & "' )"))
                    Assert.True(Cmd_Execute("INSERT INTO Voucher_Body ( VNo , Date , Studentfees , Amount ,  Time , Username , Type,Student,Classfees ,Remarks)VALUES('" & U & "','3/5/2024','" & Line & "','200','" & Format(Now, "hh:mm tt") & "',1,'','" & Stud & "','" & Fee & "','' )"))
                    ' DS is the typed dataset, so its View_Studentbalance table exposes typed Paid
                    ' and Balance fields.
                    Dim DS As New Dataset
                    Using DA As New SqlDataAdapter("Select * From View_Studentbalance Where FeesID=" & Line, Con_Open)
                        DA.Fill(DS, "View_Studentbalance")
                    End Using
                    ' Paid counts only the receipt line: 300.
                    Assert.Equal(300D, DS.View_Studentbalance(0).Paid)
                    ' The balance is the fee less receipts plus vouchers: 1000 − 300 + 200 = 900.
                    Assert.Equal(900D, DS.View_Studentbalance(0).Balance)
                    ' The voucher date, given month first, is stored as March and read back day
                    ' first.
                    Assert.Equal("05/03/2024", SingleString("Select Convert(Nvarchar(20),Date,103) From Voucher_Body Where VNo='" & U & "'"))
                End Sub)
    End Sub

    <Fact>
    Public Sub FailedStatementReachesTheProgramAndTheConnectionGoesOn()
        Gui.Run(Sub()
                    Dim U = Gui.Unique("ERR")
                    ' Two class fees of one fee type make frmFeessettings.vb:75-76's sub-query return two rows.
                    Assert.True(Cmd_Execute("Insert Into Master_Classfees(Name,Feestype) Values('" & U & "','" & U & "'),('" & U & "','" & U & "')"))
                    ' The sub-queries run only against a row, so on a new database this test writes a receipt line and a fee line of its own.
                    Assert.True(Cmd_Execute("Insert Into Feesreceipt_Body(VNo) Values('" & U & "')"))
                    Assert.True(Cmd_Execute("Insert Into Studentclassfees_Data(Description) Values('" & U & "')"))
                    ' This is the answer for the one message the failing count below is expected
                    ' to show.
                    Gui.AnswerMsgBox()
                    ' The scalar sub-query finds two rows, so SQL Server rejects the statement.
                    ' With True as the second argument, SingleInteger is expected to report the
                    ' failure and return 0.
                    Assert.Equal(0, SingleInteger("SELECT COUNT(*) FROM FEESRECEIPT_BODY WHERE CLASSFEES=(SELECT ID FROM MASTER_CLASSFEES WHERE FEESTYPE='" & U & "')", True))
                    Assert.Single(Gui.Messages)
                    ' Cmd_Execute signals the same failure by returning False.
                    Assert.False(Cmd_Execute("DELETE FROM Master_StudentClassfees WHERE CLASSFEES=(SELECT ID FROM MASTER_CLASSFEES WHERE FEESTYPE='" & U & "')"))
                    ' Get_Datatable lets the SqlException reach the caller.
                    Assert.Throws(Of SqlException)(Sub() Get_Datatable("Select ID From Master_Classfees Where ID=(SELECT ID FROM MASTER_CLASSFEES WHERE FEESTYPE='" & U & "')"))
                    ' The same connection still works after these failures, and this also removes
                    ' the two fee rows.
                    Assert.True(Cmd_Execute("DELETE FROM Master_Classfees WHERE NAME='" & U & "'"))
                    Assert.Equal(0, SingleInteger("Select Count(*) From Master_Classfees Where Name='" & U & "'", True))
                End Sub)
    End Sub
End Class
