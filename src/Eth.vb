Public Class Eth

    Public Sub Language()
    End Sub
End Class
