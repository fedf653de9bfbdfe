Imports DISCo.Module1

''' <summary>
''' The intake pages of steps 11-18 and 36 (Education, FamType, Inc, Inclvl, Housing, Done),
''' the client search and the client notes, used the way a volunteer does after Config's Start.
''' </summary>
Public Class EducationToDonePagesTests
    ' Config's Start (curq 0) shows StartM; No (not homeless) goes on to the first collected step.
    Private Sub Begin(ParamArray ByVal steps() As Integer)
        ' Each listed step is marked collected in qlist before findnext runs, since findnext uses
        ' qlist to choose the next page.
        For Each s In steps
            qlist(s) = "Y"
        Next
        curq = 0
        findnext()
        Click(Forms.StartM.no)
    End Sub

    <Fact>
    Public Sub EducationIsTakenAndShownAgainAfterBack()
        Start()
        ' Only steps 11 and 15 are collected, so Education is followed directly by Housing.
        Begin(11, 15)
        Assert.True(Forms.Education.Visible)
        Assert.Equal("College Degree", Forms.Education.E4.Text)
        Click(Forms.Education.E4)
        Click(Forms.Education.AddrSub)
        ' E4 is the fourth button, so educvar is 4.
        Assert.Equal(4, educvar)
        Assert.True(Forms.Housing.Visible)
        ' Back from Housing reopens Education with its earlier answer still in EducBox.
        Click(Forms.Housing.BackAddr)
        Assert.True(Forms.Education.Visible)
        Assert.Equal("College Degree", Forms.Education.EducBox.Text)
    End Sub

    <Fact>
    Public Sub FamilyTypeIsTakenInSpanish()
        Start()
        ' lang is set before the page is shown, so its labels come out in Spanish.
        lang = "Esp"
        Begin(12)
        Assert.True(Forms.FamType.Visible)
        Assert.Equal("Vuelva", Forms.FamType.BackAddr.Text)
        Click(Forms.FamType.F4)
        Assert.Equal("Dos Padres", Forms.FamType.FamBox.Text)
        Click(Forms.FamType.AddrSub)
        Assert.Equal(4, famtypevar)
        ' Step 12 is the only one collected, so FamType goes straight to Summary, which shows the
        ' Spanish label.
        Assert.True(Forms.Summary.Visible)
        Assert.Equal("Dos Padres", Forms.Summary.Fam2.Text)
    End Sub

    <Fact>
    Public Sub IncomeLevelButtonsComeFromTheSiteIncomes()
        Start()
        Forms.ConfigIncomes.In1.Text = "Under $500"
        ' An empty income box hides its button without moving the others. In3 stays on I3, so
        ' choosing it gives inclvlvar 3, not 2.
        Forms.ConfigIncomes.In2.Text = ""
        Forms.ConfigIncomes.In3.Text = "$500 - $1000"
        Begin(14)
        Assert.True(Forms.Inclvl.Visible)
        Assert.Equal("$500 - $1000", Forms.Inclvl.I3.Text)
        Assert.False(Forms.Inclvl.I2.Visible)
        Click(Forms.Inclvl.I3)
        Click(Forms.Inclvl.AddrSub)
        Assert.Equal(3, inclvlvar)
        Assert.Equal("$500 - $1000", Forms.Summary.IncL2.Text)
    End Sub

    <Fact>
    Public Sub HousingPageTakesItsFourSteps()
        Start()
        ' under5cnt "Y" adds the under-five count to the Housing page.
        under5cnt = "Y"
        Begin(15, 16, 17, 18)
        Assert.True(Forms.Housing.Visible)
        Assert.True(Forms.Housing.U5Panel.Visible)
        Click(Forms.Housing.H2)
        Click(Forms.Housing.WICYes)
        Forms.Housing.Under5box.Text = "2"
        Click(Forms.Housing.ES1)
        Click(Forms.Housing.FHNo)
        Click(Forms.Housing.AddrSub)
        ' H2 gives housingtype 2, WICYes gives wic 1, the typed 2 becomes hhldin, and FHNo gives
        ' fhh 2.
        Assert.Equal({2, 1, 2, 2}, {housingtype, wic, hhldin, fhh})
        Assert.Equal("Veteran", esg1ans)
        Assert.True(Forms.Summary.Visible)
        Assert.Equal("Rent", Forms.Summary.Hsg2.Text)
        Assert.Equal("Yes", Forms.Summary.WIC2.Text)
    End Sub

    <Fact>
    Public Sub UnansweredShownQuestionIsRefused()
        Start()
        under5cnt = "Y"
        Begin(15, 16)
        ' Step 17 is off, so its panel is hidden and not required; the under-five box shown here
        ' is left blank.
        Assert.False(Forms.Housing.ESGPanel.Visible)
        Click(Forms.Housing.H1)
        Click(Forms.Housing.WICNo)
        Click(Forms.Housing.AddrSub)
        Assert.Contains("Please answer all the questions on the page.", Said)
        Assert.True(Forms.Housing.Visible)
        Assert.False(Forms.Summary.Visible)
    End Sub

    <Fact>
    Public Sub DoneStoresTheChosenSiteInTheVisit()
        Start()
        ' Each distsites2 row becomes "n) name-hnum-street" in ChooseBox, numbered from 1.
        Db("INSERT INTO distsites2 (name,hnum,street) VALUES ('Church','12','Main St'),('School','40','Oak Ave');")
        Db("INSERT INTO db (date,time,client,name) VALUES (20240105,'10:00:00','9','Al Bee');")
        ' id names the visit row that Done updates.
        id = CInt(Db("SELECT max(id) FROM db;"))
        qlist(36) = "Y"
        ' findnext from 35 reaches step 36, the Done page.
        curq = 35
        findnext()
        Assert.True(Forms.Done.Visible)
        Assert.Equal({"1) Church-12-Main St", "2) School-40-Oak Ave"}, Forms.Done.ChooseBox.Items.Cast(Of Object).Select(Function(o) o.ToString))
        Click(Forms.Done.AddrSub)
        Assert.Contains("Please choose a distribution site.", Said)
        ' SelectedIndex 1 is the second site, stored in refer as 2.
        Forms.Done.ChooseBox.SelectedIndex = 1
        Click(Forms.Done.AddrSub)
        Assert.Equal(2L, Db("SELECT refer FROM db WHERE id=" & id))
        Assert.True(Forms.StartM.Visible)
    End Sub

    <Fact>
    Public Sub SearchFindsAClientByNameAndOpensItsSummary()
        Start()
        ' Two visits by two clients; each age, sex, hisp and ethnicity value ends with "^".
        Db("INSERT INTO db (date,time,client,name,housenum,addr,apt,city,hhsize,age,sex,hisp,ethnicity,type) VALUES (20240105,'10:00:00','77','Jane Smith','12','Main St','','Springfield','1','30^','2^','2^','1^','F'),(20240106,'11:00:00','78','Bob Jones','3','Oak Ave','','Springfield','1','40^','1^','2^','1^','F');")
        curq = 0
        findnext()
        Click(Forms.StartM.Search)
        Assert.True(Forms.SearchForm.Visible)
        Forms.SearchForm.Name1.Text = "Nobody"
        ' No match shows Label3 instead of results.
        Click(Forms.SearchForm.Find)
        Assert.True(Forms.SearchForm.Label3.Visible)
        ' Lower-case "smith" still finds "Jane Smith", so the name match ignores case.
        Forms.SearchForm.Name1.Text = "smith"
        Click(Forms.SearchForm.Find)
        Assert.False(Forms.SearchForm.Label3.Visible)
        Assert.Equal(1, Forms.SearchForm.ResultList.Items.Count)
        ' Choosing a result sets ifmnum to that client and opens Summary with its visit.
        Forms.SearchForm.ResultList.SelectedIndex = 0
        Assert.Equal("77", ifmnum)
        Assert.True(Forms.Summary.Visible)
        Assert.Equal("Jane Smith", Forms.Summary.Name2.Text)
    End Sub

    <Fact>
    Public Sub NotesAreKeptPerClient()
        Start()
        ' Notes are read and written by ifmnum, so changing it switches client.
        ifmnum = "55"
        Click(Forms.Summary.CreateNotes)
        Assert.True(Forms.Notes.Visible)
        Assert.Equal("", Forms.Notes.NoteBox.Text)
        Forms.Notes.NoteBox.Text = "Needs diapers"
        Click(Forms.Notes.Save)
        ifmnum = "56"
        ' Another client's notes start blank rather than with the text left in NoteBox.
        Forms.Notes.notesload()
        Assert.Equal("", Forms.Notes.NoteBox.Text)
        ifmnum = "55"
        Click(Forms.Summary.CreateNotes)
        Assert.Equal("Needs diapers", Forms.Notes.NoteBox.Text)
        Forms.Notes.NoteBox.Text = "Needs diapers and milk"
        Click(Forms.Notes.Save)
        ' A second save for the same client updates its one row instead of adding another.
        Assert.Equal(1L, Db("SELECT count(*) FROM notes WHERE ifmnum='55';"))
        Assert.Equal("Needs diapers and milk", Db("SELECT notes FROM notes WHERE ifmnum='55';"))
    End Sub
End Class
