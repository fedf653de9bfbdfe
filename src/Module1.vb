Imports System.Data.SQLite

''' <summary>
''' Shared state of the program: the connection strings, the answers of the client being taken
''' in, the English and Spanish answer texts, and the step walk of the intake pages.
''' </summary>
Public Module Module1
    ''' <summary>
    ''' MyConnString is the database that every query shown here opens; MyConnString2 is used only
    ''' by sqry2.
    ''' </summary>
    Public MyConnString, MyConnString2, sqlQRY, dir, dbdir, dirfi, serfi, nodb, cf As String
    Public lang As String = "Eng"
    Public ver As String = "Version 4"
    Public SerialNumber, active, currtitle, sptitle, qwert, numson, siteson, under5cnt As String
    Public pantry, pantrycfg, curdt, ifmnum, lastifm, ifmtofind, ifmerr, persname As String
    Public housenum, streetname, aptnm, cityname, zipc, census, streetsel, previous, dup As String
    Public outlist, items, las, lasc, lass, tm, vq1, vq2, esg1ans, zipmin, zipmax As String
    Public coldt As Date
    ''' <summary>
    ''' curq is the current step of the intake walk; findnext and findprev move it and showq opens
    ''' its page. id is the db row that the end of a client updates.
    ''' </summary>
    Public curq, curmo, curdy, dt, currsite, serial, rows, id As Integer
    Public homeless, healthins, disabled, foodstamps, hispanic, ethnicity, educvar, famtypevar As Integer
    ''' <summary>
    ''' inctypevar indexes incsrc and housingtype indexes hsg; hhlda, hhldch and hhldin are the
    ''' adult, child and infant counts agecount fills.
    ''' </summary>
    Public inctypevar, inclvlvar, housingtype, wic, fhh, hhldq, hhldin As Integer
    Public hhldin1, hhldin2, hhldin3, hhldin4, numboys, numgirls, numadf, numadm, hhldch, hhlda, numsvcs As Integer
    Public cmd, cmd2 As SQLiteCommand
    Public rdr As SQLiteDataReader

    ' Step flags: qlist(i) starts with "Y" when step i of the walk is collected.
    Public qlist(50) As String
    ''' <summary>
    ''' New adds 18 step names, and a Collection counts from 1, so item i lines up with step i (item
    ''' 13 is "Income Type", and showq opens Inc for step 13).
    ''' </summary>
    Public queslist As New Collection
    Public yn(2), gen(2) As String
    ''' <summary>
    ''' Per-member answers for indexes 0 to hhldq-1. sex holds "1" or "2", which gen turns into
    ''' text.
    ''' </summary>
    Public age(50), sex(50), hispsp(50), ethnsp(50) As String
    Public sdef(50) As String

    ' Texts shown for the coded answers; index 0 is empty. StartM.Language copies the English or
    ' the Spanish set into incsrc, et, famty, educ and hsg.
    Public incsrc(10), et(10), famty(6), educ(5), hsg(2) As String
    ''' <summary>
    ''' The order matches the codes: Inc's button I3 stores 3, and incsrc(3) then reads "SSI" in
    ''' English.
    ''' </summary>
    Public incsrce() As String = {"", "Employment", "Unemployment", "SSI", "SSDI", "Social Security", "TANF", "Pension", "Child Support", "Other", "No Income"}
    Public incsrcesp() As String = {"", "Empleo", "Desempleo", "SSI", "SSDI", "Seguro Social", "TANF", "Pensión", "Manutención", "Otro", "Sin Ingresos"}
    ''' <summary>
    ''' ifmsearch falls back to code 10, "Not Answered", when a stored ethnicity is 0 or not a
    ''' number.
    ''' </summary>
    Public eths() As String = {"", "White", "Black/African American", "Asian", "American Indian/Alaska Native", "Native Hawaiian/Pacific Islander", "American Indian and White", "Asian and White", "Black and White", "Other Multi-Racial", "Not Answered"}
    Public ethsp() As String = {"", "Blanco", "Negro/Afroamericano", "Asiático", "Indio Americano/Nativo de Alaska", "Hawaiano/Isleño del Pacífico", "Indio Americano y Blanco", "Asiático y Blanco", "Negro y Blanco", "Otra Mezcla de Razas", "Sin Respuesta"}
    Public famtye() As String = {"", "Single Adult", "Single Female Parent", "Single Male Parent", "Two Parents", "Two Adults, No Children", "Other"}
    Public famtyesp() As String = {"", "Adulto Solo", "Madre Sola", "Padre Solo", "Dos Padres", "Dos Adultos sin Niños", "Otro"}
    Public educe() As String = {"", "Less than High School", "High School/GED", "Some College", "College Degree", "Graduate Degree"}
    Public educesp() As String = {"", "Menos que Secundaria", "Secundaria/GED", "Algo de Universidad", "Título Universitario", "Postgrado"}
    ''' <summary>
    ''' A housingtype of 0 gives hsg(0), so Summary shows an empty housing text.
    ''' </summary>
    Public hsge() As String = {"", "Own", "Rent"}
    Public hsgesp() As String = {"", "Propia", "Alquilada"}

    ' The managed SQLite library leaves a reader's statement alive when its connection is closed,
    ' and that statement keeps the database locked; such readers are closed with the connection.
    Private openrdrs As New List(Of KeyValuePair(Of Object, SQLiteDataReader))

    ''' <summary>
    ''' SQLiteConnection.Changed is shared, so every connection reports here. Each new reader is
    ''' recorded with its connection (sender). When that connection closes, its readers still open
    ''' are closed and dropped. FindAll returns a new list, so Remove inside the loop does not
    ''' disturb the loop.
    ''' </summary>
    Private Sub sqlchanged(ByVal sender As Object, ByVal e As ConnectionEventArgs)
        If e.EventType = SQLiteConnectionEventType.NewDataReader Then openrdrs.Add(New KeyValuePair(Of Object, SQLiteDataReader)(sender, e.DataReader))
        If e.EventType = SQLiteConnectionEventType.Closing Then
            For Each kv In openrdrs.FindAll(Function(k) k.Key Is sender)
                If Not kv.Value.IsClosed Then kv.Value.Close()
                openrdrs.Remove(kv)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Runs once, before the module is first used, so the reader cleanup is in place before any
    ''' query.
    ''' </summary>
    Sub New()
        AddHandler SQLiteConnection.Changed, AddressOf sqlchanged
        For Each q As String In {"Homeless", "Name", "Address", "Household Size", "Age/Sex", "Family Ages/Sex", "Health Insurance", "Disability", "Food Stamps", "Ethnicity", "Education", "Family Type", "Income Type", "Income Level", "Housing Type", "WIC", "ESG Subpopulation", "Female Headed Hhld"}
            queslist.Add(q)
        Next
    End Sub

    ''' <summary>
    ''' Opens a new connection for each statement and returns the number of rows it changed.
    ''' </summary>
    Public Function sqry(ByVal q As String) As Integer
        Dim conn As New SQLiteConnection(MyConnString)
        conn.Open()
        sqry = New SQLiteCommand(q, conn).ExecuteNonQuery()
        conn.Close()
    End Function

    ''' <summary>
    ''' Same as sqry, against the database of MyConnString2.
    ''' </summary>
    Public Function sqry2(ByVal q As String) As Integer
        Dim conn As New SQLiteConnection(MyConnString2)
        conn.Open()
        sqry2 = New SQLiteCommand(q, conn).ExecuteNonQuery()
        conn.Close()
    End Function

    ' A step is passed over unless it is collected. StartM (0, 1), Summary (34) and the end of
    ' the client (37) are always reached.
    Private Function asked(ByVal q As Integer) As Boolean
        ' For the slip step, the Len test matters: InStr("FCS", "") returns 1, so an empty
        ' pantrycfg would otherwise pass, and so would "FC". Elsewhere only the first character is
        ' checked, so "YY" also counts as collected.
        If q <= 1 Or q >= 37 Or q = 34 Then Return True
        If q = 35 Then Return qlist(35) = "Y" And Len(pantrycfg) = 1 And InStr("FCS", pantrycfg) > 0
        Return Mid(qlist(q), 1, 1) = "Y"
    End Function

    ''' <summary>
    ''' From step 0, StartM.sfbload runs first. The loop always ends because asked holds for every
    ''' step from 37 up. For example, at curq 13 with qlist(14) empty and qlist(15) = "Y", the walk
    ''' lands on 15 and Housing opens.
    ''' </summary>
    Public Sub findnext()
        If curq = 0 Then StartM.sfbload()
        curq = curq + 1
        Do While Not asked(curq)
            curq = curq + 1
        Loop
        showq()
    End Sub

    ''' <summary>
    ''' Stops at step 1 at the latest, since asked holds for every step up to 1, and showq opens
    ''' StartM for those.
    ''' </summary>
    Public Sub findprev()
        curq = curq - 1
        Do While Not asked(curq)
            curq = curq - 1
        Loop
        showq()
    End Sub

    ' The text of a coded answer: 1 and 2 are yes and no, a count is stored plus two.
    Private Function ynt(ByVal v As Integer) As String
        ' For example, healthins = 5 shows "3", and 1 or 2 shows yn(1) or yn(2).
        If v > 2 Then Return CStr(v - 2)
        Return yn(v)
    End Function

    ''' <summary>
    ''' Steps that share a page open the same form: 4 to 6 open Ppl, 7 to 9 open YNpg and 15 to 18
    ''' open Housing. The page works out from qlist which of its questions to show.
    ''' </summary>
    Private Sub showq()
        Select Case curq
            Case Is <= 1
                StartM.ifm1.Text = lastifm
                StartM.Show()
            Case 2
                NameScr.Language()
                NameScr.Show()
            Case 3
                Addr.Language()
                Addr.Show()
            Case 4 To 6
                Ppl.Language()
                Ppl.Show()
            Case 7 To 9
                ' "Y" asks yes or no, "YY" the number of members; a step not collected is hidden.
                YNpg.HIPanel.Visible = qlist(7) = "Y"
                YNpg.HIPanel2.Visible = qlist(7) = "YY"
                YNpg.HIbox.Visible = asked(7)
                YNpg.DisPanel.Visible = qlist(8) = "Y"
                YNpg.DisPanel2.Visible = qlist(8) = "YY"
                YNpg.DisBox.Visible = asked(8)
                YNpg.FSPanel.Visible = asked(9)
                ' Answers of 0 are not written, so the box keeps the text it already has.
                If healthins > 0 Then YNpg.HIbox.Text = ynt(healthins)
                If disabled > 0 Then YNpg.DisBox.Text = ynt(disabled)
                If foodstamps > 0 Then YNpg.FSBox.Text = ynt(foodstamps)
                YNpg.Language()
                YNpg.Show()
            Case 10
                Hisp.Language()
                Hisp.Show()
            Case 11
                Education.Language()
                Education.Show()
            Case 12
                FamType.Language()
                FamType.Show()
            Case 13
                Inc.Language()
                Inc.Show()
            Case 14
                Inclvl.Language()
                Inclvl.Show()
            Case 15 To 18
                Housing.Language()
                Housing.Show()
            Case 34
                summaryload()
            Case 35
                slipload()
            Case 36
                Done.Show()
            Case Else
                ' End of the client: the slip lines go with the visit, then the next client.
                Dim conn As New SQLiteConnection(MyConnString)
                conn.Open()
                Dim c As New SQLiteCommand("UPDATE db SET items=@items WHERE id=@id;", conn)
                ' "" & turns an outlist of Nothing into an empty string before it is stored.
                c.Parameters.AddWithValue("@items", "" & outlist)
                c.Parameters.AddWithValue("@id", id)
                c.ExecuteNonQuery()
                conn.Close()
                outlist = Nothing
                ' Going back to step 0 makes findnext reload StartM for the next client.
                curq = 0
                findnext()
        End Select
    End Sub

    Private Sub summaryload()
        Dim i As Integer
        ' ifmnum is Nothing only for a new client, since ifmsearch sets it for a returning one.
        ' The counter row is read and then raised by one: a stored "250" gives the client 250 and
        ' leaves "251".
        dt = curdy
        If ifmnum = Nothing Then
            Dim conn As New SQLiteConnection(MyConnString)
            conn.Open()
            ifmnum = CStr(New SQLiteCommand("SELECT clientnum FROM clientnum WHERE id=1;", conn).ExecuteScalar())
            Dim c As New SQLiteCommand("UPDATE clientnum SET clientnum=@n WHERE id=1;", conn)
            c.Parameters.AddWithValue("@n", CStr(Val(ifmnum) + 1))
            c.ExecuteNonQuery()
            conn.Close()
        End If
        With Summary
            .ifm1.Text = ifmnum
            .Name2.Text = persname
            .House1.Text = housenum
            ' Trim removes the joining space when there is no apartment or zip code.
            .Street1.Text = Trim(streetname & " " & aptnm)
            .City1.Text = Trim(cityname & " " & zipc)
            .Home2.Text = yn(homeless)
            .Hhn2.Text = hhldq
            .HI2.Text = ynt(healthins)
            .Dis2.Text = ynt(disabled)
            .FS2.Text = ynt(foodstamps)
            .WIC2.Text = ynt(wic)
            .Hisp2.Text = ynt(hispanic)
            .Race2.Text = et(ethnicity)
            .Educ2.Text = educ(educvar)
            .Fam2.Text = famty(famtypevar)
            .IncT2.Text = incsrc(inctypevar)
            .IncL2.Text = Inclvl.IncLvBox.Text
            .Hsg2.Text = hsg(housingtype)
            .LB1.Items.Clear()
            For i = 0 To hhldq - 1
                ' Members with no age and no sex are left out. A missing sex gives Val("") = 0, so
                ' the line shows gen(0).
                If age(i) <> Nothing Or sex(i) <> Nothing Then .LB1.Items.Add(age(i) & " " & gen(Val(sex(i))))
            Next
            .Language()
            .showload()
            .Show()
        End With
    End Sub

    Private Sub slipload()
        ' asked already limits this step to pantrycfg "F", "C" or "S".
        Select Case pantrycfg
            Case "F"
                FoodScrn.fsload()
                FoodScrn.Show()
            Case "C"
                With Clothing
                    .Namebox.Text = persname
                    .IFMbox.Text = ifmnum
                    .Hhlda1.Text = hhlda
                    .Hhldin1.Text = hhldin
                    .AMQ.Text = numadm
                    .AFQ.Text = numadf
                    .BQ.Text = numboys
                    .GQ.Text = numgirls
                    .INFQ.Text = hhldin
                    .Show()
                End With
            Case "S"
                Dim i As Integer
                Dim pv() As String = {}
                With ServicesPrint
                    .Namebox.Text = persname
                    .IFMbox.Text = ifmnum
                    .Hhlda1.Text = hhlda
                    ' Children and infants are added as numbers before the result becomes text, so
                    ' 2 and 1 show "3".
                    .Hhldin1.Text = hhldch + hhldin
                    .Date1.Text = ""
                    Dim conn As New SQLiteConnection(MyConnString)
                    conn.Open()
                    ' Finds the client's newest earlier services visit, leaving out the current
                    ' row id. Only the first row is read.
                    Dim c As New SQLiteCommand("SELECT date,items FROM db WHERE client=@client AND type='S' AND id<>@id ORDER BY date DESC,time DESC;", conn)
                    c.Parameters.AddWithValue("@client", ifmnum)
                    c.Parameters.AddWithValue("@id", id)
                    Dim r As SQLiteDataReader = c.ExecuteReader
                    If r.Read() Then
                        ' The stored date text is rearranged so that characters 5-6, 7-8 and 1-4
                        ' appear in month/day/year order.
                        .Date1.Text = Mid(r.GetValue(0), 5, 2) & "/" & Mid(r.GetValue(0), 7, 2) & "/" & Mid(r.GetValue(0), 1, 4)
                        ' The earlier visit's services are split on "|". The first nine go into
                        ' PV1 to PV9, and the rest are empty.
                        pv = Split("" & r.GetValue(1), "|")
                    End If
                    conn.Close()
                    ' The service lists are filled anew, so no choice is left from the last client.
                    Services.loadserv()
                    ' Only the first service pair is shown, matching numsvcs = 1.
                    numsvcs = 1
                    For i = 1 To 9
                        .Controls("PV" & i).Text = If(i <= pv.Length, pv(i - 1), "")
                        .Controls("CB" & i).Text = ""
                        .Controls("DD" & i).Text = ""
                        .Controls("CB" & i).Visible = (i = 1)
                        .Controls("DD" & i).Visible = (i = 1)
                    Next
                    .Show()
                End With
        End Select
    End Sub

    ''' <summary>
    ''' Counts adults, children and infants, and men, women, boys and girls, from the age button
    ''' texts (their first number is the lowest age of the group) and sex codes (1 male, 2 female).
    ''' </summary>
    Public Sub agecount()
        ' Val reads the leading number of the age text, so "18-64" counts as an adult and "0-1" as
        ' an infant. A sex other than "1" or "2" counts only toward the group total, and infants
        ' are not split by sex.
        hhlda = 0 : hhldch = 0 : hhldin = 0 : numadm = 0 : numadf = 0 : numboys = 0 : numgirls = 0
        For i As Integer = 0 To hhldq - 1
            If age(i) = Nothing Then Continue For
            If Val(age(i)) >= 18 Then
                hhlda += 1
                If sex(i) = "1" Then numadm += 1
                If sex(i) = "2" Then numadf += 1
            ElseIf Val(age(i)) >= 2 Then
                hhldch += 1
                If sex(i) = "1" Then numboys += 1
                If sex(i) = "2" Then numgirls += 1
            Else
                hhldin += 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Loads the newest visit of client ifmtofind into the shared state, or sets ifmerr = "Y"
    ''' when the client is not in the database.
    ''' </summary>
    Public Sub ifmsearch()
        ' Reads the first 42 columns of the newest row as text. Column 3 is the client number, and
        ' columns 15, 16, 20 and 21 hold "^"-joined lists with one entry per member.
        Dim conn As New SQLiteConnection(MyConnString)
        conn.Open()
        Dim c As New SQLiteCommand("SELECT * FROM db WHERE client=@client ORDER BY date DESC,time DESC;", conn)
        c.Parameters.AddWithValue("@client", "" & ifmtofind)
        Dim r As SQLiteDataReader = c.ExecuteReader
        ' Or does not stop early, so Read runs even when ifmtofind is Nothing; a missing client
        ' and an empty search both set ifmerr.
        If Not r.Read() Or ifmtofind = Nothing Then
            ifmerr = "Y"
            conn.Close()
            Exit Sub
        End If
        Dim v(41) As String
        For i As Integer = 0 To 41
            v(i) = r.GetValue(i).ToString
        Next
        conn.Close()
        ifmnum = v(3)
        homeless = Val(v(6))
        persname = v(7)
        housenum = v(8)
        streetname = v(9)
        aptnm = v(10)
        cityname = v(11)
        zipc = v(12)
        census = v(13)
        hhldq = Val(v(14))
        Dim ag() As String = Split(v(15), "^"), sx() As String = Split(v(16), "^")
        Dim hs() As String = Split(v(20), "^"), en() As String = Split(v(21), "^")
        For i As Integer = 0 To hhldq - 1
            ' Lists shorter than hhldq are padded with "": with "30^8" and hhldq 3, the ages
            ' become "30", "8" and "".
            age(i) = If(i < ag.Length, ag(i), "")
            sex(i) = If(i < sx.Length, sx(i), "")
            hispsp(i) = If(i < hs.Length, hs(i), "")
            ethnsp(i) = If(i < en.Length, en(i), "")
        Next
        ' The household's Hispanic and ethnicity answers come from the first member's entries.
        hispanic = Val(hs(0))
        ethnicity = If(Val(en(0)) > 0, Val(en(0)), 10)
        healthins = Val(v(17))
        disabled = Val(v(18))
        foodstamps = Val(v(19))
        educvar = Val(v(22))
        famtypevar = Val(v(23))
        inctypevar = Val(v(24))
        ' The income level returns as text in Inclvl's box; inclvlvar is not set here.
        Inclvl.IncLvBox.Text = v(25)
        housingtype = Val(v(26))
        wic = Val(v(27))
        esg1ans = v(28)
        fhh = Val(v(29))
        ' The counts are rebuilt from the loaded ages, not read from the row.
        agecount()
    End Sub

    Public Sub ConfigShow()
        ' Shows the Configure menu along with Config.
        Main.ConfigMenu.Visible = True
        Config.Show()
    End Sub

    Public Sub SiteNameShow()
        ' The Configure menu is hidden while SiteName shows the current site name and both titles.
        Main.ConfigMenu.Visible = False
        SiteName.Site2.Text = Config.Site1.Text
        SiteName.Title2.Text = currtitle
        SiteName.SpTitle2.Text = sptitle
        SiteName.Show()
    End Sub
End Module
