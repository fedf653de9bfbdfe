Public Class Reports

    Public Sub reportsld()
    End Sub
End Class
