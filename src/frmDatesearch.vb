''' <summary>
''' A single-date prompt whose every exit only sets DialogResult: OK from the button or Enter,
''' Cancel from the button or Escape. The date is left for the caller.
''' </summary>
Public Class frmDatesearch
    ' MCalender is a DateTimePicker (the caller reads its Value); Enter takes the date shown.
    Private Sub frmDatesearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then BTNOk_Click(sender, e)
        ' Escape gives the same Cancel result as the Cancel button.
        If e.KeyCode = Keys.Escape Then Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub BTNOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
