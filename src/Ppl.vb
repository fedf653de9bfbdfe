Public Class Ppl

    Public Sub Language()
    End Sub
End Class
