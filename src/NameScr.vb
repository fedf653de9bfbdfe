''' <summary>
''' Asks for the client's name as step 2 of the intake walk. Next trims the entry and refuses a
''' blank one with err1; otherwise it stores the name in persname and moves on through findnext.
''' Back uses findprev, and both buttons first set curq to 2 so the walk moves from this step.
''' Language sets the texts in English or Spanish, and showing the page fills the box from persname.
''' </summary>
Public Class NameScr
    Dim err1 As String

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Me.Hide()
        curq = 2
        findprev()
    End Sub

    Private Sub AddrSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddrSub.Click
        If Trim(Name2.Text) = "" Then
            MsgBox(err1)
        Else
            persname = Trim(Name2.Text)
            Me.Hide()
            curq = 2
            findnext()
        End If
    End Sub

    ' A returning client, or a page opened again from Summary, shows the name already given.
    Private Sub NameScr_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then Name2.Text = persname
    End Sub

    Public Sub Language()
        If lang = "Eng" Then
            Name1.Text = "What is your name?"
            BackAddr.Text = "Back"
            AddrSub.Text = "Next"
            err1 = "Please enter your name."
        Else
            Name1.Text = "¿Cuál es su nombre?"
            BackAddr.Text = "Vuelva"
            AddrSub.Text = "La Próxima"
            err1 = "Por favor escriba su nombre."
        End If
    End Sub
End Class
