' Stand-in off Windows for Application.Exit, the one member of System.Windows.Forms.Application
' that DISCo calls. The forms' FormClosing handlers call Application.Exit, which raises
' FormClosing again. .NET asks every open form first, closes none when one cancels, and ignores a
' nested call; Mono's Exit closes the forms one by one and recurses without end. This does what
' .NET does, then passes the call on to the real one.
Imports System.Reflection

Friend NotInheritable Class Application
    Private Shared exiting As Boolean

    Public Shared Sub [Exit]()
        If exiting Then Return
        exiting = True
        Try
            For Each f As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form).ToList()
                Dim e As New FormClosingEventArgs(CloseReason.ApplicationExitCall, False)
                GetType(Form).GetMethod("OnFormClosing", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {e})
                If e.Cancel Then Return
            Next
            System.Windows.Forms.Application.Exit()
        Finally
            exiting = False
        End Try
    End Sub
End Class
