Imports System.IO
Imports System.Data.SQLite.SQLiteConnection
Imports System.Data.SQLite
Imports Microsoft.Office.Interop

''' <summary>
''' Main is the MDI container: at load it finds the data folder and database, brings the schema up
''' to date, makes the child forms its MDI children and shows Config; each menu handler then swaps
''' Config for another child form.
''' </summary>
Public Class Main
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Both exit paths in this form, this one and the software update, set cf to vbYes before
        ' calling Application.Exit.
        cf = vbYes
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Order matters here: the paths must be worked out and MyConnString set before checkver, which
    ''' connects with it, and every child form must get its MdiParent before anything is shown.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim serverver As Integer
        Dim cdir As String
        serverver = Environment.OSVersion.Version.Major
        ' Both branches pick the same LocalApplicationData folder, so only the check below for the
        ' installed executable changes cdir.
        If serverver = 6 Then
            cdir = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        Else
            cdir = System.Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        End If
        ' If the executable is found at that Program Files path, the data folder is placed under
        ' Program Files instead of under the user's local application data.
        If My.Computer.FileSystem.FileExists("c:\Program Files\DISCO\DISCO.exe") Then
            cdir = "c:\Program Files"
        End If

        nodb = ""
        dbdir = ""
        dir = cdir & "\DISCo"
        serfi = dir & "\serial.txt"
        dirfi = dir & "\dbdir.txt"
        ' When dbdir.txt exists, only its first line is read, and it names the folder that holds
        ' the database; a missing file leaves dbdir empty.
        If My.Computer.FileSystem.FileExists(dirfi) = True Then
            Dim dbdfi As New StreamReader(dirfi)
            dbdir = dbdfi.ReadLine
            dbdfi.Close()
        End If

        ' For example, with dbdir "D:\Data" the source is "D:\Data\DISCodb.s3db"; with an empty
        ' dbdir the database file is looked for in dir itself.
        If dbdir <> "" Then
            MyConnString = "Data Source=" & dbdir & "\DISCodb.s3db"
        Else
            MyConnString = "Data Source=" & dir & "\DISCodb.s3db"
        End If
        ' checkver sets nodb to "Y" when no database answers, and to "N" otherwise, after applying
        ' any schema upgrades.
        checkver()

        Config.MdiParent = Me
        SiteName.MdiParent = Me
        StartM.MdiParent = Me
        Addr.MdiParent = Me
        NameScr.MdiParent = Me
        ChoiceList.MdiParent = Me
        Clothing.MdiParent = Me
        Done.MdiParent = Me
        Education.MdiParent = Me
        Eth.MdiParent = Me
        FamType.MdiParent = Me
        FoodScrn.MdiParent = Me
        Hisp.MdiParent = Me
        Housing.MdiParent = Me
        Inc.MdiParent = Me
        Inclvl.MdiParent = Me
        Ppl.MdiParent = Me
        SearchForm.MdiParent = Me
        StartM.MdiParent = Me
        Summary.MdiParent = Me
        YNpg.MdiParent = Me
        DistSites.MdiParent = Me
        ConfigAges.MdiParent = Me
        ConfigIncomes.MdiParent = Me
        ConfigFood.MdiParent = Me
        Questions.MdiParent = Me
        Reports.MdiParent = Me
        Profile.MdiParent = Me
        FoodScrn.MdiParent = Me
        Clothing.MdiParent = Me
        ClothingChoice.MdiParent = Me
        PantryPrint.MdiParent = Me
        ReportsSH.MdiParent = Me
        CountyDB.MdiParent = Me
        SS.MdiParent = Me
        Sync.MdiParent = Me
        Services.MdiParent = Me
        ServicesPrint.MdiParent = Me
        ' pantrycfg is cleared at startup, so it starts as Nothing for the other forms that use
        ' it.
        pantrycfg = Nothing
        ' Config is the first screen shown, with the global ver value in its version box.
        Config.Vers.Text = ver
        Config.Show()
        Dim str2 As String = "C"
        ' This WMI query reads the volume serial number of drive C:, and the code stores it in
        ' SerialNumber as a string.
        Dim disk As New System.Management.ManagementObject("win32_logicaldisk.deviceid=""" & str2 & ":""")
        disk.Get()
        SerialNumber = disk("VolumeSerialNumber").ToString
    End Sub

    Private Sub AgesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgesToolStripMenuItem.Click
        ' Like most handlers below, this hides Config and shows one child form, then calls that
        ' form's own load routine; some handlers call the load routine before Show instead of
        ' after it.
        Config.Hide()
        ConfigAges.Show()
        ConfigAges.CAload()
    End Sub

    Private Sub IncomeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncomeToolStripMenuItem.Click
        Config.Hide()
        ConfigIncomes.Show()
        ConfigIncomes.CIload()
    End Sub

    Private Sub FoodPantryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FoodPantryToolStripMenuItem.Click
        Config.Hide()
        ConfigFood.Show()
        ConfigFood.CFload()
    End Sub

    Private Sub ChoicePantryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChoicePantryToolStripMenuItem.Click
        Config.Hide()
        ChoiceList.Show()
        ChoiceList.CLload()
    End Sub

    Private Sub DistributionSitesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DistributionSitesToolStripMenuItem.Click
        Config.Hide()
        DistSites.loaddistsites()
        DistSites.Show()
    End Sub

    Private Sub SoftwareUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoftwareUpdateToolStripMenuItem.Click
        ' tf is left empty on success and set to "Yes" only when the download throws, so it
        ' decides whether the new program is started.
        Dim ourl, tf As String
        tf = ""
        ourl = dir & "\Update.exe"
        Try
            ' The arguments are source, destination, no user name or password, show a progress
            ' dialog, a 500 ms connection timeout, and overwrite any existing Update.exe in dir.
            My.Computer.Network.DownloadFile("http://www.updates.example/DISCo/Update.exe", ourl, "", "", True, 500, True)
        Catch Ex As Exception
            MsgBox("Could not download Update Software.  Check Internet connection." & Ex.Message)
            tf = "Yes"
        End Try

        ' Only after a good download is Update.exe started and this program closed; on failure the
        ' message box is the only effect and the program keeps running.
        If tf <> "Yes" Then
            cf = vbYes
            System.Diagnostics.Process.Start(ourl)
            Application.Exit()
        End If

    End Sub

    Private Sub QuestionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuestionsToolStripMenuItem.Click
        ' Questions are configured per site, so an empty Site1 box on Config blocks the form and
        ' Config stays visible.
        If Config.Site1.Text = "" Then
            MsgBox("You must create or select a Data Collection Site before configuring questions!")
        Else
            Config.Hide()
            Questions.qload()
            Questions.Show()
        End If
    End Sub

    Private Sub ClothingChoicePantryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClothingChoicePantryToolStripMenuItem.Click
        Config.Hide()
        ClothingChoice.CLload()
        ClothingChoice.Show()
    End Sub

    Private Sub CreateReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateReportToolStripMenuItem.Click
        Config.Hide()
        Reports.reportsld()
        Reports.Show()
    End Sub

    Private Sub AgencyProfileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgencyProfileToolStripMenuItem.Click
        Config.Hide()
        Profile.Show()
        Profile.Prload()
    End Sub

    Private Sub PantryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PantryToolStripMenuItem.Click
        Config.Hide()
        ConfigFood.Show()
        ConfigFood.CFload()
    End Sub

    Private Sub SecondHarvestReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondHarvestReportToolStripMenuItem.Click
        Config.Hide()
        ReportsSH.reportsld()
        ReportsSH.Show()
    End Sub

    Private Sub NewCountyDBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewCountyDBToolStripMenuItem.Click
        Config.Hide()
        CountyDB.cdbld()
        CountyDB.Show()
    End Sub

    Private Sub ExcelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExcelToolStripMenuItem.Click

    End Sub

    Private Sub ServicesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ServicesToolStripMenuItem.Click
        Config.Hide()
        Services.Show()
    End Sub

    Private Sub ProfileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProfileToolStripMenuItem.Click
        Config.Hide()
        Profile.Show()
        Profile.Prload()
    End Sub

    Private Sub SynchronizeDBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SynchronizeDBToolStripMenuItem.Click
        Config.Hide()
        Sync.Show()
    End Sub

    ''' <summary>
    ''' Reads the schema version from the ver table and applies each upgrade step the database still
    ''' needs, in order. A failed open or query counts as version 0, which means no database.
    ''' </summary>
    Private Sub checkver()
        Dim ver As Integer
        Dim MyConn As New System.Data.SQLite.SQLiteConnection(MyConnString)

        Try
            MyConn.Open()
            sqlQRY = "SELECT version FROM ver WHERE id=1;"
            cmd = New System.Data.SQLite.SQLiteCommand(sqlQRY, MyConn)
            ' ExecuteScalar returns the version column, which the upgrade to 3 stores as VARCHAR,
            ' and it is converted to Integer on assignment; any exception falls to ver = 0.
            ver = cmd.ExecuteScalar
        Catch ex As Exception
            ver = 0
        End Try

        ' On version 0 the method warns and returns before any upgrade, leaving nodb as "Y" for
        ' the rest of the program.
        If ver = 0 Then
            MyConn.Close()
            nodb = "Y"
            MsgBox("Warning - No database found to connect to")
            Exit Sub
        End If

        ' The same command is run again as a reader; Val turns the stored text into a number, for
        ' example "3" becomes 3.
        rdr = cmd.ExecuteReader
        rdr.Read()
        ver = Val(rdr.GetValue(0))
        rdr.Close()
        MyConn.Close()
        nodb = "N"

        If nodb = "N" Then
            ' The local ver is never updated inside these blocks, so they cascade: a database at
            ' version 1 runs the upgrades to 2, 3 and 4 in turn, while one at version 3 runs only
            ' the upgrade to 4.
            If ver < 2 Then
                ' SQLite's ALTER TABLE cannot change columns, so db is rebuilt: rename the old
                ' table, create the new layout, copy rows across, then drop the old table.
                rows = sqry("ALTER TABLE db RENAME TO db2;")

                rows = sqry("CREATE TABLE [db] ([id] INTEGER NOT NULL PRIMARY KEY AUTOINCREMENT,[date] int(11) DEFAULT ('NULL'),[time] time DEFAULT ('NULL'),[client] varchar(20) DEFAULT ('NULL'),[site] int(11) DEFAULT ('NULL'),[stn] int(11) DEFAULT ('NULL'),[homeless] varchar(2) DEFAULT ('NULL'),[name] varchar(45) DEFAULT ('NULL'),[housenum] varchar(10) DEFAULT ('NULL'),[addr] varchar(50) DEFAULT ('NULL'),[apt] varchar(10) DEFAULT ('NULL'),[city] varchar(30) DEFAULT ('NULL'),[zip] varchar(9) DEFAULT ('NULL'),[censustract] varchar(15) DEFAULT ('NULL'),[hhsize] varchar(2) DEFAULT ('NULL'),[age] varchar(120) DEFAULT ('NULL'),[sex] varchar(50) DEFAULT ('NULL'),[healthins] varchar(2) DEFAULT ('NULL'),[disabled] varchar(2) DEFAULT ('NULL'),[foodstamps] varchar(2) DEFAULT ('NULL'),[hisp] varchar(2) DEFAULT ('NULL'),[ethnicity] varchar(2) DEFAULT ('NULL'),[education] varchar(2) DEFAULT ('NULL'),[famty] varchar(2) DEFAULT ('NULL'),[incsrc] varchar(2) DEFAULT ('NULL'),[income] varchar(20) DEFAULT ('NULL'),[housing] varchar(2) DEFAULT ('NULL'),[wic] varchar(2) DEFAULT ('NULL'),[esgsubpop] varchar(20) DEFAULT ('NULL'),[fhh] varchar(2) DEFAULT ('NULL'),[sp1] varchar(30) DEFAULT ('NULL'),[sp2] varchar(30) DEFAULT ('NULL'),[vq1] varchar(30) DEFAULT ('NULL'),[vq2] varchar(30) DEFAULT ('NULL'),[vq3] varchar(30) DEFAULT ('NULL'),[vq4] varchar(30) DEFAULT ('NULL'),[vq5] varchar(30) DEFAULT ('NULL'),[vq6] varchar(30) DEFAULT ('NULL'),[vq7] varchar(30) DEFAULT ('NULL'),[type] varchar(2) DEFAULT ('NULL'),[refer] INTEGER(5) DEFAULT ('NULL'),[items] text DEFAULT ('NULL'));")

                ' The copy is by position, so the old vq4 through vq10 land in the new vq1 through
                ' vq7; id is copied too, so existing row ids are kept.
                rows = sqry("INSERT INTO db(id,date,time,client,site,stn,homeless,name,housenum,addr,apt,city,zip,censustract,hhsize,age,sex,healthins,disabled,foodstamps,hisp,ethnicity,education,famty,incsrc,income,housing,wic,esgsubpop,fhh,sp1,sp2,vq1,vq2,vq3,vq4,vq5,vq6,vq7,type,refer,items) SELECT id,date,time,client,site,stn,homeless,name,housenum,addr,apt,city,zip,censustract,hhsize,age,sex,healthins,disabled,foodstamps,hisp,ethnicity,education,famty, incsrc, income, Housing, wic, esgsubpop, fhh, sp1, sp2, vq4, vq5, vq6, vq7, vq8, vq9, vq10, type, refer, items FROM db2;")

                rows = sqry("DROP TABLE db2;")

                ' The index is created only after db2 is dropped, because an index on the renamed
                ' table keeps its name until that table is gone.
                rows = sqry("CREATE INDEX [IDX_DB_] ON [db] ([date] ASC, [housenum] ASC, [addr] ASC, [apt] ASC, [city] ASC);")

                ' The upgrade to 2 also gives the pantry table a type column.
                rows = sqry("ALTER TABLE pantry ADD type VARCHAR(10)")

                ' Each step writes its own version number as soon as it finishes, so the stored
                ' version records the last step that ran.
                rows = sqry("UPDATE ver SET version='2' WHERE id='1';")
            End If
            If ver < 3 Then

                ' The ver table is rebuilt the same way, so that version becomes a VARCHAR(50)
                ' column; its id and version rows are copied unchanged.
                rows = sqry("ALTER TABLE ver RENAME TO ver2;")
                rows = sqry("CREATE TABLE [ver] ([id] INTEGER(2),[version] VARCHAR(50));")
                rows = sqry("INSERT INTO ver(id,version) SELECT id,version FROM ver2;")
                rows = sqry("DROP TABLE ver2;")
                rows = sqry("UPDATE ver SET version='3' WHERE id='1';")
            End If

            If ver < 4 Then
                ' This rebuild keeps every column name of the version 2 layout, but the time
                ' column becomes varchar(8) instead of time.
                rows = sqry("ALTER TABLE db RENAME TO db2;")

                rows = sqry("CREATE TABLE [db] ([id] INTEGER NOT NULL PRIMARY KEY AUTOINCREMENT,[date] int(11) DEFAULT ('NULL'),[time] varchar(8) DEFAULT ('NULL'),[client] varchar(20) DEFAULT ('NULL'),[site] int(11) DEFAULT ('NULL'),[stn] int(11) DEFAULT ('NULL'),[homeless] varchar(2) DEFAULT ('NULL'),[name] varchar(45) DEFAULT ('NULL'),[housenum] varchar(10) DEFAULT ('NULL'),[addr] varchar(50) DEFAULT ('NULL'),[apt] varchar(10) DEFAULT ('NULL'),[city] varchar(30) DEFAULT ('NULL'),[zip] varchar(9) DEFAULT ('NULL'),[censustract] varchar(15) DEFAULT ('NULL'),[hhsize] varchar(2) DEFAULT ('NULL'),[age] varchar(120) DEFAULT ('NULL'),[sex] varchar(50) DEFAULT ('NULL'),[healthins] varchar(2) DEFAULT ('NULL'),[disabled] varchar(2) DEFAULT ('NULL'),[foodstamps] varchar(2) DEFAULT ('NULL'),[hisp] varchar(2) DEFAULT ('NULL'),[ethnicity] varchar(2) DEFAULT ('NULL'),[education] varchar(2) DEFAULT ('NULL'),[famty] varchar(2) DEFAULT ('NULL'),[incsrc] varchar(2) DEFAULT ('NULL'),[income] varchar(20) DEFAULT ('NULL'),[housing] varchar(2) DEFAULT ('NULL'),[wic] varchar(2) DEFAULT ('NULL'),[esgsubpop] varchar(20) DEFAULT ('NULL'),[fhh] varchar(2) DEFAULT ('NULL'),[sp1] varchar(30) DEFAULT ('NULL'),[sp2] varchar(30) DEFAULT ('NULL'),[vq1] varchar(30) DEFAULT ('NULL'),[vq2] varchar(30) DEFAULT ('NULL'),[vq3] varchar(30) DEFAULT ('NULL'),[vq4] varchar(30) DEFAULT ('NULL'),[vq5] varchar(30) DEFAULT ('NULL'),[vq6] varchar(30) DEFAULT ('NULL'),[vq7] varchar(30) DEFAULT ('NULL'),[type] varchar(2) DEFAULT ('NULL'),[refer] INTEGER(5) DEFAULT ('NULL'),[items] text DEFAULT ('NULL'));")

                ' Unlike the upgrade to 2, columns map by the same name here, vq1 to vq1 through
                ' vq7 to vq7.
                rows = sqry("INSERT INTO db(id,date,time,client,site,stn,homeless,name,housenum,addr,apt,city,zip,censustract,hhsize,age,sex,healthins,disabled,foodstamps,hisp,ethnicity,education,famty,incsrc,income,housing,wic,esgsubpop,fhh,sp1,sp2,vq1,vq2,vq3,vq4,vq5,vq6,vq7,type,refer,items) SELECT id,date,time,client,site,stn,homeless,name,housenum,addr,apt,city,zip,censustract,hhsize,age,sex,healthins,disabled,foodstamps,hisp,ethnicity,education,famty, incsrc, income, Housing, wic, esgsubpop, fhh, sp1, sp2, vq1, vq2, vq3, vq4, vq5, vq6, vq7, type, refer, items FROM db2;")

                rows = sqry("DROP TABLE db2;")

                rows = sqry("CREATE INDEX [IDX_DB_] ON [db] ([date] ASC, [housenum] ASC, [addr] ASC, [apt] ASC, [city] ASC);")

                ' After this step a database reports version 4, and later starts skip all three
                ' upgrade blocks.
                rows = sqry("UPDATE ver SET version='4' WHERE id='1';")
            End If
        End If
    End Sub
End Class
