Public Class frmSTUDENTActivities
    ' The caller puts the student's name in TITLELabel and writes Master_Studentactivities after
    ' OK; ID carries the row being edited.
    Public ID As Integer = 0

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Headtxt.KeyDown, Messagetxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves to the next box, and on the last box it confirms.
            e.SuppressKeyPress = True
            If sender Is Messagetxt Then BTNOk_Click(sender, e) Else Me.SelectNextControl(sender, True, True, True, True)
        End If
    End Sub
    Private Sub TextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Headtxt.Enter, Messagetxt.Enter
        sender.BACKCOLOR = Color.Bisque
    End Sub
    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Headtxt.Leave, Messagetxt.Leave
        sender.BACKCOLOR = Color.White
    End Sub
    Private Sub frmSTUDENTActivities_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub BTNOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
