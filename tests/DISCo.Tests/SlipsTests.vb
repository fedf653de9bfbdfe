Imports System.IO
Imports DISCo.Module1

''' <summary>The food, clothing and services slips at the end of an intake.</summary>
Public Class SlipsTests
    ''' <summary>
    ''' Requires HOME to be set; Path.Combine fails on a null part.
    ''' </summary>
    Private ReadOnly pdfdir As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")

    ' The printer stand-in (a CUPS queue PDF writing to ~/PDF) is set up when missing.
    Private Sub EnsurePrinter()
        ' An exit code of 0 means the PDF queue already exists; the output is redirected so it
        ' stays out of the test log.
        Dim p As Process = Process.Start(New ProcessStartInfo("lpstat", "-p PDF") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        p.WaitForExit()
        If p.ExitCode = 0 Then Exit Sub
        ' The script path is five folders up from the test binaries, which follows the build
        ' output layout.
        Dim script As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "setup-printer.sh"))
        Dim s As Process = Process.Start(New ProcessStartInfo("bash", script) With {.UseShellExecute = False})
        s.WaitForExit()
        Assert.Equal(0, s.ExitCode)
    End Sub

    Private Function Pdfs() As Integer
        ' A missing folder counts as zero files.
        Return If(Directory.Exists(pdfdir), Directory.GetFiles(pdfdir, "*.pdf").Length, 0)
    End Function

    ' True when the PDF folder gets more than n files within the time given.
    Private Function NewPdf(ByVal n As Integer, Optional ByVal seconds As Integer = 30) As Boolean
        ' Checks seconds × 10 times, 100 ms apart, so the default of 30 means 300 checks.
        For i As Integer = 1 To seconds * 10
            If Pdfs() > n Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    ' Program start, the given statements, a site with no questions but the given pantry type,
    ' Config's Start: StartM.
    Private Sub StartClients(ByVal pantry As String, ParamArray ByVal sql() As String)
        ' Begin puts a street in place before Main shows, which AddSite after the start needs.
        PantryTests.Begin()
        ' These statements run after the start and before the site is added, so Config loads them
        ' with the site.
        For Each q As String In sql
            Db(q)
        Next
        ' Eighteen "N" flags turn off every question. AddSite marks the pantry as used whenever
        ' the type letter is not "N".
        AddSite("Hall", "N,N,N,N,N,N,N,N,N,N,N,N,N,N,N,N,N,N", pantry)
        ' As on the next start, Config loads the chosen site's questions and pantry type.
        Forms.Config.ConfigLoad()
        Click(Forms.Config.Start1)
        Assert.True(Forms.StartM.Visible)
    End Sub

    ' The client answers "not homeless" (no other question is asked) and submits the summary.
    Private Sub Submit()
        ' The no button answers the homeless question, the only one left.
        Click(Forms.StartM.no)
        Assert.True(Forms.Summary.Visible)
        Click(Forms.Summary.Submit1)
    End Sub

    <Fact>
    Public Sub FoodClientGetsTheQuantitiesOfItsHouseholdSize()
        EnsurePrinter()
        StartClients("F")
        ' Row 1 names items 1, 2 and 4 (Rice, Milk, Eggs). Item k's 12 quantities by household
        ' size sit in row k+1, so rows 2, 3 and 5 are used here.
        Db("UPDATE pantry SET item='Rice^Milk^^Eggs^^^^^^^^^^^' WHERE id=1")
        Db("UPDATE pantry SET item='1^1^2^2^3^3^4^4^5^5^6^7' WHERE id=2")
        Db("UPDATE pantry SET item='1^2^3^4^5^6^7^8^9^10^11^12' WHERE id=3")
        Db("UPDATE pantry SET item='0^0^0^1^1^1^1^1^1^1^1^1' WHERE id=5")
        ' Module fields stand for what the intake would have collected; hhldq 3 selects the size-3
        ' column.
        persname = "Ann Lee" : hhldq = 3 : hhlda = 2 : hhldch = 1
        Submit()
        Assert.True(Forms.FoodScrn.Visible)
        Assert.Equal("Ann Lee", Forms.FoodScrn.Namebox.Text)
        Assert.Equal("2", Forms.FoodScrn.adults.Text)
        ' At size 3, row 2 gives 2, row 3 gives 3 and row 5 gives 0; the zero item is still listed
        ' on screen.
        Assert.Equal({"2 Rice", "3 Milk", "0 Eggs"}, Forms.FoodScrn.ItemsLB.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray())
        Dim before As Integer = Pdfs()
        Click(Forms.FoodScrn.Button1)
        Assert.True(NewPdf(before))
        Assert.True(Forms.StartM.Visible)
        ' The saved text leaves out the zero-quantity Eggs, with each entry ending in "|".
        Assert.Equal("2 Rice|3 Milk|", Db("SELECT items FROM db WHERE name='Ann Lee' AND type='F'"))
    End Sub

    <Fact>
    Public Sub FoodClientOfTwelveOrMoreGetsThe12PlusColumn()
        ' Nothing is printed here, so the printer is not checked.
        StartClients("F")
        Db("UPDATE pantry SET item='Rice^^^^^^^^^^^^^^' WHERE id=1")
        Db("UPDATE pantry SET item='1^1^2^2^3^3^4^4^5^5^6^7' WHERE id=2")
        ' Sizes of 12 and more use the last field, so row 2 gives 7.
        hhldq = 14
        Submit()
        Assert.Equal({"7 Rice"}, Forms.FoodScrn.ItemsLB.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub ClothingSlipCountsTheHouseholdAndSkipPrintingSaves()
        EnsurePrinter()
        StartClients("C")
        persname = "Bo Diaz" : hhldq = 6
        Dim ages() As String = {"34", "30", "9", "12", "5", "1"}
        Dim sexes() As String = {"1", "2", "1", "2", "2", "1"}
        For i As Integer = 0 To 5
            ' agecount below derives the clothing counts from these ages and sexes.
            age(i) = ages(i) : sex(i) = sexes(i)
        Next
        agecount()
        Submit()
        Assert.True(Forms.Clothing.Visible)
        ' From these members: 34/sex 1 gives adult male, 30/sex 2 adult female, 9/sex 1 a boy, 12
        ' and 5/sex 2 two girls, and 1 an infant.
        Assert.Equal({"1", "1", "1", "2", "1"}, {Forms.Clothing.AMQ.Text, Forms.Clothing.AFQ.Text, Forms.Clothing.BQ.Text, Forms.Clothing.GQ.Text, Forms.Clothing.INFQ.Text})
        Dim before As Integer = Pdfs()
        Click(Forms.Clothing.Button2)
        Assert.Equal("|Adult Male: 1|Adult Female: 1|Boys: 1|Girls: 2|Infants: 1|", Db("SELECT items FROM db WHERE name='Bo Diaz' AND type='C'"))
        ' Skip Printing saves the counts but must not produce a PDF within 2 seconds.
        Assert.False(NewPdf(before, 2))
        ' The next client's slip prints again.
        Submit()
        Click(Forms.Clothing.Button1)
        Assert.True(NewPdf(before))
    End Sub

    <Fact>
    Public Sub ServicesSlipPrintsTheChosenUnitsAndTheNextVisitShowsThem()
        EnsurePrinter()
        ' The two services are inserted before the site is added, so the slip lists Bus Pass first
        ' and Rent Help second.
        StartClients("S", "INSERT INTO services (service,units) VALUES ('Bus Pass','2')", "INSERT INTO services (service,units) VALUES ('Rent Help','1')")
        persname = "Cy Fox"
        Submit()
        With Forms.ServicesPrint
            Assert.True(.Visible)
            .DD1.SelectedIndex = 0
            ' Choosing a service fills in its stored units.
            Assert.Equal("2", .CB1.Text)
            Click(.Button3)
            Assert.True(.DD2.Visible)
            ' Button3 shows a second row; its units start at Rent Help's 1 and are then changed to
            ' 3.
            .DD2.SelectedIndex = 1
            Assert.Equal("1", .CB2.Text)
            .CB2.Text = "3"
            ' Button2 saves without printing and returns to the start screen.
            Click(.Button2)
        End With
        Assert.True(Forms.StartM.Visible)
        Dim first As Object = Db("SELECT id FROM db WHERE name='Cy Fox'")
        Assert.Equal("2 Bus Pass|3 Rent Help|", Db("SELECT items FROM db WHERE id=" & first))
        ' Backdating the visit lets the next visit show a known last-visit date.
        Db("UPDATE db SET date=20240102 WHERE id=" & first)

        ' The next visit of the same client shows the services given last time.
        Forms.StartM.ifmin.Text = Db("SELECT client FROM db WHERE id=" & first)
        Click(Forms.StartM.IFMY)
        Click(Forms.Summary.Submit1)
        Assert.True(Forms.ServicesPrint.Visible)
        Assert.Equal("01/02/2024", Forms.ServicesPrint.Date1.Text)
        ' The previous visit's services fill the first two lines and leave the third empty.
        Assert.Equal({"2 Bus Pass", "3 Rent Help", ""}, {Forms.ServicesPrint.PV1.Text, Forms.ServicesPrint.PV2.Text, Forms.ServicesPrint.PV3.Text})
        ' After Skip Printing for the first visit, this one prints.
        Dim before As Integer = Pdfs()
        Click(Forms.ServicesPrint.Button1)
        Assert.True(NewPdf(before))
    End Sub
End Class
