' Filters the recipe list grid by title prefix as the user types, and loads a recipe by its title
' into the Recipe Viewer tab when the latest-recipe link is clicked. The viewer path fills the
' qryRecipeView table through its table adapter and then reads only its first row. Twenty-two
' quantity columns go through Dec2FracView into text boxes. Those boxes are joined with the unit,
' ingredient and note boxes into one lowercase ingredient list, and the picture column becomes the
' displayed image. Both handlers report any runtime error in a message box and then leave.
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Recipe Search-3"
    ''' <summary>
    ''' Runs on every keystroke, so the filter is rebuilt from the whole current text each time
    ''' rather than narrowed step by step.
    ''' </summary>
    Private Sub txtSeekRecipe_TabRecipeList_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSeekRecipe_TabRecipeList.TextChanged
        'Searches DataGridView_RecipeList to display recipes with titles matching entered text
        On Error GoTo ErrHandler
        ' TrimStart drops only leading blanks, so text made only of spaces counts as empty and
        ' clears the filter, while trailing blanks stay part of the prefix. A sender that is not a
        ' ToolStripTextBox raises an error caught by ErrHandler.
        Dim SeekTitle As String = CType(sender, ToolStripTextBox).Text.TrimStart

        ' Empty search text clears the filter.
        If SeekTitle <> String.Empty Then
            ' Builds a prefix match for the grid's data source. The title is first passed through
            ' GroceryList.EscapeLikeWildcards, then each single quote is doubled so it cannot
            ' close the string literal. For example, "Mom's" becomes RECIPE_TITLE like 'Mom''s%',
            ' which matches any title starting with Mom's. DataSource is late-bound here, so it
            ' must expose a settable Filter property.
            DataGridView_RecipeList.DataSource.Filter = "RECIPE_TITLE like '" + GroceryList.EscapeLikeWildcards(SeekTitle).Replace("'", "''") + "%'"
        Else
            DataGridView_RecipeList.DataSource.Filter = String.Empty
        End If
ExitHandler:
        Exit Sub
' Any error in building or applying the filter, such as an expression the data source rejects, is
' shown to the user and the handler returns. Resume ExitHandler clears the error state before
' leaving.
ErrHandler:
        MsgBox(Err.Description)
        Resume ExitHandler
    End Sub

#End Region

#Region "TabRecipeView"

