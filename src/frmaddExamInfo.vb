Imports System.Data.SqlClient

Public Class frmaddExamInfo
    ' The exam list (Master_Exam) that the mark-list reports read, kept the way frmGeneralSubject
    ' keeps the subjects: add from TGroupname, rename or delete from the grid.

    Private Sub BTNOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.Click
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmaddExamInfo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub TGroupname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TGroupname.KeyDown
        If e.KeyCode = Keys.Enter Then e.SuppressKeyPress = True : BTN_addFees_Click(sender, e)
    End Sub

    ''' <summary>Runs one statement with @P0, @P1... taken from Values; returns the first cell.</summary>
    Private Function ExamCmd(ByVal Sql As String, ByVal ParamArray Values() As Object) As Object
        Using CMD As New SqlCommand(Sql, Con_Open)
            For I As Integer = 0 To Values.Length - 1
                CMD.Parameters.AddWithValue("@P" & I, Values(I))
            Next
            Return CMD.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Edit renames the exam (a blank answer or Cancel keeps the old name); Delete removes the
    ''' row. The marks refer to the exam by ID, so a rename needs nothing else. A header click gives
    ''' RowIndex -1 and ends in the empty Catch.
    ''' </summary>
    Private Sub DGV_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellClick
        Try
            If DGV.Columns(e.ColumnIndex).Name = Edit.Name Then
                Dim CurName As String = DGV.Rows(e.RowIndex).Cells(Particular.Name).Value
                Dim NewName As String = InputBox("Enter " & LType.Text, LType.Text, CurName)
                If NewName.Replace(" ", "") <> "" AndAlso Val(ExamCmd("Select Count(*) From Master_Exam Where Name=@P0 And ID<>@P1", NewName, DGV.Rows(e.RowIndex).Tag)) = 0 Then
                    ExamCmd("Update Master_Exam Set Name=@P0 Where ID=@P1", NewName, DGV.Rows(e.RowIndex).Tag)
                    LoadData()
                End If
            End If

            If DGV.Columns(e.ColumnIndex).Name = Delete.Name Then
                ExamCmd("Delete From Master_Exam Where ID=@P0", DGV.Rows(e.RowIndex).Tag)
                LoadData()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BTN_addFees_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_addFees.Click
        Try
            ' A blank or already listed name is ignored.
            If TGroupname.Text.Replace(" ", "") <> "" Then
                If Val(ExamCmd("Select Count(*) From Master_Exam Where Name=@P0", TGroupname.Text)) = 0 Then
                    ExamCmd("Insert Into Master_Exam(Name)Values(@P0)", TGroupname.Text)
                    LoadData()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Sub LoadData()
        Try
            DGV.Rows.Clear()
            TGroupname.Text = ""
            Dim dt As DataTable = General_Class.Get_Datatable("Select ID,Name From Master_Exam Order By ID")
            For ff As Integer = 0 To dt.Rows.Count - 1
                DGV.Rows.Add()
                DGV.Rows(ff).Tag = dt.Rows(ff)("ID")
                DGV.Rows(ff).Cells(SNo.Name).Value = ff + 1
                DGV.Rows(ff).Cells(Particular.Name).Value = dt.Rows(ff)("Name")
                DGV.Rows(ff).Cells(Edit.Name).Value = "Edit"
                DGV.Rows(ff).Cells(Delete.Name).Value = "Del"
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmaddExamInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadData()
    End Sub
End Class
