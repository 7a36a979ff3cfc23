Imports System.IO

''' <summary>The rules, branches and error paths that the jobs rest on.</summary>
Public Class RuleTests
    Inherits Harness

    <Fact>
    Public Sub StartWithoutTheDatabaseReportsError101()
        ' The file is deleted before Window is first used, so Form1's Load meets a missing
        ' database.
        File.Delete(DatabaseFile)
        ' The Window getter creates and shows the form inside the action, so the Load error dialog
        ' is answered.
        Dim shown = Answer(Sub() Window.Show(), "OK")
        Assert.StartsWith("Error 101|An error occured while accessing categories file.", shown.Single())
        Assert.Empty(Window.category.Items)
        ' The connection opens with FailIfMissing, so the failed load does not create an empty
        ' database.
        Assert.False(File.Exists(DatabaseFile))
    End Sub

    <Fact>
    Public Sub EachLoaderReportsAnUnreadableDatabase()
        Browse("Business", "Marketing")
        ' Overwriting the file after the first browse makes every later read fail, and each loader
        ' reports its own error number.
        File.WriteAllText(DatabaseFile, "not a database")
        ' The sub category change runs first, while the Business sub categories are still listed;
        ' the category change after it gives error 102.
        Assert.StartsWith("Error 103|", Answer(Sub() Window.subcategory.SelectedIndex = 1, "OK").Single())
        Assert.StartsWith("Error 102|", Answer(Sub() Window.category.SelectedIndex = 1, "OK").Single())
        Window.searchkey.Text = "work"
        ' Four characters, so the search actually runs; two are too few, as
        ' SearchNeedsThreeCharacters shows.
        Assert.StartsWith("Error 104|", Answer(AddressOf Window.Lookup.PerformClick, "OK").Single())
        Assert.StartsWith("Error 105|", Answer(AddressOf Window.seefav.PerformClick, "OK").Single())
        Assert.StartsWith("Error 106|", Answer(AddressOf Window.afflinks.PerformClick, "OK").Single())
    End Sub

    <Fact>
    Public Sub PickingAnotherCategoryReplacesTheSubCategories()
        Browse("Business", "Marketing")
        Window.category.SelectedIndex = Window.category.Items.IndexOf("Health")
        Assert.Equal({"Fitness"}, Window.subcategory.Items.Cast(Of String)())
        Window.subcategory.SelectedIndex = 0
        Assert.Equal({"Ten Minute Workouts", "Healthy Eating Plan"}, Listed())
    End Sub

    <Fact>
    Public Sub SearchNeedsThreeCharacters()
        Browse("Health", "Fitness")
        ' With two characters the search does nothing, and the Fitness list stays as it was.
        Window.searchkey.Text = "pl"
        Window.Lookup.PerformClick()
        Assert.Equal({"Ten Minute Workouts", "Healthy Eating Plan"}, Listed())
    End Sub

    <Fact>
    Public Sub FavoritesMenuRules()
        Browse("Health", "Fitness")
        ' No replies are given and none are left over, which proves no dialog opened while nothing
        ' was checked or selected.
        Assert.Empty(Answer(AddressOf Window.favorite.PerformClick))
        Window.opportunities.SelectedIndex = 1
        ' A selected but unchecked item is still added from the menu: code 6, Healthy Eating Plan.
        Assert.Equal({"Favorites|1 records added to your favorites."}, Answer(AddressOf Window.AddToFavoritesToolStripMenuItem.PerformClick, "OK"))
        Window.seefav.PerformClick()
        Window.opportunities.SelectedIndex = 0
        ' "No" at the confirmation leaves both the table and the list as they were.
        Dim shown = Answer(AddressOf Window.RemoveFromFavoritesToolStripMenuItem.PerformClick, "No")
        Assert.Equal({"Remove Confirmation|Are you sure you want to remove this opportunity from your favorites list?"}, shown)
        Assert.Equal({"6"}, Rows("SELECT fav_code FROM favorites"))
        Assert.Equal({"Healthy Eating Plan"}, Listed())
    End Sub

    <Fact>
    Public Sub CreateAffiliateLinkBranches()
        Browse("Health", "Fitness")
        Dim shown = Answer(AddressOf Window.CreateAffiliateLinkToolStripMenuItem.PerformClick, "OK")
        Assert.Equal({"No Opportunity|Please check opportunities that you want to create an affiliate link for and then use this function."}, shown)
        Check("Ten Minute Workouts")
        ' "" is typed into the nickname box and OK is clicked. The Replace below drops the empty
        ' box and the OK and Cancel texts, leaving the caption and the prompt.
        shown = Answer(AddressOf Window.customize.PerformClick, "Yes", "")
        Assert.Equal("ClickBank nickname|Enter your ClickBank nickname:", shown.Last().Replace("||OK|Cancel|", "|"))
        ' "Close" answers the notice that follows the "No".
        shown = Answer(AddressOf Window.customize.PerformClick, "No", "Close")
        Assert.StartsWith("ClickBank nickname|An affiliate link needs your ClickBank nickname.", shown.Last())
        ' No branch of this test stored a link.
        Assert.Empty(Rows("SELECT url FROM hoplinks"))
    End Sub

    <Fact>
    Public Sub ShowAffiliateLinksWithNoneSaysSo()
        ' With an empty hoplinks table, only this notice is shown.
        Assert.Equal({"No Links|You have no affiliate links."}, Answer(AddressOf Window.seehops.PerformClick, "OK"))
    End Sub
End Class
