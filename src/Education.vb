''' <summary>
''' Step 11: the highest education in the household. Buttons E1 to E5 show educ(1..5) and set
''' educvar.
''' </summary>
Public Class Education
    Dim err1 As String

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Me.Hide()
        curq = 11
        findprev()
    End Sub

    Private Sub AddrSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddrSub.Click
        If EducBox.Text = "" Then
            MsgBox(err1)
        Else
            Me.Hide()
            curq = 11
            findnext()
        End If
    End Sub

    ' The number in the button's name is the code stored in educvar.
    Private Sub E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E1.Click, E2.Click, E3.Click, E4.Click, E5.Click
        educvar = Val(Mid(sender.Name, 2))
        EducBox.Text = educ(educvar)
    End Sub

    ' A returning client or a visit from Summary sees the answer already given.
    Private Sub Education_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then EducBox.Text = educ(educvar)
    End Sub

    Public Sub Language()
        If lang = "Eng" Then
            Q1.Text = "What is the highest level of education in your household?"
            BackAddr.Text = "Back"
            AddrSub.Text = "Next"
            err1 = "Please answer all the questions on the page."
        Else
            Q1.Text = "¿Cuál es el nivel de educación más alto en su casa?"
            BackAddr.Text = "Vuelva"
            AddrSub.Text = "La Próxima"
            err1 = "Conteste por favor todas las preguntas en la página."
        End If
        ' educ holds the texts of the current language (StartM.Language copies them).
        E1.Text = educ(1)
        E2.Text = educ(2)
        E3.Text = educ(3)
        E4.Text = educ(4)
        E5.Text = educ(5)
    End Sub
End Class