#Region "RecipeView TabPage1 Stuff"

    'go to Recipe Viewer Tab from grid in Newest Recipes TabPage click

    Private Sub Linklbl_LatestRecipe1_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Linklbl_LatestRecipe1.LinkClicked

        On Error GoTo ErrHandler

        ' Turning constraints off lets Fill load the view query's rows even when they break keys
        ' or non-null rules defined in the dataset schema, which would otherwise make Fill throw.
        ' The setting stays off after this handler returns.
        RecipeToGoDataSet.EnforceConstraints = False

        ' The link label's visible text is passed as the query parameter, so the label must show
        ' exactly the value the query looks up.
        QryRecipeViewTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeView, Linklbl_LatestRecipe1.Text)
        ' The tab is switched before any row is read. If the query returns no rows, Rows(0) raises
        ' an error, the message box appears, and the viewer stays on screen showing whatever it
        ' held before.
        TabControl1.SelectedTab = TabRecipeView
        'Plot ingredients into Text Boxes and Convert Dec2Frac
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_1")) Then txtView_Qty1.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_1"))
        ' Each quantity is converted only when it is not DBNull. A null leaves that box's existing
        ' text in place, so that text is carried into the ingredient list below.
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_2")) Then txtView_Qty2.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_2"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_3")) Then txtView_Qty3.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_3"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_4")) Then txtView_Qty4.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_4"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_5")) Then txtView_Qty5.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_5"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_6")) Then txtView_Qty6.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_6"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_7")) Then txtView_Qty7.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_7"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_8")) Then txtView_Qty8.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_8"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_9")) Then txtView_Qty9.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_9"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_10")) Then txtView_Qty10.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_10"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_11")) Then txtView_Qty11.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_11"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_12")) Then txtView_Qty12.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_12"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_13")) Then txtView_Qty13.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_13"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_14")) Then txtView_Qty14.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_14"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_15")) Then txtView_Qty15.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_15"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_16")) Then txtView_Qty16.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_16"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_17")) Then txtView_Qty17.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_17"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_18")) Then txtView_Qty18.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_18"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_19")) Then txtView_Qty19.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_19"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_20")) Then txtView_Qty20.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_20"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_21")) Then txtView_Qty21.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_21"))
        ' After this last quantity, the rich text box is built from twenty-two lines of quantity,
        ' unit, ingredient and note. Each part is separated by one space and each line is followed
        ' by two line breaks, and the whole text is lowercased. A line whose boxes are all empty
        ' still adds three spaces and a pair of line breaks.
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_22")) Then txtView_Qty22.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("QTY_22"))

        'Moved db to RichTest Box 
        Me.RtxtIngredients.Text = _
            LCase(txtView_Qty1.Text + " " + txtView_UOM1.Text + " " + txtView_Ingredient1.Text + " " + txtView_Note1.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty2.Text + " " + txtView_UOM2.Text + " " + txtView_Ingredient2.Text + " " + txtView_Note2.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty3.Text + " " + txtView_UOM3.Text + " " + txtView_Ingredient3.Text + " " + txtView_Note3.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty4.Text + " " + txtView_UOM4.Text + " " + txtView_Ingredient4.Text + " " + txtView_Note4.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty5.Text + " " + txtView_UOM5.Text + " " + txtView_Ingredient5.Text + " " + txtView_Note5.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty6.Text + " " + txtView_UOM6.Text + " " + txtView_Ingredient6.Text + " " + txtView_Note6.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty7.Text + " " + txtView_UOM7.Text + " " + txtView_Ingredient7.Text + " " + txtView_Note7.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty8.Text + " " + txtView_UOM8.Text + " " + txtView_Ingredient8.Text + " " + txtView_Note8.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty9.Text + " " + txtView_UOM9.Text + " " + txtView_Ingredient9.Text + " " + txtView_Note9.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty10.Text + " " + txtView_UOM10.Text + " " + txtView_Ingredient10.Text + " " + txtView_Note10.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty11.Text + " " + txtView_UOM11.Text + " " + txtView_Ingredient11.Text + " " + txtView_Note11.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty12.Text + " " + txtView_UOM12.Text + " " + txtView_Ingredient12.Text + " " + txtView_Note12.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty13.Text + " " + txtView_UOM13.Text + " " + txtView_Ingredient13.Text + " " + txtView_Note13.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty14.Text + " " + txtView_UOM14.Text + " " + txtView_Ingredient14.Text + " " + txtView_Note14.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty15.Text + " " + txtView_UOM15.Text + " " + txtView_Ingredient15.Text + " " + txtView_Note15.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty16.Text + " " + txtView_UOM16.Text + " " + txtView_Ingredient16.Text + " " + txtView_Note16.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty17.Text + " " + txtView_UOM17.Text + " " + txtView_Ingredient17.Text + " " + txtView_Note17.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty18.Text + " " + txtView_UOM18.Text + " " + txtView_Ingredient18.Text + " " + txtView_Note18.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty19.Text + " " + txtView_UOM19.Text + " " + txtView_Ingredient19.Text + " " + txtView_Note19.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty20.Text + " " + txtView_UOM20.Text + " " + txtView_Ingredient20.Text + " " + txtView_Note20.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty21.Text + " " + txtView_UOM21.Text + " " + txtView_Ingredient21.Text + " " + txtView_Note21.Text + ControlChars.CrLf + ControlChars.CrLf _
              + txtView_Qty22.Text + " " + txtView_UOM22.Text + " " + txtView_Ingredient22.Text + " " + txtView_Note22.Text + ControlChars.CrLf + ControlChars.CrLf)

        'fill pic below in Recipe Overview TabPage
        If IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_PIC")) Then
            ' A null picture shows the built-in placeholder image. SizeMode is not set on this
            ' branch, so it keeps whatever mode the box last had.
            RecipePic_PictureBox_View.Image = My.Resources.unavailableRecipePic

        Else
            ' The column must hold the image as raw bytes for this cast to succeed; any other
            ' stored type raises an error caught by ErrHandler.
            Dim pic As Byte() = CType(Me.RecipeToGoDataSet.qryRecipeView.Rows(0)("RECIPE_PIC"), Byte())
            ' The stream is left open because an image created by Image.FromStream needs its
            ' stream for as long as the image is in use.
            Dim ms As MemoryStream = New MemoryStream(pic)

            With RecipePic_PictureBox_View
                ' Bytes that are not a readable image format make FromStream throw, which leads to
                ' the message box.
                .Image = Image.FromStream(ms)
                .SizeMode = PictureBoxSizeMode.StretchImage
            End With

        End If

ExitHandler:
        Exit Sub

ErrHandler:
        ' Errors from the fill, the conversions or the image load all end here. Controls set
        ' before the failure keep their new values.
        MsgBox(Err.Description)
        Resume ExitHandler
    End Sub

#End Region

#End Region
End Class
