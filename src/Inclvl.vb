Public Class Inclvl

    Public Sub Language()
    End Sub
End Class
