' Shows the daily activity records for one date, taken from LDate.Tag, and filters them by a
' prefix that the user types into the grid and that is kept in TITLELabel. Each change to the
' prefix reloads the grid through LoadSUBPRODUCT, which then sets up the columns with Setcurrent.
' Enter or a cell double-click opens frmADDActivities to edit the current row, BTNNew opens it to
' add a row, and Escape closes with Cancel.
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports System.Drawing.Image
Public Class frmDialyactivitis

    Public Const WM_LBLKeyDown As Integer = &H0000A1
    Public Const HTCaption As Integer = &H2 'for captioning


    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)

        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Capture is released first so that the default window procedure can run its own move
            ' loop for the message below.
            TITLELabel.Capture = False 'no resizing capture
            ' A non-client left-button press with HTCaption makes Windows treat the click as a
            ' press on the title bar, so dragging the label moves the form.
            Dim msg As Message = Message.Create(Me.Handle, WM_LBLKeyDown, _
            New IntPtr(HTCaption), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub
    
    
    Private Sub POINTSCUSTOMER_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSUBPRODUCT()
    End Sub


    Private Sub ACCOUNTGROUP_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Public Sub LoadSUBPRODUCT()
        Try


            Dim DT As New DataTable
            ' The filter matches by prefix: a label text of "Me" matches a Head of "Meeting".
            ' Quotes in the text are doubled before the text goes into the SQL.
            DT = Get_Datatable("SELECT ID,Head,Message  FROM [Master_DaIlyactivities] Where Head Like '" & TITLELabel.Text.Replace("'", "''") & "%' And Date='" & SqlText(LDate.Tag) & "'  Order By ID")
            DGV.DataSource = DT
            ' A non-empty argument keeps Setcurrent from moving the current cell back to the first
            ' row.
            Setcurrent("N")
            DGV.Focus()
        Catch ex As Exception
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
                ' With an empty label, Substring(0, -1) throws and the catch swallows it, so
                ' Backspace then does nothing.
                TITLELabel.Text = TITLELabel.Text.Substring(0, TITLELabel.Text.Length - 1)
                LoadSUBPRODUCT()
            Catch ex As Exception
            End Try

        End If
    End Sub

    Private Sub DGV_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV.DoubleClick
        Try
            Me.AccessibleName = DGV.CurrentRow.Cells("Groupname").Value
            DialogResult = DialogResult.OK
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Column 0, the ID, is hidden, and Head and Message share the width 20 to 80. On an empty grid
    ''' with no argument, Rows(0) throws and the rest of the layout is skipped.
    ''' </summary>
    Public Sub Setcurrent(Optional ByVal STR As String = "")
        Try

            Me.DGV.Focus()
            Me.DGV.Columns(0).Visible = False
            If STR = "" Then Me.DGV.CurrentCell = Me.DGV.Rows(0).Cells(1)

            DGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            DGV.Columns(1).FillWeight = 20
            DGV.Columns(2).FillWeight = 80
            Me.DGV.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
            Me.DGV.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DGV_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEnter
        Try
            Me.DGV.CurrentCell.Style.SelectionBackColor = Drawing.Color.Goldenrod
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DGV_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DGV.KeyPress
        Try
            ' The range starts at the space, so printable characters extend the filter; Enter
            ' and Backspace fall below it and are handled in KeyDown.
            If Asc(e.KeyChar) >= 32 And Asc(e.KeyChar) <= 128 Then
                TITLELabel.Text += e.KeyChar
                LoadSUBPRODUCT()

            End If
        Catch ex As Exception
        End Try
    End Sub

    
    
    Private Sub BTNNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNNew.Click
        Using FRM As New frmADDActivities
            If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The filter is cleared first so the new row shows whatever its Head is.
                TITLELabel.Text = ""
                Cmd_Execute("Insert Into Master_DaIlyactivities(Date,Head,Message,Remarks )Values('" & SqlText(LDate.Tag) & "','" & FRM.Headtxt.Text.Replace("'", "''") & "','" & FRM.Messagetxt.Text.Replace("'", "''") & "','')")
                LoadSUBPRODUCT()

            End If
        End Using
    End Sub

    Sub EditData()
        Try
            Dim FindDATA, FindDATA2 As String
            Dim CNT As Integer
            FindDATA = DGV.CurrentRow.Cells(1).Value
            FindDATA2 = DGV.CurrentRow.Cells(2).Value
            ' Cells 0 to 2 follow the column order of the SELECT: ID, Head, Message.
            CNT = DGV.CurrentRow.Cells(0).Value
            Using FRM As New frmADDActivities
                FRM.Headtxt.Text = FindDATA
                FRM.Messagetxt.Text = FindDATA2
                FRM.ID = CNT
                If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' Cmd_Execute's Boolean result drives the failure message, and Remarks is
                    ' reset to empty on every save.
                    If Not Cmd_Execute("Update Master_DaIlyactivities Set Head='" & FRM.Headtxt.Text.Replace("'", "''") & "',Message='" & FRM.Messagetxt.Text.Replace("'", "''") & "',Remarks='' Where ID='" & FRM.ID & "'") Then MsgBox("Stored failed")
                End If
                ' The grid reloads whether the dialog was confirmed or cancelled.
                LoadSUBPRODUCT()
            End Using
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DGV_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellDoubleClick
        EditData()

    End Sub

    Private Function SqlText(ByVal value As Object) As String
        ' Concatenating with "" turns Nothing into an empty string before the quotes are doubled,
        ' so O'Neil becomes O''Neil.
        Return CStr("" & value).Replace("'", "''")
    End Function
End Class
