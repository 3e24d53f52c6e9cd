Imports System.IO

<TestFixture>
Public Class BrowseTests
    ''' <summary>
    ''' Runs after every test in the fixture, so a main form left open by one test does not carry
    ''' over into the next.
    ''' </summary>
    <TearDown>
    Public Sub CloseForm()
        Harness.CloseMain()
    End Sub

    ''' <summary>
    ''' Reads the title from column index 1 of every grid row, in display order; every title check
    ''' in this fixture depends on titles staying in that column.
    ''' </summary>
    Private Shared Function GridTitles(ByVal f As frmMain) As List(Of String)
        Return f.DataGridView_RecipeList.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToList()
    End Function

    ''' <summary>
    ''' Joins the record box and the count label with a space; a label of "of 5" with record 2 gives
    ''' "2 of 5".
    ''' </summary>
    Private Shared Function Counter(ByVal f As frmMain) As String
        Return f.txtCurrentRecord_TabRecipeList.Text & " " & f.lblRecordCount_TabRecipeList.Text
    End Function

    ''' <summary>
    ''' Writes a blank PNG of the given size under a GUID name in the pictures folder, so repeated
    ''' runs do not collide, and returns its full path; tests check only the image size afterwards.
    ''' </summary>
    Private Shared Function PngFile(ByVal width As Integer, ByVal height As Integer) As String
        Dim file As String = Path.Combine(Harness.Pictures, Guid.NewGuid().ToString("N") & ".png")
        Using b As New Drawing.Bitmap(width, height)
            b.Save(file, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    <Test>
    Public Sub RecipeListMovesThroughRecordsAndSeeksByTitle()
        ' The rye title carries %, brackets and *, and the seek below must still match it alone,
        ' so those characters must not act as wildcards in the list filter.
        Dim title As String = Harness.Unique("Zucchini Bread")
        Harness.StoreRecipe(title, "General", "Bread", False, "zucchini")
        Harness.StoreRecipe(Harness.Unique("Apple Pie"), "General", "Dessert", False, "apple")
        Dim rye As String = Harness.Unique("100% Rye [Sour]*")
        Harness.StoreRecipe(rye, "General", "Bread", False, "rye")
        Dim f As frmMain = Harness.ShowMain()
        ' The All Recipes menu is expected to switch to the list tab; n is read after it, so the
        ' counter checks follow whatever rows the grid holds, including recipes stored by other
        ' tests.
        f.AllRecipes_ToolStripMenuItem3.PerformClick()
        Dim n As Integer = f.DataGridView_RecipeList.Rows.Count
        Assert.AreSame(f.TabRecipeList, f.TabControl1.SelectedTab)
        Assert.AreEqual("All Recipes", f.lblRecipeTypesCategory_RecipeListTap.Text)
        f.cmdMoveLast_TabRecipeList.PerformClick()
        Assert.AreEqual(n & " of " & n, Counter(f))
        f.cmdMovePrevious_TabRecipeList.PerformClick()
        Assert.AreEqual((n - 1) & " of " & n, Counter(f))
        ' Moving previous from the first record must stay on record 1 rather than wrap to the last
        ' record or drop to zero.
        f.cmdMoveFirst_TabRecipeList.PerformClick()
        f.cmdMovePrevious_TabRecipeList.PerformClick()
        Assert.AreEqual("1 of " & n, Counter(f))
        f.cmdMoveNext_TabRecipeList.PerformClick()
        Assert.AreEqual("2 of " & n, Counter(f))
        ' Record numbers are 1-based and grid rows 0-based, so "2 of n" is row index 1.
        Assert.AreEqual(1, f.DataGridView_RecipeList.CurrentRow.Index)
        ' Typing a record number and leaving the box jumps to that record; record n is row index n
        ' - 1.
        f.txtCurrentRecord_TabRecipeList.Text = CStr(n)
        Harness.Raise(f.txtCurrentRecord_TabRecipeList, "OnLeave", EventArgs.Empty)
        Assert.AreEqual(n - 1, f.DataGridView_RecipeList.CurrentRow.Index)
        f.txtCurrentRecord_TabRecipeList.Text = "1"
        ' Enter in the record box performs the same jump as leaving it, here back to row index 0.
        Harness.Raise(f.txtCurrentRecord_TabRecipeList, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.AreEqual(0, f.DataGridView_RecipeList.CurrentRow.Index)

        ' The seek box filters as its text changes; 20 characters, reaching into the unique
        ' suffix, must leave only this recipe.
        f.txtSeekRecipe_TabRecipeList.Text = title.Substring(0, 20)
        CollectionAssert.AreEqual({title}, GridTitles(f))
        f.txtSeekRecipe_TabRecipeList.Text = rye.Substring(0, 17)
        CollectionAssert.AreEqual({rye}, GridTitles(f))
        ' Clearing the seek text restores all n rows.
        f.txtSeekRecipe_TabRecipeList.Text = ""
        Assert.AreEqual(n, GridTitles(f).Count)
        ' Browsing must raise no message box at all.
        Assert.IsEmpty(Harness.Messages)
    End Sub

    <Test>
    Public Sub QuickRecipeMenusFilterByTypeOrByCategoryAndType()
        Dim african As String = Harness.Unique("Bean Fritters")
        Dim oriental As String = Harness.Unique("Spring Rolls")
        Dim soup As String = Harness.Unique("Pepper Soup")
        ' Two appetizers in different categories and a soup sharing a category with one of them
        ' separate type-only filtering from category-plus-type filtering.
        Harness.StoreRecipe(african, "African", "Appetizer", False, "beans")
        Harness.StoreRecipe(oriental, "Oriental (other)", "Appetizer", False, "cabbage")
        Harness.StoreRecipe(Harness.Unique("Dumplings"), "Oriental (other)", "Appetizer", False, "flour")
        Harness.StoreRecipe(soup, "African", "Soup", False, "pepper")
        Dim f As frmMain = Harness.ShowMain()

        f.AllAppetizers_ToolStripMenuItem.PerformClick()
        Assert.That(GridTitles(f), Has.Member(african).And.Member(oriental).And.No.Member(soup))
        Assert.AreEqual("All Appetizers", f.lblRecipeTypesCategory_RecipeListTap.Text)
        ' After an all-of-one-type menu, the counter total must equal the row count of
        ' qrySpecAllRecipeTypes, so that menu is expected to fill that table.
        Assert.AreEqual("1 of " & f.RecipeToGoDataSet.qrySpecAllRecipeTypes.Count, Counter(f))

        ' Exactly one row is expected, so this menu must filter on category and type together.
        f.AfricanAppetizers_ToolStripMenuItem.PerformClick()
        CollectionAssert.AreEqual({african}, GridTitles(f))
        Assert.AreEqual("African Appetizers", f.lblRecipeTypesCategory_RecipeListTap.Text)

        f.OtherOrientalAppetizers_ToolStripMenuItem.PerformClick()
        Assert.That(GridTitles(f), Has.Member(oriental).And.No.Member(african))
        ' Category-and-type menus are expected to fill qryRecipeCategoryType instead, and the
        ' counter total follows it.
        Assert.AreEqual("1 of " & f.RecipeToGoDataSet.qryRecipeCategoryType.Count, Counter(f))

        f.AllRecipes_ToolStripMenuItem3.PerformClick()
        Assert.That(GridTitles(f), Has.Member(african).And.Member(oriental).And.Member(soup))
        Assert.IsEmpty(Harness.Messages)
    End Sub

    <Test>
    Public Sub ClickedTitleShowsOnViewTabAndBecomesALatestRecipeLink()
        ' Emptying the latest-recipes file first makes the one-line check below depend only on
        ' this test's click.
        File.WriteAllText("latestRecipes.txt", "")
        Dim title As String = Harness.Unique("Pancakes")
        Dim id As Integer = Harness.StoreRecipe(title, "North American", "Breakfast", False, "Flour", "Milk")
        ' Quantities are stored as decimal text so the view can be checked for fractions: 0.5 must
        ' show as 1/2 and 1.5 as 1-1/2.
        Harness.Execute("UPDATE tblRTG_RECIPE_MAIN SET QTY_1 = '0.5', QTY_2 = '1.5', SERVES = 4 WHERE RECIPE_ID = " & id)
        Dim f As frmMain = Harness.ShowMain()
        f.AllRecipes_ToolStripMenuItem3.PerformClick()
        Dim row As Integer = GridTitles(f).IndexOf(title)
        ' A content click on column 1 of the title's row is what opens the recipe on the view tab.
        Harness.Raise(f.DataGridView_RecipeList, "OnCellContentClick", New DataGridViewCellEventArgs(1, row))
        Assert.AreSame(f.TabRecipeView, f.TabControl1.SelectedTab)
        Assert.AreEqual(title, f.lblRECIPE_TITLE_View.Text)
        Assert.AreEqual("1/2", f.txtView_Qty1.Text)
        Assert.AreEqual("1-1/2", f.txtView_Qty2.Text)
        ' The names, stored as Flour and Milk, are expected in lower case after quantity and unit,
        ' with a blank line between ingredients.
        StringAssert.StartsWith("1/2 cup flour " & vbCrLf & vbCrLf & "1-1/2 cup milk ", f.RtxtIngredients.Text)
        ' A recipe stored without a picture must show the built-in unavailable picture, compared
        ' here by size.
        Assert.AreEqual(Global.RecipeToGo1.My.Resources.unavailableRecipePic.Size, f.RecipePic_PictureBox_View.Image.Size)
        ' Viewing a recipe records its title in the latest-recipes file.
        Assert.AreEqual({title}, File.ReadAllLines("latestRecipes.txt"))
        Assert.IsEmpty(Harness.Messages)

        Harness.CloseMain()
        ' Opening the form again reads the file back into the first latest-recipe link.
        f = Harness.ShowMain()
        Assert.AreEqual(title, f.Linklbl_LatestRecipe1.Text)
        ' Clicking that link must open the same recipe and convert its quantities again.
        Harness.Raise(f.Linklbl_LatestRecipe1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.Linklbl_LatestRecipe1.Links(0)))
        Assert.AreSame(f.TabRecipeView, f.TabControl1.SelectedTab)
        Assert.AreEqual(title, f.lblRECIPE_TITLE_View.Text)
        Assert.AreEqual("1/2", f.txtView_Qty1.Text)
        Assert.IsEmpty(Harness.Messages)
    End Sub

    <Test>
    Public Sub LatestRecipesFileKeepsTheFiveNewestWithoutRepeats()
        ' Six unique titles; the file is seeded with titles 1 to 5, so it starts full.
        Dim titles As String() = Enumerable.Range(0, 6).Select(Function(i) Harness.Unique("Stew " & i)).ToArray()
        For Each t As String In titles
            Harness.StoreRecipe(t, "General", "Main", False, "beef")
        Next
        File.WriteAllLines("latestRecipes.txt", titles.Skip(1).ToArray())
        Dim f As frmMain = Harness.ShowMain()
        f.AllRecipes_ToolStripMenuItem3.PerformClick()
        ' Viewing titles(0) puts it first and drops titles(5); viewing titles(2), already listed,
        ' must leave the file as it is, giving titles 0 to 4 in order.
        For Each t As String In {titles(0), titles(2)}
            Harness.Raise(f.DataGridView_RecipeList, "OnCellContentClick", New DataGridViewCellEventArgs(1, GridTitles(f).IndexOf(t)))
            ' The click moves to the view tab, so the list tab is selected again before the next
            ' title is clicked.
            f.TabControl1.SelectedTab = f.TabRecipeList
            Harness.Pump(50)
        Next
        CollectionAssert.AreEqual(titles.Take(5), File.ReadAllLines("latestRecipes.txt"))
        Assert.IsEmpty(Harness.Messages)
    End Sub

    <Test>
    Public Sub FavouritesListIncludesOneMarkedAfterStartAndOpensIt()
        Dim title As String = Harness.Unique("Lemon Cake")
        Dim id As Integer = Harness.StoreRecipe(title, "General", "Pastry/Cake", False, "lemon")
        Harness.StoreRecipe(Harness.Unique("Fig Cake"), "General", "Pastry/Cake", True, "fig")
        Dim f As frmMain = Harness.ShowMain()
        Assert.That(f.lstbox_MyFavouriteRecipes.Items, Has.No.Member(title))
        ' The favourite flag is set in the database after the form has loaded, so the list cannot
        ' already hold it.
        Harness.Execute("UPDATE tblRTG_RECIPE_MAIN SET FAVOURITE = 1 WHERE RECIPE_ID = " & id)
        ' Leaving the home tab and coming back is expected to reload the favourites; pumping lets
        ' the tab-change handlers run.
        f.TabControl1.SelectedTab = f.TabRecipeList
        Harness.Pump(50)
        f.TabControl1.SelectedTab = f.TabHome
        Harness.Pump(50)
        Assert.That(f.lstbox_MyFavouriteRecipes.Items, Has.Member(title))
        f.lstbox_MyFavouriteRecipes.SelectedItem = title
        ' Selecting the item and raising Click must open it on the view tab.
        Harness.Raise(f.lstbox_MyFavouriteRecipes, "OnClick", EventArgs.Empty)
        Assert.AreSame(f.TabRecipeView, f.TabControl1.SelectedTab)
        Assert.AreEqual(title, f.lblRECIPE_TITLE_View.Text)
        Assert.IsEmpty(Harness.Messages)
        ' Once no recipe is a favourite any more, the list shows none.
        Harness.Execute("UPDATE tblRTG_RECIPE_MAIN SET FAVOURITE = 0")
        f.TabControl1.SelectedTab = f.TabHome
        Harness.Pump(50)
        Assert.IsEmpty(f.lstbox_MyFavouriteRecipes.Items)
    End Sub

    <Test>
    Public Sub MyIngredientsFindRecipesUsingAnyOfThem()
        ' A GUID fragment keeps these ingredient names unique to this test's recipes.
        Dim a As String = "okra" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim b As String = "yam" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim first As String = Harness.Unique("Gumbo")
        Dim second As String = Harness.Unique("Yam Fries")
        Harness.StoreRecipe(first, "Cajun", "Soup", False, a, "rice")
        Harness.StoreRecipe(second, "African", "Side Dish", False, "salt", b)
        ' Plain Rice uses only rice, which is removed from the list before retrieval, so it must
        ' not come back.
        Harness.StoreRecipe(Harness.Unique("Plain Rice"), "General", "Side Dish", False, "rice")
        Dim f As frmMain = Harness.ShowMain()
        ' Adding the same ingredient twice keeps one entry, and first-added order is kept.
        For Each ingredient As String In {a, b, a, "rice"}
            f.cboMyIngredients.Text = ingredient
            f.cmdAddIngredient.PerformClick()
        Next
        CollectionAssert.AreEqual({a, b, "rice"}, f.lstbx_MyIngredients.Items)
        ' Double-clicking an entry removes it; index 2 is rice.
        f.lstbx_MyIngredients.SelectedIndex = 2
        Harness.Raise(f.lstbx_MyIngredients, "OnDoubleClick", EventArgs.Empty)
        CollectionAssert.AreEqual({a, b}, f.lstbx_MyIngredients.Items)
        f.cmdRetrieveRecipes.PerformClick()
        ' Recipes using any listed ingredient come back in no checked order, and the group caption
        ' carries their count.
        CollectionAssert.AreEquivalent({first, second}, f.lstbox_ReturnedRecipes.Items)
        Assert.AreEqual("Returned Available Recipes: 2", f.GroupBox_ReturnedRecipes.Text)
        f.lstbox_ReturnedRecipes.SelectedItem = second
        Harness.Raise(f.lstbox_ReturnedRecipes, "OnClick", EventArgs.Empty)
        Assert.AreSame(f.TabRecipeView, f.TabControl1.SelectedTab)
        Assert.AreEqual(second, f.lblRECIPE_TITLE_View.Text)
        f.TabControl1.SelectedTab = f.TabHome
        f.cmdClearIngredients.PerformClick()
        Assert.IsEmpty(f.lstbx_MyIngredients.Items)
        Assert.IsEmpty(Harness.Messages)
    End Sub

    <Test>
    Public Sub IngredientPictureIsLoadedSavedAndShownWhenPickedAgain()
        Dim ingredient As String = "kale" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Harness.StoreRecipe(Harness.Unique("Kale Salad"), "General", "Salad", False, ingredient)
        Dim picture As String = PngFile(7, 5)
        Dim f As frmMain = Harness.ShowMain()
        f.cboMyIngredients.Text = ingredient
        ' The load-picture button must be enabled once an ingredient name is in the box.
        Assert.IsTrue(f.butLoadIngredientPic.Enabled)
        ' The open-file dialog is answered in advance with the generated 7x5 PNG.
        Harness.AnswerFileDialog(f.OpenFileDialog2, picture)
        f.butLoadIngredientPic.PerformClick()
        Assert.AreEqual(New Drawing.Size(7, 5), f.IngredientPic_PictureBox_Entry.Image.Size)
        f.cmdSaveIngredient_Pic.PerformClick()
        ' Saving must show exactly one message, ending in the success text after the separator.
        Assert.That(Harness.Messages, Has.Count.EqualTo(1).And.All.EndsWith("|Save successful."))

        Harness.CloseMain()
        f = Harness.ShowMain()
        ' After reopening, typing the ingredient name and pumping must bring back the stored 7x5
        ' picture.
        f.cboMyIngredients.Text = ingredient
        Harness.Pump(50)
        Assert.AreEqual(New Drawing.Size(7, 5), f.IngredientPic_PictureBox_Entry.Image.Size)
        Assert.IsEmpty(Harness.Messages)
    End Sub

    <Test>
    Public Sub SearchBuyIngredientOnlineOpensTheAddressInTheBrowser()
        ' The browser launch is observed through a log file named by an environment variable; the
        ' loop waits up to 50 rounds of Harness.Pump(100) for it to appear.
        Dim log As String = Path.Combine(Environment.CurrentDirectory, "xdg-open.log")
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        Dim f As frmMain = Harness.ShowMain()
        f.cmdSearchBuyIngredient.PerformClick()
        For i As Integer = 1 To 50
            If File.Exists(log) Then Exit For
            Harness.Pump(100)
        Next
        ' The log must hold exactly one line, the search address.
        CollectionAssert.AreEqual({"http://www.pantry-market.example/App-IngredientSearchBuy.php"}, File.ReadAllLines(log))
        Assert.IsEmpty(Harness.Messages)
    End Sub

    <Test>
    Public Sub ConversionHelpAndAboutMenusOpenTheirWindows()
        Dim f As frmMain = Harness.ShowMain()
        ' The converter menu only switches tabs.
        f.MeasurementConverterToolStripMenuItem.PerformClick()
        Assert.AreSame(f.TabUnitOfMeasureConv, f.TabControl1.SelectedTab)
        f.HelpTopicsToolStripMenuItem.PerformClick()
        ' Pumping lets the help window show before its visibility is checked.
        Harness.Pump()
        ' The default instance from My.Forms is the one the menu is expected to show.
        Dim help As RTG_HelpFiles = Global.RecipeToGo1.My.MyProject.Forms.RTG_HelpFiles
        Assert.IsTrue(help.Visible)
        help.Close()
        f.AboutRecipeToGoToolStripMenuItem.PerformClick()
        Harness.Pump()
        Dim about As RTG_AboutBox = Global.RecipeToGo1.My.MyProject.Forms.RTG_AboutBox
        Assert.IsTrue(about.Visible)
        Assert.AreEqual("About Recipe To Go", about.Text)
        Assert.AreEqual("Recipe To Go 1.0", about.LabelProductName.Text)
        Assert.AreEqual("RTG Inc.", about.LabelCompanyName.Text)
        StringAssert.StartsWith("Warning: Recipe To Go is a freeware program.", about.TextBoxDescription.Text)
        ' OK must hide the about box.
        about.OKButton.PerformClick()
        Harness.Pump(50)
        Assert.IsFalse(about.Visible)
        Assert.IsEmpty(Harness.Messages)
    End Sub
End Class
