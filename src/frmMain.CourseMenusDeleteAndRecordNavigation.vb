' Menu handlers load a filtered recipe list into the shared grid, the Delete menu item removes the
' current recipe from the database, and the remaining handlers move through the grid's records and
' report the current one. Each menu handler fills one of two query tables, either by category and
' type or by type alone, binds the grid to that query's binding source, switches to the list tab
' and writes its heading and record counter. The handlers also store the chosen filter in
' modRecipeCategory and modRecipeType, which the delete handler reads later to refill both
' queries. Navigation goes through the form's BindingContext for the grid's current data source,
' so the buttons, the record box and the grid all share one position.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Main MenuStrip"


#Region "Thai Main Courses"
    Private Sub ThaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThaToolStripMenuItem.Click
        ' Any runtime error in the steps below, such as a failed query fill, jumps to
        ' ErrorHandler, which shows the error's description and leaves through ErrorHandlerExit;
        ' every handler with On Error in this class follows the same pattern.
        On Error GoTo ErrorHandler

        Dim strThai, strMainCourse As String

        ' These literals are the query parameters and match the values saved in modRecipeCategory
        ' and modRecipeType below, so a refill after a delete returns the same list the user
        ' picked.
        strThai = "Thai"
        strMainCourse = "Main Course"

        'Assign the value to the variable that will be passed part of 
        'the join and the title of datagridview
        modRecipeCategory = "Thai"
        modRecipeType = "Main Course"

        ' With constraint checking off, Fill can load query rows into the typed dataset even when
        ' they break keys or relations defined on it, instead of raising a ConstraintException.
        Me.RecipeToGoDataSet.EnforceConstraints = False
        ' Loads qryRecipeCategoryType with rows matching both parameters, here category Thai and
        ' type Main Course.
        QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, strThai, strMainCourse)
        ' The grid is rebound on every menu choice because the type-only handlers bind it to a
        ' different binding source.
        DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource
        TabControl1.SelectedTab = TabRecipeList
        ' The heading is display text only; the parameters passed to Fill decide which rows
        ' appear.
        lblRecipeTypesCategory_RecipeListTap.Text = "Thai Main Courses"

        ' Position is zero-based, so the first row, Position 0, shows as 1, and with 7 rows the
        ' label reads of 7. An empty list has Position -1 and Count 0, which shows as 0 of 0.
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ErrorHandlerExit:
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
        Resume ErrorHandlerExit
    End Sub
#End Region


#Region "Vegetarian Main Courses"
    ''' <summary>
    ''' Same steps as the Thai handler, with Vegetarian as the category, so only rows that are both
    ''' Vegetarian and Main Course are listed.
    ''' </summary>
    Private Sub VegetarianToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VegetarianToolStripMenuItem2.Click
        On Error GoTo ErrorHandler

        Dim StrVegetarian, StrMainCourse As String

        StrVegetarian = "Vegetarian"
        StrMainCourse = "Main Course"

        'Assign the value to the variable that will be passed part of 
        'the join and the title of datagridview
        modRecipeCategory = "Vegetarian"
        modRecipeType = "Main Course"

        Me.RecipeToGoDataSet.EnforceConstraints = False
        QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, StrVegetarian, StrMainCourse)
        DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource
        TabControl1.SelectedTab = TabRecipeList
        lblRecipeTypesCategory_RecipeListTap.Text = "Vegetarian Main Courses"

        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString
ErrorHandlerExit:
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
        Resume ErrorHandlerExit
    End Sub
#End Region

