Imports System.IO
Imports DISCo.Module1

Public Class StartTests
    <Fact>
    Public Sub FreshDatabaseStartsTrialAndConfigShowsVersion()
        Start()
        ' A fresh database starts a 30-day trial and says so once at start.
        Assert.Contains(Said, Function(s) s.StartsWith("There are 30 days left"))
        Assert.Equal("Y", active)
        ' The first start writes ver row 2 and no row 3.
        Assert.NotNull(Db("SELECT version FROM ver WHERE id=2"))
        Assert.Null(Db("SELECT version FROM ver WHERE id=3"))
        Assert.Equal(ver, Forms.Config.Vers.Text)
        Assert.True(Forms.Main.ConfigMenu.Visible)
    End Sub

    <Fact>
    Public Sub OlderDatabaseIsBroughtUpToVersion4()
        ' Fresh gives an unstarted database, so it can be changed before Main's first show.
        Dim folder As String = Fresh()
        MyConnString = "Data Source=" & Path.Combine(folder, "DISCodb.s3db")
        ' Marks the database as version 3 and adds a row with a vq1 answer, which must survive the
        ' upgrade to 4.
        Db("UPDATE ver SET version='3' WHERE id=1")
        Db("INSERT INTO db (date,client,name,vq1) VALUES (20240307,'7','Ann','x')")
        Forms.Main.Show()
        Assert.Equal("4", Db("SELECT version FROM ver WHERE id=1"))
        Assert.Equal("Ann", Db("SELECT name FROM db WHERE client='7' AND vq1='x'"))
        ' The upgrade leaves no table named db2 behind.
        Assert.Null(Db("SELECT name FROM sqlite_master WHERE name='db2'"))
    End Sub

    <Fact>
    Public Sub ExpiredTrialHidesStartAndMenus()
        Dim folder As String = Fresh()
        MyConnString = "Data Source=" & Path.Combine(folder, "DISCodb.s3db")
        ' With this value in ver row 2, the start reports an expired trial.
        Db("INSERT INTO ver VALUES (2,12345)")
        Forms.Main.Show()
        Assert.Contains(Said, Function(s) s.StartsWith("Trial Expired!"))
        Assert.False(Forms.Config.Start1.Visible)
        Assert.False(Forms.Main.ConfigMenu.Visible)
        Assert.False(Forms.Main.ReportsMenu.Visible)
    End Sub

    <Fact>
    Public Sub NoDatabaseWarnsAndOffersProfileOnly()
        ' The data folder exists but holds no database file.
        Fresh(withDb:=False)
        Forms.Main.Show()
        Assert.Equal("Y", nodb)
        Assert.Contains("Warning - No database found to connect to", Said)
        Assert.False(Forms.Config.Start1.Visible)
        ' Profile stays available, while Start and the other menus stay hidden.
        Assert.True(Forms.Main.ProfileToolStripMenuItem.Available)
    End Sub
End Class
