Public Class Hisp

    Public Sub Language()
    End Sub
End Class
