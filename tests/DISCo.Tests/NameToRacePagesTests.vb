Imports DISCo.Module1

''' <summary>
''' The intake pages of steps 2-6 and 10: NameScr, Addr, Ppl, Hisp and Eth, walked the way a
''' volunteer does after Config's Start.
''' </summary>
Public Class NameToRacePagesTests
    ' A county street list, then Config's Start (curq 0): StartM shows the first client. The
    ' test sets the collected steps in qlist before.
    Private Sub Begin()
        ' The addr table is the county's street list; zipmin and zipmax bound the zips accepted
        ' for a street not in it.
        Db("INSERT INTO addr (street,city,zip,census) VALUES ('Main St','Springfield','45001','0101'),('Oak Ave','Shelbyville','45009','0102');")
        zipmin = "45001"
        zipmax = "45009"
        curq = 0
        findnext()
        Assert.True(Forms.StartM.Visible)
    End Sub

    <Fact>
    Public Sub NameIsTakenAndShownAgainFromSummary()
        Start()
        ' Only step 2 is collected, so NameScr leads straight to Summary.
        qlist(2) = "Y"
        Begin()
        Click(Forms.StartM.no)
        Assert.True(Forms.NameScr.Visible)
        Forms.NameScr.Name2.Text = "Ana Diaz"
        Click(Forms.NameScr.AddrSub)
        Assert.Equal("Ana Diaz", persname)
        Assert.True(Forms.Summary.Visible)
        Assert.Equal("Ana Diaz", Forms.Summary.Name2.Text)
        ' Clicking the name on Summary reopens NameScr with the name already filled in.
        Click(Forms.Summary.Name2)
        Assert.True(Forms.NameScr.Visible)
        Assert.Equal("Ana Diaz", Forms.NameScr.Name2.Text)
    End Sub

    <Fact>
    Public Sub EmptyNameIsRefused()
        Start()
        qlist(2) = "Y"
        Begin()
        Click(Forms.StartM.no)
        ' An empty name is refused, and the page stays up.
        Click(Forms.NameScr.AddrSub)
        Assert.Contains("Please enter your name.", Said)
        Assert.True(Forms.NameScr.Visible)
        Assert.False(Forms.Summary.Visible)
    End Sub

    <Fact>
    Public Sub UnlistedStreetTakesOnlyAZipOfTheCounty()
        Start()
        qlist(3) = "Y"
        Begin()
        Click(Forms.StartM.no)
        Forms.Addr.HouseBox.Text = "5"
        ' Elm Rd is not in the addr table, so an override zip is needed and is checked against the
        ' county range.
        Forms.Addr.street.Text = "Elm Rd"
        Forms.Addr.CityBox.Text = "Springfield"
        ' 90210 is outside 45001-45009 and is refused; 45005 below falls inside and is accepted.
        Forms.Addr.OverrideBox.Text = "90210"
        Click(Forms.Addr.AddrSub)
        Assert.Contains("That zip code is not one of this county's zip codes (45001 - 45009)", Said)
        Assert.True(Forms.Addr.Visible)
        Forms.Addr.OverrideBox.Text = "45005"
        Click(Forms.Addr.AddrSub)
        Assert.Equal("45005", zipc)
        ' With no street match there is no census tract, so census stays empty.
        Assert.Equal("", census)
        Assert.True(Forms.Summary.Visible)
    End Sub

    <Fact>
    Public Sub AddressIsRequiredUnlessHomeless()
        Start()
        qlist(3) = "Y"
        Begin()
        Click(Forms.StartM.no)
        ' A client who is not homeless and gives no address is refused.
        Click(Forms.Addr.AddrSub)
        Assert.Contains("Please enter your address.", Said)
        Assert.True(Forms.Addr.Visible)
        Click(Forms.Addr.BackAddr)
        Assert.True(Forms.StartM.Visible)
        ' Yes (homeless) asks about the pantry type first; No goes on.
        Answers.Enqueue(DialogResult.No)
        ' Yes sets homeless to 1, after which Addr accepts an empty address.
        Click(Forms.StartM.yes)
        Assert.Equal(1, homeless)
        Click(Forms.Addr.AddrSub)
        Assert.True(Forms.Summary.Visible)
    End Sub

    <Fact>
    Public Sub FamilyAgesAndSexesAreListedAndCounted()
        Start()
        Forms.ConfigAges.In1.Text = "0-1"
        ' In2 is left empty and the age buttons close up: In1, In3 and In4 land on AgeBtn1 to
        ' AgeBtn3, and AgeBtn4 is hidden.
        Forms.ConfigAges.In3.Text = "2-17"
        Forms.ConfigAges.In4.Text = "18-64"
        qlist(4) = "Y"
        qlist(6) = "Y"
        Begin()
        Click(Forms.StartM.no)
        Dim p = Forms.Ppl
        Assert.True(p.Visible)
        Assert.Equal({"0-1", "2-17", "18-64"}, {p.AgeBtn1.Text, p.AgeBtn2.Text, p.AgeBtn3.Text})
        Assert.False(p.AgeBtn4.Visible)
        p.HhldQty.Text = "2"
        Click(p.AgeBtn3)
        Click(p.Female)
        ' The chosen age and sex show in AgeBox and MF1 until AddPer lists them.
        Assert.Equal({"18-64", "Female"}, {p.AgeBox.Text, p.MF1.Text})
        Click(p.AddPer)
        Click(p.AgeBtn2)
        Click(p.Male)
        Click(p.AddPer)
        Assert.Equal({"18-64 Female", "2-17 Male"}, p.LB1.Items.Cast(Of String).ToArray())
        Click(p.AddrSub)
        Assert.Equal(2, hhldq)
        ' Sexes are stored as codes: Female is 2 and Male is 1.
        Assert.Equal({"18-64", "2", "2-17", "1"}, {age(0), sex(0), age(1), sex(1)})
        Assert.Equal({1, 1, 1, 0, 0}, {hhlda, numadf, hhldch, numboys - 1, hhldin})
        Assert.True(Forms.Summary.Visible)
        Assert.Equal(2, Forms.Summary.LB1.Items.Count)
    End Sub

    <Fact>
    Public Sub HouseholdSizeAndEveryMemberAreRequired()
        Start()
        Forms.ConfigAges.In1.Text = "18-64"
        qlist(4) = "Y"
        qlist(6) = "Y"
        Begin()
        Click(Forms.StartM.no)
        ' An empty household size gets the general refusal.
        Click(Forms.Ppl.AddrSub)
        Assert.Contains("Please answer all the questions on the page.", Said)
        Forms.Ppl.HhldQty.Text = "2"
        Click(Forms.Ppl.AgeBtn1)
        Click(Forms.Ppl.Male)
        Click(Forms.Ppl.AddPer)
        ' A household size of 2 with only one member added gets the member refusal, and the page
        ' stays up.
        Click(Forms.Ppl.AddrSub)
        Assert.Contains("Please add the age and sex of each person asked for.", Said)
        Assert.True(Forms.Ppl.Visible)
        Assert.False(Forms.Summary.Visible)
    End Sub

    <Fact>
    Public Sub ClientOwnAgeWithoutHouseholdSize()
        Start()
        Forms.ConfigAges.In1.Text = "18-64"
        qlist(5) = "Y"
        Begin()
        Click(Forms.StartM.no)
        ' Step 5 without step 4 asks only the client's own age, so there is no household size box
        ' and hhldq becomes 1.
        Assert.False(Forms.Ppl.HhldQty.Visible)
        Click(Forms.Ppl.AgeBtn1)
        Click(Forms.Ppl.Female)
        Click(Forms.Ppl.AddPer)
        Click(Forms.Ppl.AddrSub)
        Assert.Equal(1, hhldq)
        Assert.Equal(1, numadf)
        Assert.True(Forms.Summary.Visible)
    End Sub

    <Fact>
    Public Sub HispanicThenRaceOfTheClient()
        Start()
        qlist(10) = "Y"
        Begin()
        Click(Forms.StartM.no)
        Assert.True(Forms.Hisp.Visible)
        ' With step 10 as "Y" only the client is asked, so Ans2 names no person.
        Assert.Equal("", Forms.Hisp.Ans2.Text)
        Click(Forms.Hisp.HYes)
        Click(Forms.Hisp.AddrSub)
        Assert.True(Forms.Eth.Visible)
        ' Race starts as "Not Answered" until a button is chosen.
        Assert.Equal("Not Answered", Forms.Eth.EthBox.Text)
        ' Back from Eth reopens Hisp with its answer kept.
        Click(Forms.Eth.BackAddr)
        Assert.True(Forms.Hisp.Visible)
        Assert.Equal("Yes", Forms.Hisp.Hispbox.Text)
        Click(Forms.Hisp.AddrSub)
        Click(Forms.Eth.E2)
        Assert.Equal("Black/African American", Forms.Eth.EthBox.Text)
        Click(Forms.Eth.AddrSub)
        ' HYes gives hispanic 1 and E2 gives ethnicity 2; the per-person arrays hold the same
        ' codes as text.
        Assert.Equal({1, 2}, {hispanic, ethnicity})
        Assert.Equal({"1", "2"}, {hispsp(0), ethnsp(0)})
        Assert.True(Forms.Summary.Visible)
        Assert.Equal({"Yes", "Black/African American"}, {Forms.Summary.Hisp2.Text, Forms.Summary.Race2.Text})
    End Sub

    <Fact>
    Public Sub EmptyHispanicAnswerIsRefused()
        Start()
        qlist(10) = "Y"
        Begin()
        Click(Forms.StartM.no)
        Click(Forms.Hisp.AddrSub)
        Assert.Contains("Please answer the question.", Said)
        Assert.True(Forms.Hisp.Visible)
        Assert.False(Forms.Eth.Visible)
    End Sub

    <Fact>
    Public Sub HispanicAndRaceAskedForEachMember()
        Start()
        ' "YY" asks Hisp and Eth once per member, and each page names the person in Ans2.
        qlist(10) = "YY"
        Begin()
        ' hhldq, age and sex are set directly because the Ppl step is not collected here.
        hhldq = 2
        age(0) = "18-64" : sex(0) = "2"
        age(1) = "2-17" : sex(1) = "1"
        Click(Forms.StartM.no)
        Assert.Equal("Person 1: 18-64 Female", Forms.Hisp.Ans2.Text)
        Click(Forms.Hisp.HNo)
        Click(Forms.Hisp.AddrSub)
        Assert.Equal("Person 1: 18-64 Female", Forms.Eth.Ans2.Text)
        ' Leaving race unanswered for person 1 stores code 10 for that person.
        Click(Forms.Eth.AddrSub)
        ' After person 1's race, the pages go back to Hisp for person 2 with a blank answer.
        Assert.True(Forms.Hisp.Visible)
        Assert.Equal("Person 2: 2-17 Male", Forms.Hisp.Ans2.Text)
        Assert.Equal("", Forms.Hisp.Hispbox.Text)
        Click(Forms.Hisp.HYes)
        Click(Forms.Hisp.AddrSub)
        Click(Forms.Eth.E1)
        Click(Forms.Eth.AddrSub)
        Assert.True(Forms.Summary.Visible)
        Assert.Equal({"2", "1", "10", "1"}, {hispsp(0), hispsp(1), ethnsp(0), ethnsp(1)})
        ' hispanic and ethnicity take person 1's answers, 2 and 10.
        Assert.Equal({2, 10}, {hispanic, ethnicity})
        Click(Forms.Summary.Submit1)
        ' In the saved row each member's code is followed by "^", person 1 first.
        Assert.Equal("2^1^", Db("SELECT hisp FROM db"))
        Assert.Equal("10^1^", Db("SELECT ethnicity FROM db"))
    End Sub
End Class
