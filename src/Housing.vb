''' <summary>
''' Steps 15 to 18 on one page: housing type (15), WIC and, when the ages are not asked, the
''' number of children under 5 (16), ESG subpopulation (17) and female-headed household (18).
''' A part whose step is not collected is hidden.
''' </summary>
Public Class Housing
    ''' <summary>
    ''' Filled by Language; shown when any collected part is left unanswered.
    ''' </summary>
    Dim err1 As String
    ' esg1ans keeps the English text in either language; the buttons show esgt.
    Dim esge() As String = {"", "Veteran", "Chronically Homeless", "Domestic Violence", "None"}
    Dim esgsp() As String = {"", "Veterano", "Sin Hogar Crónico", "Violencia Doméstica", "Ninguno"}
    ''' <summary>
    ''' esgt starts as the English array and Language points it at esge or esgsp; both share indexes
    ''' 1 to 4 with the ES buttons.
    ''' </summary>
    Dim esgt() As String = esge

    Private Function asked(ByVal q As Integer) As Boolean
        ' Only the first character of the step's qlist entry decides whether the step is collected
        ' here.
        Return Mid(qlist(q), 1, 1) = "Y"
    End Function

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Me.Hide()
        curq = 15
        findprev()
    End Sub

    Private Sub AddrSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddrSub.Click
        ' And binds tighter than Or, so each clause reads "missing and collected"; e.g. with step
        ' 16 off, an empty WICBox or Under5box does not block Next.
        If HsgBox.Text = "" And asked(15) Or WICBox.Text = "" And asked(16) Or Not IsNumeric(Under5box.Text) And asked(16) And under5cnt = "Y" Or ESGBox.Text = "" And asked(17) Or FHHBox.Text = "" And asked(18) Then
            MsgBox(err1)
        Else
            ' The typed count replaces hhldin only when the under-5 box was shown; Val("3") stores
            ' 3.
            If asked(16) And under5cnt = "Y" Then hhldin = Val(Under5box.Text)
            Me.Hide()
            ' curq is set to 18, the last step on this page, while Back uses 15, its first.
            curq = 18
            findnext()
        End If
    End Sub

    ' H1 and H2 are the housing codes 1 and 2 of hsg().
    Private Sub H_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles H1.Click, H2.Click
        housingtype = Val(Mid(sender.Name, 2))
        HsgBox.Text = hsg(housingtype)
    End Sub

    Private Sub WICYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WICYes.Click
        wic = 1
        WICBox.Text = yn(wic)
    End Sub

    Private Sub WICNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WICNo.Click
        wic = 2
        WICBox.Text = yn(wic)
    End Sub

    Private Sub ES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ES1.Click, ES2.Click, ES3.Click, ES4.Click
        ' "ES" is two characters, so the index starts at the third: "ES3" gives 3.
        Dim i As Integer = Val(Mid(sender.Name, 3))
        ' Saving the English text keeps the stored answer the same whichever language the client
        ' used.
        esg1ans = esge(i)
        ESGBox.Text = esgt(i)
    End Sub

    Private Sub FHYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FHYes.Click
        fhh = 1
        FHHBox.Text = yn(fhh)
    End Sub

    Private Sub FHNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FHNo.Click
        fhh = 2
        FHHBox.Text = yn(fhh)
    End Sub

    ' Shows only the collected parts, with the answers already given. Under5box keeps what was
    ' typed for this client (StartM clears it).
    Private Sub Housing_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        HsgPanel.Visible = asked(15)
        WICPanel.Visible = asked(16)
        ' The under-5 count is asked only together with WIC, and only when under5cnt is "Y".
        U5Panel.Visible = asked(16) And under5cnt = "Y"
        ESGPanel.Visible = asked(17)
        FHHPanel.Visible = asked(18)
        HsgBox.Text = hsg(housingtype)
        WICBox.Text = yn(wic)
        ' Only a positive count is written back; with 0 the box keeps its own text.
        If hhldin > 0 Then Under5box.Text = hhldin
        ESGBox.Text = ""
        ' Maps the stored English answer back to the current language's label; an answer matching
        ' none of the four leaves the box empty.
        For i As Integer = 1 To 4
            If esg1ans = esge(i) Then ESGBox.Text = esgt(i)
        Next
        FHHBox.Text = yn(fhh)
    End Sub

    Public Sub Language()
        If lang = "Eng" Then
            Hsg1.Text = "Do you own or rent your home?"
            WIC1.Text = "Does anyone in your household receive WIC?"
            U51.Text = "How many children under 5 live in your household?"
            ESG1.Text = "Does one of these describe your household?"
            FHH1.Text = "Is your household headed by a woman?"
            BackAddr.Text = "Back"
            AddrSub.Text = "Next"
            err1 = "Please answer all the questions on the page."
            ' Only the reference changes; the ES button texts below follow from it.
            esgt = esge
        Else
            Hsg1.Text = "¿Su casa es propia o alquilada?"
            WIC1.Text = "¿Alguien en su casa recibe WIC?"
            U51.Text = "¿Cuántos niños menores de 5 años viven en su casa?"
            ESG1.Text = "¿Alguno de estos describe su casa?"
            FHH1.Text = "¿Una mujer es la cabeza de su casa?"
            BackAddr.Text = "Vuelva"
            AddrSub.Text = "La Próxima"
            err1 = "Conteste por favor todas las preguntas en la página."
            esgt = esgsp
        End If
        H1.Text = hsg(1)
        H2.Text = hsg(2)
        WICYes.Text = yn(1)
        FHYes.Text = yn(1)
        ES1.Text = esgt(1)
        ES2.Text = esgt(2)
        ES3.Text = esgt(3)
        ES4.Text = esgt(4)
    End Sub
End Class
