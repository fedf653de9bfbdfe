Public Class Eth
    ' The race shown, an index of et(); 10 is "not answered", the default.
    Dim code As Integer

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Me.Hide()
        Hisp.Show()
    End Sub

    Private Sub E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E1.Click, E2.Click, E3.Click, E4.Click, E5.Click, E6.Click, E7.Click, E8.Click, E9.Click
        code = Val(Mid(CType(sender, Button).Name, 2))
        EthBox.Text = et(code)
    End Sub

    ''' <summary>
    ''' Stores the race of the member asked (the client's is also the household's ethnicity),
    ''' then asks Hisp about the next member, or goes on past step 10 after the last one.
    ''' </summary>
    Private Sub AddrSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddrSub.Click
        ethnsp(Hisp.mem) = CStr(code)
        If Hisp.mem = 0 Then ethnicity = code
        Me.Hide()
        If Hisp.mem < Hisp.members() - 1 Then
            Hisp.mem = Hisp.mem + 1
            Hisp.Show()
        Else
            Hisp.mem = 0
            curq = 10
            findnext()
        End If
    End Sub

    ' Shows the race already given by the member asked.
    Private Sub Eth_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        If Hisp.mem = 0 Then code = ethnicity Else code = Val(ethnsp(Hisp.mem))
        If code < 1 Or code > 10 Then code = 10
        EthBox.Text = et(code)
        Ans2.Text = Hisp.who()
    End Sub

    Public Sub Language()
        If lang = "Eng" Then
            If Hisp.members() > 1 Then Eth1.Text = "What is this person's race?" Else Eth1.Text = "What is your race?"
            BackAddr.Text = "Back"
            AddrSub.Text = "Next"
        Else
            If Hisp.members() > 1 Then Eth1.Text = "¿Cuál es la raza de esta persona?" Else Eth1.Text = "¿Cuál es su raza?"
            BackAddr.Text = "Vuelva"
            AddrSub.Text = "La Próxima"
        End If
        For i As Integer = 1 To 9
            Controls("E" & i).Text = et(i)
        Next
    End Sub
End Class
