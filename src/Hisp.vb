Public Class Hisp
    Dim err1, per As String
    ' The household member asked, 0 being the client. Eth moves it on to the next member.
    Public mem As Integer
    ' The answer shown: 1 yes, 2 no, 0 none yet.
    Dim hx As Integer

    ''' <summary>
    ''' The members asked: every one of the household when step 10 is collected per family
    ''' member (qlist(10) = "YY"), else the client alone.
    ''' </summary>
    Public Function members() As Integer
        If Mid(qlist(10), 2, 1) = "Y" And hhldq > 1 Then Return hhldq
        Return 1
    End Function

    ' Names the member asked, e.g. "Person 2: 34 Female"; empty when only the client is asked.
    Public Function who() As String
        If members() = 1 Then Return ""
        Return per & " " & (mem + 1) & ": " & age(mem) & " " & gen(Val(sex(mem)))
    End Function

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        mem = 0
        Me.Hide()
        curq = 10
        findprev()
    End Sub

    Private Sub HYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HYes.Click
        hx = 1
        Hispbox.Text = yn(hx)
    End Sub

    Private Sub HNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HNo.Click
        hx = 2
        Hispbox.Text = yn(hx)
    End Sub

    ' The client's answer (member 0) is also the household's hispanic answer. The race of the
    ' same member is asked next.
    Private Sub AddrSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddrSub.Click
        If hx = 0 Then
            MsgBox(err1)
        Else
            hispsp(mem) = CStr(hx)
            If mem = 0 Then hispanic = hx
            Me.Hide()
            Eth.Language()
            Eth.Show()
        End If
    End Sub

    ' Shows the answer already given by the member asked.
    Private Sub Hisp_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        If mem >= members() Then mem = 0
        If mem = 0 Then hx = hispanic Else hx = Val(hispsp(mem))
        If hx < 0 Or hx > 2 Then hx = 0
        Hispbox.Text = yn(hx)
        Ans2.Text = who()
    End Sub

    Public Sub Language()
        If lang = "Eng" Then
            If members() > 1 Then Hisp1.Text = "Is this person Hispanic or Latino?" Else Hisp1.Text = "Are you Hispanic or Latino?"
            per = "Person"
            BackAddr.Text = "Back"
            AddrSub.Text = "Next"
            err1 = "Please answer the question."
        Else
            If members() > 1 Then Hisp1.Text = "¿Es esta persona hispana o latina?" Else Hisp1.Text = "¿Es usted hispano o latino?"
            per = "Persona"
            BackAddr.Text = "Vuelva"
            AddrSub.Text = "La Próxima"
            err1 = "Conteste por favor la pregunta."
        End If
        HYes.Text = yn(1)
        HNo.Text = yn(2)
    End Sub
End Class
