Public Class Profile

    Public Sub Prload()
    End Sub
End Class
