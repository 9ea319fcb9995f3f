' Lists Master_Class records in a grid and lets the user filter, add and edit them. Typing
' printable characters into the grid appends them to TITLELabel's text, and LoadSUBPRODUCT then
' reloads the rows whose Name starts with that text; Backspace removes the last character. Enter
' or a cell double-click opens frmAddClass filled from the current row and saves the changes by
' ID. BTNNew opens the same dialog blank and inserts a new row. Escape closes the form with
' Cancel.
Imports System.IO
Imports System.Runtime.InteropServices
Public Class frmClassmaster
    ''' <summary>
    ''' Releases mouse capture and passes the default window procedure a non-client button-down with
    ''' hit-test 2, so dragging the label moves the form like a title bar.
    ''' </summary>
    Private Sub TITLELabel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            TITLELabel.Capture = False
            Dim msg As Message = Message.Create(Handle, WM_LBLKeyDown, New IntPtr(2), IntPtr.Zero)
            MyBase.DefWndProc(msg)
        End If
    End Sub
    Private Sub POINTSCUSTOMER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSUBPRODUCT()
    End Sub
    Private Sub ACCOUNTGROUP_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub
    Sub LoadSUBPRODUCT()
        Dim dt As New DataTable
        ' The filter is a prefix match: a TITLELabel text of "ab" returns rows whose Name starts
        ' with "ab". Single quotes are doubled, so "O'B" becomes 'O''B%'.
        dt = Get_Datatable("SELECT ID,Name as Class,Remarks,ControllerName  FROM [Master_Class] Where Name Like '" & TITLELabel.Text.Replace("'", "''") & "%'  Order By ID")
        Me.DGV.DataSource = dt
        ' Passing "N" hides the ID column but leaves the current cell where data binding placed
        ' it.
        Setcurrent("N")
        Me.DGV.Focus()
    End Sub
    Private Sub DGV_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGV.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                EditData()
            Catch ex As Exception

            End Try
        End If

        If e.KeyCode = Keys.Back Then
            Try
                ' On an empty filter Substring throws, and the catch leaves the grid unchanged.
                TITLELabel.Text = TITLELabel.Text.Substring(0, TITLELabel.Text.Length - 1)
                LoadSUBPRODUCT()
            Catch ex As Exception

            End Try
        End If
    End Sub
    Private Sub DGV_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGV.DoubleClick
        Try
            Me.AccessibleName = Me.DGV.CurrentRow.Cells("Groupname").Value
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' With no argument it also selects the first row's Class cell. On an empty grid Rows(0) throws
    ''' and the catch skips that step, but column 0 is already hidden by then.
    ''' </summary>
    Public Sub Setcurrent(Optional ByVal STR As String = "")
        Try
            Me.DGV.Focus()
            Me.DGV.Columns(0).Visible = False
            If STR = "" Then
                Me.DGV.CurrentCell = Me.DGV.Rows(0).Cells(1)
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DGV_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEnter
        Try
            ' Highlights the entered cell and mirrors the row's Class value into LName.
            Me.DGV.CurrentCell.Style.SelectionBackColor = Color.Goldenrod
            Me.LName.Text = Me.DGV.CurrentRow.Cells(1).Value
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DGV_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles DGV.KeyPress
        Try
            ' Only character codes 32 to 128 extend the filter; Enter and Backspace fall below it.
            If Asc(e.KeyChar) >= 32 And Asc(e.KeyChar) <= 128 Then
                TITLELabel.Text &= e.KeyChar
                LoadSUBPRODUCT()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub BTNNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNNew.Click
        Using frm As New frmAddClass
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                TITLELabel.Text = ""
                ' If the exact name already exists, the insert is skipped without a message. The
                ' filter is cleared first so the reload shows every row.
                If SingleInteger("Select Count(*) From Master_Class Where Name='" & frm.Nametxt.Text.Replace("'", "''") & "'", False) = 0 Then
                    Cmd_Execute("Insert Into Master_Class(Name,ControllerName,Remarks )Values('" & frm.Nametxt.Text.Replace("'", "''") & "','" & frm.Controllertxt.Text.Replace("'", "''") & "','" & frm.Remarkstxt.Text.Replace("'", "''") & "')")
                    LoadSUBPRODUCT()
                End If
            End If
        End Using
    End Sub
    Sub EditData()
        Try
            Dim Name, remarks, ctrivt As String
            Dim ID As Integer
            Name = Me.DGV.CurrentRow.Cells(1).Value
            ' Appending "" turns a DBNull Remarks or ControllerName value into an empty string for
            ' the text boxes.
            remarks = Me.DGV.CurrentRow.Cells(2).Value & ""
            ctrivt = Me.DGV.CurrentRow.Cells(3).Value & ""
            ' ID comes from the hidden first column and picks the row the UPDATE changes.
            ID = Me.DGV.CurrentRow.Cells(0).Value
            Using frm As New frmAddClass
                frm.Nametxt.Text = Name
                frm.Remarkstxt.Text = remarks
                frm.Controllertxt.Text = ctrivt
                If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Cmd_Execute("Update Master_Class Set Name='" & frm.Nametxt.Text.Replace("'", "''") & "',ControllerName='" & frm.Controllertxt.Text.Replace("'", "''") & "',Remarks='" & frm.Remarkstxt.Text.Replace("'", "''") & "' Where ID='" & ID & "'")
                End If
                ' Reloads even when the dialog is cancelled, refreshing the grid with the current
                ' filter.
                LoadSUBPRODUCT()
            End Using
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DGV_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellDoubleClick
        EditData()
    End Sub
    Private Sub DGV_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellContentClick
    End Sub

    ''' <summary>
    ''' Message number sent by the title-label drag handler; HTCaption equals the wParam value 2
    ''' used there.
    ''' </summary>
    Public Const WM_LBLKeyDown = &HA1
    Public Const HTCaption = 2


End Class
