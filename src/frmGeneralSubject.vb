''' <summary>
''' Dialog for maintaining the group names stored in Grouptable under the type shown in LType.
''' LoadData fills the grid with those names, and every add, rename or delete writes to the database
''' and then calls LoadData again, so the grid always reflects the stored rows. OK and Cancel only
''' set DialogResult, which closes a modal dialog with that result.
''' </summary>
Public Class frmGeneralSubject

    Public Const WM_LBLKeyDown = &HA1
    Public Const HTCaption = &H2

    Private Sub TITLELabel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            LType.Capture = False
            ' Sending a non-client left-button press with the caption hit-test code makes the
            ' default window procedure drag the form as if its title bar were pressed; mouse
            ' capture is released first so that procedure can take the mouse.
            Dim myMessage As Message = Message.Create(Handle, WM_LBLKeyDown, New IntPtr(HTCaption), IntPtr.Zero)
            DefWndProc(myMessage)
        End If
    End Sub

    Private Sub BTNOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.Click
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub DGV_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellClick
        Try
            If DGV.Columns(e.ColumnIndex).Name = Edit.Name Then
                Dim CurGroupname As String = DGV.Rows(e.RowIndex).Cells(Particular.Name).Value
                ' The row Tag keeps the name as it was loaded, so it identifies the stored row
                ' even if the visible cell changes.
                Dim Pkey As String = DGV.Rows(e.RowIndex).Tag
Rena:
                Dim NewGroupname As String = InputBox("Enter " & LType.Text, LType.Text, CurGroupname)
                ' Cancel or empty input ends the rename; spaces-only input asks again.
                If NewGroupname = "" Then Exit Sub
                If NewGroupname.Replace(" ", "") = "" Then GoTo Rena
                ' Counts other rows of the same type already using the new name; the current name
                ' is excluded, so re-entering "Maths" for "Maths" counts 0 and proceeds, while a
                ' name taken by another row ends the rename without a message.
                If Val(General_Class.ParamExecute("Select Count(*) from Grouptable Where Type=@P0 and GroupName=@P1 and GroupName<>@P2", LType.Text, NewGroupname, Pkey)) <> 0 Then Exit Sub
                General_Class.Cmd_Execute("Update Grouptable Set GroupName='" & NewGroupname.Replace("'", "''") & "' Where Type='" & LType.Text.Replace("'", "''") & "' And Groupname='" & Pkey.Replace("'", "''") & "'")
                ' Exam subjects named after the old group name are renamed too, keeping both
                ' tables in step.
                General_Class.Cmd_Execute("Update Master_ExamSubject Set Name='" & NewGroupname.Replace("'", "''") & "' Where Name ='" & CurGroupname.Replace("'", "''") & "'")
                LoadData()
            End If

            If DGV.Columns(e.ColumnIndex).Name = Delete.Name Then
                Dim Pkey As String = DGV.Rows(e.RowIndex).Tag
                ' Only the Grouptable row is removed.
                General_Class.Cmd_Execute("Delete From Grouptable Where Type='" & LType.Text.Replace("'", "''") & "' And Groupname='" & Pkey.Replace("'", "''") & "'")
                LoadData()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BTN_addFees_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_addFees.Click
        ' Names made only of spaces are ignored, and an existing name for this type is not
        ' inserted twice.
        If TGroupname.Text.Replace(" ", "") <> "" Then
            If General_Class.SingleInteger("Select Count(*) from Grouptable Where Type='" & LType.Text.Replace("'", "''") & "' and GroupName='" & TGroupname.Text.Replace("'", "''") & "'", False) = 0 Then
                General_Class.Cmd_Execute("Insert Into Grouptable(Type,GroupName,Description)Values('" & LType.Text.Replace("'", "''") & "','" & TGroupname.Text.Replace("'", "''") & "','')")
                LoadData()
            End If
        End If
    End Sub

    Sub LoadData()
        Try
            ' Clearing first keeps grid row indexes equal to data table indexes in the loop below;
            ' serial numbers start at 1.
            DGV.Rows.Clear()
            TGroupname.Text = ""
            Dim dt As New DataTable
            dt = General_Class.Get_Datatable("Select GroupName  from Grouptable Where Type='" & LType.Text.Replace("'", "''") & "' ")
            For ff As Integer = 0 To dt.Rows.Count - 1
                DGV.Rows.Add()
                DGV.Rows(ff).Tag = dt.Rows(ff)("GroupName")
                DGV.Rows(ff).Cells(SNo.Name).Value = ff + 1
                DGV.Rows(ff).Cells(Particular.Name).Value = dt.Rows(ff)("GroupName")
                DGV.Rows(ff).Cells(Edit.Name).Value = "Edit"
                DGV.Rows(ff).Cells(Delete.Name).Value = "Del"
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmGeneralSubject_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Fills the grid when the form opens.
            LoadData()
        Catch ex As Exception

        End Try

    End Sub
End Class