#Region "Salads"
    ''' <summary>
    ''' Type-only handlers use the one-parameter qrySpecAllRecipeTypes query. They leave
    ''' modRecipeCategory holding whatever category was chosen last, and the delete handler still
    ''' passes that value when it refills the category query.
    ''' </summary>
    Private Sub SaladsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaladsToolStripMenuItem.Click
        On Error GoTo ErrorHandler

        Dim StrSalad As String

        StrSalad = "Salad"

        'Assign the value to the variable that will be passed part of 
        'the join and the title of datagridview
        modRecipeType = "Salad"

        Me.RecipeToGoDataSet.EnforceConstraints = False
        ' Filters by type alone, so salads from every category appear.
        QrySpecAllRecipeTypesTableAdapter.Fill(Me.RecipeToGoDataSet.qrySpecAllRecipeTypes, StrSalad)
        ' Binding to this query's source replaces any category query binding left by an earlier
        ' menu choice.
        DataGridView_RecipeList.DataSource = QrySpecAllRecipeTypesBindingSource
        TabControl1.SelectedTab = TabRecipeList
        lblRecipeTypesCategory_RecipeListTap.Text = "Salads"

        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ErrorHandlerExit:
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
        Resume ErrorHandlerExit
    End Sub

#End Region

#Region "Sandwiches"
    ''' <summary>
    ''' Same one-parameter flow as Salads, filtered on type Sandwich.
    ''' </summary>
    Private Sub SandwichesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SandwichesToolStripMenuItem.Click
        On Error GoTo ErrorHandler

        Dim StrSandwich As String

        StrSandwich = "Sandwich"

        'Assign the value to the variable that will be passed part of 
        'the join and the title of datagridview
        modRecipeType = "Sandwich"

        Me.RecipeToGoDataSet.EnforceConstraints = False
        QrySpecAllRecipeTypesTableAdapter.Fill(Me.RecipeToGoDataSet.qrySpecAllRecipeTypes, StrSandwich)
        DataGridView_RecipeList.DataSource = QrySpecAllRecipeTypesBindingSource
        TabControl1.SelectedTab = TabRecipeList
        lblRecipeTypesCategory_RecipeListTap.Text = "Sandwiches"

        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ErrorHandlerExit:
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
        Resume ErrorHandlerExit


    End Sub
#End Region

#Region "Soups"
    ''' <summary>
    ''' The filter value Soup/Stock differs from the heading Soups/Stocks. Only the value passed to
    ''' Fill and saved in modRecipeType selects rows.
    ''' </summary>
    Private Sub SoupsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoupsToolStripMenuItem.Click
        On Error GoTo ErrorHandler

        Dim StrSoups As String

        StrSoups = "Soup/Stock"

        'Assign the value to the variable that will be passed part of 
        'the join and the title of datagridview
        modRecipeType = "Soup/Stock"

        Me.RecipeToGoDataSet.EnforceConstraints = False
        QrySpecAllRecipeTypesTableAdapter.Fill(Me.RecipeToGoDataSet.qrySpecAllRecipeTypes, StrSoups)
        DataGridView_RecipeList.DataSource = QrySpecAllRecipeTypesBindingSource
        TabControl1.SelectedTab = TabRecipeList
        lblRecipeTypesCategory_RecipeListTap.Text = "Soups/Stocks"

        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ErrorHandlerExit:
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
        Resume ErrorHandlerExit

    End Sub
#End Region

