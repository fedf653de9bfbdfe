Public Class ReportsSH

    Public Sub reportsld()
    End Sub
End Class
