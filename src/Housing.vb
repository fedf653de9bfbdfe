Public Class Housing

    Public Sub Language()
    End Sub
End Class
