Public Class Services

    Public Sub loadserv()
    End Sub

    Public Sub saveserv()
    End Sub
End Class
