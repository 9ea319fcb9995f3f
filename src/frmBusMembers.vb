''' <summary>
''' Lists every student who uses the bus, grouped by route, in a grid that can also drag the form by
''' its title label and search for further bus students. On load, the route table goes into DTS and
''' LoadSUBPRODUCT fills DGV. Each route starts with a green header row, followed by its students.
''' DCList maps each student ID to its grid row. After a student is picked in the search dialog, the
''' grid is rebuilt by calling LoadSUBPRODUCT again.
''' </summary>
Public Class frmBusMembers
    ''' <summary>
    ''' &amp;HA1 is the Windows non-client left-button-down message, and 2 is the caption hit-test
    ''' code.
    ''' </summary>
    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = 2

    Private Sub TITLELabel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Windows is told the press landed on the caption, so holding the left button on the
            ' label and moving the mouse drags the whole form.
            Dim m As Message = Message.Create(Handle, WM_LBLKeyDown, New IntPtr(HTCaption), IntPtr.Zero)
            Me.DefWndProc(m)
        End If

    End Sub



    Public Groupname As String = ""

    Public AccountType As String = ""

    Public TMembers As Integer = 0

    Public DTS As New DataTable
    Public Typeofdata As String = ""


    ''' <summary>
    ''' Maps a student ID to the grid row index that holds that student; if an ID repeats, the first
    ''' row is kept.
    ''' </summary>
    Private DCList As New SortedList

    ''' <summary>
    ''' Ctrl+N works as a shortcut for the New button.
    ''' </summary>
    Private Sub frmSTUDENTMASTER_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If My.Computer.Keyboard.CtrlKeyDown Then
            If e.KeyCode = Keys.N Then
                BTNNew_Click(sender, e)

            End If

        End If
    End Sub


    Private Sub POINTSCUSTOMER_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Gets each bus route with its distance and amount, and looks up the bus name in a
        ' subquery.
        DTS = Get_Datatable("select ID, Name,(Select Name from Master_Bus Where M.BusNo=ID) as Bus,Distance,Amount from Master_Busroute M")

        LoadSUBPRODUCT("")

    End Sub


    Public Sub LoadSUBPRODUCT(Str As String)
        Try

            Try
                ' Any error while clearing is ignored so that the reload still runs.
                Me.DGV.Rows.Clear()
            Catch ex As Exception
            End Try


            Dim DT As New DataTable

            Dim j As Integer = 0
            Dim temp As String = ""
            ' Only students with Bus = 1 are selected, sorted by route name and then by name, so
            ' each route's students sit next to each other, which the header logic below needs.
            DT = Get_Datatable("Select (Select Name from Master_Busroute Where M.BusRoute=ID) as Busarea,ID as Student,  AdmissionNo,Name,Class,(Select Name from Master_Section  Where M.Section=ID) as SClass,Case When Isnull(Bus,0)=1 Then 'Active' Else 'Stop' End  as Status,0 as Amount,0 as Balance  from Master_Student M Where Isnull(Bus,0)=1 Order By (Select Name from Master_Busroute Where M.BusRoute=ID),Name ")


            ' j is the grid row being filled. Example: students s1 and s2 on route A and s3 on
            ' route B give row 0 header A, 1 s1, 2 s2, 3 header B, 4 s3.
            For i = 0 To DT.Rows.Count - 1
                Me.DGV.Rows.Add()
                Dim Colname As String = "Busarea"
                ' The check i = 0 makes sure the first group gets a header even when its route
                ' name matches temp's starting value of "".
                If temp <> DT.Rows(i).Item(Colname).ToString Or i = 0 Then
                    Me.DGV.Rows.Add()
                    Me.DGV.Rows(j).DefaultCellStyle.BackColor = Color.Green
                    Me.DGV.Rows(j).DefaultCellStyle.ForeColor = Color.Orange
                    Me.DGV.Rows(j).Cells(SName.Name).Value = DT.Rows(i).Item(Colname)

                    Me.DGV.Rows(j).Cells(SName.Name).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    j = j + 1
                End If
                temp = DT.Rows(i).Item(Colname).ToString

                Me.DGV.Rows(j).Tag = DT.Rows(i).Item("Student")
                ' Tag holds the student ID, which becomes the DCList key.
                Dim StudentID As Integer = DGV.Rows(j).Tag
                If Not DCList.Contains(StudentID) Then DCList.Add(StudentID, j)
                ' The row header shows a number that counts students only, so header rows do not
                ' move it.
                Me.DGV.Rows(j).HeaderCell.Value = (i + 1).ToString
                Me.DGV.Rows(j).Cells(AdmissionNo.Name).Value = DT.Rows(i).Item("AdmissionNo")
                Me.DGV.Rows(j).Cells(SName.Name).Value = DT.Rows(i).Item("Name")
                ' The class ID is kept in Tag, while the cell shows the section name.
                Me.DGV.Rows(j).Cells(SClass.Name).Tag = DT.Rows(i).Item("Class")
                Me.DGV.Rows(j).Cells(SClass.Name).Value = DT.Rows(i).Item("SClass")
                Me.DGV.Rows(j).Cells(Status.Name).Value = DT.Rows(i).Item("Status")
                Me.DGV.Rows(j).Cells(GEdit.Name).Value = "EDIT"

                j = j + 1
            Next

            Me.DGV.Focus()


        Catch ex As Exception

        End Try
    End Sub

    Private Sub DGV_CellClick(sender As Object, e As DataGridViewCellEventArgs)
        Try

            ' Only cells in the EDIT column open the context menu.
            If Me.DGV.Columns(e.ColumnIndex).Name = GEdit.Name Then
                ContextMenuStrip1.Show()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub DGV_KeyDown(sender As Object, e As KeyEventArgs)
    End Sub
    Private Sub DGV_DoubleClick(sender As Object, e As EventArgs)
        Try

            ' The Groupname cell value is handed back through AccessibleName, and returning OK
            ' closes the form when it was shown as a dialog.
            Me.AccessibleName = Me.DGV.CurrentRow.Cells("Groupname").Value

            DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
        End Try
    End Sub

    Private Sub DGV_CellEnter(sender As Object, e As DataGridViewCellEventArgs)
        Try
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DGV_KeyPress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub BTNNew_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub frmSTUDENTMASTER_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Me.DGV.Focus()
    End Sub
    Private Sub BTNRepair_Click(sender As Object, e As EventArgs) Handles BTNChangeStatus.Click
    End Sub
    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles BTN_Changefees.Click
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles BTN_Changedate.Click

    End Sub
    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub LSearch_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub BTN_Refresh_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub TITLELabel_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub BTN_ChangeRoute_Click(sender As Object, e As EventArgs) Handles BTN_ChangeRoute.Click

    End Sub


    Private Sub BTN_Newadmission_Click(sender As Object, e As EventArgs) Handles BTN_Newadmission.Click

        Dim Str As String = ""

        Try
            ' When the Stop_TC_Show option is 1 or -1, students in the class named TC are left out
            ' of the search.
            Dim Stoptc As Integer = Val(MAINFORM.GENERAL_OPTIONS_1("Stop_TC_Show"))
            If Math.Abs(Stoptc) = 1 Then
                Dim TC As Integer = SingleInteger("select ID from Master_Class Where Upper(Name)='TC'", False)
                Str = " And Class<>'" & TC & "'"
            End If
        Catch ex As Exception

        End Try

        Dim CID As Integer = 0
        Using ss As New frmSEARCH
            ' frmSEARCH puts the typed text in place of #values#. At most 50 bus students are
            ' returned whose roll number, admission number or name starts with that text.
            ss.Query = "SELECT Top(50) ID,AdmissionNo as AdmNo,Name,RollNo,Gender,(Select Name from Master_Section Where S.Section=ID) as Class FROM MASTER_STUDENT s  Where (RollNo Like '#values#%' or AdmissionNo Like '#values#%' or Name Like '#values#%') " & Str & " and IsNull(Bus,0)=1 Order By AdmissionNo,RollNo"
            ss.AccessibleName = "Student"

            ' On OK, the chosen student's ID goes into CID and the grid is reloaded.
            If ss.ShowDialog() = Windows.Forms.DialogResult.OK Then
                CID = ss.QuotaID

                LoadSUBPRODUCT("")
            End If
        End Using

    End Sub
End Class
