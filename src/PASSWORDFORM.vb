''' <summary>
''' A confirmation dialog that checks nothing itself. Each exit only sets DialogResult: OK from the
''' button or Enter, Cancel from its button or Escape.
''' </summary>
Public Class PASSWORDFORM
    ' The callers check TextBox1 against Master_User themselves; Enter confirms what was typed.
    Private Sub PASSWORDFORM_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter reuses the OK handler, so the keyboard and the button confirm the same way.
        If e.KeyCode = Keys.Enter Then BTNOk_Click(sender, e)
        If e.KeyCode = Keys.Escape Then Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub BTNOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
