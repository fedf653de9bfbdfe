Public Class FamType

    Public Sub Language()
    End Sub
End Class
