Public Class ConfigAges

    Public Sub CAload()
    End Sub

    Public Sub loadages()
    End Sub

    Public Sub saveages()
    End Sub
End Class
