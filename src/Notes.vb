Public Class Notes

    Public Sub notesload()
    End Sub
End Class
