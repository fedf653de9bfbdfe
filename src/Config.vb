' Drives the setup screen that gates and starts a data-collection session. On load it works out an
' activation or trial state from the ver table, then loads this computer's serial, its current
' site and that site's question settings into shared globals such as qlist, currsite and
' currtitle. The site combo box and its change handler read the pipe-separated data column of
' configs, and the handler writes the chosen site back to serials so the next load starts on it.
' Start1 checks that the age and income buttons are configured when those questions are on, turns
' the collection date into yyyyMM and yyyyMMdd numbers, hides the form and hands control to
' findnext.
Imports STRGS = Microsoft.VisualBasic.Strings
Imports System.IO
Imports System.IO.TextWriter
Imports System.Text.ASCIIEncoding
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.SQLite
Imports Microsoft.Office.Interop

Public Class Config
    ''' <summary>
    ''' One connection serves every method on this form; each query opens it and closes it again, so
    ''' each step leaves it closed for the next one.
    ''' </summary>
    Dim MyConnection As SQLiteConnection = New SQLiteConnection(MyConnString)
    ''' <summary>
    ''' Scratch text for building one QuesBox entry.
    ''' </summary>
    Dim qq As String
    Private Sub Start1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start1.Click
        If Site1.Text = "" Then MsgBox("Please choose a Data Collection Site") : Exit Sub
        ' When either age question is switched on, at least one of the nine age buttons must have
        ' text, or the session cannot start.
        If (qlist(5) = "Y" Or qlist(6) = "Y") And (ConfigAges.In1.Text = Nothing And ConfigAges.In2.Text = Nothing And ConfigAges.In3.Text = Nothing And ConfigAges.In4.Text = Nothing And ConfigAges.In5.Text = Nothing And ConfigAges.In6.Text = Nothing And ConfigAges.In7.Text = Nothing And ConfigAges.In8.Text = Nothing And ConfigAges.In9.Text = Nothing) Then
            Select Case MsgBox("You have chosen to collect Age data, but have not configured your Age buttons.  Select 'Ages' from the Configure menu at the top of the page")
                Case Else
                    Exit Sub
            End Select
        End If
        ' Income needs text on In1 or In7 before a session can start.
        If qlist(14) = "Y" And (ConfigIncomes.In1.Text = Nothing And ConfigIncomes.In7.Text = Nothing) Then
            Select Case MsgBox("You have chosen to collect Income data, but have not configured your Income buttons.  Select 'Income' from the Configure menu at the top of the page")
                Case Else
                    Exit Sub
            End Select
        End If
        ' A date picked in ColDate replaces today's date.
        If Not coldt = Nothing Then curdt = coldt
        Dim strDay As String()
        ' The date is split as month/day/year, so strDay(0) is the month, strDay(1) the day and
        ' strDay(2) the year.
        strDay = Split(curdt, "/")
        If Len(strDay(0)) = 1 Then strDay(0) = "0" & strDay(0)
        If Len(strDay(1)) = 1 Then strDay(1) = "0" & strDay(1)
        ' Single digits are padded first, so month 3 and day 7 give curmo as the year followed by
        ' 03, and curdy as that value followed by 07.
        curmo = CInt(strDay(2) & strDay(0))
        curdy = CInt(curmo & strDay(1))
        Hide()
        ' The question position is reset to 0 before findnext runs, so each session begins from
        ' the start.
        curq = 0
        findnext()
    End Sub

    Private Sub Config_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' An empty cf means ask. A reply of No cancels the close; it is cleared once
        ' this close is over, so the next close asks again. EX clears cf so the question is always
        ' asked from the button.
        If cf = "" Then cf = MsgBox("Are you sure you want to exit?", MsgBoxStyle.YesNo, "Exit?")
        If cf = vbNo Then
            e.Cancel = True
            BeginInvoke(New MethodInvoker(Sub() cf = ""))
        Else
            ' Any answer other than No ends the whole application, not just this form.
            Application.Exit()
        End If
    End Sub

    Private Sub EX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EX.Click
        cf = ""
        Close()
    End Sub

    Private Sub Config_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Questions 0, 34 and 37 are turned on whatever the site configuration says.
        qlist(0) = "Y"
        qlist(34) = "Y"
        qlist(37) = "Y"
        numson = "Y" 'Each and every family member must be counted, so the question about how many on the sheet is irrelevant.
        curdt = DateValue(Now)
        active = "N"
        Dim DecSer, SqlQ, Tmon As String
        Dim SqlQMon, RdrMon, curyr, chk, curmon, Tdays, Td As Long

        ' nodb of "N" means a database is available; otherwise the else branch hides the database
        ' features and shows only Profile.
        If nodb = "N" Then
            'find trial value and compare, etc.
            MyConnection.Open()
            sqlQRY = "SELECT id,version FROM ver WHERE id=3;"
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            ' ExecuteScalar returns the first column of the first row, which is the id, so chk is
            ' positive only when a row with id 3 exists.
            chk = cmd.ExecuteScalar
            If chk > 0 Then
                rdr = cmd.ExecuteReader
                rdr.Read()
                SqlQMon = rdr.GetValue(1)
                DecSer = Crypto.Decrypt(TextBox1.Text, "DISCo1")
                MsgBox(DecSer & " - " & SerialNumber)
                If DecSer = SerialNumber Then MsgBox("Match")
                ' A row with id 3 sets active to "D", which skips the trial check and later hides
                ' the Activate Software menu item.
                active = "D"
            Else
                active = "N"
            End If
            MyConnection.Close()
            If active = "N" Then
                MyConnection.Open()
                sqlQRY = "SELECT id,version FROM ver WHERE id=2;"
                cmd = New SQLiteCommand(sqlQRY, MyConnection)
                chk = cmd.ExecuteScalar
                If chk > 0 Then
                    rdr = cmd.ExecuteReader
                    rdr.Read()
                    SqlQMon = rdr.GetValue(1)
                Else
                    ' The first time, today's yyyyMMdd digits d1 to d8 are reordered as d2 d4 d6
                    ' d8 d1 d3 d5 d7, multiplied by 6973 and stored as row 2.
                    SqlQ = Format(Now, "yyyyMMdd")
                    Tmon = Mid(SqlQ, 2, 1) & Mid(SqlQ, 4, 1) & Mid(SqlQ, 6, 1) & Mid(SqlQ, 8, 1) & Mid(SqlQ, 1, 1) & Mid(SqlQ, 3, 1) & Mid(SqlQ, 5, 1) & Mid(SqlQ, 7, 1)
                    SqlQMon = Val(Tmon) * 6973
                    rows = sqry("INSERT INTO ver VALUES (2," & SqlQMon & ");")
                End If
                MyConnection.Close()
                curmon = Val(Format(Now, "yyyyMMdd"))
                ' The stored value must be an exact multiple of 6973; any other value is reported
                ' as an expired trial.
                RdrMon = SqlQMon / 6973
                If RdrMon * 6973 = SqlQMon Then
                    ' Padding with zeros and keeping the last eight characters puts back a leading
                    ' zero that Val dropped when the value was stored.
                    SqlQ = "0000000" & RdrMon.ToString
                    curyr = SqlQ.Length
                    SqlQ = Mid(SqlQ, (curyr - 7))
                    ' Reading positions 5,1,6,2,7,3,8,4 undoes the earlier reorder and gives the
                    ' starting yyyyMMdd number again.
                    Tmon = Mid(SqlQ, 5, 1) & Mid(SqlQ, 1, 1) & Mid(SqlQ, 6, 1) & Mid(SqlQ, 2, 1) & Mid(SqlQ, 7, 1) & Mid(SqlQ, 3, 1) & Mid(SqlQ, 8, 1) & Mid(SqlQ, 4, 1)
                    RdrMon = Val(Tmon)
                    Tdays = curmon - RdrMon
                    ' Subtracting two yyyyMMdd numbers gives days within one month, but a month
                    ' change adds 100; taking off 70 counts it as 30 days, so day 5 to day 10 of
                    ' the next month gives 105, then 35. The 8800 step deals the same way with a
                    ' change of year.
                    If Tdays > 100 Then Tdays = Tdays - 70
                    If Tdays > 8800 Then Tdays = Tdays - 8800
                    ' Td is the number of trial days left out of 30; only a positive result sets
                    ' active to "Y".
                    Td = 30 - Tdays
                    If Td > 0 Then
                        MsgBox("There are " & Td & " days left on your 30 day trial.  Select Activate Software from the Tools Dropdown to activate this software.")
                        active = "Y"
                    Else
                        MsgBox("Trial Expired! Select Activate Software from the Tools Dropdown to activate this software.")
                    End If
                Else
                    MsgBox("Trial Expired! Select Activate Software from the Tools Dropdown to activate this software. IC")
                End If
            End If
            If Not active = "N" Then
                Try
                    MyConnection.Open()
                    ' The first row of an ascending sort gives the smallest zip and the first row
                    ' of a descending sort gives the largest.
                    sqlQRY = "SELECT zip FROM addr where 1 ORDER BY zip ASC;"
                    cmd = New SQLiteCommand(sqlQRY, MyConnection)
                    rdr = cmd.ExecuteReader
                    rdr.Read()
                    zipmin = rdr.GetValue(0)
                    MyConnection.Close()
                    MyConnection.Open()
                    sqlQRY = "SELECT zip FROM addr where 1 ORDER BY zip DESC;"
                    cmd = New SQLiteCommand(sqlQRY, MyConnection)
                    rdr = cmd.ExecuteReader
                    rdr.Read()
                    zipmax = rdr.GetValue(0)
                    MyConnection.Close()
                    ConfigLoad()
                Catch q As Exception
                    MyConnection.Close()
                    MsgBox(q.Message)
                End Try
                If active = "D" Then
                    Main.ActivateSoftwareToolStripMenuItem.Visible = False
                End If
            Else
                Start1.Visible = False
                AddEdit.Visible = False
                Main.ConfigMenu.Visible = False
                Main.ReportsMenu.Visible = False
                Main.NewCountyDBToolStripMenuItem.Visible = False
            End If
        Else
            Start1.Visible = False
            AddEdit.Visible = False
            Main.ConfigMenu.Visible = False
            Main.ReportsMenu.Visible = False
            Main.NewCountyDBToolStripMenuItem.Visible = False
            Main.ProfileToolStripMenuItem.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Fills the site list and question list and loads the per-form settings, in this order:
    ''' serial, current site, site list, that site's questions, distribution sites, then each
    ''' configuration form.
    ''' </summary>
    Sub ConfigLoad()
        Dim cmd As New SQLiteCommand
        Dim tot As Integer
        Dim i As Integer
        Dim str(50) As String
        Main.ConfigMenu.Visible = True
        Site1.Items.Clear()
        Site1.Text = ""
        Dim serdat As String = ""
        serial = 0

        ' A serial saved in serfi is reused, so a computer keeps the same serial across runs.
        If My.Computer.FileSystem.FileExists(serfi) Then
            Dim SR As New System.IO.StreamReader(serfi)
            serial = SR.ReadLine()
            SR.Close()
        End If
        If serial = 0 Then
            MyConnection.Open()
            sqlQRY = "SELECT serial FROM serials WHERE 1"
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            serial = 99999 'One non existent
            Dim sadd As Integer = 0
            Dim myint As Integer = 0
            Do While True
                Randomize()
                ' Draws fall in 0 to 89326. After the inner loop, myint equals serial only when
                ' some row matched, and then another number is drawn.
                serial = Int(Rnd() * 89327)
                ' Each draw is checked against every row.
                rdr = cmd.ExecuteReader
                While rdr.Read
                    myint = rdr.GetInt32(0)
                    If myint = serial Then Exit While
                End While
                rdr.Close()
                If Not myint = serial Then Exit Do
                sadd = sadd + 1
                ' After 30 matching draws the search stops and the last draw is used even though
                ' it already exists.
                If sadd >= 30 Then Exit Do
            Loop
            MyConnection.Close()
            If sadd >= 30 Then
                MsgBox("Error - could not find unique serial number for this computer.  Using duplicate of " & serial)
            Else
                rows = sqry("INSERT INTO serials VALUES (NULL," & serial & ",0);")
            End If
            ' The serial is written to serfi even when it is a duplicate, so later loads skip this
            ' search.
            Dim SW As New System.IO.StreamWriter(serfi)
            SW.WriteLine(serial)
            SW.Close()
        End If

        MyConnection.Open()
        sqlQRY = "SELECT currsite FROM serials WHERE serial=" & serial & ";"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        rdr = cmd.ExecuteReader
        rdr.Read()
        ' A NULL currsite is stored as 0, so the lookup below always has a number to use.
        If DBNull.Value.Equals(rdr.GetValue(0)) Then
            currsite = 0
            cmd = New SQLiteCommand("UPDATE serials SET currsite=0 WHERE serial=@serial;", MyConnection)
            cmd.Parameters.AddWithValue("@serial", serial)
            rows = cmd.ExecuteNonQuery()
        Else
            currsite = rdr.GetValue(0)
        End If
        MyConnection.Close()
        'Loop through and load combo box for data collection site
        MyConnection.Open()
        sqlQRY = "SELECT id,name FROM configs WHERE 1;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        ' tot is the first row's id, so the list is filled only when a first row exists with a
        ' positive id.
        tot = cmd.ExecuteScalar
        If tot > 0 Then
            rdr = cmd.ExecuteReader
            While rdr.Read
                Site1.Items.Add(rdr.GetValue(1))
            End While
        End If
        MyConnection.Close()
        MyConnection.Open()
        sqlQRY = "SELECT id,data FROM configs WHERE id=@id;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@id", currsite)
        tot = cmd.ExecuteScalar
        If tot > 0 Then
            rdr = cmd.ExecuteReader
            rdr.Read()
            ' The data column is pipe-separated: field 0 is the site name shown in Site1, 2 is the
            ' title, 3 is sptitle, and fields 4 to 33 feed qlist(1) to qlist(30).
            str = Split(rdr.GetString(1), "|")
            currtitle = str(2)
            serdat = str(0)
            sptitle = str(3)
            For i = 1 To 30
                qlist(i) = str(i + 3)
            Next i
        End If
        QuesBox.Items.Clear()
        For i = 1 To queslist.Count
            ' The first character of a question's field turns it on; a second "Y" marks it as
            ' asked for each family member.
            If Mid(str(i + 3), 1, 1) = "Y" Then
                'I don't want to show all, just some
                qq = queslist(i)
                If Mid(str(i + 3), 2, 1) = "Y" Then qq = qq & " - Collect for each family member"
                QuesBox.Items.Add(qq)
            End If
        Next i
        MyConnection.Close()
        Site1.Text = serdat
        qwert = "N"
        MyConnection.Open()
        sqlQRY = "SELECT * FROM distsites2 WHERE 1"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        tot = cmd.ExecuteScalar
        If tot > 0 Then
            rdr = cmd.ExecuteReader
            While rdr.Read
                ' Each distribution site is listed as its first column, a close bracket, then the
                ' next three columns joined by dashes.
                Done.ChooseBox.Items.Add(rdr.GetValue(0) & ") " & rdr.GetValue(1) & "-" & rdr.GetValue(2) & "-" & rdr.GetValue(3))
            End While
        End If
        MyConnection.Close()

        ' Each configuration form is loaded and then saved straight away, so its stored values
        ' match what it now shows.
        Questions.qload()
        ConfigAges.loadages()
        ConfigAges.saveages()
        ConfigIncomes.loadincs()
        ConfigIncomes.saveincs()
        ConfigFood.loadfood()
        ConfigFood.savefood()
        Services.loadserv()
        Services.saveserv()
        Profile.Prload()
        Main.ConfigMenu.Visible = True

    End Sub

    Private Sub Site1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Site1.SelectedIndexChanged
        Dim str As String()
        MyConnection.Open()
        sqlQRY = "SELECT data,id FROM configs WHERE name=@name;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@name", Site1.Text)
        rdr = cmd.ExecuteReader
        rdr.Read()
        str = Split(rdr.GetString(0), "|")
        ' The selected site becomes currsite and its title and question flags replace those loaded
        ' earlier.
        currsite = rdr.GetInt16(1)
        currtitle = str(2)
        sptitle = str(3)
        For i As Integer = 1 To 30
            qlist(i) = str(i + 3)
        Next i
        QuesBox.Items.Clear()
        For i As Integer = 1 To queslist.Count
            If Mid(str(i + 3), 1, 1) = "Y" Then
                'I don't want to show all, just some
                qq = queslist(i)
                If Mid(str(i + 3), 2, 1) = "Y" Then qq = qq & " - Collect for each family member"
                QuesBox.Items.Add(qq)
            End If
        Next i
        MyConnection.Close()
        ' qlist(35) and qlist(36) come from fields 37 and 40 of the site data, outside the 4 to 33
        ' range copied above.
        If Not str(37) = "N" And Not str(37) = Nothing Then qlist(35) = "Y" Else qlist(35) = "N" 'The question that asks about food stamps
        If str(40) = "Y" Then qlist(36) = "Y" Else qlist(36) = "N"
        ' under5cnt is "Y" only when question 16 is on and question 6 is off.
        If qlist(16) = "Y" And qlist(6) = "N" Then under5cnt = "Y" Else under5cnt = "N"
        ' Saving currsite against this computer's serial makes ConfigLoad select the same site
        ' next time.
        rows = sqry("UPDATE serials SET currsite='" & Replace(currsite, "'", "''") & "' WHERE serial='" & serial & "';")
    End Sub

    Private Sub AddEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddEdit.Click
        Hide()
        SiteNameShow()
    End Sub

    Private Sub Choice1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Hides this form and opens ChoiceList in its place.
        Hide()
        ChoiceList.Show()
    End Sub

    Private Sub ColDate_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles ColDate.DateChanged
        ' Keeps the picked date so Start1 can use it for the session.
        coldt = ColDate.SelectionStart
    End Sub
    ''' <summary>
    ''' Imports dbtable.sql line by line in transactions of eleven lines each, then commits whatever
    ''' lines are left at the end.
    ''' </summary>
    Public Sub ImpAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim curLine As String
        Dim impfi As String = "dbtable.sql"
        Dim ctr As Integer = 0
        Dim ctr10 As Integer = 0
        Dim batch As String = ""

        If My.Computer.FileSystem.FileExists(impfi) Then
            Dim SR2 As New System.IO.StreamReader(impfi)
            Do While True
                curLine = SR2.ReadLine()
                If curLine Is Nothing Then Exit Do
                If ctr10 = 0 Then
                    ' Lines are joined with no separator and COMMIT is added directly after the
                    ' last one, so each line must end with its own semicolon.
                    batch = "BEGIN TRANSACTION;" & curLine
                    ctr10 = 1
                ElseIf ctr10 = 10 Then
                    batch = batch & curLine & "COMMIT"
                    rows = Module1.sqry(batch)
                    ctr10 = 0
                    batch = ""
                Else
                    batch = batch & curLine
                    ctr10 = ctr10 + 1
                End If
                ctr = ctr + 1
            Loop
            If Not batch = "" Then rows = Module1.sqry(batch & "COMMIT")
            SR2.Close()
            ' ctr counts lines read, not rows inserted.
            MsgBox(ctr & "records imported successfully into data table")
        End If
    End Sub

End Class
