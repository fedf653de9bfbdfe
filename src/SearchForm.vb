Public Class SearchForm
End Class