#Region "Drinks/Cocktails"
    ''' <summary>
    ''' Same one-parameter flow, filtered on type Drink/Cocktail.
    ''' </summary>
    Private Sub DrinksCocktailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrinksCocktailsToolStripMenuItem.Click
        On Error GoTo ErrorHandler

        Dim StrDrinks As String

        StrDrinks = "Drink/Cocktail"

        'Assign the value to the variable that will be passed part of 
        'the join and the title of datagridview
        modRecipeType = "Drink/Cocktail"

        Me.RecipeToGoDataSet.EnforceConstraints = False
        QrySpecAllRecipeTypesTableAdapter.Fill(Me.RecipeToGoDataSet.qrySpecAllRecipeTypes, StrDrinks)
        DataGridView_RecipeList.DataSource = QrySpecAllRecipeTypesBindingSource
        TabControl1.SelectedTab = TabRecipeList
        lblRecipeTypesCategory_RecipeListTap.Text = "Drinks/Cocktails"

        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ErrorHandlerExit:
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
        Resume ErrorHandlerExit

    End Sub
#End Region

#Region "Others"
    ''' <summary>
    ''' Same one-parameter flow, filtered on type Other.
    ''' </summary>
    Private Sub OtherToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherToolStripMenuItem.Click
        On Error GoTo ErrorHandler

        Dim StrOthers As String

        StrOthers = "Other"

        'Assign the value to the variable that will be passed part of 
        'the join and the title of datagridview
        modRecipeType = "Other"

        Me.RecipeToGoDataSet.EnforceConstraints = False
        QrySpecAllRecipeTypesTableAdapter.Fill(Me.RecipeToGoDataSet.qrySpecAllRecipeTypes, StrOthers)
        DataGridView_RecipeList.DataSource = QrySpecAllRecipeTypesBindingSource
        TabControl1.SelectedTab = TabRecipeList
        lblRecipeTypesCategory_RecipeListTap.Text = "Others"

        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ErrorHandlerExit:
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
        Resume ErrorHandlerExit

    End Sub
#End Region

#Region "Pastries/Cakes"
    ''' <summary>
    ''' Same one-parameter flow, filtered on type Pastry/Cake.
    ''' </summary>
    Private Sub PastryCakeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PastryCakeToolStripMenuItem.Click
        On Error GoTo ErrorHandler

        Dim StrPastryCake As String

        StrPastryCake = "Pastry/Cake"

        'Assign the value to the variable that will be passed part of 
        'the join and the title of datagridview
        modRecipeType = "Pastry/Cake"

        Me.RecipeToGoDataSet.EnforceConstraints = False
        QrySpecAllRecipeTypesTableAdapter.Fill(Me.RecipeToGoDataSet.qrySpecAllRecipeTypes, StrPastryCake)
        DataGridView_RecipeList.DataSource = QrySpecAllRecipeTypesBindingSource
        TabControl1.SelectedTab = TabRecipeList
        lblRecipeTypesCategory_RecipeListTap.Text = "Pastries/Cakes"

        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString


ErrorHandlerExit:
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
        Resume ErrorHandlerExit
    End Sub
#End Region

#Region "Vegetarian"
    ''' <summary>
    ''' Filters on type Vegetarian through the one-parameter query. The Vegetarian Main Courses item
    ''' instead filters on category Vegetarian together with type Main Course.
    ''' </summary>
    Private Sub VegetarianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VegetarianToolStripMenuItem.Click
        On Error GoTo ErrorHandler

        Dim StrVegetarian As String

        StrVegetarian = "Vegetarian"

        'Assign the value to the variable that will be passed part of 
        'the join and the title of datagridview
        modRecipeType = "Vegetarian"

        Me.RecipeToGoDataSet.EnforceConstraints = False
        QrySpecAllRecipeTypesTableAdapter.Fill(Me.RecipeToGoDataSet.qrySpecAllRecipeTypes, StrVegetarian)
        DataGridView_RecipeList.DataSource = QrySpecAllRecipeTypesBindingSource
        TabControl1.SelectedTab = TabRecipeList
        lblRecipeTypesCategory_RecipeListTap.Text = "Vegetarian"

        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ErrorHandlerExit:
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
        Resume ErrorHandlerExit


    End Sub
#End Region

#Region "Side Dishes"
    ''' <summary>
    ''' Same one-parameter flow, filtered on type Side Dish.
    ''' </summary>
    Private Sub SideDishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SideDishToolStripMenuItem.Click
        On Error GoTo ErrorHandler

        Dim StrSideDish As String

        StrSideDish = "Side Dish"

        'Assign the value to the variable that will be passed part of 
        'the join and the title of datagridview
        modRecipeType = "Side Dish"

        Me.RecipeToGoDataSet.EnforceConstraints = False
        QrySpecAllRecipeTypesTableAdapter.Fill(Me.RecipeToGoDataSet.qrySpecAllRecipeTypes, StrSideDish)
        DataGridView_RecipeList.DataSource = QrySpecAllRecipeTypesBindingSource
        TabControl1.SelectedTab = TabRecipeList
        lblRecipeTypesCategory_RecipeListTap.Text = "Side Dishes"

        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ErrorHandlerExit:
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
        Resume ErrorHandlerExit


    End Sub
