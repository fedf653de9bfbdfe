Public Class Inc

    Public Sub Language()
    End Sub
End Class
