''' <summary>The list grid of the master forms: Enter stays on the chosen row, so the forms' KeyDown handlers act on it.</summary>
Public Class MyDataGridView
    Inherits DataGridView

    Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
        If e.KeyCode = Keys.Enter Then Return True
        Return MyBase.ProcessDataGridViewKey(e)
    End Function

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        If (keyData And Keys.KeyCode) = Keys.Enter Then
            EndEdit()
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function
End Class
