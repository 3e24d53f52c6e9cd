''' <summary>
''' Checks that the main form loads stored recipes into its dataset, record counter, favourites list
''' and ingredient pickers, and that a failing database statement reaches the program's error
''' message box. Recipes are stored through the harness before the form is shown, and the error test
''' breaks a table name only while the form is opening.
''' </summary>
<TestFixture>
Public Class DatabaseTests
    <TearDown>
    Public Sub CloseForm()
        Harness.CloseMain()
    End Sub

    <Test>
    Public Sub MainFormShowsStoredRecipesFavouritesAndIngredients()
        Dim plain As String = "Leek Soup " & Guid.NewGuid().ToString("N")
        Dim favourite As String = "Lemon Tart " & Guid.NewGuid().ToString("N")
        Dim plainId As Integer = Harness.StoreRecipe(plain, "French", "Soup", False, "leek", "potato")
        Dim favouriteId As Integer = Harness.StoreRecipe(favourite, "French", "Dessert", True, "lemon")
        ' Recipe ids grow with each insert.
        Assert.Greater(favouriteId, plainId)

        Dim f As frmMain = Harness.ShowMain()
        Assert.IsEmpty(Harness.Messages)
        Dim count As Integer = f.RecipeToGoDataSet.tblRTG_RECIPE_MAIN.Count
        Assert.That(f.RecipeToGoDataSet.tblRTG_RECIPE_MAIN.Select(Function(r) r.RECIPE_TITLE), Has.Member(plain).And.Member(favourite))
        Assert.AreEqual("1", f.txtCurrentRecord_TabRecipeList.Text)
        Assert.AreEqual("of " & count, f.lblRecordCount_TabRecipeList.Text)
        Assert.That(f.lstbox_MyFavouriteRecipes.Items, Has.Member(favourite).And.No.Member(plain))
        ' Each picker lists ingredients from all recipes; cboIngredient22 is checked as a later
        ' picker.
        Assert.That(f.cboIngredient1.Items, Has.Member("leek").And.Member("potato").And.Member("lemon"))
        Assert.That(f.cboIngredient22.Items, Has.Member("leek"))
    End Sub

    <Test>
    Public Sub FailingStatementShowsTheDatabaseMessageInTheProgramsErrorBox()
        ' The Finally restores the table name even when showing the form throws, so later tests
        ' still find the table.
        Harness.Execute("ALTER TABLE tblIngredient_Pic RENAME TO tblIngredient_Pic_away")
        Try
            Harness.ShowMain()
        Finally
            Harness.Execute("ALTER TABLE tblIngredient_Pic_away RENAME TO tblIngredient_Pic")
        End Try
        Assert.That(Harness.Messages, Has.Some.Contains("no such table: tblIngredient_Pic"))
    End Sub
End Class
