''' <summary>A text column of the receipt grid.</summary>
Public Class NoEnterColumn
    Inherits DataGridViewTextBoxColumn
End Class
