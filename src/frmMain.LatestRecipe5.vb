' When the fifth latest-recipe link is clicked, this handler loads that recipe into the recipe
' view and fills the view tab. It runs the qryRecipeView fill with the link text as the parameter
' and reads only the first returned row. Each non-null quantity column goes through Dec2FracView
' into its text box. The handler then builds a lowercase ingredient list from the quantity, unit,
' ingredient and note boxes, and shows the recipe picture or a placeholder. Any runtime error
' stops the remaining steps and appears in a message box.
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The link label's own text is the only input. It is passed straight to the table adapter, so
    ''' whatever the label shows decides which recipe rows are loaded.
    ''' </summary>
    Private Sub Linklbl_LatestRecipe5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles Linklbl_LatestRecipe5.LinkClicked
        ' Unstructured error handling covers the whole method. A failure on any line jumps to
        ' ErrorHandler, and the following steps are skipped.
        On Error GoTo ErrorHandler
        ' Constraints are turned off before the fill so that the rows returned by the view are not
        ' checked against the dataset's keys and column constraints.
        Me.RecipeToGoDataSet.EnforceConstraints = False
        QryRecipeViewTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeView, Linklbl_LatestRecipe5.Text)

        ' The tab is switched before any row is read. If the query returns no rows, the view tab
        ' is still shown when the error message appears.
        TabControl1.SelectedTab = TabRecipeView

        ' Each of the 22 lines reads Rows(0), so an empty result raises an error here that the
        ' handler reports. A null column leaves its text box unchanged, so it keeps the text from
        ' any recipe shown earlier rather than being cleared.
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_1")) = False Then txtView_Qty1.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_1")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_2")) = False Then txtView_Qty2.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_2")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_3")) = False Then txtView_Qty3.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_3")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_4")) = False Then txtView_Qty4.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_4")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_5")) = False Then txtView_Qty5.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_5")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_6")) = False Then txtView_Qty6.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_6")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_7")) = False Then txtView_Qty7.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_7")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_8")) = False Then txtView_Qty8.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_8")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_9")) = False Then txtView_Qty9.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_9")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_10")) = False Then txtView_Qty10.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_10")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_11")) = False Then txtView_Qty11.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_11")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_12")) = False Then txtView_Qty12.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_12")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_13")) = False Then txtView_Qty13.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_13")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_14")) = False Then txtView_Qty14.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_14")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_15")) = False Then txtView_Qty15.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_15")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_16")) = False Then txtView_Qty16.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_16")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_17")) = False Then txtView_Qty17.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_17")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_18")) = False Then txtView_Qty18.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_18")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_19")) = False Then txtView_Qty19.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_19")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_20")) = False Then txtView_Qty20.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_20")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_21")) = False Then txtView_Qty21.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_21")))
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_22")) = False Then txtView_Qty22.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_22")))

        ' Each slot adds quantity, unit, ingredient and note joined by single spaces, followed by
        ' two line breaks, so entries are separated by a blank line. For example, with boxes
        ' holding "1/2", "Cup", "Flour" and "", the entry is "1/2 cup flour " and then a blank
        ' line. Empty slots still add three spaces and two line breaks. LCase lowers the whole
        ' block, including notes.
        RtxtIngredients.Text = LCase(txtView_Qty1.Text & " " & txtView_UOM1.Text & " " & txtView_Ingredient1.Text & " " & txtView_Note1.Text & vbNewLine &
        vbNewLine & txtView_Qty2.Text & " " & txtView_UOM2.Text & " " & txtView_Ingredient2.Text & " " & txtView_Note2.Text & vbNewLine &
        vbNewLine & txtView_Qty3.Text & " " & txtView_UOM3.Text & " " & txtView_Ingredient3.Text & " " & txtView_Note3.Text & vbNewLine &
        vbNewLine & txtView_Qty4.Text & " " & txtView_UOM4.Text & " " & txtView_Ingredient4.Text & " " & txtView_Note4.Text & vbNewLine &
        vbNewLine & txtView_Qty5.Text & " " & txtView_UOM5.Text & " " & txtView_Ingredient5.Text & " " & txtView_Note5.Text & vbNewLine &
        vbNewLine & txtView_Qty6.Text & " " & txtView_UOM6.Text & " " & txtView_Ingredient6.Text & " " & txtView_Note6.Text & vbNewLine &
        vbNewLine & txtView_Qty7.Text & " " & txtView_UOM7.Text & " " & txtView_Ingredient7.Text & " " & txtView_Note7.Text & vbNewLine &
        vbNewLine & txtView_Qty8.Text & " " & txtView_UOM8.Text & " " & txtView_Ingredient8.Text & " " & txtView_Note8.Text & vbNewLine &
        vbNewLine & txtView_Qty9.Text & " " & txtView_UOM9.Text & " " & txtView_Ingredient9.Text & " " & txtView_Note9.Text & vbNewLine &
        vbNewLine & txtView_Qty10.Text & " " & txtView_UOM10.Text & " " & txtView_Ingredient10.Text & " " & txtView_Note10.Text & vbNewLine &
        vbNewLine & txtView_Qty11.Text & " " & txtView_UOM11.Text & " " & txtView_Ingredient11.Text & " " & txtView_Note11.Text & vbNewLine &
        vbNewLine & txtView_Qty12.Text & " " & txtView_UOM12.Text & " " & txtView_Ingredient12.Text & " " & txtView_Note12.Text & vbNewLine &
        vbNewLine & txtView_Qty13.Text & " " & txtView_UOM13.Text & " " & txtView_Ingredient13.Text & " " & txtView_Note13.Text & vbNewLine &
        vbNewLine & txtView_Qty14.Text & " " & txtView_UOM14.Text & " " & txtView_Ingredient14.Text & " " & txtView_Note14.Text & vbNewLine &
        vbNewLine & txtView_Qty15.Text & " " & txtView_UOM15.Text & " " & txtView_Ingredient15.Text & " " & txtView_Note15.Text & vbNewLine &
        vbNewLine & txtView_Qty16.Text & " " & txtView_UOM16.Text & " " & txtView_Ingredient16.Text & " " & txtView_Note16.Text & vbNewLine &
        vbNewLine & txtView_Qty17.Text & " " & txtView_UOM17.Text & " " & txtView_Ingredient17.Text & " " & txtView_Note17.Text & vbNewLine &
        vbNewLine & txtView_Qty18.Text & " " & txtView_UOM18.Text & " " & txtView_Ingredient18.Text & " " & txtView_Note18.Text & vbNewLine &
        vbNewLine & txtView_Qty19.Text & " " & txtView_UOM19.Text & " " & txtView_Ingredient19.Text & " " & txtView_Note19.Text & vbNewLine &
        vbNewLine & txtView_Qty20.Text & " " & txtView_UOM20.Text & " " & txtView_Ingredient20.Text & " " & txtView_Note20.Text & vbNewLine &
        vbNewLine & txtView_Qty21.Text & " " & txtView_UOM21.Text & " " & txtView_Ingredient21.Text & " " & txtView_Note21.Text & vbNewLine &
        vbNewLine & txtView_Qty22.Text & " " & txtView_UOM22.Text & " " & txtView_Ingredient22.Text & " " & txtView_Note22.Text & vbNewLine &
        vbNewLine)

        ' A null picture column falls back to the bundled resource image. Otherwise the column is
        ' cast to a byte array and decoded.
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_PIC")) = True Then
            RecipePic_PictureBox_View.Image = My.Resources.unavailableRecipePic
        Else
            Dim img As Byte()
            Dim ms As MemoryStream

            ' CType to Byte() assumes the column holds raw image bytes. Any other type raises an
            ' error that goes to the handler.
            img = CType(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_PIC"), Byte())
            ' The stream wraps the byte array directly and is not closed afterward.
            ' Image.FromStream needs its stream to stay open for as long as the image is in use.
            ms = New MemoryStream(img)

            With RecipePic_PictureBox_View
                ' Bytes that are not a valid image make FromStream throw. The box then keeps its
                ' previous image, and the message box reports the error.
                .Image = Image.FromStream(ms)
                ' StretchImage is set only for a loaded picture. The placeholder branch leaves
                ' SizeMode as it was.
                .SizeMode = PictureBoxSizeMode.StretchImage
            End With
        End If

' Both the normal path and the error path end here. Resume clears the error before the Sub exits.
EndProgram:
        Exit Sub
ErrorHandler:
        ' Only the error's description is shown. Controls filled before the failure keep their new
        ' values.
        MsgBox(Err.Description)
        Resume EndProgram
    End Sub

End Class
