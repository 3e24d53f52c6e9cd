' Saves the recipe shown on the form when the Save menu item is clicked, either updating its
' existing row or inserting a new one, depending on the newRecSave flag. The handler first checks
' the category and type combo boxes and the 22 quantity boxes, and stops at the first bad entry
' with a message and focus on that control. It then copies every form field into a typed dataset
' row, adds the picture as encoded bytes when one is shown, and sends that single row through
' TblRTG_RECIPE_MAINTableAdapter.Update. After a successful save it clears editChange, refills the
' query tables the form shows and rebuilds the 22 ingredient drop-down lists from
' qryJoinIngredients. Any runtime error along the way becomes a message box and ends the handler.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs top to bottom with an early Exit Sub at each failed check, so nothing reaches the
    ''' database unless every check before the save passes. Control values are read directly on each
    ''' click and none are kept between clicks, so pressing Save again repeats the whole sequence;
    ''' after an insert the next press takes the update path because newRecSave has been turned off.
    ''' </summary>
    Private Sub Save_FileMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Save_FileMenu.Click

        ' Any runtime error from here on jumps to L1, for example a failed CUInt conversion, a row
        ' lookup that finds nothing, or a database error during Update. Statements that already
        ' ran, such as fields assigned to a row or a row added to the table, are not undone by
        ' that handler.
        On Error GoTo L1

        'Move focus to control that triggers validation event.
        txtRecipe_Title_Entry.Focus()

        'Prompt validation when text is entered without selection of combobox items.
        If cboRecipe_Category_Entry.Text <> "" Then
            ' A category counts as chosen only when an item in the list is selected; text typed
            ' into the box while SelectedIndex is still -1 is refused. An empty box skips this
            ' check here, but the insert path later requires a category.
            If cboRecipe_Category_Entry.SelectedIndex < 0 Then
                MsgBox("Please select a recipe category from the list.", MsgBoxStyle.Exclamation, recipetogoMsgBox)
                cboRecipe_Category_Entry.Focus()
                ' Leaving here stops before any row is touched, so a refused entry never reaches
                ' the table and editChange keeps its current value.
                Exit Sub
            End If
        End If

        ' Same rule as the category box: non-empty text with no list item selected blocks the
        ' save, while an empty type is refused only later, on the insert path.
        If cboRecipe_Type_Entry.Text <> "" Then
            If cboRecipe_Type_Entry.SelectedIndex < 0 Then
                MsgBox("Please select a recipe type from the list.", MsgBoxStyle.Exclamation, recipetogoMsgBox)
                cboRecipe_Type_Entry.Focus()
                Exit Sub
            End If
        End If

        'Validate text entry on combobox entries, asks user for text or 0 entry to numeric quantity or proper fraction format
        If cboQty1.Text <> vbNullString And Not (IsNumeric(cboQty1.Text)) Then
            ' Reached when the box holds text that IsNumeric rejects; for example "3" passes and
            ' "abc" fails. An empty box never gets here because the first test is already False.
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty1.Focus()
            ' The quantity boxes are tested in order from 1 to 22 and the first failure ends the
            ' handler, so only one message appears even when several boxes are wrong.
            Exit Sub
        End If

        ' Boxes 2 to 22 repeat the box 1 rule exactly; a new quantity row on the form needs its
        ' own block here as well as a line in each of the four field-copy blocks below.
        If cboQty2.Text <> vbNullString And Not (IsNumeric(cboQty2.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty2.Focus()
            Exit Sub
        End If


        If cboQty3.Text <> vbNullString And Not (IsNumeric(cboQty3.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty3.Focus()
            Exit Sub
        End If


        If cboQty4.Text <> vbNullString And Not (IsNumeric(cboQty4.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty4.Focus()
            Exit Sub
        End If


        If cboQty5.Text <> vbNullString And Not (IsNumeric(cboQty5.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty5.Focus()
            Exit Sub
        End If


        If cboQty6.Text <> vbNullString And Not (IsNumeric(cboQty6.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty6.Focus()
            Exit Sub
        End If


        If cboQty7.Text <> vbNullString And Not (IsNumeric(cboQty7.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty7.Focus()
            Exit Sub
        End If


        If cboQty8.Text <> vbNullString And Not (IsNumeric(cboQty8.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty8.Focus()
            Exit Sub
        End If


        If cboQty9.Text <> vbNullString And Not (IsNumeric(cboQty9.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty9.Focus()
            Exit Sub
        End If


        If cboQty10.Text <> vbNullString And Not (IsNumeric(cboQty10.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty10.Focus()
            Exit Sub
        End If


        If cboQty11.Text <> vbNullString And Not (IsNumeric(cboQty11.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty11.Focus()
            Exit Sub
        End If


        If cboQty12.Text <> vbNullString And Not (IsNumeric(cboQty12.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty12.Focus()
            Exit Sub
        End If


        If cboQty13.Text <> vbNullString And Not (IsNumeric(cboQty13.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty13.Focus()
            Exit Sub
        End If


        If cboQty14.Text <> vbNullString And Not (IsNumeric(cboQty14.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty14.Focus()
            Exit Sub
        End If


        If cboQty15.Text <> vbNullString And Not (IsNumeric(cboQty15.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty15.Focus()
            Exit Sub
        End If


        If cboQty16.Text <> vbNullString And Not (IsNumeric(cboQty16.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty16.Focus()
            Exit Sub
        End If


        If cboQty17.Text <> vbNullString And Not (IsNumeric(cboQty17.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty17.Focus()
            Exit Sub
        End If


        If cboQty18.Text <> vbNullString And Not (IsNumeric(cboQty18.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty18.Focus()
            Exit Sub
        End If


        If cboQty19.Text <> vbNullString And Not (IsNumeric(cboQty19.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty19.Focus()
            Exit Sub
        End If


        If cboQty20.Text <> vbNullString And Not (IsNumeric(cboQty20.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty20.Focus()
            Exit Sub
        End If


        If cboQty21.Text <> vbNullString And Not (IsNumeric(cboQty21.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty21.Focus()
            Exit Sub
        End If


        ' Last quantity check; once past it, every quantity box is either empty or accepted by
        ' IsNumeric, and the code then branches on newRecSave.
        If cboQty22.Text <> vbNullString And Not (IsNumeric(cboQty22.Text)) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbCrLf & _
                   "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty22.Focus()
            Exit Sub
        End If


        'Verify if recipe has already been saved, adjust msgbox displays accordingly.
        'Save changes to pre-existing recipe.
        If newRecSave = False Then
            'Process recipe update and save

            'create object representing recipe in view.
            Dim drRecipe As RecipeToGoDataSet.tblRTG_RECIPE_MAINRow = _
                Me.RecipeToGoDataSet.tblRTG_RECIPE_MAIN.FindByRECIPE_ID(txtRecipeID.Text)

            'image exists check
            If RecipePic_PictureBox_Entry.Image Is Nothing = True Then
                ' FindByRECIPE_ID looks the row up by primary key in the in-memory table only. If
                ' txtRecipeID.Text matches no loaded row it returns Nothing, the first assignment
                ' in this With raises an error that L1 reports, and nothing is saved.
                With drRecipe
                    .RECIPE_TITLE = txtRecipe_Title_Entry.Text
                    .CATEGORY = cboRecipe_Category_Entry.Text
                    .RECIPE_TYPE = cboRecipe_Type_Entry.Text
                    ' CUInt turns the serves text into an unsigned whole number and rounds halves
                    ' to even: "4" gives 4, "2.5" gives 2 and "3.5" gives 4. An empty, non-numeric
                    ' or negative value raises an error that is handled at L1.
                    .SERVES = CUInt(txtServes_Entry.Text)
                    ' EST_TIME takes the prep-time text as it stands; unlike serves, nothing in
                    ' this handler checks its content.
                    .EST_TIME = txtPrep_Time_Entry.Text
                    ' Each of the 22 ingredient slots copies four values in the same order:
                    ' ingredient, quantity, unit and extra note. Empty boxes are written as empty
                    ' text, so a slot cleared on the form is also overwritten in the row.
                    .INGREDIENT_1 = cboIngredient1.Text
                    .QTY_1 = cboQty1.Text
                    .UOM1 = cboUOM1.Text
                    .EXTRA_NOTE1 = txtExtraNote1.Text
                    .INGREDIENT_2 = cboIngredient2.Text
                    .QTY_2 = cboQty2.Text
                    .UOM2 = cboUOM2.Text
                    .EXTRA_NOTE2 = txtExtraNote2.Text
                    .INGREDIENT_3 = cboIngredient3.Text
                    .QTY_3 = cboQty3.Text
                    .UOM3 = cboUOM3.Text
                    .EXTRA_NOTE3 = txtExtraNote3.Text
                    .INGREDIENT_4 = cboIngredient4.Text
                    .QTY_4 = cboQty4.Text
                    .UOM4 = cboUOM4.Text
                    .EXTRA_NOTE4 = txtExtraNote4.Text
                    .INGREDIENT_5 = cboIngredient5.Text
                    .QTY_5 = cboQty5.Text
                    .UOM5 = cboUOM5.Text
                    .EXTRA_NOTE5 = txtExtraNote5.Text
                    .INGREDIENT_6 = cboIngredient6.Text
                    .QTY_6 = cboQty6.Text
                    .UOM6 = cboUOM6.Text
                    .EXTRA_NOTE6 = txtExtraNote6.Text
                    .INGREDIENT_7 = cboIngredient7.Text
                    .QTY_7 = cboQty7.Text
                    .UOM7 = cboUOM7.Text
                    .EXTRA_NOTE7 = txtExtraNote7.Text
                    .INGREDIENT_8 = cboIngredient8.Text
                    .QTY_8 = cboQty8.Text
                    .UOM8 = cboUOM8.Text
                    .EXTRA_NOTE8 = txtExtraNote8.Text
                    .INGREDIENT_9 = cboIngredient9.Text
                    .QTY_9 = cboQty9.Text
                    .UOM9 = cboUOM9.Text
                    .EXTRA_NOTE9 = txtExtraNote9.Text
                    .INGREDIENT_10 = cboIngredient10.Text
                    .QTY_10 = cboQty10.Text
                    .UOM10 = cboUOM10.Text
                    .EXTRA_NOTE10 = txtExtraNote10.Text
                    .INGREDIENT_11 = cboIngredient11.Text
                    .QTY_11 = cboQty11.Text
                    .UOM11 = cboUOM11.Text
                    .EXTRA_NOTE11 = txtExtraNote11.Text
                    .INGREDIENT_12 = cboIngredient12.Text
                    .QTY_12 = cboQty12.Text
                    .UOM12 = cboUOM12.Text
                    .EXTRA_NOTE12 = txtExtraNote12.Text
                    .INGREDIENT_13 = cboIngredient13.Text
                    .QTY_13 = cboQty13.Text
                    .UOM13 = cboUOM13.Text
                    .EXTRA_NOTE13 = txtExtraNote13.Text
                    .INGREDIENT_14 = cboIngredient14.Text
                    .QTY_14 = cboQty14.Text
                    .UOM14 = cboUOM14.Text
                    .EXTRA_NOTE14 = txtExtraNote14.Text
                    .INGREDIENT_15 = cboIngredient15.Text
                    .QTY_15 = cboQty15.Text
                    .UOM15 = cboUOM15.Text
                    .EXTRA_NOTE15 = txtExtraNote15.Text
                    .INGREDIENT_16 = cboIngredient16.Text
                    .QTY_16 = cboQty16.Text
                    .UOM16 = cboUOM16.Text
                    .EXTRA_NOTE16 = txtExtraNote16.Text
                    .INGREDIENT_17 = cboIngredient17.Text
                    .QTY_17 = cboQty17.Text
                    .UOM17 = cboUOM17.Text
                    .EXTRA_NOTE17 = txtExtraNote17.Text
                    .INGREDIENT_18 = cboIngredient18.Text
                    .QTY_18 = cboQty18.Text
                    .UOM18 = cboUOM18.Text
                    .EXTRA_NOTE18 = txtExtraNote18.Text
                    .INGREDIENT_19 = cboIngredient19.Text
                    .QTY_19 = cboQty19.Text
                    .UOM19 = cboUOM19.Text
                    .EXTRA_NOTE19 = txtExtraNote19.Text
                    .INGREDIENT_20 = cboIngredient20.Text
                    .QTY_20 = cboQty20.Text
                    .UOM20 = cboUOM20.Text
                    .EXTRA_NOTE20 = txtExtraNote20.Text
                    .INGREDIENT_21 = cboIngredient21.Text
                    .QTY_21 = cboQty21.Text
                    .UOM21 = cboUOM21.Text
                    .EXTRA_NOTE21 = txtExtraNote21.Text
                    .INGREDIENT_22 = cboIngredient22.Text
                    .QTY_22 = cboQty22.Text
                    .UOM22 = cboUOM22.Text
                    .EXTRA_NOTE22 = txtExtraNote22.Text
                    ' The rich text boxes supply only their plain Text, so formatting in the
                    ' comments and directions boxes is not saved.
                    .NOTE = RtxtComments_Entry.Text
                    .DIRECTION_STEPS = RtxtDirections_Entry.Text
                    ' CheckState is an enum (Unchecked 0, Checked 1, Indeterminate 2), and its
                    ' value is passed to FAVOURITE through an implicit conversion to that
                    ' property's type.
                    .FAVOURITE = chkBx_AFavourite.CheckState
                End With
                'push changes back to database table
                TblRTG_RECIPE_MAINTableAdapter.Update(drRecipe)
                ' Update on a single row sends only that row's pending change, here an UPDATE for
                ' the modified row, and accepts the change on success. This message therefore
                ' shows only when Update returned without raising an error.
                MsgBox("Recipe update successful.", MsgBoxStyle.Information, recipetogoMsgBox)

            Else
                'Process array in correct format to resume recipe update with saved changes.

                'Create array object to store recipe picture formatted in bytes.
                Dim bytBLOB() As Byte
                ' The stream collects the encoded picture in memory; it must be filled before
                ' ToArray so that the byte copy holds the full image.
                Dim strmBLOB As New System.IO.MemoryStream()
                ' Saving with the image's own RawFormat keeps the encoding it was loaded with
                ' instead of converting it to a fixed format.
                RecipePic_PictureBox_Entry.Image.Save(strmBLOB, _
                                                      RecipePic_PictureBox_Entry.Image.RawFormat)
                ' ToArray copies the bytes written to the stream into a new array, so closing the
                ' stream on the next line leaves bytBLOB intact.
                bytBLOB = strmBLOB.ToArray()
                strmBLOB.Close()

                'Resume update with array added.
                With drRecipe
                    ' This block repeats the no-picture field list exactly, plus RECIPE_PIC at the
                    ' end. A column added to one list must be added to all four copies in this
                    ' handler.
                    .RECIPE_TITLE = txtRecipe_Title_Entry.Text
                    .CATEGORY = cboRecipe_Category_Entry.Text
                    .RECIPE_TYPE = cboRecipe_Type_Entry.Text
                    ' If this conversion fails, the fields above are already assigned on drRecipe
                    ' in the dataset, but nothing is sent to the database because Update is never
                    ' reached.
                    .SERVES = CUInt(txtServes_Entry.Text)
                    .EST_TIME = txtPrep_Time_Entry.Text
                    .INGREDIENT_1 = cboIngredient1.Text
                    .QTY_1 = cboQty1.Text
                    .UOM1 = cboUOM1.Text
                    .EXTRA_NOTE1 = txtExtraNote1.Text
                    .INGREDIENT_2 = cboIngredient2.Text
                    .QTY_2 = cboQty2.Text
                    .UOM2 = cboUOM2.Text
                    .EXTRA_NOTE2 = txtExtraNote2.Text
                    .INGREDIENT_3 = cboIngredient3.Text
                    .QTY_3 = cboQty3.Text
                    .UOM3 = cboUOM3.Text
                    .EXTRA_NOTE3 = txtExtraNote3.Text
                    .INGREDIENT_4 = cboIngredient4.Text
                    .QTY_4 = cboQty4.Text
                    .UOM4 = cboUOM4.Text
                    .EXTRA_NOTE4 = txtExtraNote4.Text
                    .INGREDIENT_5 = cboIngredient5.Text
                    .QTY_5 = cboQty5.Text
                    .UOM5 = cboUOM5.Text
                    .EXTRA_NOTE5 = txtExtraNote5.Text
                    .INGREDIENT_6 = cboIngredient6.Text
                    .QTY_6 = cboQty6.Text
                    .UOM6 = cboUOM6.Text
                    .EXTRA_NOTE6 = txtExtraNote6.Text
                    .INGREDIENT_7 = cboIngredient7.Text
                    .QTY_7 = cboQty7.Text
                    .UOM7 = cboUOM7.Text
                    .EXTRA_NOTE7 = txtExtraNote7.Text
                    .INGREDIENT_8 = cboIngredient8.Text
                    .QTY_8 = cboQty8.Text
                    .UOM8 = cboUOM8.Text
                    .EXTRA_NOTE8 = txtExtraNote8.Text
                    .INGREDIENT_9 = cboIngredient9.Text
                    .QTY_9 = cboQty9.Text
                    .UOM9 = cboUOM9.Text
                    .EXTRA_NOTE9 = txtExtraNote9.Text
                    .INGREDIENT_10 = cboIngredient10.Text
                    .QTY_10 = cboQty10.Text
                    .UOM10 = cboUOM10.Text
                    .EXTRA_NOTE10 = txtExtraNote10.Text
                    .INGREDIENT_11 = cboIngredient11.Text
                    .QTY_11 = cboQty11.Text
                    .UOM11 = cboUOM11.Text
                    .EXTRA_NOTE11 = txtExtraNote11.Text
                    .INGREDIENT_12 = cboIngredient12.Text
                    .QTY_12 = cboQty12.Text
                    .UOM12 = cboUOM12.Text
                    .EXTRA_NOTE12 = txtExtraNote12.Text
                    .INGREDIENT_13 = cboIngredient13.Text
                    .QTY_13 = cboQty13.Text
                    .UOM13 = cboUOM13.Text
                    .EXTRA_NOTE13 = txtExtraNote13.Text
                    .INGREDIENT_14 = cboIngredient14.Text
                    .QTY_14 = cboQty14.Text
                    .UOM14 = cboUOM14.Text
                    .EXTRA_NOTE14 = txtExtraNote14.Text
                    .INGREDIENT_15 = cboIngredient15.Text
                    .QTY_15 = cboQty15.Text
                    .UOM15 = cboUOM15.Text
                    .EXTRA_NOTE15 = txtExtraNote15.Text
                    .INGREDIENT_16 = cboIngredient16.Text
                    .QTY_16 = cboQty16.Text
                    .UOM16 = cboUOM16.Text
                    .EXTRA_NOTE16 = txtExtraNote16.Text
                    .INGREDIENT_17 = cboIngredient17.Text
                    .QTY_17 = cboQty17.Text
                    .UOM17 = cboUOM17.Text
                    .EXTRA_NOTE17 = txtExtraNote17.Text
                    .INGREDIENT_18 = cboIngredient18.Text
                    .QTY_18 = cboQty18.Text
                    .UOM18 = cboUOM18.Text
                    .EXTRA_NOTE18 = txtExtraNote18.Text
                    .INGREDIENT_19 = cboIngredient19.Text
                    .QTY_19 = cboQty19.Text
                    .UOM19 = cboUOM19.Text
                    .EXTRA_NOTE19 = txtExtraNote19.Text
                    .INGREDIENT_20 = cboIngredient20.Text
                    .QTY_20 = cboQty20.Text
                    .UOM20 = cboUOM20.Text
                    .EXTRA_NOTE20 = txtExtraNote20.Text
                    .INGREDIENT_21 = cboIngredient21.Text
                    .QTY_21 = cboQty21.Text
                    .UOM21 = cboUOM21.Text
                    .EXTRA_NOTE21 = txtExtraNote21.Text
                    .INGREDIENT_22 = cboIngredient22.Text
                    .QTY_22 = cboQty22.Text
                    .UOM22 = cboUOM22.Text
                    .EXTRA_NOTE22 = txtExtraNote22.Text
                    .NOTE = RtxtComments_Entry.Text
                    .DIRECTION_STEPS = RtxtDirections_Entry.Text
                    .FAVOURITE = chkBx_AFavourite.CheckState
                    ' RECIPE_PIC receives a fresh array of the encoded bytes. The no-picture
                    ' branch leaves this column alone, so an existing row keeps whatever picture
                    ' bytes it already held.
                    .RECIPE_PIC = bytBLOB.ToArray()
                End With
                'push update to database table
                TblRTG_RECIPE_MAINTableAdapter.Update(drRecipe)
                ' Same confirmation as in the no-picture branch, shown only after Update
                ' succeeded.
                MsgBox("Recipe update successful.", MsgBoxStyle.Information, recipetogoMsgBox)
            End If

        ElseIf newRecSave = True Then
            'Process new recipe insert and save.

            'Checks for existence of duplicate recipe title in table, abort save process and display
            'message box to user if detected.
            Dim intRecord As Integer

            ' Scans every row currently loaded in tblRTG_RECIPE_MAIN, from index 0 to Count - 1,
            ' so an empty table skips the loop; rows not loaded into the dataset are not compared.
            For intRecord = 0 To (Me.RecipeToGoDataSet.tblRTG_RECIPE_MAIN.Count - 1)
                ' The stored title is compared with the typed title, and the first match ends the
                ' scan. A title already used by any loaded row therefore blocks the insert before
                ' the new row is created.
                If (Me.RecipeToGoDataSet.tblRTG_RECIPE_MAIN.Rows(intRecord).Item("RECIPE_TITLE")) _
                    = txtRecipe_Title_Entry.Text Then
                    MsgBox("Recipe title already used." & vbCrLf & _
                           "Please assign a unique recipe title.", MsgBoxStyle.Exclamation, recipetogoMsgBox)
                    ' Leaving here keeps everything the user typed on the form, so the title can
                    ' be changed and Save pressed again.
                    Exit Sub
                End If
            Next intRecord

            'Creates new row object with recipe values from form.
            Dim drNewRecipe As RecipeToGoDataSet.tblRTG_RECIPE_MAINRow = _
                Me.RecipeToGoDataSet.tblRTG_RECIPE_MAIN.NewtblRTG_RECIPE_MAINRow()

            'Validates entry of title in recipe view, prompts user if entry unsuitable.
            If txtRecipe_Title_Entry.Text = "" Then
                ' The row from NewtblRTG_RECIPE_MAINRow is still detached from the table, so
                ' leaving at any of these checks simply discards it. The checks run title,
                ' category, type, then serves, and only the first missing value is reported.
                MsgBox("You must enter a title for your recipe.", MsgBoxStyle.Information, recipetogoMsgBox)
                txtRecipe_Title_Entry.Focus()
                Exit Sub

            ElseIf cboRecipe_Category_Entry.Text = "" Then
                ' Category only has to be non-empty here, because the list-selection rule was
                ' already enforced at the top of the handler.
                MsgBox("You must select a recipe category.", MsgBoxStyle.Information, recipetogoMsgBox)
                cboRecipe_Category_Entry.Focus()
                Exit Sub

            ElseIf cboRecipe_Type_Entry.Text = "" Then
                MsgBox("You must select a recipe type.", MsgBoxStyle.Information, recipetogoMsgBox)
                cboRecipe_Type_Entry.Focus()
                Exit Sub

            ElseIf txtServes_Entry.Text = "" Then
                ' Serves is only tested for emptiness here; text such as "abc" passes this check
                ' and fails later in CUInt, where L1 reports the error.
                MsgBox("Please enter serves quantity.", MsgBoxStyle.Information, recipetogoMsgBox)
                txtServes_Entry.Focus()
                Exit Sub
            End If

            'Checks validation of recipe images 
            If RecipePic_PictureBox_Entry.Image Is Nothing = True Then
                'Process null image recipe save.
                With drNewRecipe
                    ' Fills the detached row. Columns not set here, including RECIPE_PIC in this
                    ' branch, keep whatever defaults the table gives a new row.
                    .RECIPE_TITLE = txtRecipe_Title_Entry.Text
                    .CATEGORY = cboRecipe_Category_Entry.Text
                    .RECIPE_TYPE = cboRecipe_Type_Entry.Text
                    ' Serves is known to be non-empty at this point, so CUInt fails only for text
                    ' such as "abc" or "-2".
                    .SERVES = CUInt(txtServes_Entry.Text)
                    .EST_TIME = txtPrep_Time_Entry.Text
                    .INGREDIENT_1 = cboIngredient1.Text
                    .QTY_1 = cboQty1.Text
                    .UOM1 = cboUOM1.Text
                    .EXTRA_NOTE1 = txtExtraNote1.Text
                    .INGREDIENT_2 = cboIngredient2.Text
                    .QTY_2 = cboQty2.Text
                    .UOM2 = cboUOM2.Text
                    .EXTRA_NOTE2 = txtExtraNote2.Text
                    .INGREDIENT_3 = cboIngredient3.Text
                    .QTY_3 = cboQty3.Text
                    .UOM3 = cboUOM3.Text
                    .EXTRA_NOTE3 = txtExtraNote3.Text
                    .INGREDIENT_4 = cboIngredient4.Text
                    .QTY_4 = cboQty4.Text
                    .UOM4 = cboUOM4.Text
                    .EXTRA_NOTE4 = txtExtraNote4.Text
                    .INGREDIENT_5 = cboIngredient5.Text
                    .QTY_5 = cboQty5.Text
                    .UOM5 = cboUOM5.Text
                    .EXTRA_NOTE5 = txtExtraNote5.Text
                    .INGREDIENT_6 = cboIngredient6.Text
                    .QTY_6 = cboQty6.Text
                    .UOM6 = cboUOM6.Text
                    .EXTRA_NOTE6 = txtExtraNote6.Text
                    .INGREDIENT_7 = cboIngredient7.Text
                    .QTY_7 = cboQty7.Text
                    .UOM7 = cboUOM7.Text
                    .EXTRA_NOTE7 = txtExtraNote7.Text
                    .INGREDIENT_8 = cboIngredient8.Text
                    .QTY_8 = cboQty8.Text
                    .UOM8 = cboUOM8.Text
                    .EXTRA_NOTE8 = txtExtraNote8.Text
                    .INGREDIENT_9 = cboIngredient9.Text
                    .QTY_9 = cboQty9.Text
                    .UOM9 = cboUOM9.Text
                    .EXTRA_NOTE9 = txtExtraNote9.Text
                    .INGREDIENT_10 = cboIngredient10.Text
                    .QTY_10 = cboQty10.Text
                    .UOM10 = cboUOM10.Text
                    .EXTRA_NOTE10 = txtExtraNote10.Text
                    .INGREDIENT_11 = cboIngredient11.Text
                    .QTY_11 = cboQty11.Text
                    .UOM11 = cboUOM11.Text
                    .EXTRA_NOTE11 = txtExtraNote11.Text
                    .INGREDIENT_12 = cboIngredient12.Text
                    .QTY_12 = cboQty12.Text
                    .UOM12 = cboUOM12.Text
                    .EXTRA_NOTE12 = txtExtraNote12.Text
                    .INGREDIENT_13 = cboIngredient13.Text
                    .QTY_13 = cboQty13.Text
                    .UOM13 = cboUOM13.Text
                    .EXTRA_NOTE13 = txtExtraNote13.Text
                    .INGREDIENT_14 = cboIngredient14.Text
                    .QTY_14 = cboQty14.Text
                    .UOM14 = cboUOM14.Text
                    .EXTRA_NOTE14 = txtExtraNote14.Text
                    .INGREDIENT_15 = cboIngredient15.Text
                    .QTY_15 = cboQty15.Text
                    .UOM15 = cboUOM15.Text
                    .EXTRA_NOTE15 = txtExtraNote15.Text
                    .INGREDIENT_16 = cboIngredient16.Text
                    .QTY_16 = cboQty16.Text
                    .UOM16 = cboUOM16.Text
                    .EXTRA_NOTE16 = txtExtraNote16.Text
                    .INGREDIENT_17 = cboIngredient17.Text
                    .QTY_17 = cboQty17.Text
                    .UOM17 = cboUOM17.Text
                    .EXTRA_NOTE17 = txtExtraNote17.Text
                    .INGREDIENT_18 = cboIngredient18.Text
                    .QTY_18 = cboQty18.Text
                    .UOM18 = cboUOM18.Text
                    .EXTRA_NOTE18 = txtExtraNote18.Text
                    .INGREDIENT_19 = cboIngredient19.Text
                    .QTY_19 = cboQty19.Text
                    .UOM19 = cboUOM19.Text
                    .EXTRA_NOTE19 = txtExtraNote19.Text
                    .INGREDIENT_20 = cboIngredient20.Text
                    .QTY_20 = cboQty20.Text
                    .UOM20 = cboUOM20.Text
                    .EXTRA_NOTE20 = txtExtraNote20.Text
                    .INGREDIENT_21 = cboIngredient21.Text
                    .QTY_21 = cboQty21.Text
                    .UOM21 = cboUOM21.Text
                    .EXTRA_NOTE21 = txtExtraNote21.Text
                    .INGREDIENT_22 = cboIngredient22.Text
                    .QTY_22 = cboQty22.Text
                    .UOM22 = cboUOM22.Text
                    .EXTRA_NOTE22 = txtExtraNote22.Text
                    .NOTE = RtxtComments_Entry.Text
                    .DIRECTION_STEPS = RtxtDirections_Entry.Text
                    .FAVOURITE = chkBx_AFavourite.CheckState

                End With

                'Adds recipe to dataset and table and uses Update method to save recipe
                Me.RecipeToGoDataSet.tblRTG_RECIPE_MAIN.Rows.Add(drNewRecipe)
                ' Rows.Add must come first: it attaches the row to the table with RowState Added,
                ' and Update then sends it as an INSERT and marks it unchanged on success.
                TblRTG_RECIPE_MAINTableAdapter.Update(drNewRecipe)

                'Enables recipe deletion via menu and toolbar when recipe is saved.
                Delete_EditMenu.Enabled = True
                ' Both delete controls are enabled together, here and in the picture branch,
                ' because the recipe now exists in the table.
                Delete_Toolbar_Button.Enabled = True

                'Turn flag off to prevent massive recipe saves.
                newRecSave = False
                'Inform user of save.
                MsgBox("New recipe insert successful.", MsgBoxStyle.Information, recipetogoMsgBox)
            Else
                'Create array object to store user stock image as bytes
                Dim bytBLOB() As Byte
                ' Same encoding steps as in the update branch: the picture is written to memory in
                ' its RawFormat and copied out as bytes before the stream is closed.
                Dim strmBLOB As New System.IO.MemoryStream()
                RecipePic_PictureBox_Entry.Image.Save(strmBLOB, _
                                                      RecipePic_PictureBox_Entry.Image.RawFormat)
                bytBLOB = strmBLOB.ToArray()
                strmBLOB.Close()

                'Resumes saving new recipe with image in classic byte array format
                With drNewRecipe
                    ' Identical to the no-picture insert block apart from RECIPE_PIC at the end.
                    .RECIPE_TITLE = txtRecipe_Title_Entry.Text
                    .CATEGORY = cboRecipe_Category_Entry.Text
                    .RECIPE_TYPE = cboRecipe_Type_Entry.Text
                    .SERVES = CUInt(txtServes_Entry.Text)
                    .EST_TIME = txtPrep_Time_Entry.Text
                    .INGREDIENT_1 = cboIngredient1.Text
                    .QTY_1 = cboQty1.Text
                    .UOM1 = cboUOM1.Text
                    .EXTRA_NOTE1 = txtExtraNote1.Text
                    .INGREDIENT_2 = cboIngredient2.Text
                    .QTY_2 = cboQty2.Text
                    .UOM2 = cboUOM2.Text
                    .EXTRA_NOTE2 = txtExtraNote2.Text
                    .INGREDIENT_3 = cboIngredient3.Text
                    .QTY_3 = cboQty3.Text
                    .UOM3 = cboUOM3.Text
                    .EXTRA_NOTE3 = txtExtraNote3.Text
                    .INGREDIENT_4 = cboIngredient4.Text
                    .QTY_4 = cboQty4.Text
                    .UOM4 = cboUOM4.Text
                    .EXTRA_NOTE4 = txtExtraNote4.Text
                    .INGREDIENT_5 = cboIngredient5.Text
                    .QTY_5 = cboQty5.Text
                    .UOM5 = cboUOM5.Text
                    .EXTRA_NOTE5 = txtExtraNote5.Text
                    .INGREDIENT_6 = cboIngredient6.Text
                    .QTY_6 = cboQty6.Text
                    .UOM6 = cboUOM6.Text
                    .EXTRA_NOTE6 = txtExtraNote6.Text
                    .INGREDIENT_7 = cboIngredient7.Text
                    .QTY_7 = cboQty7.Text
                    .UOM7 = cboUOM7.Text
                    .EXTRA_NOTE7 = txtExtraNote7.Text
                    .INGREDIENT_8 = cboIngredient8.Text
                    .QTY_8 = cboQty8.Text
                    .UOM8 = cboUOM8.Text
                    .EXTRA_NOTE8 = txtExtraNote8.Text
                    .INGREDIENT_9 = cboIngredient9.Text
                    .QTY_9 = cboQty9.Text
                    .UOM9 = cboUOM9.Text
                    .EXTRA_NOTE9 = txtExtraNote9.Text
                    .INGREDIENT_10 = cboIngredient10.Text
                    .QTY_10 = cboQty10.Text
                    .UOM10 = cboUOM10.Text
                    .EXTRA_NOTE10 = txtExtraNote10.Text
                    .INGREDIENT_11 = cboIngredient11.Text
                    .QTY_11 = cboQty11.Text
                    .UOM11 = cboUOM11.Text
                    .EXTRA_NOTE11 = txtExtraNote11.Text
                    .INGREDIENT_12 = cboIngredient12.Text
                    .QTY_12 = cboQty12.Text
                    .UOM12 = cboUOM12.Text
                    .EXTRA_NOTE12 = txtExtraNote12.Text
                    .INGREDIENT_13 = cboIngredient13.Text
                    .QTY_13 = cboQty13.Text
                    .UOM13 = cboUOM13.Text
                    .EXTRA_NOTE13 = txtExtraNote13.Text
                    .INGREDIENT_14 = cboIngredient14.Text
                    .QTY_14 = cboQty14.Text
                    .UOM14 = cboUOM14.Text
                    .EXTRA_NOTE14 = txtExtraNote14.Text
                    .INGREDIENT_15 = cboIngredient15.Text
                    .QTY_15 = cboQty15.Text
                    .UOM15 = cboUOM15.Text
                    .EXTRA_NOTE15 = txtExtraNote15.Text
                    .INGREDIENT_16 = cboIngredient16.Text
                    .QTY_16 = cboQty16.Text
                    .UOM16 = cboUOM16.Text
                    .EXTRA_NOTE16 = txtExtraNote16.Text
                    .INGREDIENT_17 = cboIngredient17.Text
                    .QTY_17 = cboQty17.Text
                    .UOM17 = cboUOM17.Text
                    .EXTRA_NOTE17 = txtExtraNote17.Text
                    .INGREDIENT_18 = cboIngredient18.Text
                    .QTY_18 = cboQty18.Text
                    .UOM18 = cboUOM18.Text
                    .EXTRA_NOTE18 = txtExtraNote18.Text
                    .INGREDIENT_19 = cboIngredient19.Text
                    .QTY_19 = cboQty19.Text
                    .UOM19 = cboUOM19.Text
                    .EXTRA_NOTE19 = txtExtraNote19.Text
                    .INGREDIENT_20 = cboIngredient20.Text
                    .QTY_20 = cboQty20.Text
                    .UOM20 = cboUOM20.Text
                    .EXTRA_NOTE20 = txtExtraNote20.Text
                    .INGREDIENT_21 = cboIngredient21.Text
                    .QTY_21 = cboQty21.Text
                    .UOM21 = cboUOM21.Text
                    .EXTRA_NOTE21 = txtExtraNote21.Text
                    .INGREDIENT_22 = cboIngredient22.Text
                    .QTY_22 = cboQty22.Text
                    .UOM22 = cboUOM22.Text
                    .EXTRA_NOTE22 = txtExtraNote22.Text
                    .NOTE = RtxtComments_Entry.Text
                    .DIRECTION_STEPS = RtxtDirections_Entry.Text
                    .FAVOURITE = chkBx_AFavourite.CheckState
                    ' The byte copy taken before the stream was closed goes into RECIPE_PIC, so
                    ' the inserted row carries the picture from the start.
                    .RECIPE_PIC = bytBLOB.ToArray()
                End With
           
                'Add new recipe to dataset and database table and uses Update method to save recipe
                Me.RecipeToGoDataSet.tblRTG_RECIPE_MAIN.Rows.Add(drNewRecipe)
                ' As in the no-picture branch, the row is added first so that Update finds it in
                ' the Added state. If Update raises an error, the statements below are skipped,
                ' newRecSave stays True and the delete controls keep their state.
                TblRTG_RECIPE_MAINTableAdapter.Update(drNewRecipe)

                'Enables recipe deletion via menu and toolbar when recipe is saved.
                Delete_EditMenu.Enabled = True
                Delete_Toolbar_Button.Enabled = True

                'Turn flag off to prevent massive recipe saves.
                newRecSave = False
                'Inform user of save.
                MsgBox("New recipe insert successful.", MsgBoxStyle.Information, recipetogoMsgBox)

            End If
        End If

        'Reset editChange flag after save recipe
        editChange = False

        'Returns table changes promptly to controls without re-opening form.
        'Reloading combo box items from master table(s) prevents duplicating of entries.
        Me.RecipeToGoDataSet.EnforceConstraints = False
        ' Reached only after a successful update or insert; every early Exit Sub and the L1 path
        ' skip both the editChange reset and these refills. With constraints switched off just
        ' above, rows loaded by these fills do not raise key or relation errors. qryRecipeView is
        ' refilled with the title text as its parameter.
        QryRecipeViewTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeView, txtRecipe_Title_Entry.Text)
        ' These two queries take their parameters from modRecipeCategory and modRecipeType as they
        ' currently stand, not from the combo boxes just saved.
        QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modRecipeCategory, modRecipeType)
        QrySpecAllRecipeTypesTableAdapter.Fill(Me.RecipeToGoDataSet.qrySpecAllRecipeTypes, modRecipeType)
        ' qryJoinIngredients takes no parameter; its rows feed the 22 ingredient lists rebuilt
        ' below.
        QryJoinIngredientsTableAdapter.Fill(Me.RecipeToGoDataSet.qryJoinIngredients)
        ' Refresh only repaints cboMyIngredients; it does not reload its items.
        Me.cboMyIngredients.Refresh()

        ' All 22 boxes are filled from the INGREDIENT_1 column of qryJoinIngredients. When the
        ' query returns no rows, the loop body never runs. Each box is emptied first, so Items.Add
        ' lists every ingredient once.
        For n As Integer = 1 To 22
            ' Passing True makes Controls.Find search nested containers. The first match, for
            ' example "cboIngredient7" when n is 7, is cast to ComboBox. A name with no match
            ' makes the (0) index raise an error that is handled at L1.
            CType(Me.Controls.Find("cboIngredient" & n, True)(0), ComboBox).Items.Clear()
        Next n
        ' Example: with 30 ingredient rows, each box ends with 30 items in query order, which is
        ' 660 adds across the 22 loops. Rows(i).Item returns the raw column value, and Items.Add
        ' stores it unchanged.
        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient1.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        ' The remaining loops repeat the first with a different target box; none depends on
        ' another, so their order does not matter.
        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient2.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient3.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient4.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient5.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient6.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient7.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient8.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient9.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient10.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient11.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient12.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient13.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient14.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient15.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient16.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient17.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient18.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient19.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient20.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient21.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

        ' Last list; once it is filled, every ingredient box offers the same full set of names
        ' from qryJoinIngredients.
        For i As Integer = 0 To (Me.RecipeToGoDataSet.qryJoinIngredients.Count - 1)
            'Add ingredients to combo boxes
            Me.cboIngredient22.Items.Add(Me.RecipeToGoDataSet.qryJoinIngredients.Rows(i).Item _
                                        ("INGREDIENT_1"))
        Next i

' Normal exit point, and also the target of Resume L0 after an error.
L0:
        Exit Sub
' Error handler, reached through On Error GoTo L1 from any failing statement above.
L1:
        'Display error if encountered.
        MsgBox(Err.Description)
        ' Resume L0 clears the error and continues at L0, which exits. The message above shows
        ' only Err.Description with the default caption, not recipetogoMsgBox.
        Resume L0

    End Sub

End Class
