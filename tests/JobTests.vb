Imports System.IO

''' <summary>One test for each job of the program, through Form1 as the program starts it.</summary>
Public Class JobTests
    Inherits Harness

    <Fact>
    Public Sub StartListsEachCategoryOnce()
        ' The first use of Window creates and shows Form1, so its Load has already run. Equal
        ' compares the whole sequence in order, so a category listed twice would fail.
        Assert.Equal("Example Hub - Opportunity", Window.Text)
        Assert.Equal({"Business", "Health"}, Window.category.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub BrowseListsSubCategoriesThenTheirProducts()
        ' Setting SelectedIndex raises the same selection change that a user's pick does.
        Window.category.SelectedIndex = Window.category.Items.IndexOf("Business")
        Assert.Equal({"Marketing", "Home Business"}, Window.subcategory.Items.Cast(Of String)())
        ' Until a sub category is chosen, the box shows this prompt rather than an item.
        Assert.Equal("[Pick a sub category]", Window.subcategory.Text)
        ' Index 1 is "Home Business", by the list just asserted.
        Window.subcategory.SelectedIndex = 1
        Assert.Equal({"Work From Home Kit", "Home Office Setup"}, Listed())
    End Sub

    <Fact>
    Public Sub DetailsShowTheSelectedDescription()
        Browse("Health", "Fitness")
        ' In Fitness, index 1 is "Healthy Eating Plan" (its order is asserted in RuleTests), whose
        ' description is the meal plan.
        Window.opportunities.SelectedIndex = 1
        Assert.Equal("A four week meal plan with shopping lists.", Window.RichTextBox1.Text)
        Assert.Equal("Click here to visit this opportunity", Window.link.Text)
    End Sub

    <Fact>
    Public Sub VisitOpensTheSelectedHoplink()
        ' The hoplink is a script here, so that Process.Start runs it instead of a browser.
        Dim visit = Path.Combine(Folder, "visit.sh")
        ' The script writes its own path ($0) to visit.sh.log, which is how the test learns that
        ' it was run.
        File.WriteAllText(visit, "#!/bin/sh" & vbLf & "echo ""$0"" > """ & visit & ".log""" & vbLf)
        ' The script needs the execute bit before Process.Start can run it. WaitForExit makes sure
        ' chmod has finished before the click.
        Process.Start("chmod", "+x " & visit).WaitForExit()
        Execute("UPDATE products SET hoplink = ? WHERE title = ?", visit, "Search Traffic Secrets")
        Browse("Business", "Marketing")
        ' Index 1 is assumed to be Search Traffic Secrets. If another product were selected, a
        ' different hoplink would open and no log would appear.
        Window.opportunities.SelectedIndex = 1
        Window.link.PerformClick()
        ' The started process runs on its own, so the test polls up to 100 × 50 ms = 5 s. If the
        ' log never appears, ReadAllText throws and the test fails.
        For wait = 1 To 100
            If File.Exists(visit & ".log") Then Exit For
            Threading.Thread.Sleep(50)
        Next
        ' Trim drops the newline that echo adds.
        Assert.Equal(visit, File.ReadAllText(visit & ".log").Trim())
    End Sub

    <Fact>
    Public Sub KeywordSearchMatchesDescriptionsInAnyCase()
        ' Mixed case proves the match ignores case. The one-item list also proves no other product
        ' matches.
        Window.searchkey.Text = "tRAFFIC"
        Window.Lookup.PerformClick()
        Assert.Equal({"Search Traffic Secrets"}, Listed())
    End Sub

    <Fact>
    Public Sub AddToFavoritesStoresEachCheckedItem()
        Browse("Business", "Home Business")
        Check("Work From Home Kit", "Home Office Setup")
        ' Answer clicks the button and answers the single message box with OK. Answer fails if a
        ' reply is left unused, so exactly one dialog had to open.
        Dim shown = Answer(AddressOf Window.favorite.PerformClick, "OK")
        Assert.Equal({"Favorites|2 records added to your favorites."}, shown)
        ' Codes 3 and 4 are the two checked products. ORDER BY makes the result independent of
        ' insert order.
        Assert.Equal({"3", "4"}, Rows("SELECT fav_code FROM favorites ORDER BY fav_code"))
    End Sub

    <Fact>
    Public Sub ShowFavoritesListsTheFavoriteProducts()
        ' Seeds favorites straight through SQLite, without going through the form.
        Execute("INSERT INTO favorites (fav_code) VALUES (?), (?)", 5, 1)
        Window.seefav.PerformClick()
        ' Sorted because the test does not fix the order in which the form lists favorites.
        Assert.Equal({"Email Marketing Basics", "Ten Minute Workouts"}, Listed().OrderBy(Function(t) t))
        Window.opportunities.SelectedIndex = Listed().IndexOf("Ten Minute Workouts")
        Assert.Equal("Short daily workouts for busy people, no gym needed.", Window.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub RemoveFromFavoritesDropsTheSelectedProduct()
        ' Code 2 is Search Traffic Secrets and code 6 is Healthy Eating Plan: after the removal,
        ' only 2 is left and only that title is listed.
        Execute("INSERT INTO favorites (fav_code) VALUES (?), (?)", 2, 6)
        Window.ShowMyFavoritesToolStripMenuItem.PerformClick()
        Window.opportunities.SelectedIndex = Listed().IndexOf("Healthy Eating Plan")
        ' Two dialogs are answered in turn: Yes to the first, OK to the second.
        Answer(AddressOf Window.RemoveFromFavoritesToolStripMenuItem.PerformClick, "Yes", "OK")
        Assert.Equal({"2"}, Rows("SELECT fav_code FROM favorites"))
        Assert.Equal({"Search Traffic Secrets"}, Listed())
    End Sub

    <Fact>
    Public Sub ClearFavoritesEmptiesTheTable()
        Execute("INSERT INTO favorites (fav_code) VALUES (?), (?)", 2, 6)
        Window.seefav.PerformClick()
        Answer(AddressOf Window.ClearMyFavoritesListToolStripMenuItem.PerformClick, "Yes")
        Assert.Empty(Rows("SELECT fav_code FROM favorites"))
        Assert.Empty(Listed())
    End Sub

    <Fact>
    Public Sub CreateAffiliateLinksStoresNicknameAndHoplink()
        Browse("Business", "Marketing")
        Check("Email Marketing Basics", "Search Traffic Secrets")
        ' Three dialogs are answered in turn. "joe" goes to the one with a text box, whose OK the
        ' harness then clicks.
        Dim shown = Answer(AddressOf Window.customize.PerformClick, "Yes", "joe", "OK")
        Assert.Equal("Affiliate Links|2 affiliate link(s) created successfully.", shown.Last())
        ' Each row becomes "nickname url", and ORDER BY url fixes the order.
        Assert.Equal({"joe mailguide.hop.clickbank.net", "joe seotraffic.hop.clickbank.net"},
                     Rows("SELECT nickname || ' ' || url FROM hoplinks ORDER BY url"))
        ' A link that fails to go in leaves the links after it to be made.
        Execute("CREATE TRIGGER refuse BEFORE INSERT ON hoplinks WHEN NEW.url LIKE 'mailguide%' BEGIN SELECT RAISE(ABORT, 'refused'); END")
        ' The trigger aborts only the mailguide insert, so ann gets just the seotraffic link and
        ' the count drops to 1.
        shown = Answer(AddressOf Window.customize.PerformClick, "Yes", "ann", "OK")
        Assert.Equal("Affiliate Links|1 affiliate link(s) created successfully.", shown.Last())
        ' Filtering by ann ignores joe's two rows, which are still in the table.
        Assert.Equal({"ann seotraffic.hop.clickbank.net"}, Rows("SELECT nickname || ' ' || url FROM hoplinks WHERE nickname = 'ann'"))
    End Sub

    <Fact>
    Public Sub ShowAffiliateLinksListsEveryLink()
        Execute("INSERT INTO hoplinks VALUES (?, ?), (?, ?)", "joe", "mailguide.hop.clickbank.net", "ann", "eatplan.hop.clickbank.net")
        ' This dialog is not a message box, so the record holds its caption, then each control's
        ' text, with a RichTextBox's lines joined by "/".
        Dim shown = Answer(AddressOf Window.afflinks.PerformClick, "Close")
        ' Each "//" is a link followed by an empty line. The afflinks Load turns bare CRs into LF,
        ' so Lines splits this way on Mono too. "|Close" is the button's text.
        Assert.Equal("My affiliate links|http://joe.mailguide.hop.clickbank.net//http://ann.eatplan.hop.clickbank.net//|Close", shown.Single())
    End Sub

    <Fact>
    Public Sub SelectAllAndDeSelectAllCheckEveryItem()
        Browse("Health", "Fitness")
        ' 2 is the number of Fitness products, so every item was checked.
        Window.SelectAllToolStripMenuItem.PerformClick()
        Assert.Equal(2, Window.opportunities.CheckedItems.Count)
        Window.DeSelectAllToolStripMenuItem.PerformClick()
        Assert.Empty(Window.opportunities.CheckedItems)
    End Sub

    <Fact>
    Public Sub HelpOpensAndCloses()
        ' StartsWith is used because the rest of the record is the dialog's control texts.
        Dim shown = Answer(AddressOf Window.Help.PerformClick, "Close")
        Assert.StartsWith("Help/Contact|", shown.Single())
        Assert.Contains("http://www.examplehub.example", shown.Single())
    End Sub

    <Fact>
    Public Sub VisitExampleHubReportsAFailureToOpen()
        ' With no program on the PATH to open a web address, Process.Start fails.
        Dim searchPath = Environment.GetEnvironmentVariable("PATH")
        ' The temporary folder holds no program that could open a web address.
        Environment.SetEnvironmentVariable("PATH", Folder)
        Try
            Dim shown = Answer(AddressOf Window.ToolStripStatusLabel1.PerformClick, "OK")
            Assert.Equal({"Error 901|An error occured while accessing the Example Hub website."}, shown)
        Finally
            ' Restored in Finally so the PATH is back even if the assert fails. Tests run one at a
            ' time, so no other test sees the change.
            Environment.SetEnvironmentVariable("PATH", searchPath)
        End Try
    End Sub

    <Fact>
    Public Sub UserTableAdapterWritesAndReadsTheUserTable()
        ' Insert returns the number of rows affected: 1 for the one new row.
        Dim adapter As New oppTableAdapters.userTableAdapter()
        Assert.Equal(1, adapter.Insert("alice"))
        Dim catalog As New ProductCatalogDataSet()
        adapter.Fill(catalog.user)
        catalog.user.AdduserRow("bob")
        ' After Fill, alice is unchanged, so Update writes only the added bob row and returns 1.
        Assert.Equal(1, adapter.Update(catalog))
        ' GetData reads the table afresh. The asserted order is the insert order.
        Assert.Equal({"alice", "bob"}, adapter.GetData().Cast(Of ProductCatalogDataSet.userRow)().Select(Function(row) row.user))
    End Sub
End Class
