Imports System.Data.SqlClient
''' <summary>The bus-route list (Master_BusRoute) that adds and edits routes through frmADDROUTE.</summary>
Public Class frmRoutemaster

    Private Sub frmRoutemaster_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSUBPRODUCT()
    End Sub

    Private Sub frmRoutemaster_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    Sub LoadSUBPRODUCT()
        Dim DT As New DataTable
        ' Column order is relied on by position in EditData: ID is 0, the bus ID 8 and the raw
        ' Duration date 9 are hidden. Only names starting with the typed filter are listed, at
        ' most 100 rows.
        Using DA As New SqlDataAdapter("SELECT Top(100) ID,Name,(Select Name From Master_Bus Where ID=Sh.BusNo) as Bus,Distance,Convert(Nvarchar(20),Duration,103) as Duration,Area,Amount,Remarks,BusNo,Duration as DurationDate FROM Master_BusRoute Sh Where Name Like @Name Order By ID", Con_Open)
            DA.SelectCommand.Parameters.AddWithValue("@Name", TITLELabel.Text & "%")
            DA.Fill(DT)
        End Using
        DGV.DataSource = DT
        Setcurrent("N")
        DGV.Focus()
    End Sub

    Private Sub DGV_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGV.KeyDown
        If e.KeyCode = Keys.Enter Then EditData()
        If e.KeyCode = Keys.Back Then
            Try
                ' On an empty filter Substring throws, so Backspace then does nothing.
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
            If STR = "" Then DGV.CurrentCell = DGV.Rows(0).Cells(1)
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
        ' Codes below 32, such as Enter and Backspace, are not added to the filter.
        If Asc(e.KeyChar) >= 32 And Asc(e.KeyChar) <= 128 Then
            TITLELabel.Text &= e.KeyChar
            LoadSUBPRODUCT()
        End If
    End Sub

    ''' <summary>Writes the route in FRM's boxes with Sql (an Insert, or an Update of the route ID).</summary>
    Private Sub Save(ByVal Sql As String, ByVal FRM As frmADDROUTE, Optional ByVal ID As Integer = 0)
        Using CMD As New SqlCommand(Sql, Con_Open)
            CMD.Parameters.AddWithValue("@Name", FRM.Nametxt.Text)
            CMD.Parameters.AddWithValue("@BusNo", Val(FRM.BusNotxt.Tag))
            CMD.Parameters.AddWithValue("@Distance", Val(FRM.DistanceTxt.Text))
            ' Duration is picked with F5, which leaves MM/dd/yyyy in Tag; none picked is NULL.
            CMD.Parameters.AddWithValue("@Duration", If(Val(FRM.DurationTxt.Tag) = 0, DBNull.Value, CObj(Date.ParseExact(FRM.DurationTxt.Tag, "MM/dd/yyyy", Nothing))))
            CMD.Parameters.AddWithValue("@Area", FRM.AreaTxt.Text)
            CMD.Parameters.AddWithValue("@Amount", Val(FRM.Amounttxt.Text))
            CMD.Parameters.AddWithValue("@Remarks", FRM.Remarkstxt.Text)
            CMD.Parameters.AddWithValue("@ID", ID)
            CMD.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub BTNNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNNew.Click
        Using FRM As New frmADDROUTE
            If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                TITLELabel.Text = ""
                ' As in the bus master, a duplicate name is silently not inserted.
                Using CMD As New SqlCommand("Select Count(*) From Master_BusRoute Where Name=@Name", Con_Open)
                    CMD.Parameters.AddWithValue("@Name", FRM.Nametxt.Text)
                    If CMD.ExecuteScalar() <> 0 Then Exit Sub
                End Using
                Save("Insert Into Master_BusRoute(Name,BusNo,Distance,Duration,Area,Amount,Remarks)Values(@Name,@BusNo,@Distance,@Duration,@Area,@Amount,@Remarks)", FRM)
                LoadSUBPRODUCT()
            End If
        End Using
    End Sub

    Sub EditData()
        Try
            Dim R As DataGridViewRow = DGV.CurrentRow
            Using FRM As New frmADDROUTE
                FRM.Nametxt.Text = R.Cells(1).Value & ""
                FRM.BusNotxt.Text = R.Cells(2).Value & ""
                FRM.BusNotxt.Tag = R.Cells(8).Value
                FRM.DistanceTxt.Text = R.Cells(3).Value & ""
                FRM.DurationTxt.Text = R.Cells(4).Value & ""
                ' Tag carries the date month-first, as F5 in the dialog leaves it.
                If Not IsDBNull(R.Cells(9).Value) Then FRM.DurationTxt.Tag = Format(R.Cells(9).Value, "MM/dd/yyyy")
                FRM.AreaTxt.Text = R.Cells(5).Value & ""
                FRM.Amounttxt.Text = R.Cells(6).Value & ""
                FRM.Remarkstxt.Text = R.Cells(7).Value & ""
                If FRM.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Save("Update Master_BusRoute Set Name=@Name,BusNo=@BusNo,Distance=@Distance,Duration=@Duration,Area=@Area,Amount=@Amount,Remarks=@Remarks Where ID=@ID", FRM, R.Cells(0).Value)
                End If
                ' Reloads even when the dialog is cancelled.
                LoadSUBPRODUCT()
            End Using
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DGV_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV.CellDoubleClick
        EditData()
    End Sub

End Class
