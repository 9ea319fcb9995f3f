Public Class frmADDExamsubject
    ' The caller writes Master_Examsubject after OK (marks through Val); on edit it also puts the old
    ' name in Nametxt.Tag and TITLELabel.

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Nametxt.KeyDown, Subjectcodetxt.KeyDown, MinMarktxt.KeyDown, MaxMarktxt.KeyDown, Remarkstxt.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter moves to the next box, and on the last box it confirms.
            e.SuppressKeyPress = True
            If sender Is Remarkstxt Then BTNOk_Click(sender, e) Else Me.SelectNextControl(sender, True, True, True, True)
        End If
    End Sub
    Private Sub TextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nametxt.Enter, Subjectcodetxt.Enter, MinMarktxt.Enter, MaxMarktxt.Enter, Remarkstxt.Enter
        sender.BACKCOLOR = Color.Bisque
    End Sub
    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Nametxt.Leave, Subjectcodetxt.Leave, MinMarktxt.Leave, MaxMarktxt.Leave, Remarkstxt.Leave
        sender.BACKCOLOR = Color.White
    End Sub
    Private Sub frmADDExamsubject_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub BTNOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOk.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub BTNCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
