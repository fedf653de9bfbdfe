Public Class Ppl
    Dim err1, err2, err3 As String
    ' The sex chosen for the person being added: "1" male, "2" female.
    Dim sx As String

    ' Step 6 asks the age and sex of every family member, step 5 only the client's own.
    Private Function fam() As Boolean
        Return Mid(qlist(6), 1, 1) = "Y"
    End Function

    Private Function ages() As Boolean
        Return Mid(qlist(5), 1, 1) = "Y" Or fam()
    End Function

    ' The persons the list must hold: the household size for family ages, else the client alone.
    Private Function need() As Integer
        If Not fam() Then Return 1
        If Mid(qlist(4), 1, 1) = "Y" Then Return Val(HhldQty.Text)
        Return Math.Max(LB1.Items.Count, 1)
    End Function

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Me.Hide()
        curq = 4
        findprev()
    End Sub

    ''' <summary>
    ''' The household size (when step 4 is collected) and the listed persons (when step 5 or 6
    ''' is) must be given. Without step 4 the household is the persons listed. agecount then
    ''' counts adults, children and infants for the slips.
    ''' </summary>
    Private Sub AddrSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddrSub.Click
        If Mid(qlist(4), 1, 1) = "Y" And Val(HhldQty.Text) < 1 Then
            MsgBox(err1)
        ElseIf ages() And LB1.Items.Count <> need() Then
            MsgBox(err2)
        Else
            If Mid(qlist(4), 1, 1) = "Y" Then
                hhldq = CInt(Val(HhldQty.Text))
            ElseIf ages() Then
                hhldq = LB1.Items.Count
            End If
            agecount()
            Me.Hide()
            curq = 6
            findnext()
        End If
    End Sub

    Private Sub AgeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgeBtn1.Click, AgeBtn2.Click, AgeBtn3.Click, AgeBtn4.Click, AgeBtn5.Click, AgeBtn6.Click, AgeBtn7.Click, AgeBtn8.Click, AgeBtn9.Click
        AgeBox.Text = CType(sender, Button).Text
    End Sub

    Private Sub Male_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Male.Click
        sx = "1"
        MF1.Text = gen(1)
    End Sub

    Private Sub Female_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Female.Click
        sx = "2"
        MF1.Text = gen(2)
    End Sub

    ' The chosen age and sex become the next person of the list.
    Private Sub AddPer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddPer.Click
        Dim i As Integer = LB1.Items.Count
        If AgeBox.Text = "" Or sx = "" Then
            MsgBox(err3)
            Exit Sub
        End If
        age(i) = AgeBox.Text
        sex(i) = sx
        LB1.Items.Add(age(i) & " " & gen(Val(sx)))
        AgeBox.Text = ""
        MF1.Text = ""
        sx = ""
    End Sub

    Private Sub ClearPer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearPer.Click
        For i As Integer = 0 To LB1.Items.Count - 1
            age(i) = Nothing
            sex(i) = Nothing
        Next
        LB1.Items.Clear()
    End Sub

    ' Shows only the questions collected, the age buttons set up in ConfigAges (empty ones
    ' left out), and the household already given (a returning client, or the page opened again
    ' from Summary).
    Private Sub Ppl_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Dim ins() As Control = {ConfigAges.In1, ConfigAges.In2, ConfigAges.In3, ConfigAges.In4, ConfigAges.In5, ConfigAges.In6, ConfigAges.In7, ConfigAges.In8, ConfigAges.In9}
        Dim i, k As Integer
        Hhld1.Visible = Mid(qlist(4), 1, 1) = "Y"
        HhldQty.Visible = Hhld1.Visible
        For Each c As Control In New Control() {Age1, AgeBox, Male, Female, MF1, AddPer, ClearPer, LB1}
            c.Visible = ages()
        Next
        k = 0
        For i = 0 To 8
            If ins(i).Text <> "" Then
                k = k + 1
                Controls("AgeBtn" & k).Text = ins(i).Text
            End If
        Next
        For i = 1 To 9
            Controls("AgeBtn" & i).Visible = ages() And i <= k
        Next
        HhldQty.Text = If(hhldq > 0, CStr(hhldq), "")
        LB1.Items.Clear()
        For i = 0 To hhldq - 1
            If age(i) <> Nothing Or sex(i) <> Nothing Then LB1.Items.Add(age(i) & " " & gen(Val(sex(i))))
        Next
        AgeBox.Text = ""
        MF1.Text = ""
        sx = ""
    End Sub

    Public Sub Language()
        If lang = "Eng" Then
            Hhld1.Text = "How many people live in your household, including you?"
            If fam() Then Age1.Text = "Add the age and sex of each person in your household:" Else Age1.Text = "What is your age and sex?"
            AddPer.Text = "Add"
            ClearPer.Text = "Clear List"
            BackAddr.Text = "Back"
            AddrSub.Text = "Next"
            err1 = "Please answer all the questions on the page."
            err2 = "Please add the age and sex of each person asked for."
            err3 = "Please choose an age and a sex, then click Add."
        Else
            Hhld1.Text = "¿Cuántas personas viven en su hogar, incluyéndole a usted?"
            If fam() Then Age1.Text = "Agregue la edad y el sexo de cada persona en su hogar:" Else Age1.Text = "¿Cuál es su edad y sexo?"
            AddPer.Text = "Agregar"
            ClearPer.Text = "Borrar Lista"
            BackAddr.Text = "Vuelva"
            AddrSub.Text = "La Próxima"
            err1 = "Conteste por favor todas las preguntas en la página."
            err2 = "Por favor agregue la edad y el sexo de cada persona pedida."
            err3 = "Por favor escoja una edad y un sexo, luego haga clic en Agregar."
        End If
        Male.Text = gen(1)
        Female.Text = gen(2)
    End Sub
End Class
