Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the view tab from row 0 of qryRecipeView and puts the recipe title at the front of
    ''' latestRecipes.txt, with no duplicate among the first five lines. Any error is shown in a
    ''' message box and the method exits.
    ''' </summary>
    Private Sub TabRecipeView_Enter(sender As Object, e As EventArgs) Handles TabRecipeView.Enter

        'Parameters: None
        'Purpose:    Code that runs during the entering event of the recipe display tab before any other code

        On Error GoTo errHandler
        ' Nothing is edited on the view tab, so undo, redo and save are turned off on every
        ' entry.
        Undo_EditMenu.Enabled = False
        Undo_Toolbar_Button.Enabled = False
        Undo_EditMenu.Enabled = False
        Redo_Toolbar_Button.Enabled = False
        Redo_EditMenu.Enabled = False
        Save_Toolbar_Button.Enabled = False
        Save_FileMenu.Enabled = False

        ' The guard checks TblRecipesBindingSource, but the branch below reads row 0 of
        ' qryRecipeView. If that table is empty, Rows(0) raises an error that errHandler
        ' reports.
        If TblRecipesBindingSource.Count = 0 Then
            Delete_EditMenu.Enabled = False
            Delete_Toolbar_Button.Enabled = False
            MsgBox("There is currently no selected recipe.", MsgBoxStyle.Information, recipetogoMsgBox)
            lblRECIPE_TITLE_View.Text = "No Selected Recipe"
        Else 'Count <> 0
            Delete_EditMenu.Enabled = True
            Delete_Toolbar_Button.Enabled = True

            'Read the quantity of each stored ingredient of the recipe and show it as a fraction
            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_1")) = False Then
                ' Dec2FracView is called only for quantities that are not DBNull. A DBNull
                ' quantity leaves its text box untouched by this method.
                txtView_Qty1.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_1"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_2")) = False Then
                txtView_Qty2.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_2"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_3")) = False Then
                txtView_Qty3.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_3"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_4")) = False Then
                txtView_Qty4.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_4"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_5")) = False Then
                txtView_Qty5.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_5"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_6")) = False Then
                txtView_Qty6.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_6"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_7")) = False Then
                txtView_Qty7.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_7"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_8")) = False Then
                txtView_Qty8.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_8"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_9")) = False Then
                txtView_Qty9.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_9"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_10")) = False Then
                txtView_Qty10.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_10"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_11")) = False Then
                txtView_Qty11.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_11"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_12")) = False Then
                txtView_Qty12.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_12"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_13")) = False Then
                txtView_Qty13.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_13"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_14")) = False Then
                txtView_Qty14.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_14"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_15")) = False Then
                txtView_Qty15.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_15"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_16")) = False Then
                txtView_Qty16.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_16"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_17")) = False Then
                txtView_Qty17.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_17"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_18")) = False Then
                txtView_Qty18.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_18"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_19")) = False Then
                txtView_Qty19.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_19"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_20")) = False Then
                txtView_Qty20.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_20"))
            End If

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_21")) = False Then
                txtView_Qty21.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_21"))
            End If
            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_22")) = False Then
                txtView_Qty22.Text = Dec2FracView(RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_22"))
            End If

            ' LCase lowers the whole text, notes and fractions included. All 22 slots are
            ' joined, each followed by a blank line, so empty slots still add spaces and blank
            ' lines.
            RtxtIngredients.Text = LCase(txtView_Qty1.Text & " " & txtView_UOM1.Text & " " & txtView_Ingredient1.Text & " " & txtView_Note1.Text & vbNewLine & vbNewLine & txtView_Qty2.Text & " " & txtView_UOM2.Text & " " & txtView_Ingredient2.Text & " " & txtView_Note2.Text & vbNewLine & vbNewLine & txtView_Qty3.Text & " " & txtView_UOM3.Text & " " & txtView_Ingredient3.Text & " " & txtView_Note3.Text & vbNewLine & vbNewLine & txtView_Qty4.Text & " " & txtView_UOM4.Text & " " & txtView_Ingredient4.Text & " " & txtView_Note4.Text & vbNewLine & vbNewLine & txtView_Qty5.Text & " " & txtView_UOM5.Text & " " & txtView_Ingredient5.Text & " " & txtView_Note5.Text & vbNewLine & vbNewLine & txtView_Qty6.Text & " " & txtView_UOM6.Text & " " & txtView_Ingredient6.Text & " " & txtView_Note6.Text & vbNewLine & vbNewLine & txtView_Qty7.Text & " " & txtView_UOM7.Text & " " & txtView_Ingredient7.Text & " " & txtView_Note7.Text & vbNewLine & vbNewLine & txtView_Qty8.Text & " " & txtView_UOM8.Text & " " & txtView_Ingredient8.Text & " " & txtView_Note8.Text & vbNewLine & vbNewLine & txtView_Qty9.Text & " " & txtView_UOM9.Text & " " & txtView_Ingredient9.Text & " " & txtView_Note9.Text & vbNewLine & vbNewLine & txtView_Qty10.Text & " " & txtView_UOM10.Text & " " & txtView_Ingredient10.Text & " " & txtView_Note10.Text & vbNewLine & vbNewLine & txtView_Qty11.Text & " " & txtView_UOM11.Text & " " & txtView_Ingredient11.Text & " " & txtView_Note11.Text & vbNewLine & vbNewLine & txtView_Qty12.Text & " " & txtView_UOM12.Text & " " & txtView_Ingredient12.Text & " " & txtView_Note12.Text & vbNewLine & vbNewLine & txtView_Qty13.Text & " " & txtView_UOM13.Text & " " & txtView_Ingredient13.Text & " " & txtView_Note13.Text & vbNewLine & vbNewLine & txtView_Qty14.Text & " " & txtView_UOM14.Text & " " & txtView_Ingredient14.Text & " " & txtView_Note14.Text & vbNewLine & vbNewLine & txtView_Qty15.Text & " " & txtView_UOM15.Text & " " & txtView_Ingredient15.Text & " " & txtView_Note15.Text & vbNewLine & vbNewLine & txtView_Qty16.Text & " " & txtView_UOM16.Text & " " & txtView_Ingredient16.Text & " " & txtView_Note16.Text & vbNewLine & vbNewLine & txtView_Qty17.Text & " " & txtView_UOM17.Text & " " & txtView_Ingredient17.Text & " " & txtView_Note17.Text & vbNewLine & vbNewLine & txtView_Qty18.Text & " " & txtView_UOM18.Text & " " & txtView_Ingredient18.Text & " " & txtView_Note18.Text & vbNewLine & vbNewLine & txtView_Qty19.Text & " " & txtView_UOM19.Text & " " & txtView_Ingredient19.Text & " " & txtView_Note19.Text & vbNewLine & vbNewLine & txtView_Qty20.Text & " " & txtView_UOM20.Text & " " & txtView_Ingredient20.Text & " " & txtView_Note20.Text & vbNewLine & vbNewLine & txtView_Qty21.Text & " " & txtView_UOM21.Text & " " & txtView_Ingredient21.Text & " " & txtView_Note21.Text & vbNewLine & vbNewLine & txtView_Qty22.Text & " " & txtView_UOM22.Text & " " & txtView_Ingredient22.Text & " " & txtView_Note22.Text & vbNewLine & vbNewLine)

            'Retrieve the recipe photo, transform the information in binary format stream for display in the window
            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_PIC")) Then
                ' A recipe without a photo shows the bundled placeholder image.
                RecipePic_PictureBox_View.Image = My.Resources.unavailableRecipePic
            Else
                ' DirectCast requires the column to hold a Byte array. Any other type raises
                ' InvalidCastException, which errHandler reports.
                Dim theImageB() As Byte = DirectCast(RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_PIC"), Byte())
                ' The stream is left open because Image.FromStream needs the stream to stay
                ' open for the lifetime of the image.
                Dim ms As New IO.MemoryStream(theImageB)

                With RecipePic_PictureBox_View 'assign image to picture box on the form
                    .Image = Image.FromStream(ms) 'convert stream back to image
                    .SizeMode = PictureBoxSizeMode.StretchImage
                End With
            End If
            ' Editing is enabled only when a recipe is loaded.
            Edit_ToolbarButton.Enabled = True 'enable edit button on this form

            ' intIndex is never assigned, so it stays 0. Every new title goes in at the front,
            ' and the shift below moves each stored title one place down.
            Dim intIndex As Integer 'position at which the newest recipe title is inserted

            ' The file name is relative, so it resolves against the current working directory.
            ' If the file does not exist, the view is not recorded; TabRecipeView_Leave
            ' creates the file.
            If IO.File.Exists("latestRecipes.txt") = True Then

                Dim FILE_NAME As String = "latestRecipes.txt"
                ' Assigning the column to a String fails when RECIPE_TITLE is DBNull. The
                ' error goes to errHandler and the view is not recorded.
                Dim strRecipeTitle As String = RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_TITLE")
                Dim TextLine() As String = System.IO.File.ReadAllLines(FILE_NAME)
                Dim intCount As Integer = TextLine.Length

                Select Case intCount

                    ' AppendAllText writes the title with no line break after it. ReadAllLines
                    ' still returns it as one line on the next entry.
                    Case 0
                        'the latestRecipes file is empty
                        'append recipe title to file
                        System.IO.File.AppendAllText(FILE_NAME, strRecipeTitle)

                    Case 1
                        'the latestRecipes file contains 1 recipe
                        'if this recipe is not the same as the recipeview recipe, add it at the top of the list
                        'if it exists already, do nothing
                        If TextLine(0) = RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_TITLE") Then
                            ' A title already in the list keeps its place and is not moved to
                            ' the front. The same holds for every duplicate check below.
                            Exit Sub 'do nothing if recipetitle already exists
                        Else
                            'Allocate dynamic memory 
                            ReDim Preserve TextLine(intCount)

                            'Shift the stored recipe titles down one place and put the newest recipe first
                            Array.Copy(TextLine, intIndex, TextLine, intIndex + 1, intCount - intIndex)
                            ' Array.Copy handles the overlapping source and destination
                            ' correctly. With one stored line "A", the ReDim gives {"A",
                            ' Nothing}, the copy gives {"A", "A"}, and this line gives {new
                            ' title, "A"}.
                            TextLine(intIndex) = strRecipeTitle

                            'Write the updated list back to the file
                            System.IO.File.WriteAllLines(FILE_NAME, TextLine)
                        End If

                    Case 2
                        'the latestRecipes file contains 2 recipes
                        'if recipe already exists then exit
                        If TextLine(0) = RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_TITLE") Then Exit Sub
                        If TextLine(1) = RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_TITLE") Then Exit Sub

                        'if recipe doesn't exist, then add it to the list of latest recipes
                        'Allocate dynamic memory 
                        ReDim Preserve TextLine(intCount)

                        'Shift the stored recipe titles down one place and put the newest recipe first
                        Array.Copy(TextLine, intIndex, TextLine, intIndex + 1, intCount - intIndex)
                        TextLine(intIndex) = strRecipeTitle

                        'Write the updated list back to the file
                        System.IO.File.WriteAllLines(FILE_NAME, TextLine)

                    Case 3
                        'the latestRecipes file contains 3 recipe
                        'if recipe already exists then exit
                        If TextLine(0) = RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_TITLE") Then Exit Sub
                        If TextLine(1) = RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_TITLE") Then Exit Sub
                        If TextLine(2) = RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_TITLE") Then Exit Sub

                        'if recipe doesn't exist, then add it to the list of latest recipes
                        'Allocate dynamic memory 
                        ReDim Preserve TextLine(intCount)

                        'Shift the stored recipe titles down one place and put the newest recipe first
                        Array.Copy(TextLine, intIndex, TextLine, intIndex + 1, intCount - intIndex)
                        TextLine(intIndex) = strRecipeTitle

                        'Write the updated list back to the file
                        System.IO.File.WriteAllLines(FILE_NAME, TextLine)

                    Case 4
                        'the latestRecipes file contains 4 recipe
                        'if recipe already exists then exit
                        If TextLine(0) = RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_TITLE") Then Exit Sub
                        If TextLine(1) = RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_TITLE") Then Exit Sub
                        If TextLine(2) = RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_TITLE") Then Exit Sub
                        If TextLine(3) = RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_TITLE") Then Exit Sub

                        'if recipe doesn't exist, then add it to the list of latest recipes
                        'Allocate dynamic memory 
                        ReDim Preserve TextLine(intCount)

                        'Shift the stored recipe titles down one place and put the newest recipe first
                        Array.Copy(TextLine, intIndex, TextLine, intIndex + 1, intCount - intIndex)
                        TextLine(intIndex) = strRecipeTitle

                        'Write the updated list back to the file
                        System.IO.File.WriteAllLines(FILE_NAME, TextLine)

                    ' Only the first five lines are checked for a duplicate. With five stored
                    ' titles, a new one makes six until TabRecipeView_Leave drops the last
                    ' line.
                    Case Is >= 5
                        'the latestRecipes file contains 5 or more recipes
                        'if recipe already exists then exit
                        If TextLine(0) = RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_TITLE") Then Exit Sub
                        If TextLine(1) = RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_TITLE") Then Exit Sub
                        If TextLine(2) = RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_TITLE") Then Exit Sub
                        If TextLine(3) = RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_TITLE") Then Exit Sub
                        If TextLine(4) = RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_TITLE") Then Exit Sub

                        'if recipe doesn't exist, then add it to the list of latest recipes
                        'Allocate dynamic memory 
                        ReDim Preserve TextLine(intCount)

                        'Shift the stored recipe titles down one place and put the newest recipe first
                        Array.Copy(TextLine, intIndex, TextLine, intIndex + 1, intCount - intIndex)
                        TextLine(intIndex) = strRecipeTitle

                        'Write the updated list back to the file
                        System.IO.File.WriteAllLines(FILE_NAME, TextLine)
                End Select
            End If
        End If 'If TblRecipesBindingSource.Count = 0 Then
ExitHandler:
        Exit Sub
errHandler:
        'Response to any major program errors 
        MsgBox(Err.Description)
        ' Resume ExitHandler clears the error state before leaving, so the next call starts
        ' with no pending error.
        Resume ExitHandler
    End Sub
    ''' <summary>
    ''' Disables editing and trims latestRecipes.txt, creating the file empty if it is missing,
    ''' so the next view of a recipe can be recorded.
    ''' </summary>
    Private Sub TabRecipeView_Leave(sender As Object, e As EventArgs) Handles TabRecipeView.Leave

        'Parameters: None
        'Purpose:    Code that runs during the leave event of the recipe display tab

        On Error GoTo errHandler

        'Disable recipe edit information toolbar button
        Edit_ToolbarButton.Enabled = False

        ' Both branches end with the same trimming steps. Only the else branch creates the
        ' file first.
        If IO.File.Exists("latestRecipes.txt") = True Then

            Dim FILE_NAME As String = "latestRecipes.txt"
            Dim TextLine() As String = System.IO.File.ReadAllLines(FILE_NAME)
            ' ReDim Preserve to SIZE - 2 keeps SIZE - 1 elements, so each call drops exactly
            ' one line, the last and oldest. Six lines become 5, but 7 lines become 6.
            Dim SIZE As Integer = TextLine.Length

            'only latest 5 recipes are stored so maximum size = 5
            'if size is more than 5, delete the last element in the array
            If SIZE > 5 Then
                'Allocate dynamic memory
                ReDim Preserve TextLine(SIZE - 2)

                'Write the shortened list back to the file
                System.IO.File.WriteAllLines(FILE_NAME, TextLine)
            Else
                'do nothing
            End If
        Else
            'the file latestRecipes does not exist
            System.IO.File.Create("latestRecipes.txt").Close()

            ' File.Create returns an open FileStream, which is closed above so the file can be
            ' read here. A freshly created file has no lines, so SIZE is 0 and nothing is
            ' written.
            Dim FILE_NAME As String = "latestRecipes.txt"
            Dim TextLine() As String = System.IO.File.ReadAllLines(FILE_NAME)
            Dim SIZE As Integer = TextLine.Length

            'only latest 5 recipes are stored so maximum size = 5
            'if size is more than 5, delete the last element in the array
            If SIZE > 5 Then
                'Allocate dynamic memory
                ReDim Preserve TextLine(SIZE - 2)

                'Write the shortened list back to the file
                System.IO.File.WriteAllLines(FILE_NAME, TextLine)
            Else
                'do nothing
            End If
        End If


ExitHandler:
        Exit Sub
errHandler:
        'Response to any major program errors 
        MsgBox(Err.Description)
        Resume ExitHandler
    End Sub
    Private entryEntered As Boolean

    Private Sub TabRecipeEntry_Leave(sender As Object, e As EventArgs) Handles TabRecipeEntry.Leave
        entryEntered = False
    End Sub

    ''' <summary>
    ''' Enables the save, undo, redo and delete controls and reloads qryRecipeView for the
    ''' current recipe so the entry tab shows its photo.
    ''' </summary>
    Private Sub TabRecipeEntry_Enter(sender As Object, e As EventArgs) Handles TabRecipeEntry.Enter

        'Parameters: None
        'Purpose:    Code that runs during the entering event of the recipe entry tab before any other code

        On Error GoTo errHandler
        ' Mono raises Enter again each time focus moves between the page's own controls; only the
        ' first Enter after the page was left reloads the recipe, so edits in progress are kept.
        If entryEntered Then Exit Sub
        entryEntered = True

        'Enable save button once we enter this menu
        Save_Toolbar_Button.Enabled = True
        Save_FileMenu.Enabled = True
        Undo_EditMenu.Enabled = True
        Undo_Toolbar_Button.Enabled = True
        Redo_Toolbar_Button.Enabled = True
        Redo_EditMenu.Enabled = True

        If TblRecipesBindingSource.Count = 0 Then
            ' newRecSave is True only when there are no recipes, and False otherwise.
            newRecSave = True
            Delete_EditMenu.Enabled = False
            Delete_Toolbar_Button.Enabled = False
        Else
            ' Constraints are turned off before Fill so that query rows that break the
            ' dataset's keys or rules do not raise a ConstraintException.
            Me.RecipeToGoDataSet.EnforceConstraints = False
            ' The title argument is read from row 0 before Fill runs, so the row currently
            ' loaded selects the refill. The guard counts TblRecipesBindingSource, but Rows(0)
            ' assumes qryRecipeView already holds a row.
            Me.QryRecipeViewTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeView, RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_TITLE"))

            newRecSave = False

            Undo_EditMenu.Enabled = True
            Undo_Toolbar_Button.Enabled = True
            Redo_Toolbar_Button.Enabled = True
            Redo_EditMenu.Enabled = True
            Save_Toolbar_Button.Enabled = True
            Save_FileMenu.Enabled = True
            Delete_EditMenu.Enabled = True
            Delete_Toolbar_Button.Enabled = True

            'Retrieve the recipe photo, transform the information in binary format stream for display in the window
            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_PIC")) Then
                ' Unlike the view tab, a missing photo leaves the entry picture box empty
                ' instead of showing the placeholder.
                RecipePic_PictureBox_Entry.Image = Nothing
            Else
                Dim theImageB() As Byte = DirectCast(RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_PIC"), Byte())
                Dim ms As New IO.MemoryStream(theImageB)

                With RecipePic_PictureBox_Entry  'assign image to picture box on the form
                    .Image = Image.FromStream(ms)  'convert stream back to image
                    .SizeMode = PictureBoxSizeMode.StretchImage
                End With
            End If
        End If 'If Me.TblRecipesBindingSource.Count = 0 Then

        ' errHandler resumes past this line, so after an error editChange keeps its earlier
        ' value.
        editChange = False
ExitHandler:
        Exit Sub
errHandler:
        'Response to any major program errors 
        MsgBox(Err.Description)
        Resume ExitHandler
    End Sub
    ''' <summary>
    ''' Disables delete, undo and redo, reloads the selected ingredient's picture and rebuilds
    ''' the favourite recipes list.
    ''' </summary>
    Private Sub TabHome_Enter(sender As Object, e As EventArgs) Handles TabHome.Enter

        'Parameters: None
        'Purpose:    Code that runs during the entering event of the home screen tab before any other code

        On Error GoTo errHandler

        'Disable delete button
        Delete_EditMenu.Enabled = False
        Delete_Toolbar_Button.Enabled = False

        'Disable undo & redo button
        Undo_EditMenu.Enabled = False
        Undo_Toolbar_Button.Enabled = False
        Undo_EditMenu.Enabled = False
        Redo_Toolbar_Button.Enabled = False
        Redo_EditMenu.Enabled = False

        'Retrieve the photo of the selected ingredient for display in the window
        If cboMyIngredients.Text <> "" Then
            ' Constraints are turned off so that rows from the ingredient query do not raise a
            ' ConstraintException during Fill.
            Me.RecipeToGoDataSet.EnforceConstraints = False
            ' Only SizeMode is set below; this method does not assign the picture box image
            ' itself.
            Me.QryIngredientPicTableAdapter.Fill(Me.RecipeToGoDataSet.qryIngredientPic, cboMyIngredients.Text)

            With IngredientPic_PictureBox_Entry
                .SizeMode = PictureBoxSizeMode.StretchImage
            End With

            'Enable save ingredient picture button
            cmdSaveIngredient_Pic.Enabled = True
            butLoadIngredientPic.Enabled = True
        Else 'No ingredient is selected

            'Disable save ingredient picture button
            cmdSaveIngredient_Pic.Enabled = False
            butLoadIngredientPic.Enabled = False

        End If 'If cboMyIngredients.Text <> "" Then


        'Check if there are any favourite recipes
        'Populate current favourite recipes list box
        Me.QryMyFavouriteRecipesTableAdapter.Fill(Me.RecipeToGoDataSet.qryMyFavouriteRecipes)
        lstbox_MyFavouriteRecipes.Items.Clear()
        If RecipeToGoDataSet.qryMyFavouriteRecipes.Count > 0 Then
            For i = 0 To RecipeToGoDataSet.qryMyFavouriteRecipes.Count - 1
                lstbox_MyFavouriteRecipes.Items.Add(RecipeToGoDataSet.qryMyFavouriteRecipes.Rows(i)("RECIPE_TITLE"))
            Next
        End If

ExitHandler:
        Exit Sub
' Errors are shown by description only, and the method leaves through ExitHandler.
errHandler:
        'Response to any major program errors 
        MsgBox(Err.Description)
        Resume ExitHandler
    End Sub
End Class
