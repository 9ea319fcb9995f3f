''' <summary>
''' Tests the TC Entry screen by creating students, driving the form through button clicks, queued
''' dialog answers and grid events, and then reading the stored student fields back. Each test runs
''' inside Gui.Run and opens the form through TCEntry, which closes it afterwards. The tests cover
''' adding a single student, adding a register range, rejecting malformed ranges, removing a student
''' and editing grid cells. Dialog answers are queued before the click that raises the dialog, and
''' Gui.Messages records the text of each message shown.
''' </summary>
Public Class TCTests
    Inherits StudentSteps
    ''' <summary>TC Entry from the menu (a plain form that stays open); Act drives it, then it is closed.</summary>
    Private Shared Sub TCEntry(ByVal Act As Action(Of frmTCEntry))
        ' Opens the form through the menu caption and takes the newest open instance, so a form
        ' left over from an earlier test is not picked up.
        Menu("TC Entry")
        Dim F = Application.OpenForms.OfType(Of frmTCEntry).Last
        Try
            Act(F)
        Finally
            ' The form is closed in Finally so that a failing assertion inside Act still closes
            ' it.
            F.Close()
        End Try
    End Sub

    ''' <summary>The grid row of the student ID (a student row, not its year/month header).</summary>
    Private Shared Function GridRow(ByVal F As frmTCEntry, ByVal ID As Integer) As DataGridViewRow
        ' Val on Tag & "" turns a missing tag into 0. The GEdit cell text must be "Remove", which
        ' is how a student row is told apart from a header row that may carry the same tag.
        Return F.DGV.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(R) Val(R.Tag & "") = ID AndAlso R.Cells(F.GEdit.Name).Value & "" = "Remove")
    End Function

    ''' <summary>A register number range no other run uses.</summary>
    Private Shared Function RegisterBase() As Integer
        ' The base is a multiple of ten between 100,000,000 and 1,999,999,990, so B+1 to B+4 stay
        ' in one block of ten and fit in an Integer.
        Return New Random().Next(10000000, 200000000) * 10
    End Function

    <Fact>
    Public Sub AddTC_GivesTheStudentTheNextSerialOfTheYear()
        Gui.Run(Sub()
                    Dim N = Gui.Unique("TC"), ID = Student(N)
                    ' The expected serial is taken before the add: the current year's highest
                    ' SerialNo below 10000, plus one.
                    Dim Expected = SingleInteger("Select Max(SerialNo) From Master_Student Where TCAdmittedYear=" & Now.Year & " And SerialNo<10000", False) + 1
                    TCEntry(Sub(F)
                                ' The Yes answer is queued before the click, so the confirmation
                                ' dialog is answered without blocking.
                                PickRow(N) : Gui.AnswerMsgBox(DialogResult.Yes)
                                F.BTN_AddClass.PerformClick()
                                Assert.NotNull(GridRow(F, ID))
                            End Sub)
                    Assert.Equal("Confirm To Add Student " & N & "?", Gui.Messages.Single)
                    ' The new student must be marked as admitted in the current year, with
                    ' SerialNo and TCSerialNo both set to the expected value.
                    Assert.Equal({1, Now.Year, Expected, Expected}, {"TCAdmitted", "TCAdmittedYear", "SerialNo", "TCSerialNo"}.Select(Function(C) CInt(Field(ID, C))))
                End Sub)
    End Sub

    <Fact>
    Public Sub AddByRegister_NumbersTheRangeInRegisterOrderSkippingNumberedOnes()
        Gui.Run(Sub()
                    Dim N = Gui.Unique("TC"), B = RegisterBase()
                    ' Second is created before First, so only the register order, and not the
                    ' insertion order, can give First the lower serial.
                    Dim Second = Student(N & "B", "TCRegister", B + 2), First = Student(N & "A", "TCRegister", B + 1)
                    ' Numbered already has a TC serial and must be skipped. Outside lies beyond
                    ' the typed range.
                    Dim Numbered = Student(N & "C", "TCRegister", B + 3, "TCSerialNo", 12345), Outside = Student(N & "D", "TCRegister", B + 4)
                    TCEntry(Sub(F)
                                ' & binds looser than +, so with B=100000000 the typed text is
                                ' "100000001-100000003".
                                Gui.AnswerInputBox(B + 1 & "-" & B + 3)
                                F.BTN_AddByRegister.PerformClick()
                            End Sub)
                    Dim SN = CInt(Field(First, "TCSerialNo"))
                    Assert.Equal({1, Now.Year, SN}, {"TCAdmitted", "TCAdmittedYear", "SerialNo"}.Select(Function(C) CInt(Field(First, C))))
                    Assert.Equal({1, SN + 1, SN + 1}, {"TCAdmitted", "SerialNo", "TCSerialNo"}.Select(Function(C) CInt(Field(Second, C))))
                    ' Both fields must be empty, so neither student was admitted.
                    Assert.Equal("", Field(Numbered, "TCAdmitted") & "" & Field(Outside, "TCAdmitted"))
                End Sub)
    End Sub

    <Fact>
    Public Sub AddByRegister_WithoutDashOrReversedAddsNothing()
        Gui.Run(Sub()
                    Dim N = Gui.Unique("TC"), B = RegisterBase(), ID = Student(N, "TCRegister", B + 1)
                    TCEntry(Sub(F)
                                ' Three inputs, each answered once per click: a single number with
                                ' no dash, a reversed range, and empty text.
                                For Each Typed In {CStr(B + 1), B + 2 & "-" & B, ""}
                                    Gui.AnswerInputBox(Typed)
                                    F.BTN_AddByRegister.PerformClick()
                                Next
                            End Sub)
                    Assert.Equal("", Field(ID, "TCAdmitted") & "" & Field(ID, "TCSerialNo"))
                End Sub)
    End Sub

    <Fact>
    Public Sub RemoveTC_AsksAndClearsTheTCFields()
        Gui.Run(Sub()
                    Dim N = Gui.Unique("TC"), ID = Student(N, "TCAdmitted", 1, "TCAdmittedYear", Now.Year, "SerialNo", 54321, "TCSerialNo", 54321)
                    TCEntry(Sub(F)
                                Dim R = GridRow(F, ID)
                                Gui.AnswerMsgBox(DialogResult.Yes)
                                ' Raises the grid's protected OnCellClick on the Remove cell of
                                ' the row, as a mouse click would.
                                Raise(F.DGV, "OnCellClick", New DataGridViewCellEventArgs(F.GEdit.Index, R.Index))
                                Assert.Null(GridRow(F, ID))
                            End Sub)
                    Assert.Equal("Confirm To Remove?", Gui.Messages.Single)
                    ' Val on the value & "" maps a null field to 0, so a cleared field passes
                    ' whether it is stored as null or as zero.
                    Assert.Equal({0, 0, 0, 0}, {"TCAdmitted", "TCAdmittedYear", "SerialNo", "TCSerialNo"}.Select(Function(C) CInt(Val(Field(ID, C) & ""))))
                End Sub)
    End Sub

    <Fact>
    Public Sub EditConductAndAttendance_StoresTheEditedCell()
        Gui.Run(Sub()
                    Dim N = Gui.Unique("TC"), ID = Student(N, "TCAdmitted", 1, "TCAdmittedYear", Now.Year, "SerialNo", 54321)
                    Dim Shown As String = ""
                    TCEntry(Sub(F)
                                For Each Edit In {New With {.Col = F.Conduct, .Text = "GOOD"}, New With {.Col = F.Attendance, .Text = "95.5"}}
                                    F.DGV.CurrentCell = GridRow(F, ID).Cells(Edit.Col.Index)
                                    ' BeginEdit(True) selects the cell text, so the assigned Text
                                    ' replaces it, and EndEdit commits the value to the cell.
                                    F.DGV.BeginEdit(True)
                                    F.DGV.EditingControl.Text = Edit.Text
                                    F.DGV.EndEdit()
                                Next
                                ' Clicks the status label after both edits. The last assertion
                                ' then checks that both values reached the database.
                                Click(F.LStatus)
                                ' Val normalises the attendance value, so stored forms such as
                                ' 95.50 still compare equal to 95.5.
                                Shown = GridRow(F, ID).Cells(F.Conduct.Index).Value & " " & Val(GridRow(F, ID).Cells(F.Attendance.Index).Value & "")
                            End Sub)
                    Assert.Equal("GOOD 95.5", Shown)
                    Assert.Equal("GOOD 95.5", Field(ID, "Conduct") & " " & Val(Field(ID, "Attendance") & ""))
                End Sub)
    End Sub
End Class
