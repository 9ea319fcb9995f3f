Public Class frmClasssearch
    ' SectionStr returns the ticked names as 'A','B' for the callers' In (...), or 'NO SECTION' when
    ' nothing is ticked. The list comes from Query when Types is set ("Discount", "Fees"), else
    ' from ClassQry, else it is the section names.
    Public SectionStr As String = ""
    Public Types As String = ""
    Public Query As String = ""
    Public ClassQry As String = ""

    Private Sub frmClasssearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Sql As String = "Select Name From Master_Section Order By Class,Name"
        If Types <> "" Then
            Sql = Query
            TITLELabel.Text = Types
        ElseIf ClassQry <> "" Then
            Sql = ClassQry
            TITLELabel.Text = "Select"
        End If
        Try
            For Each R As DataRow In Get_Datatable(Sql).Rows
                If R(0) & "" <> "" Then CHKList.Items.Add(R(0).ToString)
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmClasssearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then BTNOk_Click(sender, e)
        If e.KeyCode = Keys.Escape Then Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub BTNOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.Click
        Dim Names As New List(Of String)
        For Each Name As String In CHKList.CheckedItems
            Names.Add("'" & Name.Replace("'", "''") & "'")
        Next
        SectionStr = String.Join(",", Names)
        If Names.Count = 0 Then SectionStr = "'NO SECTION'"
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
