Public Class NameScr

    Public Sub Language()
    End Sub
End Class
