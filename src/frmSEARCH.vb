Public Class frmSEARCH
    ' Query is the caller's SQL: the first column is the ID, the second the text returned, and
    ' #values# stands for what the user types (a prefix, as the callers write Like '#values#%').
    Public Query As String = ""
    Public Quota As String = ""
    Public QuotaID As Object = 0

    Private Sub frmSEARCH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A student search (AccessibleName "Student") lists AdmNo, Name, RollNo, Gender and Class,
        ' so the window is wider and LName shows the student's name; Quota still returns the AdmNo.
        If AccessibleName = "Student" Then Me.Width = 760
        LoadData()
    End Sub

    Sub LoadData()
        Try
            ' Quotes are doubled so a typed apostrophe stays inside the caller's SQL literal.
            DGV.DataSource = Get_Datatable(Query.Replace("#values#", TITLELabel.Text.Replace("'", "''")))
            DGV.Columns(0).Visible = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DGV_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellEnter
        Try
            Dim Col As Integer = 1
            If AccessibleName = "Student" Then Col = 2
            LName.Text = DGV.Rows(e.RowIndex).Cells(Col).Value & ""
            LName.Tag = DGV.Rows(e.RowIndex).Cells(0).Value
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>Takes the current row; with no row the dialog stays open.</summary>
    Sub SelectRow()
        If DGV.CurrentRow Is Nothing Then Exit Sub
        Quota = DGV.CurrentRow.Cells(1).Value & ""
        QuotaID = DGV.CurrentRow.Cells(0).Value
        LName.Text = Quota
        If AccessibleName = "Student" Then LName.Text = DGV.CurrentRow.Cells(2).Value & ""
        LName.Tag = QuotaID
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ' Typing in the grid builds the filter in TITLELabel, as on the master forms; Backspace takes
    ' the last character off.
    Private Sub DGV_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles DGV.KeyPress
        If Not Char.IsControl(e.KeyChar) Then
            TITLELabel.Text &= e.KeyChar
            LoadData()
        End If
    End Sub
    Private Sub DGV_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGV.KeyDown
        If e.KeyCode = Keys.Enter Then SelectRow()
        If e.KeyCode = Keys.Back And TITLELabel.Text <> "" Then
            TITLELabel.Text = TITLELabel.Text.Substring(0, TITLELabel.Text.Length - 1)
            LoadData()
        End If
    End Sub
    Private Sub DGV_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellDoubleClick
        SelectRow()
    End Sub
    Private Sub frmSEARCH_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        DGV.Focus()
    End Sub
    Private Sub frmSEARCH_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub BTNOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.Click
        SelectRow()
    End Sub
    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
