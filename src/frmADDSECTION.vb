Public Class frmADDSECTION
    ' The caller fills Classtxt (Text = class name, Tag = class ID) and writes Master_Section after OK;
    ' Classtxt is read-only because the class was picked before the dialog opened.

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Classtxt.KeyDown, Nametxt.KeyDown, Tutortxt.KeyDown, RoomNotxt.KeyDown, RoomNametxt.KeyDown, Floortxt.KeyDown, Asserttxt.KeyDown, Remarkstxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves to the next box, and on the last box it confirms.
            e.SuppressKeyPress = True
            If sender Is Remarkstxt Then BTNOk_Click(sender, e) Else Me.SelectNextControl(sender, True, True, True, True)
        End If
    End Sub
    Private Sub TextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Classtxt.Enter, Nametxt.Enter, Tutortxt.Enter, RoomNotxt.Enter, RoomNametxt.Enter, Floortxt.Enter, Asserttxt.Enter, Remarkstxt.Enter
        sender.BACKCOLOR = Color.Bisque
    End Sub
    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Classtxt.Leave, Nametxt.Leave, Tutortxt.Leave, RoomNotxt.Leave, RoomNametxt.Leave, Floortxt.Leave, Asserttxt.Leave, Remarkstxt.Leave
        sender.BACKCOLOR = Color.White
    End Sub
    Private Sub frmADDSECTION_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub BTNOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
