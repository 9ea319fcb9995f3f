Imports IxleLin.Tests.MastersTests

''' <summary>Jobs 8-11: the fee heads of Fees › Fees Settings (frmFeessettings).</summary>
Public Class FeesSettingsTests
    Implements IDisposable
    ''' <summary>
    ''' Each head name from NewHead is kept here so Dispose can remove it. xUnit creates the class
    ''' once per test, so the list covers one test.
    ''' </summary>
    Private ReadOnly Made As New List(Of String)
    ''' <summary>A new head's name, whose rows go again after the test.</summary>
    Private Function NewHead() As String
        ' Unique appends the first six hex digits of a new GUID, uppercased, to the prefix.
        Made.Add(Gui.Unique("HEAD"))
        Return Made.Last
    End Function
    ''' <summary>The heads go, so the fee types keep their head counts and the students their fee lines for other tests.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Forget runs for each name inside Gui.Run, on the UI thread, as the test bodies do.
        Gui.Run(Sub() Made.ForEach(AddressOf Forget))
    End Sub

    ''' <summary>Fees › Fees Settings, driven by Act, then closed.</summary>
    Private Shared Sub Settings(ByVal Act As Action(Of frmFeessettings))
        ' The answer is queued before the menu click because Gui's timer only answers visible
        ' modal forms. The settings form stays open until this answer sets its DialogResult.
        Gui.Answer(Of frmFeessettings)(Sub(S)
                                           Act(S)
                                           ' Cancel ends the dialog so the menu click returns.
                                           ' Anything read from the grid must therefore be read
                                           ' inside Act.
                                           S.DialogResult = DialogResult.Cancel
                                       End Sub)
        Menu(Gui.Main().MNUFees, "Fees Settings")
    End Sub
    Private Shared Sub AddHead(ByVal S As frmFeessettings, ByVal Head As String, Optional ByVal Government As Boolean = False)
        ' The checkbox picks the category: checked gives GOVERNMENTFEES and unchecked gives
        ' PRIVATESTUDYFEES, as Job8 asserts.
        S.fees.Text = Head
        S.FeesCategory.Checked = Government
        Click(S.BTN_addFees)
    End Sub
    Private Shared Function Row(ByVal S As frmFeessettings, ByVal Head As String) As DataGridViewRow
        ' Appending "" turns a Nothing cell into an empty string. FirstOrDefault returns Nothing
        ' when no row matches, and tests use that to see a head gone.
        Return S.DGV.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(R) R.Cells(S.Particular.Name).Value & "" = Head)
    End Function
    ''' <summary>A click on the Col cell (Edit, Del) of Head's row.</summary>
    Private Shared Sub CellClick(ByVal S As frmFeessettings, ByVal Col As DataGridViewColumn, ByVal Head As String)
        ' Calling OnCellClick with the column and row indexes runs the grid's click handlers as a
        ' user's click would. Row must find Head, or .Index throws.
        Raise(S.DGV, "OnCellClick", New DataGridViewCellEventArgs(Col.Index, Row(S, Head).Index))
    End Sub
    ''' <summary>Types Text into the Col cell of Head's row and leaves the cell.</summary>
    Private Shared Sub Type(ByVal S As frmFeessettings, ByVal Col As DataGridViewColumn, ByVal Head As String, ByVal Text As String)
        ' BeginEdit(True) selects the cell's text and the editing control's text is then replaced.
        ' EndEdit commits it and raises the end-of-edit handling that shows the confirmation in
        ' Job11.
        S.DGV.CurrentCell = Row(S, Head).Cells(Col.Index)
        S.DGV.BeginEdit(True)
        S.DGV.EditingControl.Text = Text
        S.DGV.EndEdit()
    End Sub
    Private Shared Function Setting(ByVal Head As String, ByVal Column As String) As String
        ' Converting to nvarchar(30) returns any column as text, e.g. SNo as "5". Job10 relies on
        ' a missing row giving "".
        Return SingleString("Select Convert(nvarchar(30)," & Column & ") From Generalfees_Settings Where Feesname='" & Head & "'")
    End Function

    <Fact>
    Public Sub Job8_AddFeeHead()
        ' Both heads are registered for cleanup. The first is added as government and the second
        ' as private.
        Dim Govt = NewHead(), Priv = NewHead()
        Gui.Run(Sub()
                    ' The highest Exam Fees SNo is read before adding, so the new head must get
                    ' the next one: if it was 4, Govt gets 5.
                    Dim Last = SingleInteger("Select Max(SNo) From Generalfees_Settings Where Feestype='Exam Fees'", False)
                    Dim Colours As New List(Of Drawing.Color)
                    Settings(Sub(S)
                                 S.feestype.SelectedItem = "Exam Fees"
                                 AddHead(S, Govt, True)
                                 AddHead(S, Priv)
                                 ' The back colours are read while the form is still open: Brown
                                 ' for the government head and Green for the private one.
                                 Colours.Add(Row(S, Govt).DefaultCellStyle.BackColor)
                                 Colours.Add(Row(S, Priv).DefaultCellStyle.BackColor)
                             End Sub)
                    Assert.Equal({Drawing.Color.Brown, Drawing.Color.Green}, Colours)
                    Assert.Equal((Last + 1) & "", Setting(Govt, "SNo"))
                    Assert.Equal("Exam Fees|GOVERNMENTFEES", Setting(Govt, "Feestype+'|'+FeesCategory"))
                    Assert.Equal("PRIVATESTUDYFEES", Setting(Priv, "FeesCategory"))
                End Sub)
    End Sub

    <Fact>
    Public Sub BlankDuplicateOrUntypedHeadIsIgnored()
        Dim Head = NewHead(), Untyped = NewHead()
        Gui.Run(Sub()
                    Settings(Sub(S)
                                 ' The first add comes before any fee type is chosen. Then Head is
                                 ' added twice and a blank name once. None of these may show a
                                 ' message, and Head must end up with exactly one row.
                                 AddHead(S, Untyped)
                                 S.feestype.SelectedItem = "Book Fees"
                                 AddHead(S, Head)
                                 AddHead(S, Head)
                                 AddHead(S, "   ")
                             End Sub)
                    Assert.Empty(Gui.Messages)
                    Assert.Equal(1, SingleInteger("Select Count(*) From Generalfees_Settings Where Feesname='" & Head & "'", False))
                    ' Replace strips spaces, so any all-space name counts, along with the untyped
                    ' head.
                    Assert.Equal(0, SingleInteger("Select Count(*) From Generalfees_Settings Where Feesname='" & Untyped & "' Or Replace(Feesname,' ','')=''", False))
                End Sub)
    End Sub

    <Fact>
    Public Sub IndividualHeadReachesEveryStudentAndTakesItsAmountInTheFeeMaster()
        Dim Head = NewHead()
        Gui.Run(Sub()
                    ' The student exists before the head is added, so the test checks that a new
                    ' INDIVIDUAL head reaches existing students.
                    Dim Student = AddStudent(NewClass(Gui.Unique("CLS")))
                    Settings(Sub(S)
                                 S.feestype.SelectedItem = "INDIVIDUAL"
                                 AddHead(S, Head)
                             End Sub)
                    ' The head gets one Master_Classfees row grouped as INDIVIDUAL, with amount
                    ' 0.00, the main form's financial year, and the head as both type and term.
                    Assert.Equal("INDIVIDUAL|0.00|" & Gui.Main().Financialyear & "|INDIVIDUAL|" & Head, SingleString("Select Groupname+'|'+Convert(nvarchar(20),Amount)+'|'+Financialyear+'|'+Feestype+'|'+Feesterm From Master_Classfees Where Name='" & Head & "'"))
                    Assert.Equal("0.00", StudentFee(Student, Head))
                    ' The head's row has no penalty rate or remarks; the fee master still edits it.
                    Dim F = FeesMaster("INDIVIDUAL")
                    ' Raising the amount in the fee master must carry through to the student's fee
                    ' line, which then shows 250.00.
                    EditFee(F, Head, "250")
                    F.Close()
                    Assert.Equal("250.00", StudentFee(Student, Head))
                End Sub)
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub Job9_RenameFeeHead(ByVal FixYear As Boolean)
        ' Renamed also comes from NewHead because after the rename Dispose has to remove that
        ' name, not the old one.
        Dim ClassName = Gui.Unique("CLS"), Head = NewHead(), Renamed = NewHead()
        Gui.Run(Sub()
                    ' With Fix year ticked, the renamed Name and Description gain a space and the
                    ' financial year, while Feesterm stays the bare new name.
                    Dim Year = If(FixYear, " " & Gui.Main().Financialyear, "")
                    ' A class fee of the head, as the fee master keeps them (type and term), and a student who has it.
                    Exec("Insert Into Master_Classfees(Name,Class,Groupname,Description,Amount,Financialyear,Feestype,Feesterm)Values(@P0,@P1,'CLASSFEES',@P2,100,@P3,'School Fees',@P2)", ClassName & " " & Head, NewClass(ClassName), Head, Gui.Main().Financialyear)
                    Dim Student = AddStudent(SingleInteger("Select ID From Master_Class Where Name='" & ClassName & "'", False))
                    Dim Listed As Boolean
                    Settings(Sub(S)
                                 S.feestype.SelectedItem = "School Fees"
                                 AddHead(S, Head)
                                 ' The checkbox is set after the head is added, so it affects only
                                 ' the rename.
                                 S.Chk_Fixyear.Checked = FixYear
                                 ' A blank answer asks again.
                                 Gui.AnswerInputBox("  ")
                                 ' Both input answers are queued before the Edit click. The timer
                                 ' uses them in order, so the blank answer comes first and Renamed
                                 ' answers the repeated prompt.
                                 Gui.AnswerInputBox(Renamed)
                                 CellClick(S, S.Edit, Head)
                                 Listed = Row(S, Renamed) IsNot Nothing
                             End Sub)
                    Assert.True(Listed)
                    Assert.Equal(Renamed, Setting(Renamed, "Feesname"))
                    ' The class fee is found by its new term. Its Name keeps the class prefix and
                    ' the optional year suffix.
                    Assert.Equal(ClassName & " " & Renamed & Year & "|" & Renamed & Year & "|" & Renamed, SingleString("Select Name+'|'+Description+'|'+Feesterm From Master_Classfees Where Feesterm='" & Renamed & "'"))
                    ' The student's fee line must follow the rename in both Description and
                    ' FeesTerm.
                    Assert.Equal(Renamed & Year & "|" & Renamed, SingleString("Select Description+'|'+FeesTerm From Master_StudentClassfees Where Student=" & Student & " And FeesTerm='" & Renamed & "'"))
                End Sub)
    End Sub

    <Fact>
    Public Sub Job10_DeleteUnusedFeeHead()
        Dim Head = NewHead()
        Gui.Run(Sub()
                    ' A student exists so that deleting the head also has a student fee line to
                    ' remove.
                    Dim Student = AddStudent(NewClass(Gui.Unique("CLS")))
                    Dim Listed As Boolean
                    Settings(Sub(S)
                                 S.feestype.SelectedItem = "INDIVIDUAL"
                                 AddHead(S, Head)
                                 ' Deleting an unused head must show no message, since Messages
                                 ' stays empty.
                                 CellClick(S, S.Delete, Head)
                                 Listed = Row(S, Head) IsNot Nothing
                             End Sub)
                    Assert.False(Listed)
                    Assert.Empty(Gui.Messages)
                    ' An empty result means the settings row is gone.
                    Assert.Equal("", Setting(Head, "ID"))
                    Assert.Equal(0, SingleInteger("Select Count(*) From Master_Classfees Where Name='" & Head & "'", False))
                    Assert.Equal(0, SingleInteger("Select Count(*) From Master_StudentClassfees Where Student=" & Student & " And Description='" & Head & "'", False))
                End Sub)
    End Sub

    <Fact>
    Public Sub HeadUsedByAReceiptIsNotDeleted()
        Dim Head = NewHead()
        Gui.Run(Sub()
                    Dim Student = AddStudent(NewClass(Gui.Unique("CLS")))
                    Settings(Sub(S)
                                 S.feestype.SelectedItem = "INDIVIDUAL"
                                 AddHead(S, Head)
                             End Sub)
                    Dim Fee = SingleInteger("Select ID From Master_Classfees Where Name='" & Head & "'", False)
                    ' A zero-amount receipt line pointing at the student's fee line and the class
                    ' fee marks the head as used.
                    Exec("Insert Into Feesreceipt_Body(VNo,Date,Studentfees,Amount,Student,Classfees)Values(@P0,'2026-06-01',(Select ID From Master_StudentClassfees Where Student=@P1 And Classfees=@P2),0,@P1,@P2)", Gui.Unique("R"), Student, Fee)
                    Settings(Sub(S)
                                 S.feestype.SelectedItem = "INDIVIDUAL"
                                 ' The message box answer is queued before the Delete click, and
                                 ' its text is recorded in Gui.Messages.
                                 Gui.AnswerMsgBox()
                                 CellClick(S, S.Delete, Head)
                             End Sub)
                    Assert.Equal({"CANT DELETE ALREADY,USED IN FEESRECEIPT"}, Gui.Messages)
                    Assert.Equal(Head, Setting(Head, "Feesname"))
                    ' The student's fee line survives the refused delete.
                    Assert.Equal("0.00", StudentFee(Student, Head))
                    ' A School Fees head whose class fee, kept by type and term, a receipt line uses.
                    Dim ClassHead = NewHead(), ClassName = Gui.Unique("CLS")
                    Exec("Insert Into Master_Classfees(Name,Class,Groupname,Description,Amount,Financialyear,Feestype,Feesterm)Values(@P0,@P1,'CLASSFEES',@P2,100,@P3,'School Fees',@P2)", ClassName & " " & ClassHead, NewClass(ClassName), ClassHead, Gui.Main().Financialyear)
                    ' This receipt line references only the class fee, found by its term, with no
                    ' student.
                    Exec("Insert Into Feesreceipt_Body(VNo,Date,Amount,Classfees)Values(@P0,'2026-06-01',0,(Select ID From Master_Classfees Where Feesterm=@P1))", Gui.Unique("R"), ClassHead)
                    Settings(Sub(S)
                                 S.feestype.SelectedItem = "School Fees"
                                 ' The head is added under School Fees so its settings row exists.
                                 ' The receipt line on its class fee must still block the delete.
                                 AddHead(S, ClassHead)
                                 Gui.AnswerMsgBox()
                                 CellClick(S, S.Delete, ClassHead)
                             End Sub)
                    Assert.Equal(ClassHead, Setting(ClassHead, "Feesname"))
                End Sub)
    End Sub

    <Fact>
    Public Sub Job11_QuotaAmountsAfterConfirming()
        Dim Head = NewHead()
        Gui.Run(Sub()
                    Dim Shown As String = ""
                    Settings(Sub(S)
                                 S.feestype.SelectedItem = "Smart Fees"
                                 AddHead(S, Head)
                                 ' Each answer is queued just before its edit: Yes for management,
                                 ' No for counselling, Yes for the FG column. Each edit shows one
                                 ' "CONFIRM TO UPDATE".
                                 Gui.AnswerMsgBox(DialogResult.Yes)
                                 Type(S, S.MGMT, Head, "1500")
                                 Gui.AnswerMsgBox(DialogResult.No)
                                 Type(S, S.CNC, Head, "700")
                                 Gui.AnswerMsgBox(DialogResult.Yes)
                                 Type(S, S.CNCFG, Head, "650")
                                 ' Switching the type away and back reloads the grid, so Shown
                                 ' reflects what was stored, not what was typed.
                                 S.feestype.SelectedItem = "Exam Fees"
                                 S.feestype.SelectedItem = "Smart Fees"
                                 Shown = Row(S, Head).Cells(S.MGMT.Index).Value & "|" & Row(S, Head).Cells(S.CNCFG.Index).Value
                             End Sub)
                    Assert.Equal({"CONFIRM TO UPDATE", "CONFIRM TO UPDATE", "CONFIRM TO UPDATE"}, Gui.Messages)
                    Assert.Equal("1500|650", Shown)
                    ' Counselling stays 0.00 because its edit was answered No.
                    Assert.Equal("1500.00|0.00|650.00", SingleString("Select Convert(nvarchar(20),Management)+'|'+Convert(nvarchar(20),Councelling)+'|'+Convert(nvarchar(20),CouncellingFG) From Generalfees_Settings Where Feesname='" & Head & "'"))
                End Sub)
    End Sub
End Class
