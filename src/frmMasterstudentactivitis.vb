Imports System.Windows.Forms
''' <summary>
''' Lists the activity rows stored for one student on one date and lets the user search, add and
''' edit them. LoadSUBPRODUCT filters by the text in TITLELabel together with the Tag values of
''' LDate and LStudent, so those Tags must be set before the form loads. Typing into the grid
''' appends characters to that text and Backspace trims it, and each change reloads the grid. Enter
''' or a cell double-click opens frmSTUDENTActivities on the selected row and writes an update. The
''' New button opens the same form to insert a row. Escape closes the form with Cancel.
''' </summary>
Public Class frmMasterstudentactivitis
    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = 2

    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TITLELabel.Capture = False
            ' Releases the label's mouse capture, then hands the form a press marked with
            ' HTCaption, so the system treats it as a press on the title bar and dragging the
            ' label moves the window.
            Me.DefWndProc(Message.Create(Me.Handle, WM_LBLKeyDown, New IntPtr(HTCaption), IntPtr.Zero))
        End If
    End Sub


    Private Sub POINTSCUSTOMER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSUBPRODUCT()
    End Sub
    Private Sub ACCOUNTGROUP_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    Sub LoadSUBPRODUCT()
        Try

            Dim DT As New DataTable
            ' Matches any Head containing the typed text. Quotes are doubled so input like O'Neil
            ' becomes O''Neil and stays inside the literal. When the text is empty, every head for
            ' that student and date matches.
            DT = General_Class.Get_Datatable("SELECT ID,Head,Message  FROM [Master_Studentactivities] Where " & _
                               "Head Like '%" & Replace(TITLELabel.Text, "'", "''") & "%' And Date='" & LDate.Tag & "' And Student='" & LStudent.Tag & "' Order By ID")
            DGV.DataSource = DT
            ' Passing "N" skips moving the current cell to Rows(0), so an empty result does not
            ' fail there.
            Setcurrent("N")
            DGV.Focus()


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DGV_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGV.KeyDown

        If e.KeyCode = Keys.Enter Then
            Try
                EditData()
            Catch ex As Exception

            End Try
        End If

        If e.KeyCode = Keys.Back Then
            Try
                ' On empty text Substring(0, -1) throws and the empty Catch ends the handler, so
                ' Backspace does nothing and no reload happens.
                TITLELabel.Text = TITLELabel.Text.Substring(0, TITLELabel.Text.Length - 1)
                LoadSUBPRODUCT()
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub DGV_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV.DoubleClick
        Try
            Me.AccessibleName = DGV.CurrentRow.Cells("Groupname").Value
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
        End Try
    End Sub
    Sub Setcurrent(Optional ByVal STR As String = "")
        Try
            DGV.Focus()
            ' Column 0 holds ID from the SELECT; it is hidden but still read by EditData. Head and
            ' Message share the width in a 20:80 ratio.
            DGV.Columns(0).Visible = False
            If STR = "" Then
                DGV.CurrentCell = DGV.Rows(0).Cells(1)
            End If
            DGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            DGV.Columns(1).FillWeight = 20
            DGV.Columns(2).FillWeight = 80

            DGV.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
            DGV.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DGV_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEnter
        Try
            DGV.CurrentCell.Style.SelectionBackColor = Color.Goldenrod
        Catch ex As Exception
        End Try
    End Sub


    Private Sub DGV_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DGV.KeyPress
        Try
            ' Only character codes 32 to 128 extend the search, so Enter (13) and Backspace (8)
            ' are left to DGV_KeyDown.
            If Asc(e.KeyChar) >= 32 And Asc(e.KeyChar) <= 128 Then
                TITLELabel.Text &= e.KeyChar
                LoadSUBPRODUCT()
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BTNNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNNew.Click
        Using frm As New frmSTUDENTActivities
            frm.TITLELabel.Text = LStudent.Text
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Clears the filter so the newly inserted row is visible after the reload.
                TITLELabel.Text = ""
                General_Class.Cmd_Execute("Insert Into Master_Studentactivities(Date,Head,Message,Remarks,Student )Values('" & LDate.Tag & "','" & frm.Headtxt.Text.Replace("'", "''") & "','" & frm.Messagetxt.Text.Replace("'", "''") & "','','" & LStudent.Tag & "')")
                LoadSUBPRODUCT()
            End If
        End Using
    End Sub

    Sub EditData()
        Try
            Dim head As String = DGV.CurrentRow.Cells(1).Value
            Dim message As String = DGV.CurrentRow.Cells(2).Value
            ' Indexes 0, 1 and 2 follow the ID, Head, Message column order of the query in
            ' LoadSUBPRODUCT.
            Dim id As Integer = DGV.CurrentRow.Cells(0).Value
            Using frm As New frmSTUDENTActivities
                frm.Headtxt.Text = head
                frm.Messagetxt.Text = message
                frm.TITLELabel.Text = LStudent.Text
                frm.ID = id
                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    If Not General_Class.Cmd_Execute("Update Master_Studentactivities Set Student='" & LStudent.Tag & "', Head='" & frm.Headtxt.Text.Replace("'", "''") & "',Message='" & frm.Messagetxt.Text.Replace("'", "''") & "',Remarks='' Where ID='" & frm.ID & "'") Then MsgBox("Stored failed")
                End If
                ' Runs even when the dialog is cancelled, reapplying the current filter.
                LoadSUBPRODUCT()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DGV_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellDoubleClick
        ' Wired to CellDoubleClick, so double-clicking a cell edits the row just as Enter does.
        EditData()
    End Sub
End Class
