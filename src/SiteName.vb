Public Class SiteName
End Class
