Public Class Education

    Public Sub Language()
    End Sub
End Class
