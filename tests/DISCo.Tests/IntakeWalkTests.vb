Imports DISCo.Module1

''' <summary>
''' Walks the intake pages end to end from Config's Start, checking the page shown after each step
''' and the visit row saved.
''' </summary>
Public Class IntakeWalkTests
    ''' <summary>A site collecting the given steps, with age and income buttons, started from Config.</summary>
    Private Sub StartSite(ByVal flags As String)
        Start()
        AddSite("North", flags)
        ' In4 stays empty, so Ppl offers three age buttons.
        Forms.ConfigAges.In1.Text = "0-1"
        Forms.ConfigAges.In2.Text = "2-17"
        Forms.ConfigAges.In3.Text = "18-59"
        Forms.ConfigIncomes.In1.Text = "Under $1000"
        Click(Forms.Config.Start1)
    End Sub

    <Fact>
    Public Sub NewClientIsWalkedThroughEveryPageToTheDatabase()
        StartSite("Y,Y,Y,Y,Y,Y,Y,YY,Y,Y,Y,Y,Y,Y,Y,Y,Y,Y")
        ' Lbutton toggles the language: once to Spanish, then back to English.
        Click(Forms.StartM.Lbutton)
        Assert.Equal("Sí", Forms.StartM.yes.Text)
        Click(Forms.StartM.Lbutton)
        Assert.Equal("Yes", Forms.StartM.yes.Text)
        Click(Forms.StartM.no)
        Forms.NameScr.Name2.Text = "Ann Lee"
        Click(Forms.NameScr.AddrSub)
        Forms.Addr.HouseBox.Text = "12"
        Forms.Addr.street.Text = "MAIN ST"
        Forms.Addr.AptNum.Text = "3"
        Click(Forms.Addr.AddrSub)
        ' Back from Ppl returns to Addr, which keeps the typed address.
        Click(Forms.Ppl.BackAddr)
        Assert.True(Forms.Addr.Visible)
        Click(Forms.Addr.AddrSub)
        With Forms.Ppl
            .HhldQty.Text = "2"
            ' Two members are added for a household size of 2, so Ppl accepts the page.
            Click(.AgeBtn3) : Click(.Female) : Click(.AddPer)
            Click(.AgeBtn2) : Click(.Male) : Click(.AddPer)
            Click(.AddrSub)
        End With
        With Forms.YNpg
            ' Health insurance as yes or no, disability as the number of members.
            Assert.False(.HIPanel2.Visible Or .DisPanel.Visible)
            Press(.HIYes) : Press(.ButtonUp) : Press(.ButtonUp) : Press(.FSYes) : Press(.AddrSub)
        End With
        Click(Forms.Hisp.HYes) : Click(Forms.Hisp.AddrSub)
        Click(Forms.Eth.E2) : Click(Forms.Eth.AddrSub)
        Click(Forms.Education.E3) : Click(Forms.Education.AddrSub)
        Click(Forms.FamType.F2) : Click(Forms.FamType.AddrSub)
        Click(Forms.Inc.I1) : Click(Forms.Inc.AddrSub)
        Click(Forms.Inclvl.I1) : Click(Forms.Inclvl.AddrSub)
        With Forms.Housing
            Click(.H2) : Click(.WICYes) : Click(.ES1) : Click(.FHYes) : Click(.AddrSub)
        End With
        Assert.True(Forms.Summary.Visible)
        ' A new client takes the current clientnum, 1, and the counter moves on to 2.
        Assert.Equal("1", Forms.Summary.ifm1.Text)
        Assert.Equal("2", Db("SELECT clientnum FROM clientnum WHERE id=1"))
        ' Regional settings with a 24-hour clock save the visit too.
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' The en-GB culture uses a 24-hour clock, and the saved time must still come out as
        ' hh:mm:ss.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            Click(Forms.Summary.Submit1)
        Finally
            ' Restoring in Finally keeps the changed culture from reaching other tests if Submit
            ' throws.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Assert.Matches("^\d\d:\d\d:\d\d$", CStr(Db("SELECT time FROM db")))
        ' City, zip and census tract were never typed, so they come from the street MAIN ST. Each
        ' member's age and sex are joined with a "^" after each: the woman first as 18-59 and 2,
        ' then the boy as 2-17 and 1.
        Dim row As String = CStr(Db("SELECT client||'/'||homeless||'/'||name||'/'||housenum||'/'||addr||'/'||apt||'/'||city||'/'||zip||'/'||censustract||'/'||hhsize||'/'||age||'/'||sex||'/'||healthins||'/'||disabled||'/'||foodstamps||'/'||hisp||'/'||ethnicity||'/'||education||'/'||famty||'/'||incsrc||'/'||income||'/'||housing||'/'||wic||'/'||esgsubpop||'/'||fhh||'/'||date FROM db"))
        Assert.Equal("1/2/Ann Lee/12/MAIN ST/3/SPRINGFIELD/12345/101.01/2/18-59^2-17^/2^1^/1/4/1/1^^/2^^/3/2/1/Under $1000/2/1/Veteran/1/" & curdy, row)
        ' Submit sets curq to 1 and returns to StartM for the next client.
        Assert.Equal(1, curq)
        Assert.True(Forms.StartM.Visible)
        Assert.Equal("1", Forms.StartM.ifm1.Text)
    End Sub

    <Fact>
    Public Sub SummaryFieldOpensItsPageAndCancelSavesNothing()
        ' Only Name (entry 2) and Education (entry 11) are collected.
        StartSite("N,Y,N,N,N,N,N,N,N,N,Y,N,N,N,N,N,N,N")
        Db("INSERT INTO db (date,client,name) VALUES (20240101,'77','Old Client')")
        Click(Forms.StartM.no)
        Forms.NameScr.Name2.Text = "Bob"
        Click(Forms.NameScr.AddrSub)
        Click(Forms.Education.E1) : Click(Forms.Education.AddrSub)
        ' A Summary field reopens its page, and that page's AddrSub then returns to Summary
        ' instead of walking on.
        Click(Forms.Summary.Educ2)
        Assert.True(Forms.Education.Visible)
        Click(Forms.Education.E2) : Click(Forms.Education.AddrSub)
        Assert.True(Forms.Summary.Visible)
        Assert.Equal(educ(2), Forms.Summary.Educ2.Text)
        Forms.Summary.ifm1.Text = "77"
        ' Client 77 already has a visit, so Submit warns; No cancels the save.
        Answers.Enqueue(DialogResult.No)
        Click(Forms.Summary.Submit1)
        Assert.Contains(Said, Function(s) s.StartsWith("Warning, this Client # already exists"))
        Assert.Equal(1L, Db("SELECT count(*) FROM db"))
        Answers.Enqueue(DialogResult.Yes)
        ' Button1 with Yes drops the visit: nothing is saved, and the next client starts.
        Click(Forms.Summary.Button1)
        Assert.Equal(1L, Db("SELECT count(*) FROM db"))
        Assert.Equal(1, curq)
        Assert.True(Forms.StartM.Visible)
    End Sub

    <Fact>
    Public Sub ReturningClientNumberLoadsTheLastVisit()
        StartSite("N,Y,Y,N,N,N,N,N,Y,N,N,N,N,N,N,N,N,N")
        Db("INSERT INTO db (date,time,client,name,housenum,addr,hhsize,age,sex,hisp,ethnicity) VALUES (20240101,'09:00:00','55','Old Name','1','ELM ST','1','18-59^','1^','2^','1^')")
        ' Client 55 has two visits, and the later one by date is the one loaded.
        Db("INSERT INTO db (date,time,client,name,housenum,addr,hhsize,age,sex,hisp,ethnicity,foodstamps) VALUES (20240201,'09:00:00','55','Carla Diaz','9','OAK ST','1','18-59^','2^','2^','1^','1')")
        Forms.StartM.ifmin.Text = "999"
        ' An unknown client number is refused, and StartM stays up.
        Click(Forms.StartM.IFMY)
        Assert.Contains("That Client # is not in the database", Said)
        Assert.True(Forms.StartM.Visible)
        Forms.StartM.ifmin.Text = "55"
        Click(Forms.StartM.IFMY)
        Assert.True(Forms.Summary.Visible)
        Assert.Equal("55", Forms.Summary.ifm1.Text)
        Assert.Equal("Carla Diaz", Forms.Summary.Name2.Text)
        Assert.Equal("9", Forms.Summary.House1.Text)
        ' A returning client keeps its number, so clientnum is not advanced.
        Assert.Equal("1", Db("SELECT clientnum FROM clientnum WHERE id=1"))
        ' Its answers stay shown on the page a Summary field opens.
        Click(Forms.Summary.FS2)
        Assert.True(Forms.YNpg.FSPanel.Visible And Not Forms.YNpg.HIbox.Visible)
        Assert.Equal("Yes", Forms.YNpg.FSBox.Text)
    End Sub
End Class
