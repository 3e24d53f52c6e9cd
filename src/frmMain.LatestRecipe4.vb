' Loads one recipe into the recipe view tab of the main form, chosen by the text of the fourth
' latest-recipe link. The click handler fills the qryRecipeView table through its table adapter
' and reads only the first returned row. It converts each of the 22 quantity columns with
' Dec2FracView into its own text box, then joins all 22 quantity, unit, ingredient and note boxes
' into one lower-case block for the rich text box. The row's picture bytes become the view image,
' or a bundled placeholder when that column is null, and any runtime error is shown in a message
' box before the handler exits.
Option Compare Binary
Option Explicit On
Option Strict On
Imports System.ComponentModel 'for BackGround worker
Imports System.IO
Imports RecipeToGo1.RecipeToGoDataSetTableAdapters
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The link's visible text is the only key used to find the recipe, so the label must hold
    ''' exactly the value the query's parameter expects.
    ''' </summary>
    Private Sub Linklbl_LatestRecipe4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Linklbl_LatestRecipe4.LinkClicked
        ' Every failure below jumps to GetRecipeErr, including reading Rows(0) when the query
        ' returned no rows. Statements already run, such as the tab switch, are not undone.
        On Error GoTo GetRecipeErr
        ' With constraints off, Fill does not throw a ConstraintException when the query's rows
        ' break key or non-null rules in the dataset schema. The setting stays off for the whole
        ' dataset after this handler returns.
        Me.RecipeToGoDataSet.EnforceConstraints = False
        ' Fill runs the query with the link text as its parameter, and the rest of the handler
        ' reads only row 0 of the result.
        Me.QryRecipeViewTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeView, Linklbl_LatestRecipe4.Text)
        ' The tab is switched before any data is read, so after an error the user is left on the
        ' view tab showing whatever it held before.
        TabControl1.SelectedTab = TabRecipeView
        ' Option Strict requires the CStr conversion before the column value is passed on as a
        ' string. A null quantity skips the assignment, so that box keeps the text it held from
        ' the previously shown recipe.
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_1")) Then _
            txtView_Qty1.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_1")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_2")) Then _
            txtView_Qty2.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_2")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_3")) Then _
            txtView_Qty3.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_3")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_4")) Then _
            txtView_Qty4.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_4")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_5")) Then _
            txtView_Qty5.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_5")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_6")) Then _
            txtView_Qty6.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_6")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_7")) Then _
            txtView_Qty7.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_7")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_8")) Then _
            txtView_Qty8.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_8")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_9")) Then _
            txtView_Qty9.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_9")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_10")) Then _
            txtView_Qty10.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_10")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_11")) Then _
            txtView_Qty11.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_11")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_12")) Then _
            txtView_Qty12.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_12")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_13")) Then _
            txtView_Qty13.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_13")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_14")) Then _
            txtView_Qty14.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_14")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_15")) Then _
            txtView_Qty15.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_15")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_16")) Then _
            txtView_Qty16.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_16")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_17")) Then _
            txtView_Qty17.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_17")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_18")) Then _
            txtView_Qty18.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_18")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_19")) Then _
            txtView_Qty19.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_19")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_20")) Then _
            txtView_Qty20.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_20")))
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_21")) Then _
            txtView_Qty21.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_21")))
        ' Slot 22 is the last one. Adding a slot means adding both a QTY check here and a matching
        ' line in the join below.
        If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_22")) Then _
            txtView_Qty22.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_22")))
        ' Each of the 22 slots contributes its quantity, unit, ingredient and note joined by
        ' single spaces, followed by two newlines, and the whole result is lower-cased. For
        ' example, the boxes "2", "Cups", "Flour" and "Sifted" give "2 cups flour sifted" and then
        ' a blank line. An empty slot still adds three spaces and a blank line, so a
        ' five-ingredient recipe ends with seventeen space-only lines.
        RtxtIngredients.Text = LCase(txtView_Qty1.Text & " " & txtView_UOM1.Text & " " & txtView_Ingredient1.Text & " " & txtView_Note1.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty2.Text & " " & txtView_UOM2.Text & " " & txtView_Ingredient2.Text & " " & txtView_Note2.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty3.Text & " " & txtView_UOM3.Text & " " & txtView_Ingredient3.Text & " " & txtView_Note3.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty4.Text & " " & txtView_UOM4.Text & " " & txtView_Ingredient4.Text & " " & txtView_Note4.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty5.Text & " " & txtView_UOM5.Text & " " & txtView_Ingredient5.Text & " " & txtView_Note5.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty6.Text & " " & txtView_UOM6.Text & " " & txtView_Ingredient6.Text & " " & txtView_Note6.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty7.Text & " " & txtView_UOM7.Text & " " & txtView_Ingredient7.Text & " " & txtView_Note7.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty8.Text & " " & txtView_UOM8.Text & " " & txtView_Ingredient8.Text & " " & txtView_Note8.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty9.Text & " " & txtView_UOM9.Text & " " & txtView_Ingredient9.Text & " " & txtView_Note9.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty10.Text & " " & txtView_UOM10.Text & " " & txtView_Ingredient10.Text & " " & txtView_Note10.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty11.Text & " " & txtView_UOM11.Text & " " & txtView_Ingredient11.Text & " " & txtView_Note11.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty12.Text & " " & txtView_UOM12.Text & " " & txtView_Ingredient12.Text & " " & txtView_Note12.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty13.Text & " " & txtView_UOM13.Text & " " & txtView_Ingredient13.Text & " " & txtView_Note13.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty14.Text & " " & txtView_UOM14.Text & " " & txtView_Ingredient14.Text & " " & txtView_Note14.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty15.Text & " " & txtView_UOM15.Text & " " & txtView_Ingredient15.Text & " " & txtView_Note15.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty16.Text & " " & txtView_UOM16.Text & " " & txtView_Ingredient16.Text & " " & txtView_Note16.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty17.Text & " " & txtView_UOM17.Text & " " & txtView_Ingredient17.Text & " " & txtView_Note17.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty18.Text & " " & txtView_UOM18.Text & " " & txtView_Ingredient18.Text & " " & txtView_Note18.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty19.Text & " " & txtView_UOM19.Text & " " & txtView_Ingredient19.Text & " " & txtView_Note19.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty20.Text & " " & txtView_UOM20.Text & " " & txtView_Ingredient20.Text & " " & txtView_Note20.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty21.Text & " " & txtView_UOM21.Text & " " & txtView_Ingredient21.Text & " " & txtView_Note21.Text & ControlChars.NewLine & ControlChars.NewLine & _
                                        txtView_Qty22.Text & " " & txtView_UOM22.Text & " " & txtView_Ingredient22.Text & " " & txtView_Note22.Text & ControlChars.NewLine & ControlChars.NewLine)
        'pic
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_PIC")) Then
            'set image to unavailable
            RecipePic_PictureBox_View.Image = My.Resources.unavailableRecipePic
        Else
            'allows pic to be viewable
            Dim bytes() As Byte = CType(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_PIC"), Byte())
            ' The stream is not closed because Image.FromStream needs its source stream to stay
            ' open for the image's lifetime. Disposing it here could make later drawing of the
            ' picture fail.
            Dim MemStream As New MemoryStream(bytes)
            With RecipePic_PictureBox_View
                ' If the bytes are not a readable image, FromStream throws. The error handler then
                ' reports it, and the previous picture stays in the box.
                .Image = Image.FromStream(MemStream)
                ' StretchImage scales the picture to the box's size without keeping its aspect
                ' ratio.
                .SizeMode = PictureBoxSizeMode.StretchImage
            End With
        End If

' This label is reached both when the handler succeeds and falls through, and from the error
' handler via Resume.
GetRecipeErrExit:
        ' Without this exit, a successful run would fall into the error label and show an empty
        ' message.
        Exit Sub
GetRecipeErr:
        ' Only the error's description is shown; the error number and source are not.
        MsgBox(Err.Description)
        ' Resume clears the error state and continues at the exit label, so the handler returns
        ' normally instead of raising the error further.
        Resume GetRecipeErrExit
    End Sub

End Class
