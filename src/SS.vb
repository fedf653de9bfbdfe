''' <summary>
''' An empty class: it declares no members and does nothing.
''' </summary>
Public Class SS
End Class
