''' <summary>
''' Shows the students of one chosen section in a grid with their advance amount, notes and date,
''' lets the user edit them, and writes edited rows back to Master_Student. F5 or the student button
''' opens a search dialog, and the chosen section's ID is kept in BTNStudent.Tag and used to load
''' the grid. Row colour carries the state: white has no stored date, dark green is stored and
''' locked until Edit is clicked, and orange marks an edit waiting for Save. Each date cell shows
''' day-first text in Value and keeps month-first text in Tag, and the Tag is what the update
''' statement uses.
''' </summary>
Public Class frmAdvance

    Private Sub frmOpeningreceipt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F5 Then Datainfo()
    End Sub
    Public Sub Studentinfo(ByVal stuid As Integer)
        Try
            Dim dtBatch As DataTable
            ' Students are matched by Section equal to the passed section ID. A null receipt or
            ' null notes value comes back as 0.
            dtBatch = Get_Datatable("Select ID,AdmissionNo,Name,IsNull(AdvanceReceipt,0) as AR,IsNull(AdvanceNotes,0) as AN,AdvanceDate from Master_Student Where Section='" & stuid & "'")
            ' Clearing first means any reload, including the one after Save, discards unsaved
            ' orange edits.
            PGRID.Rows.Clear()
            For i As Integer = 0 To dtBatch.Rows.Count - 1
                PGRID.Rows.Add()
                PGRID.Rows(i).Cells(AdmissionNo.Name).Value = dtBatch.Rows(i)("AdmissionNo")
                PGRID.Rows(i).Cells(Student.Name).Value = dtBatch.Rows(i)("Name")
                PGRID.Rows(i).Cells(Amount.Name).Value = dtBatch.Rows(i)("AR")
                PGRID.Rows(i).Cells(Remarks.Name).Value = dtBatch.Rows(i)("AN")

                PGRID.Rows(i).DefaultCellStyle.BackColor = Color.White
                PGRID.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                ' A stored date marks the advance as already recorded, so the row is locked and
                ' captioned Edit. Rows with a null date stay white, and their date Tag stays
                ' empty.
                If Not IsDBNull(dtBatch.Rows(i)("AdvanceDate")) Then
                    PGRID.Rows(i).Cells(VDate.Name).Value = Format(dtBatch.Rows(i)("AdvanceDate"), "dd/MM/yyyy")
                    ' For example, 5 March 2024 shows as 05/03/2024 and is saved as 03/05/2024.
                    PGRID.Rows(i).Cells(VDate.Name).Tag = Format(dtBatch.Rows(i)("AdvanceDate"), "MM/dd/yyyy")
                    PGRID.Rows(i).ReadOnly = True
                    PGRID.Rows(i).DefaultCellStyle.BackColor = Color.DarkGreen
                    PGRID.Rows(i).DefaultCellStyle.ForeColor = Color.White
                    PGRID.Rows(i).Cells(Edit.Name).Value = "Edit"
                End If

                ' The row Tag holds the student ID used in the Where clause of the save.
                PGRID.Rows(i).Tag = dtBatch.Rows(i)("ID")
                PGRID.Focus()
            Next

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    Public Sub Datainfo()
        Dim dlg As New frmSEARCH
        ' The search dialog fills in '#values#' with the text the user types.
        dlg.Query = "Select ID, Name from Master_Section Where Name Like '#values#%'"
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            BTNStudent.Text = dlg.Quota
            BTNStudent.Tag = dlg.QuotaID
            Studentinfo(dlg.QuotaID)
        End If
        dlg.Dispose()
    End Sub

    Private Sub PGRID_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles PGRID.CellBeginEdit
        Try
            ' The date is never typed. A calendar dialog sets both Value and Tag, then Tab moves
            ' on. Cancelling the dialog keeps the previous date.
            If PGRID.Columns(e.ColumnIndex).Name = VDate.Name Then
                Dim dlg As New frmDate
                If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
                    PGRID.Rows(e.RowIndex).Cells(VDate.Name).Tag = Format(dlg.MCalender.SelectionStart.Date, "MM/dd/yyyy")
                    PGRID.Rows(e.RowIndex).Cells(VDate.Name).Value = Format(dlg.MCalender.SelectionStart.Date, "dd/MM/yyyy")
                    SendKeys.Send("{TAB}")
                End If
                dlg.Dispose()
            End If
            ' Starting an edit in any of these three columns turns the row orange, even if nothing
            ' is changed. Save looks only at this colour.
            If PGRID.Columns(e.ColumnIndex).Name = VDate.Name Or PGRID.Columns(e.ColumnIndex).Name = Amount.Name Or PGRID.Columns(e.ColumnIndex).Name = Remarks.Name Then
                PGRID.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Orange
                PGRID.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.White

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PGRID_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PGRID.CellClick
        Try
            ' After Edit, only Amount and VDate are unlocked on a stored row, and the row stays
            ' white until one of them is edited.
            If PGRID.Columns(e.ColumnIndex).Name = Edit.Name Then
                PGRID.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.White
                PGRID.Rows(e.RowIndex).DefaultCellStyle.ForeColor = Color.Black
                ' As .NET does when a cell of a read-only row is unlocked: the row is unlocked and its other cells stay locked.
                If PGRID.Rows(e.RowIndex).ReadOnly Then
                    PGRID.Rows(e.RowIndex).ReadOnly = False
                    For Each C As DataGridViewCell In PGRID.Rows(e.RowIndex).Cells : C.ReadOnly = True : Next
                End If
                PGRID.Rows(e.RowIndex).Cells(Amount.Name).ReadOnly = False
                PGRID.Rows(e.RowIndex).Cells(VDate.Name).ReadOnly = False
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub PGRID_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PGRID.KeyDown
        If e.KeyCode = Keys.F5 Then Datainfo()
    End Sub

    Private Sub frmOpeningreceipt_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        PGRID.Focus()
    End Sub

    Private Sub BTNStudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNStudent.Click
        Datainfo()
    End Sub
    Private Sub BTNSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNSave.Click
        Try
            For i As Integer = 0 To PGRID.Rows.Count - 1
                ' A zero or non-numeric amount, which Val reads as 0, clears the advance by
                ' setting the receipt to 0 and the date to null. The notes are still written.
                If PGRID.Rows(i).DefaultCellStyle.BackColor = Color.Orange Then
                    If Val(PGRID.Rows(i).Cells(Amount.Name).Value) = 0 Then
                        Cmd_Execute("Update Master_Student Set AdvanceReceipt='0',AdvanceDate=NULL,AdvanceNotes='" & Replace(Convert.ToString(PGRID.Rows(i).Cells(Remarks.Name).Value), "'", "''") & "' Where ID='" & Val(PGRID.Rows(i).Tag) & "'")
                    Else
                        ' A nonzero amount with no chosen date is skipped. The reload below then
                        ' drops that entry from the grid.
                        If PGRID.Rows(i).Cells(VDate.Name).Tag = "" Then
                            GoTo scmd
                        End If
                        Cmd_Execute("Update Master_Student Set AdvanceReceipt='" & Val(PGRID.Rows(i).Cells(Amount.Name).Value) & "',AdvanceDate='" & PGRID.Rows(i).Cells(VDate.Name).Tag & "',AdvanceNotes='" & Replace(Convert.ToString(PGRID.Rows(i).Cells(Remarks.Name).Value), "'", "''") & "' Where ID='" & Val(PGRID.Rows(i).Tag) & "'")
                    End If
                End If
scmd:
            Next
            ' The reload repaints every row from the database, so saved rows turn dark green
            ' again.
            Studentinfo(Val(BTNStudent.Tag))
        Catch ex As Exception
            ' An exception ends the loop early. Rows already updated stay updated, and no reload
            ' happens.
            MsgBox(ex.Message)

        End Try
    End Sub
End Class
