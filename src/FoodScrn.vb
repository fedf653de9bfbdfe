Public Class FoodScrn

    Public Sub fsload()
    End Sub
End Class
