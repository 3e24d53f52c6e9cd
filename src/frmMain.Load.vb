' Loads recipe, ingredient and favourites data into the typed dataset through its table adapters,
' then sets up the main form's starting state from that data and from a local text file of
' recently visited recipes. Everything runs in one pass under On Error GoTo, so the first failure
' jumps to the handler, which shows the error text and leaves the form partly set up. The order
' matters: the tables must be filled before the record counter, the favourites list and the
' ingredient combo boxes read them.
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Populate the data.
        'If an error occurs while loading, a message will be shown.
        On Error GoTo ErrorHandler

        ' Each Fill loads one table of RecipeToGoDataSet. If any Fill throws, none of the later
        ' tables, labels or lists are set.
        Me.QryAllIngredientsByRecipesTableAdapter.Fill(Me.RecipeToGoDataSet.qryAllIngredientsByRecipes)
        Me.TblIngredient_PicTableAdapter.Fill(Me.RecipeToGoDataSet.tblIngredient_Pic)
        Me.QryMyFavouriteRecipesTableAdapter.Fill(Me.RecipeToGoDataSet.qryMyFavouriteRecipes)
        Me.QryJoinIngredientsTableAdapter.Fill(Me.RecipeToGoDataSet.qryJoinIngredients)
        Me.TblRTG_RECIPE_MAINTableAdapter.Fill(Me.RecipeToGoDataSet.tblRTG_RECIPE_MAIN)


        'Check if connected to Internet
        If My.Computer.Network.IsAvailable Then
            ' This check runs only once, at load, so the status text is not updated if the network
            ' state changes later. IsAvailable only tells whether a network connection exists.
            ToolStripStatusLabel1.Text = "Recipe To Go is currently connected to the Internet"
        Else
            ToolStripStatusLabel1.Text = "Recipe To Go is currently not connected to the Internet"
        End If

        'Show the current record position
        txtCurrentRecord_TabRecipeList.Text = Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1
        ' The position above is zero-based, so the first of 12 rows shows "1" next to "of 12". An
        ' empty source has position -1, which shows as "0 of 0".
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()
        ' The list starts unfiltered, so the category label starts at the all-recipes caption.
        lblRecipeTypesCategory_RecipeListTap.Text = "All Recipes"


        'Disable the Edit, Undo, Redo, Delete and Save functions
        Edit_ToolbarButton.Enabled = False
        Undo_EditMenu.Enabled = False
        Undo_Toolbar_Button.Enabled = False
        Redo_Toolbar_Button.Enabled = False
        Delete_Toolbar_Button.Enabled = False
        Delete_EditMenu.Enabled = False
        Save_Toolbar_Button.Enabled = False
        Save_FileMenu.Enabled = False

        ' The ingredient picture buttons also start disabled, together with the edit functions
        ' above.
        cmdSaveIngredient_Pic.Enabled = False
        butLoadIngredientPic.Enabled = False

        'Get latest Recipes
        'If the TEXT file Exist, then read it
        If (System.IO.File.Exists("latestRecipes.txt")) Then
            'open txt file in order to read
            'Use stream reader to read text
            Dim fs As FileStream = New FileStream("latestRecipes.txt", FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            ' FileShare.ReadWrite lets other code keep the file open for writing while it is read
            ' here. The relative name is resolved against the process's current working directory.
            Dim sr As New System.IO.StreamReader(fs)

            'Update the 5 Link_Labels - Latest Visted Recipes
            Linklbl_LatestRecipe1.Text = sr.ReadLine
            ' ReadLine returns Nothing at end of file, and a label's Text then becomes empty. With
            ' only 2 lines in the file, labels 3 to 5 come out blank.
            Linklbl_LatestRecipe2.Text = sr.ReadLine
            Linklbl_LatestRecipe3.Text = sr.ReadLine
            Linklbl_LatestRecipe4.Text = sr.ReadLine
            Linklbl_LatestRecipe5.Text = sr.ReadLine

            'Close File
            fs.Close()
            sr.Close()
        Else
            'Create the text file if it does not exist
            System.IO.File.Create("latestRecipes.txt").Close()
        End If

        'Display MyFavourite Recipe List:
        If RecipeToGoDataSet.qryMyFavouriteRecipes.Count > 0 Then
            ' The list is cleared only inside this branch. When there are no favourites, it keeps
            ' whatever items it already held.
            lstbox_MyFavouriteRecipes.Items.Clear()
            Dim i As Integer
            For i = 0 To RecipeToGoDataSet.qryMyFavouriteRecipes.Count - 1 Step 1
                ' One item is added per row, in table order. Each item is the raw RECIPE_TITLE
                ' value of that row.
                lstbox_MyFavouriteRecipes.Items.Add(RecipeToGoDataSet.qryMyFavouriteRecipes.Rows(i).Item("RECIPE_TITLE"))
            Next i
        End If

        ' The 22 loops below all read the same INGREDIENT_1 column of qryJoinIngredients, and each
        ' loop fills one box from cboIngredient1 to cboIngredient22. So every box ends up with an
        ' identical list. Items are appended without clearing, and duplicate column values appear
        ' more than once. With zero rows, "0 To -1" runs no iterations and the boxes stay as they
        ' were.
        Dim intIngredientCount1 As Integer
        'Add the Ingredient lists into the Combo Boxes
        For intIngredientCount1 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient1.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount1).Item("INGREDIENT_1"))
        Next
        Dim intIngredientCount6 As Integer
        For intIngredientCount6 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient2.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount6).Item("INGREDIENT_1"))
        Next
        Dim intIngredientCount7 As Integer
        For intIngredientCount7 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient3.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount7).Item("INGREDIENT_1"))
        Next
        Dim intIngredientCount8 As Integer
        For intIngredientCount8 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient4.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount8).Item("INGREDIENT_1"))
        Next
        Dim intIngredientCount9 As Integer
        For intIngredientCount9 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient5.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount9).Item("INGREDIENT_1"))
        Next
        Dim intIngredientCount10 As Integer
        For intIngredientCount10 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient6.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount10).Item("INGREDIENT_1"))
        Next
        Dim intIngredientCount11 As Integer
        For intIngredientCount11 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient7.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount11).Item("INGREDIENT_1"))
        Next
        Dim intIngredientCount12 As Integer
        For intIngredientCount12 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient8.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount12).Item("INGREDIENT_1"))
        Next
        Dim intIngredientCount13 As Integer
        For intIngredientCount13 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient9.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount13).Item("INGREDIENT_1"))
        Next

        ' The counter names are not in box order, but each loop uses its own counter from 0, so
        ' the loops do not depend on each other.
        Dim intIngredientCount2 As Integer
        For intIngredientCount2 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient10.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount2).Item("INGREDIENT_1"))
        Next
        Dim intIngredientCount3 As Integer
        For intIngredientCount3 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient11.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount3).Item("INGREDIENT_1"))
        Next
        Dim intIngredientCount4 As Integer
        For intIngredientCount4 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient12.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount4).Item("INGREDIENT_1"))
        Next

        ' Same pattern for cboIngredient13. Changing the source column here without changing the
        ' other loops would make this box list different values from the rest.
        Dim intIngredientCount5 As Integer
        For intIngredientCount5 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient13.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount5).Item("INGREDIENT_1"))
        Next

        ' Boxes 14 to 22 follow the same pattern. Each full loop adds qryJoinIngredients.Count
        ' items, so 40 rows put 40 entries in every box.
        Dim intIngredientCount14 As Integer
        For intIngredientCount14 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient14.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount14).Item("INGREDIENT_1"))
        Next
        Dim intIngredientCount15 As Integer
        For intIngredientCount15 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient15.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount15).Item("INGREDIENT_1"))
        Next
        Dim intIngredientCount16 As Integer
        For intIngredientCount16 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient16.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount16).Item("INGREDIENT_1"))
        Next
        Dim intIngredientCount17 As Integer
        For intIngredientCount17 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient17.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount17).Item("INGREDIENT_1"))
        Next
        Dim intIngredientCount18 As Integer
        For intIngredientCount18 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient18.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount18).Item("INGREDIENT_1"))
        Next
        Dim intIngredientCount19 As Integer
        For intIngredientCount19 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient19.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount19).Item("INGREDIENT_1"))
        Next
        Dim intIngredientCount20 As Integer
        For intIngredientCount20 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient20.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount20).Item("INGREDIENT_1"))
        Next
        Dim intIngredientCount21 As Integer
        For intIngredientCount21 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient21.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount21).Item("INGREDIENT_1"))
        Next
        Dim intIngredientCount22 As Integer
        For intIngredientCount22 = 0 To RecipeToGoDataSet.qryJoinIngredients.Count - 1 Step 1
            cboIngredient22.Items.Add(RecipeToGoDataSet.qryJoinIngredients.Rows(intIngredientCount22).Item("INGREDIENT_1"))
        Next

' The normal path falls through into Exit Sub, so ErrorHandler runs only when an error occurred.
ExitHandler:
        Exit Sub
ErrorHandler:
        ' Only the error description is shown, so the user does not learn which step failed.
        MsgBox(Err.Description)
        ' Resume clears the error state and leaves the sub through ExitHandler. No later setup
        ' step runs, and the recent-recipes file stays open if the error came from reading it.
        Resume ExitHandler

    End Sub

End Class
