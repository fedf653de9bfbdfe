Imports System.IO
Imports DISCo.Module1

''' <summary>
''' Drives the configuration screens through their buttons, boxes and menu items, then checks the
''' forms, the messages recorded in Said and the stored rows. The cases cover site naming, ages and
''' incomes, services, distribution sites and the agency profile. Restart checks what a new start
''' reads back from the same files. Replies to the unsaved-changes question are queued in Answers
''' before the click that asks it.
''' </summary>
Public Class ConfigScreensTests
    ''' <summary>
    ''' The question that Back asks on these screens once a box has been edited.
    ''' </summary>
    Private Const NoSave As String = "Are you sure you want to exit without saving your changes?"

    ' The next start of DISCo on the same data folder: its files (database, serial, dbdir.txt)
    ' are taken into a new folder, the forms and shared state are made anew and Main opens.
    Private Sub Restart()
        Dim old As String = Path.Combine(Environment.GetEnvironmentVariable("XDG_DATA_HOME"), "DISCo")
        Dim folder As String = Fresh(withDb:=False)
        ' Directory.GetFiles lists only the top level of the folder, so only its files are carried
        ' over and no subfolders.
        For Each f As String In Directory.GetFiles(old)
            File.Copy(f, Path.Combine(folder, Path.GetFileName(f)))
        Next
        Forms.Main.Show()
        ' Pending window messages from Show are handled before the test reads the forms.
        Application.DoEvents()
    End Sub

    Private Sub AddStreet()
        ' ConfigLoad is run again after the insert so that Config reads the new row.
        Db("INSERT INTO addr (street,city,zip,census) VALUES ('MAIN ST','SPRINGFIELD','12345','101.01')")
        Forms.Config.ConfigLoad()
    End Sub

    Private Function Items(ByVal c As Object) As String()
        ' Takes Object so the same helper reads any control with Items, combo or list box, and
        ' returns the item texts in list order for comparing arrays.
        Return CType(c.Items, IEnumerable).Cast(Of Object).Select(Function(o) CStr(o)).ToArray()
    End Function

    <Fact>
    Public Sub NewSiteIsListedChosenAndTitlesTheStartPage()
        Start()
        AddStreet()
        ' Opening a configuration screen hides Main's ConfigMenu until the screen is left.
        Click(Forms.Config.AddEdit)
        Assert.False(Forms.Main.ConfigMenu.Visible)
        With Forms.SiteName
            .Site2.Text = "Eastside"
            .Title2.Text = "Eastside Pantry"
            .SpTitle2.Text = "Despensa del Este"
            ' No site is chosen yet, so this Save adds Eastside and makes it the chosen site.
            Click(.SaveBtn)
        End With
        ' Reopening shows the chosen site's titles, which proves Eastside was stored and chosen.
        Click(Forms.Config.AddEdit)
        With Forms.SiteName
            Assert.Equal("Eastside Pantry", .Title2.Text)
            ' NewBtn makes the next Save add a second site instead of renaming Eastside.
            Click(.NewBtn)
            .Site2.Text = "Westside"
            .Title2.Text = "Westside Pantry"
            Click(.SaveBtn)
        End With
        Assert.True(Forms.Config.Visible)
        Assert.True(Forms.Main.ConfigMenu.Visible)
        Assert.Equal({"Eastside", "Westside"}, Items(Forms.Config.Site1))
        Assert.Equal("Westside", Forms.Config.Site1.Text)
        Dim data() As String = Split(Db("SELECT data FROM configs WHERE name='Westside'"), "|")
        ' Field 1 of the stored data is the site id, and the last Save set currsite to Westside's
        ' id.
        Assert.Equal(CStr(currsite), data(1))
        ' SiteName writes 52 fields (ReDim data(51)) for a new site, so the fields Config reads
        ' past 50 exist.
        Assert.True(data.Length > 50)
        ' Language takes the title of the site chosen in Site1: the plain title in English and the
        ' Spanish title once lang is "Esp".
        Forms.Config.Site1.SelectedItem = "Eastside"
        Forms.StartM.Language()
        Assert.Equal("Eastside Pantry", Forms.StartM.Title1.Text)
        lang = "Esp"
        Forms.StartM.Language()
        Assert.Equal("Despensa del Este", Forms.StartM.Title1.Text)
    End Sub

    <Fact>
    Public Sub SiteIsRenamedInPlaceButNotToATakenName()
        Start()
        AddSite("North")
        ' South is added last and becomes the chosen site, carrying 18 Y/N fields after its
        ' titles.
        AddSite("South", "N,Y,Y,N,N,N,N,N,N,N,N,N,N,N,N,N,N,N")
        Click(Forms.Config.AddEdit)
        ' North belongs to the other site, so the rename is refused and SiteName stays open.
        Forms.SiteName.Site2.Text = "North"
        Click(Forms.SiteName.SaveBtn)
        Assert.Contains("There is already a Data Collection Site named North", Said)
        Assert.True(Forms.SiteName.Visible)
        Forms.SiteName.Site2.Text = "Southside"
        Forms.SiteName.Title2.Text = "Southside Pantry"
        Click(Forms.SiteName.SaveBtn)
        Assert.Equal({"North", "Southside"}, Items(Forms.Config.Site1))
        Assert.Equal("Southside", Forms.Config.Site1.Text)
        ' Only fields 0 to 3 are replaced: the Spanish title and the Y/N fields that South had
        ' before are kept.
        Assert.StartsWith("Southside|" & currsite & "|Southside Pantry|South Titulo|N|Y|Y|N|", CStr(Db("SELECT data FROM configs WHERE id=" & currsite)))
    End Sub

    <Fact>
    Public Sub AgesAndIncomesAreSavedAndReadBackAtTheNextStart()
        Start()
        AddSite("North", "N,N,N,N,Y,N,N,N,N,N,N,N,N,Y,N,N,N,N")
        Click(Forms.Config.Start1)
        Assert.Contains(Said, Function(s) s.StartsWith("You have chosen to collect Age data"))
        Click(Forms.Main.AgesToolStripMenuItem)
        Assert.False(Forms.Main.ConfigMenu.Visible)
        With Forms.ConfigAges
            .In1.Text = "0-1"
            .In2.Text = "2-17"
            .In3.Text = "18-64"
            Click(.SaveBtn)
        End With
        Click(Forms.Main.IncomeToolStripMenuItem)
        With Forms.ConfigIncomes
            .In1.Text = "$0-$500"
            .In7.Text = "Over $3000"
            Click(.SaveBtn)
        End With
        Assert.True(Forms.Config.Visible)
        ' Nine age fields joined by "^": three filled, then six empty ones for the blank boxes.
        Assert.Equal("0-1^2-17^18-64^^^^^^", Db("SELECT ages FROM configs WHERE name='North'"))
        Restart()
        Assert.Equal("North", Forms.Config.Site1.Text)
        ' After the restart the saved ages and incomes are back in the boxes, and an unsaved box
        ' stays empty.
        Assert.Equal("2-17", Forms.ConfigAges.In2.Text)
        Assert.Equal("", Forms.ConfigAges.In4.Text)
        Assert.Equal("$0-$500", Forms.ConfigIncomes.In1.Text)
        Assert.Equal("Over $3000", Forms.ConfigIncomes.In7.Text)
    End Sub

    <Fact>
    Public Sub BackAfterAnEditAsksAndDropsTheEdit()
        Start()
        AddSite("North")
        Click(Forms.Main.AgesToolStripMenuItem)
        Forms.ConfigAges.In1.Text = "0-5"
        ' No keeps the screen open with the edit still in it; Yes then leaves it.
        Answers.Enqueue(DialogResult.No)
        Click(Forms.ConfigAges.BackAddr)
        Assert.Contains(NoSave, Said)
        Assert.True(Forms.ConfigAges.Visible)
        Answers.Enqueue(DialogResult.Yes)
        Click(Forms.ConfigAges.BackAddr)
        Assert.False(Forms.ConfigAges.Visible)
        Assert.True(Forms.Config.Visible)
        Assert.True(Forms.Main.ConfigMenu.Visible)
        ' Leaving without saving clears the box and leaves the stored ages unchanged.
        Assert.Equal("", Forms.ConfigAges.In1.Text)
        Assert.DoesNotContain("0-5", CStr(Db("SELECT ages FROM configs WHERE name='North'")))
    End Sub

    <Fact>
    Public Sub ServicesSavedAreTheSlipChoicesWithTheirUnits()
        Start()
        Click(Forms.Main.ServicesToolStripMenuItem)
        Assert.False(Forms.Main.ConfigMenu.Visible)
        With Forms.Services
            ' An empty Service box is refused before anything is added.
            Click(.AddBtn)
            Assert.Contains("You must enter a Service", Said)
            For Each s In {"Bread,2", "Milk,1", "Soap,3"}
                .SvcBox.Text = Split(s, ",")(0)
                .UnitsBox.Text = Split(s, ",")(1)
                Click(.AddBtn)
            Next
            ' Bread's units change from 2 to 4, and Soap, at index 2, is removed.
            .SvcList.SelectedIndex = 0
            .UnitsBox.Text = "4"
            Click(.ChangeBtn)
            .SvcList.SelectedIndex = 2
            Click(.RemoveBtn)
            Click(.SaveBtn)
        End With
        Assert.True(Forms.Config.Visible)
        Assert.Equal(2L, Db("SELECT count(*) FROM services"))
        Assert.Equal("4", Db("SELECT units FROM services WHERE service='Bread'"))
        Assert.Equal({"Bread", "Milk"}, Items(Forms.ServicesPrint.DD1))
        Assert.Equal({"Bread", "Milk"}, Items(Forms.ServicesPrint.DD9))
        ' Picking in DD1 fills CB1 with that service's units: Milk at index 1 gives "1", and Bread
        ' at index 0 gives "4".
        Forms.ServicesPrint.DD1.SelectedIndex = 1
        Assert.Equal("1", Forms.ServicesPrint.CB1.Text)
        Forms.ServicesPrint.DD1.SelectedIndex = 0
        Assert.Equal("4", Forms.ServicesPrint.CB1.Text)
    End Sub

    <Fact>
    Public Sub DistributionSitesAreAddedAndRemoved()
        Start()
        Click(Forms.Main.DistributionSitesToolStripMenuItem)
        Assert.False(Forms.Main.ConfigMenu.Visible)
        With Forms.DistSites
            .NameBox.Text = "Church"
            .Hnum.Text = "12"
            .StreetBox.Text = "MAIN ST"
            Click(.AddBtn)
            .NameBox.Text = "School"
            .Hnum.Text = "5"
            .StreetBox.Text = "OAK AVE"
            Click(.AddBtn)
            ' Each line starts with its position from 1, then the name, number and street joined
            ' by "-".
            Assert.Equal({"1) Church-12-MAIN ST", "2) School-5-OAK AVE"}, Items(.SiteList))
            .SiteList.SelectedIndex = 0
            Click(.RemoveBtn)
            ' Back is pressed without any save, yet the rows checked below already show the add
            ' and the removal.
            Click(.BackAddr)
        End With
        Assert.Equal(1L, Db("SELECT count(*) FROM distsites2"))
        Assert.Equal("School", Db("SELECT name FROM distsites2 WHERE hnum='5' AND street='OAK AVE'"))
        Assert.True(Forms.Config.Visible)
        Assert.True(Forms.Main.ConfigMenu.Visible)
    End Sub

    <Fact>
    Public Sub ProfileSavedComesBackAtTheNextStart()
        Start()
        AddStreet()
        Click(Forms.Main.AgencyProfileToolStripMenuItem)
        With Forms.Profile
            .NameBox.Text = "Hope Pantry"
            .CityBox.Text = "Springfield"
            .StateBox.Text = "IL"
            .ContactBox.Text = "Ann Lee"
            Click(.SaveBtn)
        End With
        Assert.Equal("Hope Pantry", Db("SELECT name FROM profile WHERE id=1"))
        Assert.True(Forms.Config.Visible)
        Restart()
        Assert.Equal("Hope Pantry", Forms.Profile.NameBox.Text)
        Assert.Equal("IL", Forms.Profile.StateBox.Text)
        Assert.Equal("Ann Lee", Forms.Profile.ContactBox.Text)
        ' Boxes that were never filled stay empty after the restart.
        Assert.Equal("", Forms.Profile.DirBox.Text)
    End Sub

    <Fact>
    Public Sub WithNoDatabaseProfilePointsDISCoAtAFolderHoldingOne()
        Dim folder As String = Fresh(withDb:=False)
        Forms.Main.Show()
        ' A fresh data folder with no database leaves nodb at "Y".
        Assert.Equal("Y", nodb)
        Click(Forms.Main.ProfileToolStripMenuItem)
        ' A GUID in the folder name gives each run a folder of its own.
        Dim dbfolder As String = Path.Combine(Path.GetTempPath(), "disco-db-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dbfolder)
        MakeDb(dbfolder)
        Forms.Profile.DirBox.Text = dbfolder
        Click(Forms.Profile.SaveBtn)
        ' Profile's Save writes the chosen folder as the first line of dbdir.txt in the data
        ' folder.
        Assert.Equal(dbfolder, File.ReadAllLines(Path.Combine(folder, "dbdir.txt"))(0))
        Assert.True(Forms.Config.Visible)
        ' Unlike the other saves, this one leaves ConfigMenu hidden.
        Assert.False(Forms.Main.ConfigMenu.Visible)
        Restart()
        ' The next start follows dbdir.txt to the new database and reports the days left.
        Assert.Equal("N", nodb)
        Assert.Equal(dbfolder, dbdir)
        Assert.Contains(Said, Function(s) s.StartsWith("There are 30 days left"))
        Assert.NotNull(Db("SELECT version FROM ver WHERE id=2"))
        Assert.True(File.Exists(Path.Combine(dbfolder, "DISCodb.s3db")))
    End Sub
End Class
