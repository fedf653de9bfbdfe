''' <summary>
''' Step 14: the household's income level. Buttons I1 to I7 carry the site's income texts
''' (ConfigIncomes.In1..In7, empty ones hidden); the chosen text goes to IncLvBox, which Summary
''' stores, and its number to inclvlvar.
''' </summary>
Public Class Inclvl
    Dim err1 As String

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Me.Hide()
        curq = 14
        findprev()
    End Sub

    Private Sub AddrSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddrSub.Click
        If IncLvBox.Text = "" Then
            MsgBox(err1)
        Else
            Me.Hide()
            curq = 14
            findnext()
        End If
    End Sub

    Private Sub I_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I1.Click, I2.Click, I3.Click, I4.Click, I5.Click, I6.Click, I7.Click
        inclvlvar = Val(Mid(sender.Name, 2))
        IncLvBox.Text = sender.Text
    End Sub

    ' The button texts are read each time the page shows, so edits made in ConfigIncomes count.
    ' IncLvBox keeps the answer already given (ifmsearch fills it for a returning client).
    Private Sub Inclvl_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        Dim ins() As TextBox = {ConfigIncomes.In1, ConfigIncomes.In2, ConfigIncomes.In3, ConfigIncomes.In4, ConfigIncomes.In5, ConfigIncomes.In6, ConfigIncomes.In7}
        For i As Integer = 1 To 7
            Controls("I" & i).Text = ins(i - 1).Text
            Controls("I" & i).Visible = ins(i - 1).Text <> ""
        Next
    End Sub

    Public Sub Language()
        If lang = "Eng" Then
            Q1.Text = "What is your household's monthly income?"
            BackAddr.Text = "Back"
            AddrSub.Text = "Next"
            err1 = "Please answer all the questions on the page."
        Else
            Q1.Text = "¿Cuál es el ingreso mensual de su casa?"
            BackAddr.Text = "Vuelva"
            AddrSub.Text = "La Próxima"
            err1 = "Conteste por favor todas las preguntas en la página."
        End If
    End Sub
End Class
