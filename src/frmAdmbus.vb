''' <summary>
''' A route picker dialog: each selection in TRoute looks up the DTS row with that Name and shows
''' its Bus, Distance and Amount values. DTS must be assigned before a route is chosen. OK closes
''' with an OK result only when TRoute has text.
''' </summary>
Public Class frmAdmbus
    Public DTS As DataTable

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Sub Datainfo()
        Try
            Dim drr As DataRow()
            ' Doubling apostrophes keeps the filter valid, so O'Hara becomes Name='O''Hara'.
            drr = DTS.Select("Name='" & TRoute.Text.Replace("'", "''") & "'")
            ' With no matching row, drr(0) throws, the catch swallows it, and the labels keep
            ' their previous values.
            LBus.Text = drr(0)("Bus").ToString
            LDistance.Text = drr(0)("Distance").ToString
            LFees.Text = drr(0)("Amount").ToString
        Catch ex As Exception

        End Try
    End Sub
   
    Private Sub OK_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Try
            If TRoute.Text = "" Then
                Exit Sub
            End If
            DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TRoute_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TRoute.SelectedIndexChanged
        Datainfo()
    End Sub
End Class
