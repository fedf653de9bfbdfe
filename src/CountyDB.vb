Public Class CountyDB

    Public Sub cdbld()
    End Sub
End Class
