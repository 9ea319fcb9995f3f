''' <summary>
''' Lists the sections of one class in a grid and lets the user filter, add and edit them.
''' LClass.Tag holds the class ID and TITLELabel.Text holds a name prefix; LoadSUBPRODUCT queries
''' Master_Section with both and rebinds the grid. Typed characters and Backspace in the grid change
''' the prefix and reload at once, so the list narrows while typing. The new and edit paths open
''' frmADDSECTION as a dialog, write its fields back with SQL built by string concatenation, then
''' reload. The grid's column positions follow the SELECT order, and both Setcurrent and EditData
''' depend on it.
''' </summary>
Public Class frmSectionmaster

    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = &H2

    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TITLELabel.Capture = False
            ' Sending the non-client left-button-down message with the caption hit-test code makes
            ' Windows treat the press as a press on the title bar, so dragging the label moves the
            ' form. Capture is released first so the window can take over the mouse.
            Me.DefWndProc(Message.Create(Me.Handle, WM_LBLKeyDown, New IntPtr(HTCaption), IntPtr.Zero))
        End If
    End Sub


    Private Sub POINTSCUSTOMER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LoadSUBPRODUCT()
    End Sub


    Private Sub ACCOUNTGROUP_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Setting DialogResult on a form shown with ShowDialog closes it with Cancel.
            DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    Public Sub LoadSUBPRODUCT()

        Dim DT As New DataTable
        ' Doubling single quotes keeps a quote in the prefix inside the string literal. The
        ' trailing % makes a prefix match, so typing "A" and then "b" gives Name Like 'Ab%'. An
        ' empty prefix lists every section of the class.
        DT = Get_Datatable("SELECT  ID,Name,(Select Name From Master_Class Where ID=Sh.Class) as Class,Tutorname,RoomNo,RoomName,FloorName,Assert,Remarks,Class as ClassID FROM Master_Section sh Where Name Like '" & Replace(TITLELabel.Text, "'", "''") & "%' and Class='" & Val(LClass.Tag) & "'  Order By ID")
        DGV.DataSource = DT
        ' Any non-empty argument skips moving the current cell to the first row, so only the
        ' columns are hidden here.
        Setcurrent("N")
        DGV.Focus()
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
                ' On an empty prefix, Substring gets length -1 and throws. The empty Catch then
                ' skips the reload.
                TITLELabel.Text = TITLELabel.Text.Substring(0, TITLELabel.Text.Length - 1)
                LoadSUBPRODUCT()
            Catch ex As Exception
            End Try
        End If
    End Sub
    Public Sub Setcurrent(Optional ByVal STR As String = "")
        Try
            DGV.Focus()
            ' Column 0 holds the ID and column 9 holds the ClassID. They stay in the grid for
            ' EditData but are hidden from view.
            DGV.Columns(0).Visible = False
            DGV.Columns(9).Visible = False
            If STR = "" Then
                ' Throws when the grid has no rows, and the Catch ignores it.
                DGV.CurrentCell = DGV.Rows(0).Cells(1)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub DGV_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEnter

        Try
            LName.Text = DGV.CurrentRow.Cells(1).Value
        Catch ex As Exception
        End Try
    End Sub
    Private Sub DGV_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DGV.KeyPress
        Try
            ' Only characters with codes 32 to 128 extend the prefix, so control keys such as
            ' Enter and Backspace fall through to DGV_KeyDown.
            If Asc(e.KeyChar) >= Asc(" ") And Asc(e.KeyChar) <= 128 Then
                TITLELabel.Text &= e.KeyChar
                LoadSUBPRODUCT()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BTNNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNNew.Click
        Using OBJ As New frmADDSECTION
            OBJ.Classtxt.Text = LClass.Text

            OBJ.Classtxt.Tag = LClass.Tag

            If OBJ.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Clearing the prefix makes the reload after the insert show the whole class,
                ' including the new row.
                TITLELabel.Text = ""
                ' The count does not filter by Class, so a name already used in any class blocks
                ' the insert. When that happens nothing is written and no message is shown.
                Dim COU As Integer = SingleInteger("Select Count(*) From Master_Section Where Name='" & Replace(OBJ.Nametxt.Text, "'", "''") & "'", False)
                If COU = 0 Then
                    Cmd_Execute("Insert Into Master_Section(Name,Tutorname,RoomNo,RoomName,FloorName,Assert,Remarks,Class )Values('" & Replace(OBJ.Nametxt.Text, "'", "''") & "','" & Replace(OBJ.Tutortxt.Text, "'", "''") & "','" & Replace(OBJ.RoomNotxt.Text, "'", "''") & "','" & Replace(OBJ.RoomNametxt.Text, "'", "''") & "','" & Replace(OBJ.Floortxt.Text, "'", "''") & "','" & Replace(OBJ.Asserttxt.Text, "'", "''") & "','" & Replace(OBJ.Remarkstxt.Text, "'", "''") & "','" & OBJ.Classtxt.Tag & "')")
                    LoadSUBPRODUCT()
                End If
            End If
        End Using
    End Sub
    Public Sub EditData()
        Try
            Dim SectionName As String = Convert.ToString(DGV.CurrentRow.Cells(1).Value)
            Dim [Class] As String = Convert.ToString(DGV.CurrentRow.Cells(2).Value)
            Dim Tutor As String = Convert.ToString(DGV.CurrentRow.Cells(3).Value)
            Dim RoomNo As String = Convert.ToString(DGV.CurrentRow.Cells(4).Value)
            Dim RoomName As String = Convert.ToString(DGV.CurrentRow.Cells(5).Value)
            Dim Floor As String = Convert.ToString(DGV.CurrentRow.Cells(6).Value)
            Dim ASSERT As String = Convert.ToString(DGV.CurrentRow.Cells(7).Value)
            Dim REMARKS As String = Convert.ToString(DGV.CurrentRow.Cells(8).Value)
            Dim ClassID As String = Convert.ToString(DGV.CurrentRow.Cells(9).Value)
            ' The ID cell is converted implicitly to Integer, and it is used in the Where clause
            ' of the update.
            Dim ID As Integer = DGV.CurrentRow.Cells(0).Value
            Using OBJ As New frmADDSECTION
                OBJ.Nametxt.Text = SectionName
                OBJ.Classtxt.Text = [Class]
                OBJ.Tutortxt.Text = Tutor
                OBJ.RoomNotxt.Text = RoomNo
                OBJ.RoomNametxt.Text = RoomName
                OBJ.Floortxt.Text = Floor
                OBJ.Asserttxt.Text = ASSERT
                OBJ.Remarkstxt.Text = REMARKS
                OBJ.Classtxt.Tag = Val(ClassID)
                If OBJ.ShowDialog = Windows.Forms.DialogResult.OK Then

                    ' The update leaves the Class column unchanged, so the ClassID put in
                    ' Classtxt.Tag is not written back.
                    If Not Cmd_Execute("Update Master_Section Set Name='" & Replace(OBJ.Nametxt.Text, "'", "''") & "',Tutorname='" & Replace(OBJ.Tutortxt.Text, "'", "''") & "',RoomNo='" & Replace(OBJ.RoomNotxt.Text, "'", "''") & "' ,RoomName='" & Replace(OBJ.RoomNametxt.Text, "'", "''") & "' ,Assert='" & Replace(OBJ.Asserttxt.Text, "'", "''") & "' ,FloorName='" & Replace(OBJ.Floortxt.Text, "'", "''") & "',Remarks='" & Replace(OBJ.Remarkstxt.Text, "'", "''") & "' Where ID='" & ID & "'") Then MsgBox("Stored failed")
                End If
                ' Runs after the dialog closes, even when it was cancelled.
                LoadSUBPRODUCT()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DGV_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellDoubleClick
        EditData()
    End Sub

End Class
