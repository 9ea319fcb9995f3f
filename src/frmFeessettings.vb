''' <summary>
''' Manages the fee heads of each fee type in Generalfees_Settings and shows them in the DGV grid
''' for the type chosen in feestype. New heads are added through the form. Heads are renamed and
''' deleted through the grid's Edit and Del cells, and amount columns are edited in the grid.
''' Renames and deletes also change the matching rows in Master_Classfees and
''' Master_StudentClassfees, which are found by fee type and the old head name stored in FeesTerm.
''' Every change ends by calling feestype_SelectedIndexChanged to reload the grid. The load handler
''' sets Chk_Fixyear from a general option, and that checkbox decides the name format a rename
''' writes.
''' </summary>
Public Class frmFeessettings
    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = 2

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal, for example
    ''' O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TITLELabel.Capture = False
            ' Capture is released first, then a message with wParam 2, the same value as
            ' HTCaption, goes to the form's default window procedure.
            Dim msg As Message = Message.Create(Me.Handle, WM_LBLKeyDown, New IntPtr(2), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles fees.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves focus to the next control by simulating a Tab keystroke.
            SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub TextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles fees.Enter
        ' sender is late-bound, so BACKCOLOR is resolved at run time on whichever control raised
        ' the event. The colour stays while the control has focus and turns white again on Leave.
        sender.BACKCOLOR = Color.Bisque
    End Sub
    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles fees.Leave
        sender.BACKCOLOR = Color.White
    End Sub

    Private Sub BTNOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.Click
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub DGV_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellClick
        Try
            If Me.DGV.Columns(e.ColumnIndex).Name = Edit.Name Then
                Dim par As String = Me.DGV.Rows(e.RowIndex).Cells(Particular.Name).Value
                ' The settings ID comes from the row Tag set by the loader. Val then CStr gives
                ' "0" when the Tag is empty.
                Dim Fid As String = CStr(Val(Me.DGV.Rows(e.RowIndex).Tag))
L0:             Dim NEWPAR As String = InputBox("Enter Fees", "Fees", par)

                ' Cancel or empty input ends the rename; whitespace-only input prompts again.
                If NEWPAR = "" Then Exit Sub
                ' Jumps back to the prompt, so the user is asked again with the same default.
                If NEWPAR.Replace(" ", "") = "" Then GoTo L0
                ' Excluding the row's own ID lets a head keep its current name. A name already
                ' used by another head of the same fee type ends the rename with no message.
                If Val(General_Class.ParamExecute("Select Count(*) from Generalfees_Settings Where Feestype=@P0 and Feesname=@P1 and ID<>@P2", feestype.Text, NEWPAR, CInt(Fid))) <> 0 Then Exit Sub
                ' The class fee name is the class name, a space, then the new head. For example,
                ' class BSC and head Tuition give "BSC Tuition". A row with no class, as an INDIVIDUAL
                ' head's, gets the bare head.
                Dim mAMTN As String = " Name=IsNull((Select name from Master_Class Where ID=Master_Classfees.Class)+' ','')+'" & SqlText(NEWPAR) & "',Description='" & SqlText(NEWPAR) & "' ,FeesTerm='" & SqlText(NEWPAR) & "'   "
                Dim mcAMTN As String = " Description='" & SqlText(NEWPAR) & "' ,FeesTerm='" & SqlText(NEWPAR) & "' "
                ' With the year option set, class fee names and descriptions get the row's
                ' Financialyear after the head, and student rows get AcademicYear. For example,
                ' class BSC, head Tuition and Financialyear FY1 give "BSC Tuition FY1".
                If Me.Chk_Fixyear.CheckState = CheckState.Checked Then
                    mAMTN = " Name=IsNull((Select name from Master_Class Where ID=Master_Classfees.Class)+' ','')+'" & SqlText(NEWPAR) & " '+Financialyear,Description='" & SqlText(NEWPAR) & " '+Financialyear ,FeesTerm='" & SqlText(NEWPAR) & "'   "
                    mcAMTN = " Description='" & SqlText(NEWPAR) & " '+AcademicYear ,FeesTerm='" & SqlText(NEWPAR) & "' "
                End If
                ' The dependent tables are matched by the old name par in FeesTerm, because those
                ' same updates overwrite FeesTerm with the new name.
                General_Class.Cmd_Execute("Update Generalfees_Settings Set FeesName='" & SqlText(NEWPAR) & "' Where ID='" & Fid & "'")
                General_Class.Cmd_Execute("Update Master_Classfees Set " & mAMTN & "   WHERE Feestype='" & feestype.Text & "' And Feesterm='" & SqlText(par) & "'")
                General_Class.Cmd_Execute("Update Master_StudentClassfees Set " & mcAMTN & "     WHERE Feestype='" & feestype.Text & "' And Feesterm='" & SqlText(par) & "'")
                ' Reloads the grid so the renamed head shows.
                feestype_SelectedIndexChanged(sender, e)
            End If
            If Me.DGV.Columns(e.ColumnIndex).Name = Delete.Name Then
                Dim DelID As String = CStr(Val(Me.DGV.Rows(e.RowIndex).Tag))
                Dim ft As String = Me.DGV.Rows(e.RowIndex).Cells(Particular.Name).Value
                ' Deletion goes ahead only if no receipt line refers to any class fee of this type
                ' and head. Children are removed first: student class fees, then class fees, then
                ' the settings row. Each step runs only if the one before it returned True.
                If General_Class.SingleInteger("SELECT COUNT(*) FROM FEESRECEIPT_BODY WHERE CLASSFEES IN (SELECT ID FROM MASTER_CLASSFEES WHERE FEESTYPE='" & feestype.Text & "' AND FEESTERM='" & SqlText(ft) & "')", False) = 0 Then
                    If General_Class.Cmd_Execute("DELETE FROM Master_StudentClassfees WHERE CLASSFEES IN (SELECT ID FROM MASTER_CLASSFEES WHERE FEESTYPE='" & feestype.Text & "' AND FEESTERM='" & SqlText(ft) & "')") Then
                        If General_Class.Cmd_Execute("DELETE FROM Master_Classfees WHERE Feestype='" & feestype.Text & "' And Feesterm='" & SqlText(ft) & "'") Then
                            General_Class.Cmd_Execute("Delete From Generalfees_Settings Where ID='" & DelID & "'")
                        End If
                    End If
                Else
                    ' A head already used in receipts is kept, and the grid is not reloaded.
                    MsgBox("CANT DELETE ALREADY,USED IN FEESRECEIPT")
                    Exit Sub
                End If
                feestype_SelectedIndexChanged(sender, e)

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub feestype_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles feestype.SelectedIndexChanged
        Try
            ' The grid and the fee name box are cleared before each reload, so rows never pile up
            ' across fee types.
            Me.DGV.Rows.Clear()
            Me.fees.Text = ""
            Dim DT As DataTable = New DataTable()
            DT = General_Class.Get_Datatable("Select ID,Feesname, SNo,IsNull(FeesCategory,'') as FeesCategory,IsNull(Management,'') as MGMT,IsNull(Councelling,'') as CNL,IsNull(CouncellingFG,'') as CNLFG  from Generalfees_Settings Where Feestype='" & feestype.Text & "' ")
            For RN As Integer = 0 To DT.Rows.Count - 1
                Me.DGV.Rows.Add()
                ' GOVERNMENTFEES rows are brown and every other category is green, including an
                ' empty one that IsNull turned into ''.
                If DT.Rows(RN).Item("FeesCategory") = "GOVERNMENTFEES" Then
                    Me.DGV.Rows(RN).DefaultCellStyle.BackColor = Color.Brown
                    Me.DGV.Rows(RN).DefaultCellStyle.ForeColor = Color.White
                Else
                    Me.DGV.Rows(RN).DefaultCellStyle.BackColor = Color.Green
                    Me.DGV.Rows(RN).DefaultCellStyle.ForeColor = Color.White
                End If
                ' The Tag holds the settings ID, which the edit, delete and cell-edit handlers
                ' read back.
                Me.DGV.Rows(RN).Tag = Val(DT.Rows(RN).Item("ID"))
                Me.DGV.Rows(RN).Cells(SNo.Name).Value = Val(DT.Rows(RN).Item("SNo"))
                ' The IsNull fallback gives '', and Val turns that into 0.
                Me.DGV.Rows(RN).Cells(MGMT.Name).Value = Val(DT.Rows(RN).Item("MGMT"))
                Me.DGV.Rows(RN).Cells(CNC.Name).Value = Val(DT.Rows(RN).Item("CNL"))
                Me.DGV.Rows(RN).Cells(CNCFG.Name).Value = Val(DT.Rows(RN).Item("CNLFG"))
                Me.DGV.Rows(RN).Cells(Particular.Name).Value = DT.Rows(RN).Item("Feesname")
                Me.DGV.Rows(RN).Cells(Edit.Name).Value = "Edit"
                Me.DGV.Rows(RN).Cells(Delete.Name).Value = "Del"
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BTN_addFees_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_addFees.Click
        ' Both a fee type and a non-blank name are needed. An existing name of the same type makes
        ' the click do nothing.
        If feestype.Text <> "" And fees.Text.Replace(" ", "") <> "" Then
            If General_Class.SingleInteger("Select Count(*) from Generalfees_Settings Where Feestype='" & feestype.Text & "' and Feesname='" & SqlText(fees.Text) & "'", False) = 0 Then

                ' The next serial number is one more than the highest in this fee type, for
                ' example a highest SNo of 4 gives 5.
                Dim NewSNo As Integer = General_Class.SingleInteger("Select Max(SNo) from Generalfees_Settings Where Feestype='" & feestype.Text & "'", False) + 1
                Dim CategoryName As String = ""
                ' A checked box stores GOVERNMENTFEES, otherwise PRIVATESTUDYFEES.
                If FeesCategory.Checked Then
                    CategoryName = "GOVERNMENTFEES"
                Else
                    CategoryName = "PRIVATESTUDYFEES"

                End If
                ' New heads start at zero in these three columns. They are changed later through
                ' the grid's CellEndEdit handler.
                Dim Management As Integer = 0
                Dim Councelling As Integer = 0
                Dim CouncellingFG As Integer = 0

                ' Dates are written as MM/dd/yyyy text. flg records whether the insert succeeded
                ' and gates the INDIVIDUAL step.
                Dim flg As Boolean = General_Class.Cmd_Execute("Insert Into Generalfees_Settings(Feestype,Feesname,SNo,Startdate,EndDate,FeesCategory,Management,Councelling,CouncellingFG)" & _
                                                      "Values('" & feestype.Text & "','" & SqlText(fees.Text) & "','" & NewSNo & "','" & _
                                                      Format(FDate.Value, "MM/dd/yyyy") & "','" & _
                                                      Format(TDate.Value, "MM/dd/yyyy") & "','" & _
                                                      CategoryName & "','" & Management & "','" & Councelling & "','" & CouncellingFG & "')")

                ' Each INDIVIDUAL head also gets a class fee row with no class and zero amount.
                ' Today is used as both its start and last date, along with the main form's
                ' financial year.
                If feestype.Text = "INDIVIDUAL" And flg Then
                    Dim CQ2 As String = "INSERT INTO MASTER_CLASSFEES (Name,Groupname ,Description ,Startdate ,LastDate ,Amount ,Financialyear ,Feestype ,Feesterm,FeesCategory )" & _
                                  "Values('" & SqlText(fees.Text) & "','INDIVIDUAL' ,'" & SqlText(fees.Text) & "' ,'" & _
                                  "" & Format(Now.Date, "MM/dd/yyyy") & "' ,'" & _
                                  "" & Format(Now.Date, "MM/dd/yyyy") & "' ,0 ," & _
                                  "'" & MAINFORM.Financialyear & "' ,'INDIVIDUAL','" & SqlText(fees.Text) & "','PRIVATESTUDYFEES' )"
                    General_Class.Cmd_Execute(CQ2)
                    General_Class.CMD_CLASSFEES_INSERT(0)
                End If
                feestype_SelectedIndexChanged(sender, e)


            End If
        End If
    End Sub

    Private Sub frmFeessettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' An option value of 1 ticks the year checkbox, which changes the formats a rename
            ' writes. Any error leaves the box as it was.
            If Val(MAINFORM.GENERAL_OPTIONS_1("SET_FINANCIAL_YEAR_IN_FEES")) = 1 Then
                Chk_Fixyear.CheckState = CheckState.Checked
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DGV_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEndEdit
        ' The prompt comes after every cell edit in the grid. Only the MGMT, CNC and CNCFG columns
        ' are saved, and answering No leaves the edited value on screen without saving it.
        Dim flg As Integer = MsgBox("CONFIRM TO UPDATE", MsgBoxStyle.YesNo)

        If flg = MsgBoxResult.Yes Then
            If Me.DGV.Columns(e.ColumnIndex).Name = MGMT.Name Then
                ' Val turns non-numeric cell text into 0 before it is saved. The row is found by
                ' the ID in its Tag.
                General_Class.Cmd_Execute("UPDATE Generalfees_Settings SET Management='" & Val(Me.DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) & "' WHERE ID='" & Val(Me.DGV.Rows(e.RowIndex).Tag) & "'")
            End If
            If Me.DGV.Columns(e.ColumnIndex).Name = CNC.Name Then
                General_Class.Cmd_Execute("UPDATE Generalfees_Settings SET Councelling='" & Val(Me.DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) & "' WHERE ID='" & Val(Me.DGV.Rows(e.RowIndex).Tag) & "'")
            End If
            If Me.DGV.Columns(e.ColumnIndex).Name = CNCFG.Name Then
                General_Class.Cmd_Execute("UPDATE Generalfees_Settings SET CouncellingFG='" & Val(Me.DGV.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) & "' WHERE ID='" & Val(Me.DGV.Rows(e.RowIndex).Tag) & "'")
            End If

        End If

    End Sub
End Class
