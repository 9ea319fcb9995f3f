Imports System.Data.SqlClient

''' <summary>
''' Lists the receipt or voucher numbers that begin with the typed text and returns the chosen one
''' in SEARCHTXT with DialogResult OK. Load, and each text change while the result is still None,
''' run LoadData, which rebuilds the grid from a parameterised prefix query plus the caller's
''' filter. SelectRow is the one exit for a choice, reached from Enter in the box or the grid, a
''' double-click or OK. It sets DialogResult before writing SEARCHTXT, so TextChanged sees a result
''' other than None and skips the reload.
''' </summary>
Public Class SEARCHDIALOG
    ' Tag "VOUCHER" searches Voucher_Body (one line per voucher number), anything else the receipts
    ' in Feesreceipt_Header. AccessibleDescription is the caller's extra " And ..." filter.
    Private Sub SEARCHDIALOG_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.Tag = "VOUCHER" Then TITLELabel.Text = "Voucher No"
        LoadData()
    End Sub

    Sub LoadData()
        Dim Sql As String
        If Me.Tag = "VOUCHER" Then
            ' Voucher_Body can hold several rows per number, so grouping by VNo folds them into
            ' one line: Max picks a date and a student, and Sum totals the amounts.
            Sql = "Select VNo,Max(Date) as Date,(Select Name From Master_Student Where ID=Max(B.Student)) as Student,Sum(Amount) as Amount From Voucher_Body B Where VNo Like @VNo" & AccessibleDescription & " Group By VNo Order By VNo"
        Else
            Sql = "Select VNo,Date,(Select Name From Master_Student Where ID=H.Student) as Student,Amount From Feesreceipt_Header H Where VNo Like @VNo" & AccessibleDescription & " Order By VNo"
        End If
        Try
            Dim DT As New DataTable
            Using DA As New SqlDataAdapter(Sql, Con_Open)
                ' The trailing % makes this a prefix match: typing 12 lists 12, 120 and 1234, and
                ' an empty box lists every number the caller's filter allows.
                DA.SelectCommand.Parameters.AddWithValue("@VNo", SEARCHTXT.Text & "%")
                DA.Fill(DT)
            End Using
            DGV.DataSource = DT
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>Puts the current row's number in SEARCHTXT and closes; with no row the dialog stays open.</summary>
    Sub SelectRow()
        If DGV.CurrentRow Is Nothing Then Exit Sub
        Dim VNo As String = DGV.CurrentRow.Cells("VNo").Value & ""
        ' DialogResult is set first so the text change below does not search again.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        SEARCHTXT.Text = VNo
    End Sub

    Private Sub SEARCHTXT_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SEARCHTXT.TextChanged
        If Me.DialogResult = Windows.Forms.DialogResult.None Then LoadData()
    End Sub
    Private Sub SEARCHTXT_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SEARCHTXT.KeyDown
        ' Down hands focus to the grid, so the rows can be walked with the arrow keys and chosen
        ' with Enter.
        If e.KeyCode = Keys.Down Then DGV.Focus()
        If e.KeyCode = Keys.Enter Then e.SuppressKeyPress = True : SelectRow()
    End Sub
    Private Sub DGV_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGV.KeyDown
        If e.KeyCode = Keys.Enter Then SelectRow()
    End Sub
    Private Sub DGV_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellDoubleClick
        SelectRow()
    End Sub
    Private Sub SEARCHDIALOG_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub BTNOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.Click
        SelectRow()
    End Sub
    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
