Public Class Addr

    Public Sub Language()
    End Sub
End Class
