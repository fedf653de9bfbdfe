Public Class StartM

    'Response to homeless question
    Private Sub yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yes.Click
        Dim resp As String = Nothing
        'Ensures that pantry type has been chosen
        If pantrycfg = Nothing And Questions.RB1.Checked = False Then
            Dim x As Integer = MsgBox("No Pantry options are selected.  Do you want to select one?", MsgBoxStyle.YesNo)
            ' On Yes, pantrycfg becomes "N", so the next click on Yes no
            ' longer prompts and goes straight on. Answering No leaves resp empty, and the client
            ' proceeds as homeless.
            If x = vbYes Then
                resp = "Y"
                pantrycfg = "N"
            End If
        End If
        ' resp is only set when the volunteer chose to pick a pantry type, and then the form stays
        ' open.
        If resp = Nothing Then
            ' 1 means homeless and 2 means not homeless. sfbload resets the value to Nothing for
            ' each client.
            homeless = 1
            Me.Hide()
            findnext()
        End If
    End Sub

    Private Sub no_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles no.Click
        homeless = 2
        Me.Hide()
        findnext()
    End Sub

    'Asks for confirmation before exiting
    Private Sub StartM_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The question is only asked when cf is empty. EX_Click clears cf first, so Exit always
        ' asks. The other forms closing at the same time reuse the answer stored in cf.
        If cf = "" Then cf = MsgBox("Are you sure you want to exit?", MsgBoxStyle.YesNo, "Exit?")
        ' A No is cleared once this close is over, so the next close
        ' asks again.
        If cf = vbNo Then
            e.Cancel = True
            BeginInvoke(New MethodInvoker(Sub() cf = ""))
        Else
            'Ends the application
            Application.Exit()
        End If
    End Sub

    'Switch the language between Spanish and English
    Private Sub Lbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbutton.Click
        ' Any value other than "Eng" switches to English. Language treats any value other than
        ' "Eng" as Spanish.
        If lang = "Eng" Then lang = "Esp" Else lang = "Eng"
        Language()            'Loads screen in desired language
    End Sub

    'Loads screen in desired language
    Public Sub Language()
        Dim i As Int32
        If lang = "Eng" Then
            Lbutton.Text = "Español"
            Choose.Text = "Seleccione su idioma"
            yn(0) = ""
            yn(1) = "Yes"
            yn(2) = "No"
            gen(1) = "Male"
            gen(2) = "Female"   'Sets up english genders
            LHome.Text = "Are you Homeless?"
            Title1.Text = currtitle
            Desc2.Text = "If you live in a public place, or a shelter or you have no street address, then answer Yes."
            ' This loop reads indices 0 to 10 of incsrc and et, 0 to 6 of famty, 0 to 5 of educ
            ' and 0 to 2 of hsg. The arrays must be at least that long.
            For i = 0 To 10
                incsrc(i) = incsrce(i)
                et(i) = eths(i)
                If i < 7 Then famty(i) = famtye(i)
                If i < 6 Then educ(i) = educe(i)
                If i < 3 Then hsg(i) = hsge(i)
            Next
            Label1.Text = "Client #"
            IFMY.Text = "Enter"
            Search.Text = "Search"
            Label2.Text = "Last Client #"
            EX.Text = "Exit Program"
            PantryT.Text = "Pantry Type:"
            CfgScrn.Text = "Config Screen"
        Else
            Lbutton.Text = "English"
            Choose.Text = "Choose language"
            gen(1) = "Macho"                     'Sets up spanish genders
            gen(2) = "Hembra"
            yn(0) = ""
            yn(1) = "Sí"
            yn(2) = "No"
            LHome.Text = "¿Esta sin hogar?"
            Title1.Text = sptitle
            Desc2.Text = "Si vive en un lugar público, o en un refugio o tienen no dirección de la calle, entonces contesta Sí."
            For i = 0 To 10
                et(i) = ethsp(i)
                incsrc(i) = incsrcesp(i)
                If i < 7 Then famty(i) = famtyesp(i)
                If i < 6 Then educ(i) = educesp(i)
                If i < 3 Then hsg(i) = hsgesp(i)
            Next
            Label1.Text = "El Cliente #"
            IFMY.Text = "Entra"
            Search.Text = "Búsqueda"
            Label2.Text = "Último Cliente"
            PantryT.Text = "¿de Tipo Despensa?"
            EX.Text = "Salga Programa"
            CfgScrn.Text = "Pantalla de Config"
        End If
        ' The Yes button text comes from yn(1). The No button text is never changed, because yn(2)
        ' is "No" in both languages.
        yes.Text = yn(1)
    End Sub

    'Easy way to exit program
    Private Sub EX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EX.Click
        cf = ""
        Me.Close()
    End Sub
    Public Sub StartM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        sfbload()
    End Sub
    Public Sub sfbload()
        Dim i As Int32
        ' The language is applied first so the title and labels match lang before any state is
        ' cleared.
        Language()          'Sets screen to default language
        ' lastifm must be copied before ifmnum is cleared further down.
        lastifm = ifmnum

        'Resets each variable
        previous = Nothing
        ' This loop must run before hhldq is set to 0. When hhldq is 0 it does nothing.
        For i = 0 To (hhldq - 1)
            age(i) = Nothing
            sex(i) = Nothing
            hispsp(i) = Nothing
            ethnsp(i) = Nothing
        Next
        housenum = ""
        zipc = ""
        census = ""
        cityname = ""
        streetname = ""
        aptnm = ""
        healthins = 0
        homeless = Nothing
        disabled = 0
        foodstamps = Nothing
        hispanic = Nothing
        ethnicity = 10
        educvar = Nothing
        famtypevar = Nothing
        inctypevar = Nothing
        inclvlvar = 0
        housingtype = Nothing
        fhh = Nothing
        wic = Nothing
        Hisp.Ans2.Text = Nothing
        Ppl.LB1.Items.Clear()
        Ppl.AgeBox.Text = Nothing
        Ppl.HhldQty.Text = Nothing
        Ppl.MF1.Text = Nothing
        Hisp.Hispbox.Text = Nothing
        Eth.EthBox.Text = Nothing
        YNpg.HIbox.Text = Nothing
        YNpg.DisBox.Text = Nothing
        YNpg.FSBox.Text = Nothing
        DistSites.Hnum.Text = Nothing
        Addr.AptNum.Text = Nothing
        Addr.street.Text = Nothing
        Addr.CityBox.Text = Nothing
        Addr.OverrideBox.Text = Nothing
        NameScr.Name2.Text = Nothing
        Education.EducBox.Text = Nothing
        FamType.FamBox.Text = Nothing
        Inc.IncBox.Text = Nothing
        Inclvl.IncLvBox.Text = Nothing
        Housing.HsgBox.Text = Nothing
        Housing.WICBox.Text = Nothing
        Housing.Under5box.Text = Nothing
        esg1ans = Nothing
        ifmin.Text = Nothing
        ifmtofind = Nothing

        'Each variable is set back equal to nothing/0
        ifmnum = Nothing
        streetsel = Nothing
        persname = Nothing
        hhldq = 0
        hhldin = 0
        hhldin1 = 0
        hhldin2 = 0
        hhldin3 = 0
        hhldin4 = 0
        numboys = 0
        numgirls = 0
        numadf = 0
        numadm = 0
        hhldch = 0
        hhlda = 0

        ' These menu items are shown again only by CfgScrn_Click.
        Main.AgesToolStripMenuItem.Visible = False
        Main.IncomeToolStripMenuItem.Visible = False

        'Ensure all radio buttons are invisible
        FP.Visible = False
        CP.Visible = False
        SP.Visible = False

        'Sets the config options to match the what the pantry can collect
        If Questions.RB3.Checked Then CP.Visible = True
        If Questions.RB4.Checked Then SP.Visible = True
        If Questions.RB2.Checked Then FP.Visible = True

        ' pantrycfg is set here only when exactly one type is enabled. Otherwise it keeps its
        ' earlier value.
        If FP.Visible And CP.Visible = False And SP.Visible = False Then pantrycfg = "F"
        If CP.Visible And FP.Visible = False And SP.Visible = False Then pantrycfg = "C"
        If SP.Visible And CP.Visible = False And FP.Visible = False Then pantrycfg = "S"

        'Displays checks on correct radio button
        If pantry = "F" Then
            FP.Checked = True
            pantrycfg = "F"
        End If

        If pantry = "S" Then
            SP.Checked = True
            pantrycfg = "S"
        End If

        If pantry = "C" Then
            CP.Checked = True
            pantrycfg = "C"
        End If

    End Sub

    'Sets client[ifmin] as the current client and begins questions about client
    Private Sub IFMY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IFMY.Click
        ifmtofind = ifmin.Text
        ifmsearch()
        ' ifmsearch reports a missing client through ifmerr. It is cleared so the next lookup
        ' starts unflagged.
        If ifmerr = "Y" Then
            MsgBox("That Client # is not in the database")
            ifmerr = Nothing
            Exit Sub
        End If
        Me.Hide()
        ' curq is set before findnext so the question sequence starts from this point.
        curq = 33
        findnext()
    End Sub

    'Switches to the search screen
    Private Sub Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Search.Click
        Me.Hide()
        SearchForm.Name1.Visible = True
        SearchForm.Label1.Visible = True
        SearchForm.Label3.Visible = False
        SearchForm.Show()
    End Sub

    'Moves to config screen
    Private Sub CfgScrn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CfgScrn.Click
        Me.Hide()
        ConfigShow()
        Main.AgesToolStripMenuItem.Visible = True
        Main.IncomeToolStripMenuItem.Visible = True
    End Sub

    Private Sub FP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FP.CheckedChanged
        ' Unchecking the other two buttons fires their handlers, but those handlers only act when
        ' their own button is checked.
        If FP.Checked Then
            CP.Checked = False
            SP.Checked = False
            pantrycfg = "F"
        End If
    End Sub

    Private Sub CP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CP.CheckedChanged
        If CP.Checked Then
            FP.Checked = False
            SP.Checked = False
            pantrycfg = "C"
        End If
    End Sub

    Private Sub SP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SP.CheckedChanged
        If SP.Checked Then
            CP.Checked = False
            FP.Checked = False
            pantrycfg = "S"
        End If
    End Sub

End Class
