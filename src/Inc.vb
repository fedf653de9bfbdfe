''' <summary>
''' Step 13: the household's main source of income. Buttons I1 to I10 show incsrc(1..10) and set
''' inctypevar.
''' </summary>
Public Class Inc
    ''' <summary>
    ''' Set by Language in the current language and shown when Next is pressed with no source
    ''' chosen.
    ''' </summary>
    Dim err1 As String

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Me.Hide()
        ' curq is set to this step before findprev so the walk moves back from step 13, whatever
        ' step curq held when the page opened.
        curq = 13
        findprev()
    End Sub

    Private Sub AddrSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddrSub.Click
        If IncBox.Text = "" Then
            MsgBox(err1)
        Else
            Me.Hide()
            curq = 13
            findnext()
        End If
    End Sub

    ' The number in the button's name is the code stored in inctypevar.
    Private Sub I_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I1.Click, I2.Click, I3.Click, I4.Click, I5.Click, I6.Click, I7.Click, I8.Click, I9.Click, I10.Click
        ' Mid drops the leading "I", so "I10" gives 10 and "I3" gives 3; that code is also the
        ' index into incsrc.
        inctypevar = Val(Mid(sender.Name, 2))
        IncBox.Text = incsrc(inctypevar)
    End Sub

    Private Sub Inc_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' With inctypevar still 0 this shows incsrc(0), which is empty, so Next refuses until a
        ' button is pressed.
        If Me.Visible Then IncBox.Text = incsrc(inctypevar)
    End Sub

    Public Sub Language()
        If lang = "Eng" Then
            Q1.Text = "What is your household's main source of income?"
            BackAddr.Text = "Back"
            AddrSub.Text = "Next"
            err1 = "Please answer all the questions on the page."
        Else
            Q1.Text = "¿Cuál es la fuente principal de ingresos de su casa?"
            BackAddr.Text = "Vuelva"
            AddrSub.Text = "La Próxima"
            err1 = "Conteste por favor todas las preguntas en la página."
        End If
        ' Button Ii always shows incsrc(i), so each button's text matches the code it stores.
        For i As Integer = 1 To 10
            Controls("I" & i).Text = incsrc(i)
        Next
    End Sub
End Class
