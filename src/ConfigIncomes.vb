Public Class ConfigIncomes

    Public Sub CIload()
    End Sub

    Public Sub loadincs()
    End Sub

    Public Sub saveincs()
    End Sub
End Class
