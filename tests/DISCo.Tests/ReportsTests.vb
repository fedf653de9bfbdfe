Imports System.IO
Imports System.Net.Sockets
Imports DISCo.Module1

Public Class ReportsTests
    ''' <summary>
    ''' Dates are yyyymmdd integers. The ages, hisp and race values are lists ending in "^", with
    ''' one entry per member. Health insurance, disability, food stamps, education, family type,
    ''' income source, housing, WIC and fhh take the same values on every visit.
    ''' </summary>
    Private Sub Visit(ByVal dt As Integer, ByVal client As String, ByVal hhsize As Integer, ByVal ages As String, ByVal homeless As Integer, ByVal hisp As String, ByVal race As String, ByVal income As String)
        Db("INSERT INTO db (date,client,hhsize,age,homeless,healthins,disabled,foodstamps,hisp,ethnicity,education,famty,incsrc,income,housing,wic,esgsubpop,fhh) VALUES (" &
           dt & ",'" & client & "','" & hhsize & "','" & ages & "','" & homeless & "','1','2','4','" & hisp & "','" & race & "','2','4','1','" & income & "','2','0','','2')")
    End Sub

    Private Function Shown(ByVal box As TextBox) As String
        ' Joining the lines with "|" lets each assertion anchor whole lines, so "|Visits: 3|"
        ' cannot match part of a longer line.
        Return Join(box.Lines, "|")
    End Function

    <Fact>
    Public Sub FullReportCountsTheAnswersOfTheVisitsInTheRange()
        Start()
        ' Three visits fall on March 1, 15 and 31; the April 1 visit lies outside the range and
        ' must not be counted.
        Visit(20240301, "1", 3, "34^8^70^", 1, "1^2^2^", "2^1^1^", "Under $10,000")
        Visit(20240315, "2", 2, "25^1^", 2, "2^2^", "1^1^", "Under $10,000")
        Visit(20240331, "1", 3, "34^8^70^", 2, "1^2^2^", "2^1^1^", "$10,000-$20,000")
        Visit(20240401, "3", 5, "", 1, "1^", "3^", "")
        Click(Forms.Main.CreateReportToolStripMenuItem)
        Assert.False(Forms.Main.ConfigMenu.Visible)
        Forms.Reports.FromDate.Value = #3/1/2024#
        Forms.Reports.ToDate.Value = #3/31/2024#
        Click(Forms.Reports.RunBtn)
        Dim s As String = Shown(Forms.Reports.RepBox)
        ' Three visits by two distinct clients ("1" and "2"), with persons summing hhsize 3+2+3 =
        ' 8.
        Assert.Contains("|Visits: 3|Clients: 2|Persons: 8|", s)
        ' Homeless value 1 counts as Yes (March 1) and 2 as No (March 15 and 31).
        Assert.Contains("|Homeless:|   Yes: 1|   No: 2|", s)
        ' Every visit stores foodstamps '4', and all three land under "2 members" rather than Yes
        ' or No.
        Assert.Contains("|Food Stamps:|   Yes: 0|   No: 0|   2 members: 3|", s)
        ' Only the first member's entry counts per visit: "1", "2", "1" gives Yes 2 and No 1. The
        ' race lists work the same way: "2", "1", "2" gives White 1 and Black 2.
        Assert.Contains("|Hispanic:|   Yes: 2|   No: 1|", s)
        Assert.Contains("|   White: 1|   Black/African American: 2|   Asian: 0|", s)
        ' The fixed famty '4' of all three visits counts under Two Parents.
        Assert.Contains("|Family Type:|   Single Adult: 0|   Single Female Parent: 0|   Single Male Parent: 0|   Two Parents: 3|", s)
        ' Income is tallied by its stored text: one visit at $10,000-$20,000 and two Under
        ' $10,000.
        Assert.Contains("|Income Level:|   $10,000-$20,000: 1|   Under $10,000: 2|", s)
        ' A range without visits gives zeros.
        Forms.Reports.FromDate.Value = #5/1/2024#
        Forms.Reports.ToDate.Value = #5/31/2024#
        Click(Forms.Reports.RunBtn)
        s = Shown(Forms.Reports.RepBox)
        Assert.Contains("|Visits: 0|Clients: 0|Persons: 0|", s)
        Assert.Contains("|Homeless:|   Yes: 0|   No: 0|", s)
        Click(Forms.Reports.BackAddr)
        Assert.True(Forms.Config.Visible)
        Assert.True(Forms.Main.ConfigMenu.Visible)
    End Sub

    <Fact>
    Public Sub SecondHarvestReportCountsEachHouseholdOnceFromItsLatestVisit()
        Start()
        ' Profile row 1 supplies the three header lines of the report.
        Db("INSERT INTO profile (id,name,addr,city,state,zip) VALUES (1,'Hope Pantry','1 Main St','Springfield','PA','15001')")
        Visit(20241103, "501", 3, "34^8^1^", 2, "", "", "")
        Visit(20241110, "502", 1, "70^", 1, "", "", "")
        ' Client 501 visits twice in November and is counted once. The December visit of 503 falls
        ' outside the month.
        Visit(20241117, "501", 3, "34^8^1^", 2, "", "", "")
        Visit(20241202, "503", 4, "18-59^18-59^0-17^0-17^", 1, "", "", "")
        Click(Forms.Main.SecondHarvestReportToolStripMenuItem)
        ' Any day of the month selects that month.
        Forms.ReportsSH.MonthPick.Value = #11/15/2024#
        Click(Forms.ReportsSH.RunBtn)
        Dim s As String = Shown(Forms.ReportsSH.RepBox)
        Assert.StartsWith("Hope Pantry|1 Main St|Springfield, PA 15001|", s)
        ' 501's ages 34, 8 and 1 give one adult and two children, and 502's age 70 gives one
        ' senior, so 3+1 = 4 individuals. Only 502 has homeless value 1.
        Assert.Contains("|Households: 2|Individuals: 4|   Children (under 18): 2|   Adults (18-59): 1|   Seniors (60 and over): 1|Homeless Households: 1", s)
    End Sub

    <Fact>
    Public Sub NewCountyDbReplacesTheStreetsAndTheZipRange()
        Start()
        ' This row must be gone after the import replaces the table.
        Db("INSERT INTO addr (street,city,zip,census) VALUES ('OLD RD','OLDTOWN','99999','1')")
        Dim f As String = Path.Combine(Path.GetTempPath(), "county-" & Guid.NewGuid().ToString("N") & ".sql")
        Dim lines As New List(Of String)
        For i As Integer = 1 To 12
            ' Makes 12 statements: streets ELM 1 to ELM 12, zips 15001 to 15012, all in MAPLETON.
            lines.Add("INSERT INTO addr (street,city,zip,census) VALUES ('ELM " & i & "','MAPLETON','" & (15000 + i) & "','20" & i & "');")
        Next
        File.WriteAllLines(f, lines)
        ' Saved so the test can check that loading leaves the working directory unchanged.
        Dim cwd As String = Directory.GetCurrentDirectory()
        Click(Forms.Main.NewCountyDBToolStripMenuItem)
        Forms.CountyDB.FileBox.Text = f
        Click(Forms.CountyDB.LoadBtn)
        ' The text must match exactly, including the missing space after the count.
        Assert.Contains("12records imported successfully into data table", Said)
        ' SQLite count(*) comes back as Int64, hence the Long literal.
        Assert.Equal(12L, Db("SELECT count(*) FROM addr"))
        Assert.Equal(0L, Db("SELECT count(*) FROM addr WHERE street='OLD RD'"))
        Assert.Equal("MAPLETON", Db("SELECT city FROM addr WHERE street='ELM 7'"))
        ' zipmin and zipmax take the lowest and highest zip of the imported rows, 15000+1 and
        ' 15000+12.
        Assert.Equal("15001", zipmin)
        Assert.Equal("15012", zipmax)
        Assert.Equal(cwd, Directory.GetCurrentDirectory())
        Click(Forms.CountyDB.BackAddr)
        Assert.True(Forms.Config.Visible)
    End Sub

    <Fact>
    Public Sub NewCountyDbWithoutAFileKeepsTheStreets()
        Start()
        Db("INSERT INTO addr (street,city,zip,census) VALUES ('OLD RD','OLDTOWN','99999','1')")
        Click(Forms.Main.NewCountyDBToolStripMenuItem)
        ' A path to a file that does not exist; the load is refused and addr keeps its single row.
        Forms.CountyDB.FileBox.Text = Path.Combine(Path.GetTempPath(), "no-such-county.sql")
        Click(Forms.CountyDB.LoadBtn)
        Assert.Contains("Please choose the county address file", Said)
        Assert.Equal(1L, Db("SELECT count(*) FROM addr"))
    End Sub

    ' The update URL has no port, so the stand-in server listens on port 80 and the update host
    ' name must point at this machine.
    Private Sub PointUpdateHostHere()
        ' Writing to the hosts file requires permission to change it on the machine running the
        ' tests.
        Dim hosts As String = File.ReadAllText("/etc/hosts")
        ' Appends the mapping only when the name is absent, adding a newline first if the file
        ' lacks a final one, so repeated runs add it once.
        If Not hosts.Contains("www.updates.example") Then File.AppendAllText("/etc/hosts", If(hosts.EndsWith(vbLf), "", vbLf) & "127.0.0.1 www.updates.example" & vbLf)
    End Sub

    ' Builds the stand-in update server (stubs/UpdateServer) when needed and starts it on port 80.
    Private Function StartUpdateServer() As Process
        Dim d As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        ' Walks up from the test binaries until an ancestor folder holds the server project.
        Do Until File.Exists(Path.Combine(d.FullName, "stubs", "UpdateServer", "UpdateServer.vbproj"))
            d = d.Parent
        Loop
        Dim proj As String = Path.Combine(d.FullName, "stubs", "UpdateServer")
        Dim exe As String = Path.Combine(proj, "bin", "Debug", "net48", "UpdateServer.exe")
        ' Builds only when the executable is missing, so later runs reuse it.
        If Not File.Exists(exe) Then
            Dim b As New ProcessStartInfo("dotnet", "build """ & proj & """") With {.UseShellExecute = False}
            ' Drops the MSBuild variables this process carries so the nested build does not
            ' inherit them.
            For Each k As String In Environment.GetEnvironmentVariables().Keys.Cast(Of String).ToList()
                If k.StartsWith("MSBuild", StringComparison.OrdinalIgnoreCase) Then b.EnvironmentVariables.Remove(k)
            Next
            ' Waits for the build so the executable exists before it is launched below.
            Process.Start(b).WaitForExit()
        End If
        Dim p As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """ 80") With {.UseShellExecute = False})
        ' Polls up to 100 times, 100 ms apart (about 10 seconds), until port 80 accepts a
        ' connection.
        For i As Integer = 1 To 100
            Try
                Using c As New TcpClient("127.0.0.1", 80)
                End Using
                Return p
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        ' When the server never answers, the process is returned anyway and the test's own
        ' assertions report the failure.
        Return p
    End Function

    <Fact>
    Public Sub SoftwareUpdateSavesAndStartsTheUpdaterThenExits()
        Start()
        PointUpdateHostHere()
        Dim srv As Process = StartUpdateServer()
        ' Holds the instance in m because the program exits; reading Forms.Main afterwards could
        ' give a new default instance instead of the one that closed.
        Dim m As Form = Forms.Main
        Try
            Click(Forms.Main.SoftwareUpdateToolStripMenuItem)
        Finally
            ' Killing the server in Finally, and waiting for it to exit, frees port 80 even if the
            ' click throws.
            srv.Kill()
            srv.WaitForExit()
        End Try
        Assert.True(File.Exists(dir & "\Update.exe"))
        ' Waits up to 150 × 100 ms for the file showing that the saved updater was started.
        For i As Integer = 1 To 150
            If File.Exists(dir & "\update-ran.txt") Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.True(File.Exists(dir & "\update-ran.txt"))
        Assert.Equal("6", cf)
        Assert.False(m.Visible)
    End Sub

    <Fact>
    Public Sub SoftwareUpdateWithoutTheServerSaysItCouldNotDownload()
        Start()
        PointUpdateHostHere()
        ' With no server listening, the download fails and the program stays open.
        Click(Forms.Main.SoftwareUpdateToolStripMenuItem)
        Assert.Contains(Said, Function(s) s.StartsWith("Could not download Update Software."))
        Assert.False(File.Exists(dir & "\Update.exe"))
        Assert.True(Forms.Main.Visible)
    End Sub
End Class
