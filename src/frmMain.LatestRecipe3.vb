' Shows the recipe whose name is on the third latest-recipe link: the query is filled using the
' link's text, and the view switches to the recipe tab. Each non-null quantity column in the first
' result row goes through Dec2FracView into its quantity box. The quantity, unit, ingredient and
' note boxes are then joined into one lowercase ingredient list. The picture is built from the
' stored bytes, or a placeholder is shown when there are none. Any runtime error ends in a message
' box, and steps already done are not undone.
Option Explicit On
Option Strict On

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The link's visible Text is the only query parameter, so the link must display exactly the
    ''' value the query expects.
    ''' </summary>
    Private Sub Linklbl_LatestRecipe3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Linklbl_LatestRecipe3.LinkClicked
        ' Constraints are turned off before Fill so that query rows that break the dataset's keys
        ' or constraints still load without a ConstraintException. The setting stays off after
        ' this handler returns. An empty result also lands in ErrHandler, because Rows(0) below
        ' then throws.
        On Error GoTo ErrHandler

        'Purpose:   to display last opened recipe on the home screen side bar items.

        Me.RecipeToGoDataSet.EnforceConstraints = False

        'fill the recipe view query for ingredients:
        Me.QryRecipeViewTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeView, _
                                          Me.Linklbl_LatestRecipe3.Text)

        ' The tab changes before any row is read, so even when the query returns no rows and the
        ' handler errors out, the recipe view tab is already showing.
        Me.TabControl1.SelectedTab = Me.TabRecipeView

        ' Only row 0 is read, so any further rows are ignored. A null QTY_n leaves its box's
        ' previous text untouched, for example a value from a recipe viewed earlier. CStr turns
        ' the stored value into a string before Dec2FracView gets it.
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_1")) Then Me.txtView_Qty1.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_1")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_2")) Then Me.txtView_Qty2.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_2")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_3")) Then Me.txtView_Qty3.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_3")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_4")) Then Me.txtView_Qty4.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_4")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_5")) Then Me.txtView_Qty5.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_5")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_6")) Then Me.txtView_Qty6.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_6")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_7")) Then Me.txtView_Qty7.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_7")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_8")) Then Me.txtView_Qty8.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_8")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_9")) Then Me.txtView_Qty9.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_9")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_10")) Then Me.txtView_Qty10.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_10")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_11")) Then Me.txtView_Qty11.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_11")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_12")) Then Me.txtView_Qty12.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_12")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_13")) Then Me.txtView_Qty13.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_13")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_14")) Then Me.txtView_Qty14.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_14")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_15")) Then Me.txtView_Qty15.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_15")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_16")) Then Me.txtView_Qty16.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_16")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_17")) Then Me.txtView_Qty17.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_17")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_18")) Then Me.txtView_Qty18.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_18")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_19")) Then Me.txtView_Qty19.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_19")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_20")) Then Me.txtView_Qty20.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_20")))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_21")) Then Me.txtView_Qty21.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_21")))
        ' Twenty-two slots are hard-wired. Adding a slot means adding a column, a box, a line here
        ' and a segment in the list below.
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_22")) Then Me.txtView_Qty22.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_22")))

        ' The UOM, Ingredient and Note boxes are not set in this method, so their current text is
        ' used as it stands. Each slot gives quantity, unit, ingredient and note separated by
        ' single spaces, then a blank line. For example, "2", "Cups", "Flour" and an empty note
        ' give "2 cups flour " followed by two line breaks. Empty slots still add three spaces and
        ' two line breaks. LCase lowercases everything, notes included.
        Me.RtxtIngredients.Text = LCase(Me.txtView_Qty1.Text & " " & Me.txtView_UOM1.Text & " " & Me.txtView_Ingredient1.Text & " " & Me.txtView_Note1.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty2.Text & " " & Me.txtView_UOM2.Text & " " & Me.txtView_Ingredient2.Text & " " & Me.txtView_Note2.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty3.Text & " " & Me.txtView_UOM3.Text & " " & Me.txtView_Ingredient3.Text & " " & Me.txtView_Note3.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty4.Text & " " & Me.txtView_UOM4.Text & " " & Me.txtView_Ingredient4.Text & " " & Me.txtView_Note4.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty5.Text & " " & Me.txtView_UOM5.Text & " " & Me.txtView_Ingredient5.Text & " " & Me.txtView_Note5.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty6.Text & " " & Me.txtView_UOM6.Text & " " & Me.txtView_Ingredient6.Text & " " & Me.txtView_Note6.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty7.Text & " " & Me.txtView_UOM7.Text & " " & Me.txtView_Ingredient7.Text & " " & Me.txtView_Note7.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty8.Text & " " & Me.txtView_UOM8.Text & " " & Me.txtView_Ingredient8.Text & " " & Me.txtView_Note8.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty9.Text & " " & Me.txtView_UOM9.Text & " " & Me.txtView_Ingredient9.Text & " " & Me.txtView_Note9.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty10.Text & " " & Me.txtView_UOM10.Text & " " & Me.txtView_Ingredient10.Text & " " & Me.txtView_Note10.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty11.Text & " " & Me.txtView_UOM11.Text & " " & Me.txtView_Ingredient11.Text & " " & Me.txtView_Note11.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty12.Text & " " & Me.txtView_UOM12.Text & " " & Me.txtView_Ingredient12.Text & " " & Me.txtView_Note12.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty13.Text & " " & Me.txtView_UOM13.Text & " " & Me.txtView_Ingredient13.Text & " " & Me.txtView_Note13.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty14.Text & " " & Me.txtView_UOM14.Text & " " & Me.txtView_Ingredient14.Text & " " & Me.txtView_Note14.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty15.Text & " " & Me.txtView_UOM15.Text & " " & Me.txtView_Ingredient15.Text & " " & Me.txtView_Note15.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty16.Text & " " & Me.txtView_UOM16.Text & " " & Me.txtView_Ingredient16.Text & " " & Me.txtView_Note16.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty17.Text & " " & Me.txtView_UOM17.Text & " " & Me.txtView_Ingredient17.Text & " " & Me.txtView_Note17.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty18.Text & " " & Me.txtView_UOM18.Text & " " & Me.txtView_Ingredient18.Text & " " & Me.txtView_Note18.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty19.Text & " " & Me.txtView_UOM19.Text & " " & Me.txtView_Ingredient19.Text & " " & Me.txtView_Note19.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty20.Text & " " & Me.txtView_UOM20.Text & " " & Me.txtView_Ingredient20.Text & " " & Me.txtView_Note20.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty21.Text & " " & Me.txtView_UOM21.Text & " " & Me.txtView_Ingredient21.Text & " " & Me.txtView_Note21.Text & vbCrLf & vbCrLf _
            & Me.txtView_Qty22.Text & " " & Me.txtView_UOM22.Text & " " & Me.txtView_Ingredient22.Text & " " & Me.txtView_Note22.Text & vbCrLf & vbCrLf)


        ' A null picture column shows the placeholder image from the project resources.
        If IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_PIC")) Then
            Me.RecipePic_PictureBox_View.Image = My.Resources.unavailableRecipePic
        Else
            ' The column must hold a raw byte array. Any other type makes CType throw, and control
            ' goes to ErrHandler.
            Dim carr() As Byte = CType(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_PIC"), Byte())
            ' The stream is left open, which Image.FromStream needs for as long as the image is in
            ' use.
            Dim cstream As New System.IO.MemoryStream(carr)

            With Me.RecipePic_PictureBox_View
                ' Bytes that are not a readable image format make FromStream throw. The box then
                ' keeps its previous image, and the error message is shown.
                .Image = System.Drawing.Image.FromStream(cstream)
                ' Stretch mode is set only for loaded pictures. The placeholder branch keeps
                ' whatever SizeMode the box already had.
                .SizeMode = PictureBoxSizeMode.StretchImage
            End With
        End If

' Both the normal path and the error path leave through this label.
ExitHere:
        Exit Sub

ErrHandler:
        ' Only the error text is shown. Nothing is logged, and the dataset, the tab and the boxes
        ' keep their partly updated state.
        MsgBox(Err.Description)
        ' Resume clears the current error and jumps to ExitHere, so the sub ends normally instead
        ' of passing the error to the caller.
        Resume ExitHere
    End Sub

End Class
