''' <summary>
''' Lists the fee records of Master_Classfees for one group, financial year and, where set, one
''' class, and lets the user add, edit and delete them. Keys typed into the grid build a name prefix
''' in TITLELabel, and every change to it reloads the grid through LoadSUBPRODUCT. Enter or a
''' double-click opens the selected row in frmADDFEES for editing, BTNNew opens the same dialog for
''' a new record, and BTNDelete removes the current row by ID. Each change ends by reloading the
''' grid, so the grid's column positions must match the SELECT's column order.
''' </summary>
Public Class frmFEESMASTER
    Inherits System.Windows.Forms.Form
    Public Const WM_LBLKeyDown = 161
    Public Const HTCaption = &H2

    Dim AlF As New ArrayList
    Dim AlD As New ArrayList
    Dim dth As DataTable
    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TITLELabel.Capture = False
            ' Message 161 with HTCaption, passed to the default window procedure after releasing
            ' the label's mouse capture, makes the press act like one on the window caption, so
            ' dragging the label moves the form.
            Dim msg = Message.Create(Handle, WM_LBLKeyDown, New IntPtr(HTCaption), IntPtr.Zero)
            Me.DefWndProc(msg)
        End If
    End Sub

    Private Sub POINTSCUSTOMER_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSUBPRODUCT()
    End Sub
    Sub LoadSUBPRODUCT()
        Dim CLASSHID As String = ""
        ' A class tag of "NULL" drops the class filter; otherwise a tag of "5" adds "And
        ' Class='5'".
        If LClass.Tag <> "NULL" Then CLASSHID = "And Class='" & Val(LClass.Tag) & "'"
        Dim DT As New DataTable
        ' Column order is fixed: ID 0, Name 1, Description 2, display dates 3 and 4 (style 103,
        ' day/month/year), PenaltyRate 5, Amount 6, Remarks 7, raw dates 8 and 9. Setcurrent and
        ' EditData index cells by these positions. Names match by prefix, so typing "TU" shows
        ' names starting with "TU".
        DT = Get_Datatable("SELECT ID,Name,Description,Convert(NVarchar(20),Startdate,103) as Startdate, Convert(NVarchar(20),LastDate,103) as LastDate,PenaltyRate,Amount,Remarks,Startdate,LastDate FROM Master_Classfees SH Where Name Like '" & Replace(TITLELabel.Text, "'", "''") & "%' " & CLASSHID & " And Groupname='" & LGroupname.Text & "' And Financialyear='" & MAINFORM.Financialyear & "'   Order By ID")
        DGV.DataSource = DT
        ' Passing "N" hides the ID and raw-date columns but leaves the current cell where the grid
        ' put it.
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
                ' On an empty prefix Substring(0, -1) throws, the exception is swallowed and
                ' nothing reloads.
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
            DGV.Columns(9).Visible = False
            ' With no rows, Rows(0) throws and is swallowed after the columns have already been
            ' hidden.
            If STR = "" Then DGV.CurrentCell = DGV.Rows(0).Cells(1)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub DGV_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEnter
        Try
            LName.Text = Me.DGV.CurrentRow.Cells(1).Value
        Catch ex As Exception

        End Try

    End Sub

    Private Sub DGV_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DGV.KeyPress
        Try
            ' Only codes 32 to 128 extend the prefix, so control keys such as Enter and Backspace
            ' go to DGV_KeyDown instead.
            If Asc(e.KeyChar) >= 32 And Asc(e.KeyChar) <= 128 Then
                TITLELabel.Text &= e.KeyChar
                LoadSUBPRODUCT()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BTNNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNNew.Click
        Dim CLASSHID As String = ""
        ' These groups are not tied to a class, so they skip the class filter and the class check;
        ' any other group needs a non-zero class tag.
        If Not (LGroupname.Text = "BUSFEES" Or LGroupname.Text = "HOSTELFEES" Or LGroupname.Text = "COMMONFEES" Or LGroupname.Text = "INDIVIDUAL" Or LGroupname.Text = "APPLICATIONFEES") Then
            CLASSHID = " AND  Class='" & LClass.Tag & "'"
            If Val(LClass.Tag) = 0 Then
                MsgBox("Invalid Class")
                Exit Sub
            End If
        End If


        Using ADD As New frmADDFEES
            ADD.LClass.Text = LClass.Text
            ADD.LClass.Tag = LClass.Tag
            If CLASSHID = "" Then ADD.LClass.Visible = False
            ADD.LGroupname.Text = LGroupname.Text
            If ADD.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Clearing the prefix makes the reload after an insert show every record of the
                ' group.
                TITLELabel.Text = ""
                ' The insert runs only when no record with the same name exists in this class,
                ' group and year; a duplicate closes without a message.
                If SingleInteger("Select Count(*) From Master_Classfees Where Name='" & Replace(ADD.Nametxt.Text, "'", "''") & "' " & CLASSHID & " And Groupname='" & LGroupname.Text & "' And Financialyear='" & MAINFORM.Financialyear & "'", False) = 0 Then
                    ' Dates are taken from the date boxes' Tag values, not their text, and numeric
                    ' fields pass through Val, so "abc" is stored as 0.
                    Cmd_Execute("Insert Into Master_Classfees(Name,Class,Groupname,Startdate,LastDate,PenaltyRate,Amount,Remarks,Description,Financialyear)Values('" & Replace(ADD.Nametxt.Text, "'", "''") & "'," & LClass.Tag & ",'" & LGroupname.Text & "','" & ADD.Startdatetxt.Tag & "','" & ADD.LastDatetxt.Tag & "','" & Val(ADD.PenaltyRatetxt.Text) & "','" & Val(ADD.Amounttxt.Text) & "','" & Replace(ADD.Remarkstxt.Text, "'", "''") & "','" & Replace(ADD.Descriptiontxt.Text, "'", "''") & "','" & MAINFORM.Financialyear & "')")
                    CMD_CLASSFEES_INSERT(0)
                    LoadSUBPRODUCT()
                End If
            End If
        End Using
    End Sub
    Sub EditData()
        Try
            Dim Str As String = Me.DGV.CurrentRow.Cells(1).Value
            Dim Str2 As String = Convert.ToString(Me.DGV.CurrentRow.Cells(2).Value)
            Dim Str3 As String = Me.DGV.CurrentRow.Cells(3).Value
            Dim Str4 As String = Me.DGV.CurrentRow.Cells(4).Value
            ' Appending "" turns a DB null into an empty string for these optional fields.
            Dim Str5 As String = Me.DGV.CurrentRow.Cells(5).Value & ""
            Dim Str6 As String = Me.DGV.CurrentRow.Cells(6).Value
            Dim Str7 As String = Me.DGV.CurrentRow.Cells(7).Value & ""
            ' The raw dates from hidden columns 8 and 9 fill the Tags in MM/dd/yyyy, the same
            ' values the UPDATE writes back.
            Dim Str8 As Date = Me.DGV.CurrentRow.Cells(8).Value
            Dim Str9 As Date = Me.DGV.CurrentRow.Cells(9).Value
            Dim Code As Integer = Me.DGV.CurrentRow.Cells(0).Value
            Using ADD As New frmADDFEES
                ADD.MODE = "EDIT"
                ADD.Nametxt.Text = Str
                ADD.Descriptiontxt.Text = Str2
                ADD.Startdatetxt.Text = Str3
                ADD.LastDatetxt.Text = Str4
                ADD.PenaltyRatetxt.Text = Str5
                ADD.Amounttxt.Text = Str6
                ADD.Remarkstxt.Text = Str7

                ADD.Startdatetxt.Tag = Format(Str8, "MM/dd/yyyy")
                ADD.LastDatetxt.Tag = Format(Str9, "MM/dd/yyyy")
                ADD.LClass.Text = LClass.Text
                ADD.LClass.Tag = LClass.Tag
                ADD.LGroupname.Text = LGroupname.Text

                If ADD.ShowDialog = Windows.Forms.DialogResult.OK Then

                    ' A failed update shows a message but still runs the follow-up calls and the
                    ' reload.
                    If Not Cmd_Execute("Update Master_Classfees Set Name='" & Replace(ADD.Nametxt.Text, "'", "''") & "',Description='" & Replace(ADD.Descriptiontxt.Text, "'", "''") & "',Class=" & LClass.Tag & ",Groupname='" & LGroupname.Text & "',Startdate='" & ADD.Startdatetxt.Tag & "',LastDate='" & ADD.LastDatetxt.Tag & "',PenaltyRate='" & Val(ADD.PenaltyRatetxt.Text) & "',Amount='" & Val(ADD.Amounttxt.Text) & "',Remarks='" & Replace(ADD.Remarkstxt.Text, "'", "''") & "' Where ID='" & Code & "'") Then MsgBox("Stored failed")


                    ' BUSFEES and HOSTELFEES both call CMD_BUSFEES_UPDATE; every other group calls
                    ' CMD_CLASSFEES_UPDATE.
                    If LGroupname.Text = "BUSFEES" Then CMD_BUSFEES_UPDATE("")
                    If LGroupname.Text = "HOSTELFEES" Then CMD_BUSFEES_UPDATE("")
                    If Not (LGroupname.Text = "BUSFEES" Or LGroupname.Text = "HOSTELFEES") Then CMD_CLASSFEES_UPDATE("")
                    LoadSUBPRODUCT()
                End If
            End Using
        Catch ex As Exception
            ' Any error here, such as no current row, is shown to the user instead of being
            ' swallowed.
            MsgBox(ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Runs on a double-click despite the name, so a single click only moves the selection.
    ''' </summary>
    Private Sub DGV_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellDoubleClick
        EditData()
    End Sub

    Private Sub BTNDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNDelete.Click
        Dim Name As String = ""
        Try
            ' Without a current row there is nothing to delete, so the handler leaves quietly.
            Name = Me.DGV.CurrentRow.Cells(1).Value
        Catch ex As Exception
            Exit Sub
        End Try

        If MsgBox("Confirm To Delete? " & Name, vbYesNo) = vbYes Then
            ' The row is deleted by its ID in hidden column 0, not by the name shown in the
            ' prompt.
            Cmd_Execute("Delete from Master_Classfees Where ID='" & Me.DGV.CurrentRow.Cells(0).Value & "'")

            LoadSUBPRODUCT()
        End If


    End Sub
End Class
