''' <summary>
''' Collects a class name, a controller and remarks and returns them through DialogResult, with no
''' data access of its own. Enter moves to the next tab-stop control and, on Remarkstxt, confirms
''' through the OK handler. Focus tinting marks the active box, and Escape cancels.
''' </summary>
Public Class frmAddClass
    ' The caller writes Master_Class from Nametxt, Controllertxt and Remarkstxt after OK.

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Nametxt.KeyDown, Controllertxt.KeyDown, Remarkstxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves to the next box, and on the last box it confirms.
            e.SuppressKeyPress = True
            ' Calling BTNOk_Click directly keeps a single place that sets OK; the passed arguments
            ' go unused.
            If sender Is Remarkstxt Then BTNOk_Click(sender, e) Else Me.SelectNextControl(sender, True, True, True, True)
        End If
    End Sub
    Private Sub TextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nametxt.Enter, Controllertxt.Enter, Remarkstxt.Enter
        sender.BACKCOLOR = Color.Bisque
    End Sub
    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nametxt.Leave, Controllertxt.Leave, Remarkstxt.Leave
        ' Leave sets White rather than restoring the earlier colour, so a box given another colour
        ' elsewhere loses it.
        sender.BACKCOLOR = Color.White
    End Sub
    Private Sub frmAddClass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub BTNOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
