''' <summary>
''' Lists the rooms of the Master_Hostelroom table in the DGV grid, filtered to names that start
''' with the text held in TITLELabel. Printable keys typed into the grid extend that filter, and
''' Backspace shortens it, with each change reloading the grid through LoadSUBPRODUCT. Enter or a
''' double-click opens the current row in a frmADDHOSTEL dialog and writes any accepted changes back
''' by ID. The New button uses the same dialog to insert a room, but only when its name is not
''' already taken.
''' </summary>
Public Class frmhostelmaster

    ''' <summary>
    ''' Window message and hit-test codes used by TITLELabel_MouseDown.
    ''' </summary>
    Public Const WM_LBLKeyDown As Integer = 161
    Public Const HTCaption As Integer = 2

    Private Sub POINTSCUSTOMER_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadSUBPRODUCT()
    End Sub
    Private Sub ACCOUNTGROUP_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub
    Public Sub LoadSUBPRODUCT()
        Dim dt As New DataTable
        ' The query selects Warden twice, so the grid has nine columns and index 8 repeats column
        ' 2. Setcurrent hides index 8, and EditData reads it as the warden tag.
        dt = Get_Datatable("SELECT id, Name, Warden,Amount,MaxPersons,Assert,RoomSize,Remarks,Warden FROM Master_Hostelroom sh Where Name Like '" & SqlText(TITLELabel.Text) & "%'  Order By ID")
        DGV.DataSource = dt
        ' Passing "N" hides the id and duplicate Warden columns but leaves the current cell alone.
        ' Only an empty argument moves it to row 0.
        Setcurrent("N")
        DGV.Focus()
    End Sub
    Private Sub DGV_KeyDown(sender As Object, e As KeyEventArgs) Handles DGV.KeyDown
        If e.KeyCode = 13 Then
            Try
                EditData()
            Catch ex As Exception

            End Try
        End If
        If e.KeyCode = 8 Then
            Try
                ' On an empty filter, Substring(0, -1) throws and the empty Catch ignores the key.
                ' For example, a filter of "Ro" becomes "R" and the grid reloads.
                TITLELabel.Text = TITLELabel.Text.Substring(0, TITLELabel.Text.Length - 1)
                LoadSUBPRODUCT()
            Catch ex As Exception

            End Try
        End If
    End Sub


    Sub Setcurrent(Optional ByVal STR As String = "")
        Try
            DGV.Focus()
            DGV.Columns(0).Visible = False
            DGV.Columns(8).Visible = False
            ' With no rows, Rows(0) throws and the empty Catch swallows it.
            If STR = "" Then DGV.CurrentCell = DGV.Rows(0).Cells(1)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub DGV_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellEnter
        Try
            ' Keeps LName in step with the Name column of whichever row is entered. The Catch
            ' covers the case where there is no current row.
            LName.Text = DGV.CurrentRow.Cells(1).Value
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DGV_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles DGV.KeyPress
        Try
            ' Only character codes 32 to 128 extend the filter, so Enter and Backspace
            ' never reach it.
            If Asc(e.KeyChar) >= 32 And Asc(e.KeyChar) <= 128 Then
                TITLELabel.Text += e.KeyChar
                LoadSUBPRODUCT()
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Releasing capture and passing a caption hit to the default window procedure lets the
            ' user drag the form by the label.
            TITLELabel.Capture = False
            Dim msg As Message = _
                Message.Create(Me.Handle, WM_LBLKeyDown, _
                    New IntPtr(HTCaption), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub


    Private Function SqlText(ByVal value As String) As String
        ' Doubles single quotes so text can sit inside a SQL string literal; for example, O'Neil
        ' becomes O''Neil.
        Return Replace(value, "'", "''")
    End Function


    Private Sub BTNNew_Click(sender As Object, e As EventArgs) Handles BTNNew.Click
        Using ADDNEW As New frmADDHOSTEL
            If ADDNEW.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The filter is cleared first so that the reload shows every room, including the
                ' new one.
                TITLELabel.Text = ""
                ' If the name already exists, nothing is inserted and no message is shown.
                If SingleInteger("Select Count(*) From Master_Hostelroom Where Name='" & SqlText(ADDNEW.Nametxt.Text) & "'", False) = 0 Then
                    ' Val keeps only the leading number of each numeric field, so "12abc" gives 12
                    ' and an empty box gives 0.
                    Cmd_Execute("Insert Into Master_Hostelroom(Name,Warden,Amount,MaxPersons,Assert,RoomSize,Remarks)" & _
                    "Values('" & SqlText(ADDNEW.Nametxt.Text) & "','" & SqlText(CStr(ADDNEW.Wardentxt.Tag)) & "','" & Val(ADDNEW.Amounttxt.Text) & _
                    "','" & Val(ADDNEW.MaxPersonsTxt.Text) & "','" & SqlText(ADDNEW.AssertTxt.Text) & "','" & SqlText(ADDNEW.RoomSizeTxt.Text) & "','" & _
                    SqlText(ADDNEW.Remarkstxt.Text) & "')")
                    LoadSUBPRODUCT()
                End If
            End If
        End Using
    End Sub


    Sub EditData()
        Try
            ' A cell holding DBNull fails the conversion to String, and the Catch below reports it
            ' in a message box.
            Dim Name As String = DGV.CurrentRow.Cells(1).Value
            Dim Warden As String = DGV.CurrentRow.Cells(2).Value
            Dim Amount As String = DGV.CurrentRow.Cells(3).Value
            Dim maxperson As String = DGV.CurrentRow.Cells(4).Value
            Dim Assert As String = DGV.CurrentRow.Cells(5).Value
            Dim RoomSize As String = DGV.CurrentRow.Cells(6).Value
            Dim Remarks As String = DGV.CurrentRow.Cells(7).Value
            Dim wardentag As String = DGV.CurrentRow.Cells(8).Value

            Dim ID As Integer = DGV.CurrentRow.Cells(0).Value


            Using ADDNEW As New frmADDHOSTEL
                ADDNEW.Nametxt.Text = Name
                ADDNEW.Wardentxt.Text = Warden
                ADDNEW.Amounttxt.Text = Amount
                ADDNEW.MaxPersonsTxt.Text = maxperson
                ADDNEW.AssertTxt.Text = Assert
                ADDNEW.RoomSizeTxt.Text = RoomSize
                ADDNEW.Remarkstxt.Text = Remarks

                ADDNEW.Wardentxt.Tag = wardentag
                If ADDNEW.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' Cmd_Execute returning False means the update was not stored.
                    If Not Cmd_Execute("Update Master_Hostelroom Set Name='" & SqlText(ADDNEW.Nametxt.Text) & "',Warden='" & Val(ADDNEW.Wardentxt.Tag) & "',Amount='" & Val(ADDNEW.Amounttxt.Text) & "' ,MaxPersons='" & Val(ADDNEW.MaxPersonsTxt.Text) & "' ,Assert='" & SqlText(ADDNEW.AssertTxt.Text) & "' ,RoomSize='" & SqlText(ADDNEW.RoomSizeTxt.Text) & "',Remarks='" & SqlText(ADDNEW.Remarkstxt.Text) & "' Where ID='" & ID & "'") Then MsgBox("Stored failed")
                End If
                ' Runs whether the dialog was accepted or cancelled, so the grid is reloaded
                ' either way.
                LoadSUBPRODUCT()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub DGV_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellDoubleClick
        EditData()
    End Sub
End Class
