' Event handlers on the student details form that edit one student's record: deleting it,
' renumbering its serial, picking a quota from a fixed list, and adding or removing bus transport.
' Removing bus transport and changing route both first count fee receipts against the student's
' route fees for MAINFORM.Financialyear. Those route fee rows are deleted outright only when no
' receipt exists. Otherwise ChangeBusRoute moves each old-route fee and its receipts to the
' matching new-route fee, then sets the new route and calls CMD_CLASSFEES_INSERT. The form-level
' id and the LID label serve as the student key.
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient

Partial Public Class frmSTUDENTDATA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes the student only after a Yes. The form's DialogResult becomes OK only when
    ''' Cmd_Execute reports success, so a failed delete leaves the form open.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        If MsgBox("Confirm to Delete " & Nametxt.Text & " Details?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes = True Then
            Dim deleted As Boolean
            deleted = Cmd_Execute("Delete from Master_Student Where ID='" & id & "'")
            If deleted = True Then Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub LID_Click(sender As System.Object, e As System.EventArgs) Handles LID.Click

    End Sub

    Private Sub SerialNO_Click(sender As System.Object, e As System.EventArgs) Handles SerialNO.Click
        Try
            Dim serialText As String
            Dim updated As Boolean
            ' The current label value, passed through Val, is the default answer. Cancelling
            ' returns an empty string, which Val turns into 0.
            serialText = InputBox("Enter Serial No", Val(SerialNO.Text))
            SerialNO.Text = serialText
            ' Val keeps only the leading number, so an entry of "7B" is stored and compared as 7.
            updated = Cmd_Execute("Update  Master_Student Set SerialNo='" & Val(SerialNO.Text) & "' Where ID='" & id & "'")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub LQuota_Click(sender As System.Object, e As System.EventArgs) Handles LQuota.Click
        Using frm As New frmSEARCH
            ' Builds the three quota choices in SQL without a table, each with ID 0. Only the
            ' chosen name is copied back to the label.
            frm.Query = "Select 0 AS ID, 'MANAGEMENT' AS QUOTA UNION ALL SELECT 0 AS ID, 'COUNCELLING' UNION ALL SELECT 0 AS ID, 'COUNCELLINGFG'"
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                LQuota.Text = frm.LName.Text
            Else
                Exit Sub
            End If
        End Using
    End Sub

    Private Sub buschk_CheckStateChanged(sender As System.Object, e As System.EventArgs) Handles buschk.CheckStateChanged
        If buschk.CheckState = CheckState.Unchecked Then
            ' Unchecking removes the bus only when the route's fees for this student and year have
            ' no receipt rows. If any receipt exists, nothing is deleted and the route fields stay
            ' as they were.
            If SingleInteger("Select Count(*) from Feesreceipt_Body Where Studentfees " & _
                                      " in (Select Id From Master_StudentClassfees Where RouteID='" & Val(busroutetxt.Tag) & "' And Student='" & Val(LID.Text) & "' And AcademicYear='" & Replace(MAINFORM.Financialyear, "'", "''") & "')", False) = 0 Then
                If MsgBox("Confirm To Remove Bus Transport from This Student", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Cmd_Execute("Delete From Master_StudentClassfees Where RouteID='" & Val(busroutetxt.Tag) & "' And Student='" & Val(LID.Text) & "' And AcademicYear='" & Replace(MAINFORM.Financialyear, "'", "''") & "'")
                    busroutetxt.Tag = 0
                    busroutetxt.Text = ""
                    Busjoindatetxt.Tag = ""
                    Busjoindatetxt.Text = ""
                Else
                    ' Declining puts the tick back, which raises this event again. Because
                    ' busroutetxt.Tag is still non-zero, the admission branch is skipped.
                    buschk.CheckState = CheckState.Checked
                End If
            End If
        ElseIf Val(busroutetxt.Tag) = 0 Then
            ' Ticking bus for a student without a route is the bus admission: frmAdmbus picks the
            ' route and the joining date.
            Using frm As New frmAdmbus
                ' Each route row carries its bus name, looked up from Master_Bus, for the picker.
                frm.DTS = Get_Datatable("select ID, Name,(Select Name from Master_Bus Where M.BusNo=ID) as Bus,Distance,Amount from Master_Busroute M")
                frm.Label2.Text = Nametxt.Text
                frm.TRoute.DisplayMember = "Name"
                frm.TRoute.ValueMember = "ID"
                frm.TRoute.DataSource = frm.DTS
                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    busroutetxt.Text = frm.TRoute.Text
                    busroutetxt.Tag = frm.TRoute.SelectedValue
                    ' Tag holds month-first text and Text holds day-first text. For example, the
                    ' 5th of March is stored in Tag with "03/05" first, while the label shows
                    ' "05/03".
                    Busjoindatetxt.Tag = Format(frm.TDate.Value, "MM/dd/yyyy")
                    Busjoindatetxt.Text = Format(frm.TDate.Value, "dd/MM/yyyy")
                End If
            End Using
        End If
    End Sub

    Public Sub ChangeBusRoute(ByVal RouteID As Integer, ByVal NewRouteID As Integer, ByVal StudID As Integer)
        Try
            ' With no receipts against the old route's fees, those fee rows are simply deleted and
            ' the method returns. Master_Student.BusRoute is not changed on this path.
            If SingleInteger("Select Count(*) from Feesreceipt_Body Where Studentfees " & _
                                       " in (Select Id From Master_StudentClassfees Where RouteID='" & RouteID & "' And Student='" & StudID & "' And AcademicYear='" & Replace(MAINFORM.Financialyear, "'", "''") & "')", False) = 0 Then
                Cmd_Execute("Delete From Master_StudentClassfees Where RouteID='" & RouteID & "' And Student='" & StudID & "' And AcademicYear='" & Replace(MAINFORM.Financialyear, "'", "''") & "'")
                Exit Sub
            End If

            Dim dTable As New DataTable
            Dim B_IsInsert As Boolean = False
            dTable = Get_Datatable("SELECT ID,Description,GroupName ,Description,Amount  FROM Master_Classfees where RouteID=" & RouteID & " And Financialyear='" & Replace(MAINFORM.Financialyear, "'", "''") & "'")
            For i As Integer = 0 To dTable.Rows.Count - 1
                Try
                    Dim OLDFeesID As Integer = Val(dTable.Rows(i).Item(0))
                    ' Fees are paired across routes by equal Description within the same financial
                    ' year. A row is moved only when both the old and new IDs are positive.
                    Dim NewFeesID As Integer = SingleString("Select ID from Master_Classfees where RouteID =" & NewRouteID & " And Financialyear='" & Replace(MAINFORM.Financialyear, "'", "''") & "'  And Description ='" & Replace(dTable.Rows(i).Item(1).ToString(), "'", "''") & "'")
                    If NewFeesID > 0 And OLDFeesID > 0 Then
                        Cmd_Execute("UPDATE  Master_StudentClassfees SET RouteID  =" & NewRouteID & ",Classfees  =" & NewFeesID & ",GroupName=(Select GroupName From Master_Classfees Where ID=" & NewFeesID & ") ,Description='" & Replace(dTable.Rows(i).Item("Description").ToString(), "'", "''") & "',Amount=(Select Amount From Master_Classfees Where ID=" & NewFeesID & ") WHERE Student =" & StudID & " AND Classfees=" & OLDFeesID)
                        ' Receipt lines are repointed to the new fee, so amounts already paid stay
                        ' attached to the student's fee after the move.
                        Cmd_Execute("UPDATE  Feesreceipt_Body SET Classfees =" & NewFeesID & " WHERE Student =" & StudID & " AND Classfees =" & OLDFeesID)
                        B_IsInsert = True
                    End If
                Catch ex As Exception
                End Try
            Next
            ' Runs only when at least one fee was moved; otherwise the student's route and fees
            ' are left as they were.
            If B_IsInsert = True Then
                ' The student takes the new route first, as ChangeClass sets the class, so that the insert
                ' does not give back the old route's fees.
                Dim CMD As New SqlCommand("UPDATE Master_Student SET BusRoute=@Route WHERE ID=@ID", Con_Open)
                CMD.Parameters.AddWithValue("@Route", NewRouteID) : CMD.Parameters.AddWithValue("@ID", StudID)
                CMD.ExecuteNonQuery()
                CMD_CLASSFEES_INSERT(StudID)
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
