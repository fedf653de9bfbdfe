''' <summary>
''' Declares PantryPrint, which has no members of its own here.
''' </summary>
Public Class PantryPrint
End Class
