Public Class Done
End Class
