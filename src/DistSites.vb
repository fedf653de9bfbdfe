Public Class DistSites

    Public Sub loaddistsites()
    End Sub
End Class
