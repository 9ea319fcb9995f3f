''' <summary>
''' Tests the Opening Balance Voucher form by entering amounts on a new pupil's INDIVIDUAL fee row
''' and checking the stored Voucher_Body rows and the pupil's balance. Enter opens the form, finds
''' the pupil by admission number with F5, and types the date and amount. Voucher builds on Enter to
''' save a 500 voucher and return its number. Dialog answers are queued in the order the save shows
''' them: first the print question, then the success message.
''' </summary>
Public Class VoucherTests
    Inherits Fees
    ''' <summary>Opens the voucher form, picks P with F5 and types Date and Amount on P's INDIVIDUAL fee row.</summary>
    Private Function Enter(ByVal P As Pupil, ByVal VDate As String, ByVal Amount As String) As frmVoucherpayment
        ' AnswerSearch queues the admission number before F5, so the search prompt opened by the
        ' key press is answered from it.
        Dim F = Open(Of frmVoucherpayment)("Opening Balance Voucher")
        AnswerSearch(P.AdmNo)
        Press(F.PGRID, Keys.F5)
        Dim R = RowOf(F.PGRID, "Particular", P.Fee)
        Type(F.PGRID, R, "VDate", VDate)
        Type(F.PGRID, R, "Receipt", Amount)
        Return F
    End Function

    ''' <summary>A stored voucher of 500 for P, made through the form; its number.</summary>
    Private Function Voucher(ByVal P As Pupil) As String
        Dim F = Enter(P, "15/06/2026", "500")
        ' The number is read from the first grid row before saving, so the form assigns it as soon
        ' as the entry is made.
        Dim VNo As String = F.PGRID.Rows(0).Cells("VNo").Value
        ' Answers No to the print question, then dismisses the "Stored Successfully" message.
        Gui.AnswerMsgBox(DialogResult.No) : Gui.AnswerMsgBox()
        Click(F.BTNSave)
        F.Close()
        Return VNo
    End Function

    <Fact>
    Public Sub Job29_OpeningBalanceVoucher_RaisesTheIndividualFeeBalanceAndPrints()
        Dim P As Pupil = Nothing, VNo As String = "", Since As DateTime = Now
        Gui.Run(Sub()
                    P = NewStudent("INDIVIDUAL", 0)
                    Dim F = Enter(P, "15/06/2026", "500")
                    VNo = F.PGRID.Rows(0).Cells("VNo").Value
                    ' The expected number is the highest numeric suffix of the existing VN-
                    ' numbers plus one, computed before the save. For example, if VN-41 is the
                    ' highest, the expected number is VN-42.
                    Assert.Equal("VN-" & SingleInteger("Select Max(Convert(BigInt,Replace(VNO,'VN-',''))) From Voucher_Body Where VNo Like 'VN-%'", True) + 1, VNo)
                    ' Answers Yes to printing, so a printed bill can be checked after Gui.Run
                    ' ends.
                    Gui.AnswerMsgBox(DialogResult.Yes) : Gui.AnswerMsgBox()
                    Click(F.BTNSave)
                    Assert.Equal({"Do You Need Print?", "Stored Successfully"}, Gui.Messages)
                    F.Close()
                    Assert.Equal("500 15/06/2026", SingleString("Select Convert(nVarchar(10),Convert(Int,Amount)) + ' ' + Convert(nVarchar(10),Date,103) From Voucher_Body Where VNo='" & VNo & "' And Studentfees=" & P.FeesRow))
                    Assert.Equal(500, Balance(P))
                End Sub)
        Assert.Contains("500.00", PrintedBill(Since, "VOUCHER", VNo, P.Name))
    End Sub

    <Fact>
    Public Sub Voucher_WithNoDateOrAnImpossibleDate_SavesNothing()
        Gui.Run(Sub()
                    Dim P = NewStudent("INDIVIDUAL", 0)
                    Dim F = Enter(P, "", "500")
                    ' Only one answer is queued, for the single error message that the empty date
                    ' produces.
                    Gui.AnswerMsgBox()
                    Click(F.BTNSave)
                    Assert.Equal("ATLEAST ONE ROW CAN FILL DATE , OTHERWISE NEVER SAVE", Gui.Messages.Single)
                    Dim R = RowOf(F.PGRID, "Particular", P.Fee)
                    Type(F.PGRID, R, "VDate", "31/02/2015")
                    Click(F.BTNSave)
                    ' An impossible date is reported through the row's ErrorText rather than a
                    ' dialog. The next assertion checks that no second message appeared.
                    Assert.Equal(" Error In DateFormat ||", F.PGRID.Rows(RowOf(F.PGRID, "Particular", P.Fee)).ErrorText)
                    Assert.Single(Gui.Messages)
                    F.Close()
                    Assert.Equal(0, SingleInteger("Select Count(*) From Voucher_Body Where Studentfees=" & P.FeesRow, True))
                End Sub)
    End Sub

    <Fact>
    Public Sub Job30_FindAndEditVoucher_StoresTheNewAmount()
        Gui.Run(Sub()
                    Dim P = NewStudent("INDIVIDUAL", 0)
                    Dim VNo = Voucher(P)
                    Dim F = Open(Of frmVoucherpayment)("Opening Balance Voucher")
                    ' Queues the voucher number for the prompt that BTNSearch opens.
                    AnswerNumber(VNo)
                    Click(F.BTNSearch)
                    Assert.Equal("15/06/2026", F.PGRID.Rows(0).Cells("VDate").Value)
                    Type(F.PGRID, 0, "Receipt", "700")
                    Gui.AnswerMsgBox(DialogResult.No) : Gui.AnswerMsgBox()
                    Click(F.BTNSave)
                    Assert.Equal("Stored Successfully", Gui.Messages.Last)
                    F.Close()
                    Assert.Equal(700, SingleInteger("Select Sum(Amount) From Voucher_Body Where VNo='" & VNo & "'", True))
                    ' The balance becomes 700 and not 1200, so editing replaces the earlier amount
                    ' rather than adding to it.
                    Assert.Equal(700, Balance(P))
                End Sub)
    End Sub

    <Fact>
    Public Sub Job31_DeleteVoucher_RefusesAWrongPasswordAndDeletesWithTheAdminOne()
        Gui.Run(Sub()
                    Dim P = NewStudent("INDIVIDUAL", 0)
                    Dim VNo = Voucher(P)
                    Dim F = Open(Of frmVoucherpayment)("Opening Balance Voucher")
                    AnswerNumber(VNo)
                    Click(F.BTNSearch)
                    ' The wrong password is refused with a message, and the balance stays at the
                    ' saved 500.
                    AnswerPassword("wrong") : Gui.AnswerMsgBox()
                    Click(F.BTNDelete)
                    Assert.Equal("Wrong Password!", Gui.Messages.Last)
                    Assert.Equal(500, Balance(P))
                    ' No message answer is queued for the admin password. The voucher's rows and
                    ' the pupil's balance must then both be gone.
                    AnswerPassword(Gui.AdminPassword)
                    Click(F.BTNDelete)
                    F.Close()
                    Assert.Equal(0, SingleInteger("Select Count(*) From Voucher_Body Where VNo='" & VNo & "'", True))
                    Assert.Equal(0, Balance(P))
                End Sub)
    End Sub
End Class