#End Region
#End Region

#Region "Edit MenuStrip"
    ''' <summary>
    ''' Deletes the recipe shown on the current tab after the user answers Yes, writes the deletion
    ''' to the database, refills both list queries from the saved filter values and returns to the
    ''' list tab.
    ''' </summary>
    Private Sub Delete_EditMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Delete_EditMenu.Click
        On Error GoTo ErrorHandler


        Dim intresponse As Integer
        Dim myrow As RecipeToGoDataSet.tblRTG_RECIPE_MAINRow
        Dim myrow0 As RecipeToGoDataSet.tblRTG_RECIPE_MAINRow
        Dim strRecipe As String

        ' The grid's first column is used as the RECIPE_ID key. If the grid has no current row,
        ' reading CurrentRow raises an error that lands in ErrorHandler before any prompt appears.
        myrow = Me.RecipeToGoDataSet.tblRTG_RECIPE_MAIN.FindByRECIPE_ID( _
            Me.DataGridView_RecipeList.CurrentRow.Cells(0).Value)

        ' Both lookups run before any tab check. The second one runs only when qryRecipeView
        ' holds a row; otherwise myrow0 stays Nothing.
        If Me.RecipeToGoDataSet.qryRecipeView.Rows.Count > 0 Then
            myrow0 = Me.RecipeToGoDataSet.tblRTG_RECIPE_MAIN.FindByRECIPE_ID( _
                Me.RecipeToGoDataSet.qryRecipeView.Rows.Item(0).Item("RECIPE_ID"))
        End If

        ' A click acts on at most one tab branch. Each branch that deletes ends on TabRecipeList,
        ' and the later checks only test for the view and entry tabs, so they no longer match.
        If TabControl1.SelectedTab Is TabRecipeList Then
            'Delete Record
            QryRecipeViewTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeView, Me.DataGridView_RecipeList.CurrentRow.Cells(1).Value)
            ' The grid's second column supplies both the qryRecipeView fill parameter above and
            ' the recipe name in the prompt.
            strRecipe = DataGridView_RecipeList.CurrentRow.Cells(1).Value
            ' With vbYesNo buttons, MsgBox returns vbYes or vbNo. recipetogoMsgBox is passed as
            ' the box's title.
            intresponse = MsgBox("Are you sure you want to delete recipe '" & strRecipe & "'?" & vbNewLine & " Once deleted you cannot undo.", vbYesNo + vbQuestion, recipetogoMsgBox)

            If intresponse = vbYes Then 'Response was yes, delete record

                ' Delete only marks the row as deleted in the dataset. The Update call on the next
                ' line sends that change to the database through the table adapter.
                myrow.Delete()
                Me.TblRTG_RECIPE_MAINTableAdapter.Update(myrow)
                ' Both queries are refilled, whichever one the grid is bound to, so the deleted
                ' recipe drops out of the list under the filter saved by the last menu choice.
                QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modRecipeCategory, modRecipeType)
                QrySpecAllRecipeTypesTableAdapter.Fill(Me.RecipeToGoDataSet.qrySpecAllRecipeTypes, modRecipeType)
                ' The ingredients box is cleared so the deleted recipe's ingredients stop showing.
                RtxtIngredients.Text = ""

                TabControl1.SelectedTab = TabRecipeList
            Else
                ' Answering No leaves the dataset and the database unchanged and skips the
                ' remaining tab checks.
                Exit Sub

            End If
        End If

        If TabControl1.SelectedTab Is TabRecipeView Then
            ' The title comes from row 0 of qryRecipeView, the same row myrow0 was looked up from
            ' at the top, so the prompted name and the deleted row agree. If qryRecipeView is
            ' empty, reading Rows.Item(0) raises an error into ErrorHandler before any delete
            ' runs.
            strRecipe = Me.RecipeToGoDataSet.qryRecipeView.Rows.Item(0).Item("RECIPE_TITLE")

            intresponse = MsgBox("Are you sure you want to delete recipe '" & strRecipe & "' Once deleted you cannot undo.", vbYesNo + vbQuestion, recipetogoMsgBox)

            If intresponse = vbYes Then 'Response was yes, delete record
                ' Same two-step delete as the list branch: the row is marked deleted first, then
                ' Update writes it to the database.
                myrow0.Delete()
                Me.TblRTG_RECIPE_MAINTableAdapter.Update(myrow0)
                QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modRecipeCategory, modRecipeType)
                QrySpecAllRecipeTypesTableAdapter.Fill(Me.RecipeToGoDataSet.qrySpecAllRecipeTypes, modRecipeType)
                RtxtIngredients.Text = ""
                ' Switching to the list tab here also keeps the entry-tab check below from
                ' matching on the same click.
                TabControl1.SelectedTab = TabRecipeList
            Else
                Exit Sub

            End If

        End If
        'tabcontrol is on tabrecipeentry
        If TabControl1.SelectedTab Is TabRecipeEntry Then
            ' The entry tab uses the same qryRecipeView row 0 as the view tab, so it deletes
            ' whichever recipe that query currently holds.
            strRecipe = Me.RecipeToGoDataSet.qryRecipeView.Rows.Item(0).Item("RECIPE_TITLE")

            intresponse = MsgBox("Are you sure you want to delete recipe '" & strRecipe & "' Once deleted you cannot undo.", vbYesNo + vbQuestion, recipetogoMsgBox)

            If intresponse = vbYes Then 'Response was yes, delete record
                myrow0.Delete()
                Me.TblRTG_RECIPE_MAINTableAdapter.Update(myrow0)
                QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modRecipeCategory, modRecipeType)
                QrySpecAllRecipeTypesTableAdapter.Fill(Me.RecipeToGoDataSet.qrySpecAllRecipeTypes, modRecipeType)
                RtxtIngredients.Text = ""
                TabControl1.SelectedTab = TabRecipeList
            Else
                Exit Sub

            End If
        End If

ErrorHandlerExit:
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
        Resume ErrorHandlerExit

    End Sub
#End Region

#Region "TabRecipeList"
    ''' <summary>
    ''' Keeps the counter in step when the user clicks or arrows to another row, since the grid and
    ''' the buttons share one BindingContext position.
    ''' </summary>
    Private Sub DataGridView_RecipeList_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView_RecipeList.SelectionChanged
        On Error GoTo ErrorHandler

        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ErrorHandlerExit:
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
        Resume ErrorHandlerExit
    End Sub

    Private Sub cmdMoveFirst_TabRecipeList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMoveFirst_TabRecipeList.Click
        On Error GoTo ErrorHandler

        ' Jumps to the first record. On an empty list the position stays -1 and the counter shows
        ' 0.
        Me.BindingContext(DataGridView_RecipeList.DataSource).Position = 0

        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ErrorHandlerExit:
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
        Resume ErrorHandlerExit
    End Sub

    Private Sub cmdMovePrevious_TabRecipeList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMovePrevious_TabRecipeList.Click
        On Error GoTo ErrorHandler

        ' The currency manager keeps Position within 0 to Count - 1, so pressing Previous at the
        ' first record leaves it at 0 and the counter still reads 1.
        Me.BindingContext(DataGridView_RecipeList.DataSource).Position -= 1

        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString
ErrorHandlerExit:
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
        Resume ErrorHandlerExit
    End Sub

    Private Sub cmdMoveNext_TabRecipeList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMoveNext_TabRecipeList.Click
        On Error GoTo ErrorHandler

        ' Pressing Next at the last record stays put for the same reason. With 5 rows, Position 4
        ' plus 1 is held at 4 and the counter shows 5 of 5.
        Me.BindingContext(DataGridView_RecipeList.DataSource).Position += 1

        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ErrorHandlerExit:
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
        Resume ErrorHandlerExit
    End Sub

    Private Sub cmdMoveLast_TabRecipeList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMoveLast_TabRecipeList.Click
        On Error GoTo ErrorHandler

        ' Count - 1 is the last zero-based index, so 12 rows give Position 11, which displays as
        ' 12 of 12.
        Me.BindingContext(DataGridView_RecipeList.DataSource).Position = _
            Me.BindingContext(DataGridView_RecipeList.DataSource).Count - 1

        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString
ErrorHandlerExit:
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
        Resume ErrorHandlerExit

    End Sub

    ''' <summary>
    ''' The hover and leave handlers for the four buttons put a short hint in the status bar and
    ''' clear it again when the pointer moves away.
    ''' </summary>
    Private Sub cmdMoveFirst_TabRecipeList_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMoveFirst_TabRecipeList.MouseHover
        ToolStripStatusLabel3.Text = "Move to the first Recipe."

    End Sub

    Private Sub cmdMoveFirst_TabRecipeList_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMoveFirst_TabRecipeList.MouseLeave
        ToolStripStatusLabel3.Text = ""
    End Sub

    Private Sub cmdMovePrevious_TabRecipeList_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMovePrevious_TabRecipeList.MouseHover
        ToolStripStatusLabel3.Text = "Move to the previous Recipe."
    End Sub

    Private Sub cmdMovePrevious_TabRecipeList_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMovePrevious_TabRecipeList.MouseLeave
        ToolStripStatusLabel3.Text = ""
    End Sub

    Private Sub cmdMoveNext_TabRecipeList_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMoveNext_TabRecipeList.MouseHover
        ToolStripStatusLabel3.Text = "Move to the next Recipe."
    End Sub

    Private Sub cmdMoveNext_TabRecipeList_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMoveNext_TabRecipeList.MouseLeave
        ToolStripStatusLabel3.Text = ""
    End Sub

    Private Sub cmdMoveLast_TabRecipeList_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMoveLast_TabRecipeList.MouseHover
        ToolStripStatusLabel3.Text = "Move to the last Recipe."
    End Sub

    Private Sub cmdMoveLast_TabRecipeList_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMoveLast_TabRecipeList.MouseLeave
        ToolStripStatusLabel3.Text = ""
    End Sub

    ''' <summary>
    ''' Jumps to the one-based record number typed in the box, so typing 3 sets Position 2.
    ''' </summary>
    Private Sub txtCurrentRecord_TabRecipeList_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCurrentRecord_TabRecipeList.Leave
        On Error GoTo ErrorHandler

        ' CSng raises an error for text that is not a number, and the handler reports it in a
        ' message box. A fraction is rounded when stored in the Integer Position: typing 2.5 gives
        ' 1.5, which rounds to even, so Position becomes 2. Numbers outside the list's range are
        ' held to its ends.
        Me.BindingContext(DataGridView_RecipeList.DataSource).Position = _
            CSng(txtCurrentRecord_TabRecipeList.Text) - 1
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ErrorHandlerExit:
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
        Resume ErrorHandlerExit

    End Sub

    Private Sub txtCurrentRecord_TabRecipeList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCurrentRecord_TabRecipeList.KeyDown
        On Error GoTo ErrorHandler

        ' Enter runs the same jump as the Leave handler, which also runs when focus moves off
        ' the box.
        If e.KeyValue = Keys.Enter Then
            ' EventArgs.Empty is enough here because the Leave handler reads only the text box and
            ' ignores its arguments.
            txtCurrentRecord_TabRecipeList_Leave(sender, EventArgs.Empty)
        End If

ErrorHandlerExit:
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description)
        Resume ErrorHandlerExit
    End Sub

#End Region
End Class
