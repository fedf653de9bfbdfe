Imports System.IO
Imports DISCo.Module1

''' <summary>
''' Tests of the Config screen and of the admin screens opened from Main's menu. Each test starts
''' from Start() and checks results both on the forms and in the database through Db.
''' </summary>
Public Class ConfigTests
    <Fact>
    Public Sub SiteListQuestionsAndStationChoice()
        Start()
        ' A site's flags are 18 comma-separated entries, read as steps 1 to 18. "YY" marks a step
        ' asked for each family member instead of only the client.
        AddSite("North", "Y,Y,N,N,N,N,N,N,N,N,N,N,N,N,N,N,N,N")
        AddSite("South", "N,Y,Y,N,N,N,N,N,N,YY,N,N,N,N,N,N,N,N")
        Assert.Equal({"North", "South"}, Forms.Config.Site1.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToArray())
        ' The list follows the last site added. South's entries 2, 3 and 10 are on, so it shows
        ' Name, Address, and the per-member Ethnicity line for the YY at step 10.
        Assert.Equal({"Name", "Address", "Ethnicity - Collect for each family member"}, Forms.Config.QuesBox.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToArray())
        ' The chosen site is written to the serials row of this station's serial, which is what
        ' lets the next ConfigLoad pick it again.
        Assert.Equal(CLng(currsite), Db("SELECT currsite FROM serials WHERE serial=" & serial))
        ' The next start on this station chooses the same site again.
        Forms.Config.ConfigLoad()
        Assert.Equal("South", Forms.Config.Site1.Text)
        ' currtitle follows the site that ConfigLoad selects, so reloading also restores the
        ' title.
        Assert.Equal("South Title", currtitle)
    End Sub

    <Fact>
    Public Sub StartIsRefusedWithoutSiteOrButtons()
        Start()
        ' With no site in Site1, Start stops at its first check and Config stays up.
        Click(Forms.Config.Start1)
        Assert.Contains("Please choose a Data Collection Site", Said)
        ' Entries 5 and 14 are on, so Start also needs age buttons and income buttons; each
        ' missing set is reported in turn, ages first.
        AddSite("North", "N,N,N,N,Y,N,N,N,N,N,N,N,N,Y,N,N,N,N")
        Click(Forms.Config.Start1)
        Assert.Contains(Said, Function(s) s.StartsWith("You have chosen to collect Age data"))
        ' One filled age box is enough to pass the age check.
        Forms.ConfigAges.In1.Text = "0-5"
        Click(Forms.Config.Start1)
        Assert.Contains(Said, Function(s) s.StartsWith("You have chosen to collect Income data"))
        Forms.ConfigIncomes.In1.Text = "Under $1000"
        ' The date set on ColDate is packed into curdy as year, month and day digits, and into
        ' curmo as year and month only.
        Forms.Config.ColDate.SetDate(New Date(2024, 3, 7))
        Click(Forms.Config.Start1)
        Assert.Equal(20240307, curdy)
        Assert.Equal(202403, curmo)
        ' Once every check passes, Config hides and StartM opens.
        Assert.True(Forms.StartM.Visible)
        Assert.False(Forms.Config.Visible)
    End Sub

    <Fact>
    Public Sub ExitAsksFirst()
        Start()
        ' The queued No answers the exit question, so the program keeps running and Config stays
        ' visible.
        Answers.Enqueue(DialogResult.No)
        Click(Forms.Config.EX)
        Assert.Contains("Are you sure you want to exit?", Said)
        Assert.True(Forms.Config.Visible)
        ' The window's own close asks again after a No.
        Answers.Enqueue(DialogResult.No)
        ' Closing the window raises the same question as EX instead of closing at once.
        Forms.Config.Close()
        Assert.Equal(2, Said.FindAll(Function(s) s = "Are you sure you want to exit?").Count)
        Assert.True(Forms.Config.Visible)
    End Sub

    <Fact>
    Public Sub QuestionsAreSavedAndReadBack()
        Start()
        ' A site name typed on Config is saved as a new site.
        Forms.Config.Site1.Text = "East"
        Click(Forms.Main.QuestionsToolStripMenuItem)
        Forms.Questions.List1.SetItemChecked(1, True)
        Click(Forms.Questions.SaveBtn)
        ' The configs data is one "|"-separated string with each answer at a fixed field; ticking
        ' List1 item 1 sets field 5 to "Y".
        Assert.Equal("Y", Split(CStr(Db("SELECT data FROM configs WHERE name='East'")), "|")(5))
        AddSite("North", "N,N,N,N,N,N,N,N,N,N,N,N,N,N,N,N,N,N")
        Click(Forms.Main.QuestionsToolStripMenuItem)
        ' A tick not saved is asked about on Back.
        Click(Forms.Questions.List1)
        Click(Forms.Questions.BackAddr)
        Assert.Contains("Are you sure you want to exit without saving your changes?", Said)
        With Forms.Questions
            .List1.SetItemChecked(1, True)
            .List1.SetItemChecked(6, True)
            ' CB10 stores "YY" in field 10, the same per-member mark the site flags use for step
            ' 10.
            .CB10.Checked = True
            .List2.SetItemChecked(3, True)
            .RB2.Checked = True
            .RB4.Checked = True
            .RB7.Checked = True
            ' Cnum is saved apart from the site data, into the clientnum row with id 1.
            .Cnum.Text = "500"
            Click(.SaveBtn)
        End With
        Assert.Contains("Changes Saved", Said)
        Assert.Equal("500", Db("SELECT clientnum FROM clientnum WHERE id=1"))
        Dim data() As String = Split(CStr(Db("SELECT data FROM configs WHERE name='North'")), "|")
        Assert.Equal({"N", "Y", "YY", "Y", "FS", "Y"}, {data(4), data(5), data(10), data(16), data(37), data(40)})
        ' Fresh_Forms rebuilds the forms, so qload below must read every tick back from the
        ' database for the site named in Site1.
        Fresh_Forms()
        Forms.Config.Site1.Items.Add("North")
        Forms.Config.Site1.Text = "North"
        Forms.Questions.qload()
        Assert.True(Forms.Questions.List1.GetItemChecked(6))
        Assert.True(Forms.Questions.CB10.Checked)
        Assert.True(Forms.Questions.RB2.Checked And Forms.Questions.RB4.Checked And Not Forms.Questions.RB3.Checked)
        Assert.True(Forms.Questions.RB7.Checked)
        Assert.Equal("500", Forms.Questions.Cnum.Text)
        ' The next site loaded shows its own extra ticks.
        AddSite("South", "N,N,N,N,N,N,Y,N,N,N,N,N,N,N,N,N,N,N")
        Forms.Questions.qload()
        Assert.False(Forms.Questions.CB10.Checked)
    End Sub

    <Fact>
    Public Sub ChoicePantriesAddMarkSaveDelete()
        Start()
        ' Pantry categories are one "^"-separated string with empty slots; only the non-empty
        ' ones, Canned and Dairy, reach AddCatBox.
        Db("INSERT INTO pantry VALUES (1,'Canned^Dairy^^^^^^^^^^^^^','')")
        Click(Forms.Main.ChoicePantryToolStripMenuItem)
        With Forms.ChoiceList
            ' Add needs both an item and a category; each refusal leaves the choice table
            ' unchanged.
            Click(.Button1)
            Assert.Contains("You must enter a type of item in the Add Item Box", Said)
            .AddBox1.Text = "Beans"
            Click(.Button1)
            Assert.Contains("You must enter a category of food for your Item", Said)
            Assert.Equal({"Canned", "Dairy"}, .AddCatBox.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToArray())
            .AddCatBox.Text = "Canned"
            Click(.Button1)
            .AddBox1.Text = "Milk"
            .AddCatBox.Text = "Dairy"
            Click(.Button1)
            ' Only Beans is ticked, so saving writes sel "Y" for it and "N" for Milk.
            .CLBox.SetItemChecked(0, True)
            Click(.SaveButton)
            Assert.Equal("Y", Db("SELECT sel FROM choice WHERE item='Beans'"))
            Assert.Equal("N", Db("SELECT sel FROM choice WHERE item='Milk'"))
            ' Opened again, the screen lists each item once with its mark.
            Click(.BackAddr)
            ' Reopening reloads CLBox from the choice table, so it must not add the items a second
            ' time.
            Click(Forms.Main.ChoicePantryToolStripMenuItem)
            Assert.Equal({"Beans", "Milk"}, .CLBox.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToArray())
            Assert.True(.CLBox.GetItemChecked(0))
            .DeleteBox.Text = "Milk"
            Click(.DeleteButton)
            ' SQLite returns count(*) as a 64-bit integer, hence 0L.
            Assert.Equal(0L, Db("SELECT count(*) FROM choice WHERE item='Milk'"))
            Assert.Equal({"Beans"}, .CLBox.Items.Cast(Of Object).Select(Function(o) CStr(o)).ToArray())
        End With
        Click(Forms.Main.ClothingChoicePantryToolStripMenuItem)
        With Forms.ClothingChoice
            .AddBox1.Text = "Coat"
            Click(.Button1)
            Assert.Equal(0L, Db("SELECT count(*) FROM clothingchoice"))
            ' The clothing screen takes a typed category that is not in the pantry list.
            .AddCatBox.Text = "Winter"
            Click(.Button1)
            .CLBox.SetItemChecked(0, True)
            Click(.SaveButton)
            Assert.Equal("Y", Db("SELECT sel FROM clothingchoice WHERE item='Coat'"))
            Click(.BackAddr)
            Click(Forms.Main.ClothingChoicePantryToolStripMenuItem)
            Assert.Equal(1, .CLBox.Items.Count)
            .DeleteBox.Text = "Coat"
            Click(.DeleteButton)
            Assert.Equal(0L, Db("SELECT count(*) FROM clothingchoice"))
        End With
    End Sub

    <Fact>
    Public Sub SyncMergesBothDatabases()
        Start()
        ' A fresh folder named with a 32-digit GUID keeps separate runs from sharing the second
        ' database.
        Dim other As String = Path.Combine(Path.GetTempPath(), "disco-sync-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(other)
        ' MakeDb creates the second database in that folder; the connection string below points at
        ' its DISCodb.s3db file.
        MakeDb(other)
        ' The doubled quote is SQL escaping, so the sync is checked with names and addresses that
        ' hold apostrophes.
        Db("INSERT INTO db (date,time,client,stn,name,addr) VALUES (20240301,'10:00:00','1','5','Local Ann','King''s Rd')")
        ' MyConnString is switched for one insert into the other database and must be restored
        ' before the Sync screen runs.
        Dim mine As String = MyConnString
        MyConnString = "Data Source=" & Path.Combine(other, "DISCodb.s3db")
        Db("INSERT INTO db (date,time,client,stn,name,addr) VALUES (20240302,'11:00:00','2','6','Other Bob','O''Neil Ave')")
        MyConnString = mine
        Click(Forms.Main.SynchronizeDBToolStripMenuItem)
        Forms.Sync.SyncDb1.Text = other
        Answers.Enqueue(DialogResult.Yes)
        Click(Forms.Sync.Sync1)
        ' The merge goes both ways: the local row is added to the other database, and the other's
        ' row is read back here.
        Assert.Contains("Merge complete.  A total of 1 records were added to the other database", Said)
        Assert.Equal("Other Bob/O'Neil Ave", Db("SELECT name||'/'||addr FROM db WHERE client='2'"))
        MyConnString = "Data Source=" & Path.Combine(other, "DISCodb.s3db")
        Assert.Equal("Local Ann/King's Rd", Db("SELECT name||'/'||addr FROM db WHERE client='1'"))
        ' The other database ends with its own row plus the one copied, 2 in all.
        Assert.Equal(2L, Db("SELECT count(*) FROM db"))
        MyConnString = mine
        ' The temp folder itself holds no DISCodb.s3db, so Sync refuses it.
        Forms.Sync.SyncDb1.Text = Path.GetTempPath()
        Click(Forms.Sync.Sync1)
        Assert.Contains("Sorry, there is no DISCo Database at that location", Said)
    End Sub
End Class
