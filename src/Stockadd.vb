''' <summary>
''' Window class that handles its own Shown event.
''' </summary>
Public Class Stockadd

    ''' <summary>
    ''' Shown is raised once, the first time the form is displayed.
    ''' </summary>
    Private Sub Stockadd_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
    End Sub
End Class
