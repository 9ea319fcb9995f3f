''' <summary>The text box for a name in Tamil script.</summary>
Public Class Tamiltxt
    Inherits TextBox
End Class
