' Lists up to 100 bus records whose name starts with the text in the title label, and inserts or
' updates records through the frmADDBUS dialog. Typing in the grid adds printable characters to
' that label and Backspace removes the last one. Each change re-runs the query in LoadSUBPRODUCT,
' which rebinds the grid and calls Setcurrent to hide columns. Enter or a double-click sends the
' current row to EditData, and FCDateTxt.Tag carries the date value that is written back.
Imports System.Data.SqlClient
Imports IxleLin.Cls
Public Class frmBusmaster
    Public Const WM_LBLKeyDown As Integer = &HA1
    Public Const HTCaption As Integer = &H2
    ''' <summary>
    ''' Releases the label's mouse capture, then passes a caption hit-test message to the default
    ''' window procedure, so the press is handled as a drag of the form's title bar.
    ''' </summary>
    Private Sub TITLELabel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            TITLELabel.Capture = False
            Dim ms As New Windows.Forms.Message
            ms = Message.Create(Me.Handle, WM_LBLKeyDown, New IntPtr(HTCaption), IntPtr.Zero)
            Me.DefWndProc(ms)
        End If
    End Sub

    Private Sub POINTSCUSTOMER_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSUBPRODUCT()

    End Sub

    Private Sub ACCOUNTGROUP_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' On a form shown modally, setting DialogResult closes it.
            DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    Private Function SqlText(ByVal value As Object) As String
        ' Doubles each single quote so the value fits inside a SQL string literal, so O'Neil
        ' becomes O''Neil.
        Return Replace(CStr(value) & "", "'", "''")
    End Function

    Sub LoadSUBPRODUCT()
        Dim DT As New DataTable
        ' The LIKE pattern matches names by prefix, and an empty label matches every row. FCDate
        ' is selected twice: position 5 is style-103 text for display, and position 8 is the raw
        ' date that EditData reads.
        DT = Get_Datatable("SELECT Top(100) ID,Name,Driver,Conductor,BusNo,Convert(Nvarchar(20),FCDate,103) as FCDate,Totalseat,Busfor,FCDate FROM Master_Bus sh Where Name Like '" & SqlText(TITLELabel.Text) & "%'  Order By ID")
        DGV.DataSource = DT
        ' The "N" argument skips moving the current cell to the first row.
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
                ' On an empty label, Substring gets a length of -1 and throws, and the Catch
                ' ignores it, so nothing reloads.
                TITLELabel.Text = TITLELabel.Text.Substring(0, TITLELabel.Text.Length - 1)
                LoadSUBPRODUCT()
            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Hides position 0 (ID) and position 8 (raw date). An empty argument also selects row 0,
    ''' column 1, and on an empty grid that throws into the Catch.
    ''' </summary>
    Sub Setcurrent(Optional ByVal STR As String = "")
        Try
            DGV.Focus()
            DGV.Columns(0).Visible = False
            DGV.Columns(8).Visible = False
            If STR = "" Then
                DGV.CurrentCell = DGV.Rows(0).Cells(1)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DGV_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEnter
        Try
            LName.Text = DGV.CurrentRow.Cells(1).Value
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DGV_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DGV.KeyPress
        Try
            ' Codes below 32, such as Enter and Backspace, are not added to the filter.
            If Asc(e.KeyChar) >= 32 And Asc(e.KeyChar) <= 128 Then
                TITLELabel.Text &= e.KeyChar
                LoadSUBPRODUCT()
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub BTNNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNNew.Click
        Using frmADDBUS As New frmADDBUS
            If frmADDBUS.ShowDialog = Windows.Forms.DialogResult.OK Then
                TITLELabel.Text = ""
                ' A record is inserted only when no existing row has the same name. A duplicate is
                ' dropped without a message, but the label is still cleared.
                If SingleInteger("Select Count(*) From Master_Bus Where Name='" & SqlText(frmADDBUS.Nametxt.Text) & "'", False) = 0 Then
                    ' Val reads the leading number of Driver, Conductor and Totalseat, so "12a"
                    ' gives 12 and text with no number gives 0.
                    Cmd_Execute("Insert Into Master_Bus(Name,Driver,Conductor,BusNo,FCDate,Totalseat,Busfor)Values('" & SqlText(frmADDBUS.Nametxt.Text) & "','" & Val(frmADDBUS.Drivertxt.Text) & "','" & Val(frmADDBUS.Conductortxt.Text) & "','" & SqlText(frmADDBUS.BusNoTxt.Text) & "','" & SqlText(frmADDBUS.FCDateTxt.Tag) & "','" & Val(frmADDBUS.TotalSeatTxt.Text) & "','" & SqlText(frmADDBUS.Busfortxt.Text) & "')")
                    LoadSUBPRODUCT()
                End If
            End If
        End Using
    End Sub
    Sub EditData()
        Try
            ' The variable names do not match the columns. Positions 1 to 7 are Name, Driver,
            ' Conductor, BusNo, display FCDate, Totalseat and Busfor, in SELECT order.
            Dim AALedgerid As String = DGV.CurrentRow.Cells(1).Value
            Dim Credit As String = DGV.CurrentRow.Cells(2).Value
            Dim Debit As String = DGV.CurrentRow.Cells(3).Value
            Dim Paymentamount As String = DGV.CurrentRow.Cells(4).Value
            Dim Description As String = DGV.CurrentRow.Cells(5).Value
            Dim Accountid As String = DGV.CurrentRow.Cells(6).Value
            Dim Billamount As String = DGV.CurrentRow.Cells(7).Value
            ' The raw date becomes digits only, year then month then day, independent of culture,
            ' and goes into the dialog's Tag.
            Dim FCDATE As String = CDate(DGV.CurrentRow.Cells(8).Value).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture)

            Dim ID As Integer = DGV.CurrentRow.Cells(0).Value
            Using FRM As New frmADDBUS
                FRM.Nametxt.Text = AALedgerid
                FRM.Drivertxt.Text = Credit
                FRM.Conductortxt.Text = Debit
                FRM.BusNoTxt.Text = Paymentamount
                FRM.FCDateTxt.Text = Description
                FRM.TotalSeatTxt.Text = Accountid
                FRM.Busfortxt.Text = Billamount
                FRM.FCDateTxt.Tag = FCDATE
                If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                    If Not Cmd_Execute("Update Master_Bus Set Name='" & SqlText(FRM.Nametxt.Text) & "',Driver='" & Val(FRM.Drivertxt.Text) & "',Conductor='" & Val(FRM.Conductortxt.Text) & "' ,BusNo='" & SqlText(FRM.BusNoTxt.Text) & "' ,FCDate='" & SqlText(FRM.FCDateTxt.Tag) & "' ,Totalseat='" & Val(FRM.TotalSeatTxt.Text) & "',Busfor='" & SqlText(FRM.Busfortxt.Text) & "' Where ID='" & ID & "'") Then MsgBox("Stored failed")
                End If
                ' Reloads whether the dialog was confirmed or cancelled.
                LoadSUBPRODUCT()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Despite its name, this handles CellDoubleClick.
    ''' </summary>
    Private Sub DGV_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellDoubleClick
        EditData()
    End Sub

End Class
