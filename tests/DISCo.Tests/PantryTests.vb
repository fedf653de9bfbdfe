Imports DISCo.Module1

''' <summary>Configure > Food Pantry: the 15 pantry items and their quantities by household size.</summary>
Public Class PantryTests
    ' The grid box of item r for household size s (12 = 12 and more), as the screen lays it out.
    Private Function Qty(ByVal r As Integer, ByVal s As Integer) As TextBox
        ' Items 1 to 15 of sizes 1 to 10 use boxes 1 to 150 in blocks of ten per item, size 11
        ' uses boxes 151 to 165 and size 12 uses boxes 166 to 180. For example, item 1 of size 3
        ' is TextBox3, item 3 of size 3 is TextBox23, item 1 of size 11 is TextBox151 and item 3
        ' of size 12 is TextBox168.
        Dim n As Integer = If(s <= 10, 10 * (r - 1) + s, If(s = 11, 150 + r, 165 + r))
        ' The string indexer looks only at the form's direct children and gives Nothing when no
        ' control has that name.
        Return Forms.ConfigFood.Controls("TextBox" & n)
    End Function

    ' The program's start with a street in addr already (Config leaves its connection open when addr
    ' is empty, so AddSite after Start() fails).
    Friend Shared Sub Begin()
        ' The connection string must point at the new file before the Db call below, because Db
        ' opens whatever MyConnString holds.
        MyConnString = "Data Source=" & IO.Path.Combine(Fresh(), "DISCodb.s3db")
        ' This is Start without its answers, with the street inserted between the fresh database
        ' and Main.Show.
        Db("INSERT INTO addr (street,city,zip,census) VALUES ('MAIN ST','SPRINGFIELD','12345','101.01')")
        Forms.Main.Show()
        ' Lets queued window messages run so Main's load and any message box answered by the timer
        ' finish before the test goes on.
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub OpenPantry()
        ' Adds a site with all question flags "Y" and no pantry type, then selects it in Config.
        AddSite("Hall")
        Click(Forms.Main.FoodPantryToolStripMenuItem)
    End Sub

    <Fact>
    Public Sub SavedItemsAndQuantitiesComeBackAfterRestart()
        Begin()
        OpenPantry()
        ' While the pantry screen is open, Main's config menu is hidden; the Back test below
        ' checks that it comes back.
        Assert.False(Forms.Main.ConfigMenu.Visible)
        Forms.ConfigFood.In1.Text = "Rice"
        Forms.ConfigFood.In3.Text = "Milk"
        ' These three boxes cover a size from 1 to 10, size 11 and the 12-and-more column, so each
        ' branch of Qty is saved and reloaded.
        Qty(1, 3).Text = "2"
        Qty(1, 11).Text = "6"
        Qty(3, 12).Text = "4"
        Click(Forms.ConfigFood.Ent)
        Assert.True(Forms.Config.Visible)
        ' Row 1 holds the 15 item names joined by "^", which gives 14 separators: Rice in field 1
        ' and Milk in field 3.
        Assert.Equal("Rice^^Milk^^^^^^^^^^^^", Db("SELECT item FROM pantry WHERE id=1"))

        ' Restart: new forms, the program's start loads and saves the pantry again.
        Fresh_Forms()
        ' Fresh_Forms leaves MyConnString and the database as they were, so this start reads the
        ' rows saved above.
        Forms.Main.Show()
        System.Windows.Forms.Application.DoEvents()
        Click(Forms.Main.PantryToolStripMenuItem)
        Assert.Equal("Rice", Forms.ConfigFood.In1.Text)
        Assert.Equal("", Forms.ConfigFood.In2.Text)
        Assert.Equal("Milk", Forms.ConfigFood.In3.Text)
        Assert.Equal("2", Qty(1, 3).Text)
        Assert.Equal("6", Qty(1, 11).Text)
        Assert.Equal("4", Qty(3, 12).Text)
        ' A box that was never filled stays empty after the reload.
        Assert.Equal("", Qty(3, 3).Text)
    End Sub

    <Fact>
    Public Sub PantryItemsAreTheChoicePantryCategories()
        Begin()
        OpenPantry()
        Forms.ConfigFood.In1.Text = "Canned Goods"
        Forms.ConfigFood.In2.Text = "Produce"
        Click(Forms.ConfigFood.Ent)
        Click(Forms.Main.ChoicePantryToolStripMenuItem)
        ' Only the named pantry items appear in this list, in item order; the 13 empty names are
        ' left out.
        Assert.Equal({"Canned Goods", "Produce"}, Forms.ChoiceList.AddCatBox.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub BackAfterAnEditAsksAndNoKeepsTheEdit()
        Begin()
        OpenPantry()
        Forms.ConfigFood.In2.Text = "Bread"
        ' The queued No answers the confirm box through the timer in TestHelper, so the screen
        ' stays open with the edit.
        Answers.Enqueue(DialogResult.No)
        Click(Forms.ConfigFood.BackAddr)
        Assert.Contains("Are you sure you want to exit without saving your changes?", Said)
        Assert.True(Forms.ConfigFood.Visible)
        Assert.Equal("Bread", Forms.ConfigFood.In2.Text)
        Answers.Enqueue(DialogResult.Yes)
        Click(Forms.ConfigFood.BackAddr)
        Assert.False(Forms.ConfigFood.Visible)
        Assert.True(Forms.Main.ConfigMenu.Visible)
        ' Nothing was saved, so row 1 still has 15 empty names, that is, 14 separators.
        Assert.Equal("^^^^^^^^^^^^^^", Db("SELECT item FROM pantry WHERE id=1"))
    End Sub

    <Fact>
    Public Sub BackWithoutEditLeavesAtOnce()
        Begin()
        ' Setting the row before the screen opens makes Eggs the loaded value, so the Back click
        ' is not an edit.
        Db("UPDATE pantry SET item='Eggs^^^^^^^^^^^^^^' WHERE id=1")
        OpenPantry()
        Assert.Equal("Eggs", Forms.ConfigFood.In1.Text)
        ' No message box is expected, so the count of texts said must not change.
        Dim before As Integer = Said.Count
        Click(Forms.ConfigFood.BackAddr)
        Assert.Equal(before, Said.Count)
        Assert.False(Forms.ConfigFood.Visible)
        Assert.True(Forms.Config.Visible)
    End Sub

    <Fact>
    Public Sub AdvancedSetupReturnsToThePantryScreen()
        Begin()
        OpenPantry()
        Click(Forms.ConfigFood.Button1)
        Assert.True(Forms.AdvancedFood.Visible)
        Assert.False(Forms.ConfigFood.Visible)
        Click(Forms.AdvancedFood.BackAddr)
        Assert.False(Forms.AdvancedFood.Visible)
        Assert.True(Forms.ConfigFood.Visible)
    End Sub
End Class
