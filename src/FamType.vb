''' <summary>
''' Step 12: the family type. Buttons F1 to F6 show famty(1..6) and set famtypevar.
''' </summary>
Public Class FamType
    ''' <summary>
    ''' Set by Language in the current language and shown when Next is pressed with no family type
    ''' chosen.
    ''' </summary>
    Dim err1 As String

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Me.Hide()
        curq = 12
        findprev()
    End Sub

    Private Sub AddrSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddrSub.Click
        ' The check is on FamBox's text, which is filled only by F_Click or from famtypevar when
        ' the page shows.
        If FamBox.Text = "" Then
            MsgBox(err1)
        Else
            Me.Hide()
            ' Back and Next both set curq to 12, this page's step, before moving on.
            curq = 12
            findnext()
        End If
    End Sub

    ' The number in the button's name is the code stored in famtypevar.
    Private Sub F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F1.Click, F2.Click, F3.Click, F4.Click, F5.Click, F6.Click
        ' The button's name gives the code: Mid("F4", 2) is "4", so famtypevar becomes 4 and
        ' FamBox shows famty(4).
        famtypevar = Val(Mid(sender.Name, 2))
        FamBox.Text = famty(famtypevar)
    End Sub

    Private Sub FamType_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Redisplays the stored code each time the page appears.
        If Me.Visible Then FamBox.Text = famty(famtypevar)
    End Sub

    Public Sub Language()
        If lang = "Eng" Then
            Q1.Text = "Which best describes your family?"
            BackAddr.Text = "Back"
            AddrSub.Text = "Next"
            err1 = "Please answer all the questions on the page."
        Else
            Q1.Text = "¿Qué describe mejor a su familia?"
            BackAddr.Text = "Vuelva"
            AddrSub.Text = "La Próxima"
            err1 = "Conteste por favor todas las preguntas en la página."
        End If
        F1.Text = famty(1)
        F2.Text = famty(2)
        F3.Text = famty(3)
        F4.Text = famty(4)
        F5.Text = famty(5)
        F6.Text = famty(6)
    End Sub
End Class
