' Decides, as the main window closes, whether pending recipe work is first written to the
' database. Every value is read straight from the on-screen controls into one row of the typed
' recipe table, and that single row is sent through the table adapter. Control runs from a scan
' for the next free recipe ID, to a Yes/No question, to checks that can cancel the close, and then
' to copying the controls into a row and calling Update. The form-level flags newRecSave and
' editChange choose the path: a save clears editChange for an existing recipe and newRecSave for a
' new one.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the main window's FormClosing and runs two checks in turn. The first covers unsaved
    ''' edits to an existing recipe (newRecSave False) and the second covers unsaved input for a new
    ''' one (newRecSave True). Neither check changes newRecSave, so at most one question is shown.
    ''' Setting e.Cancel to True keeps the window open. Any runtime error jumps to Err1, which shows
    ''' the error text, keeps the window open and leaves.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Dim necessary variables
        On Error GoTo Err1

        ' Holds the button chosen in whichever Yes/No question is shown; it is compared with
        ' MsgBoxResult.Yes and MsgBoxResult.No, the only two answers a YesNo box offers.
        Dim prompt1 As Integer

        'Keep a track of available RECIPE_ID numbers. If new recipe record is added and saved, this id number will be assigned to it.
        Dim myRecID As Integer = 1
        ' The next ID is one more than the largest RECIPE_ID among rows that are not deleted. With
        ' IDs 1, 2 and 5 it becomes 6, and with an empty table it stays 1. It is worked out on
        ' every close, but only the new-recipe save reads it.
        For Each idRow As System.Data.DataRow In RecipeToGoDataSet.tblRTG_RECIPE_MAIN.Rows
            ' Deleted rows are skipped first because reading a column of a row in the Deleted
            ' state raises an error, and AndAlso keeps RECIPE_ID from being read for such a row.
            ' The >= test moves myRecID past an ID equal to it, so the result does not depend on
            ' row order: IDs 5, 1, 2 give 1 to 6, then no change twice.
            If idRow.RowState <> System.Data.DataRowState.Deleted AndAlso CInt(idRow("RECIPE_ID")) >= myRecID Then myRecID = CInt(idRow("RECIPE_ID")) + 1
        Next

        ' Refers to the stored row of the recipe being edited. It is set only in the
        ' existing-recipe branch; the new-recipe branch builds its own Row instead.
        Dim rowRef As RecipeToGoDataSet.tblRTG_RECIPE_MAINRow

        'Check for an existing record and propmt for saving changes.
        If newRecSave = False And editChange = True Then
            ' Asked only when an existing recipe has unsaved edits. Yes leads to validation and
            ' saving, and No clears editChange and lets the window close with the edits dropped
            ' from the form.
            prompt1 = MsgBox("Do you want to save changes?", _
                        MsgBoxStyle.YesNo Or MsgBoxStyle.Question, recipetogoMsgBox)
            ' On Yes the steps run in a fixed order: every quantity box is checked before anything
            ' is read from the stored row, the amounts are rescaled next, and only then are the
            ' controls copied into the row. The saved quantities are therefore the rescaled ones.
            If (prompt1 = MsgBoxResult.Yes) Then

                'Validate fraction quantity in quantity combo boxes.
                If cboQty1.Text <> Nothing And IsNumeric(cboQty1.Text) = False Then
                    ' A box passes when it is empty, because VB compares a String with Nothing as
                    ' if Nothing were an empty string, or when IsNumeric accepts its text. So
                    ' '1.5' or '0.25' passes, while a written fraction such as '1/2' or a word
                    ' such as 'pinch' fails and stops the save.
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    ' Moving focus to the failing box shows the user which of the twenty-two rows
                    ' to correct once the message is closed.
                    cboQty1.Focus()
                    ' The boxes sit in one If/ElseIf chain, so only the lowest-numbered bad box is
                    ' reported. If boxes 3 and 9 both fail, box 3 gets the message and focus, and
                    ' box 9 is caught on the next attempt to close.
                    e.Cancel = True
                ElseIf cboQty2.Text <> Nothing And IsNumeric(cboQty2.Text) = False Then
                    ' Unlike AndAlso, And evaluates both sides, so IsNumeric also runs for an
                    ' empty box. The outcome is the same, because an empty box already makes the
                    ' first side False.
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty2.Focus()
                    e.Cancel = True
                ElseIf cboQty3.Text <> Nothing And IsNumeric(cboQty3.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty3.Focus()
                    e.Cancel = True
                ElseIf cboQty4.Text <> Nothing And IsNumeric(cboQty4.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty4.Focus()
                    e.Cancel = True
                ElseIf cboQty5.Text <> Nothing And IsNumeric(cboQty5.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty5.Focus()
                    e.Cancel = True
                ElseIf cboQty6.Text <> Nothing And IsNumeric(cboQty6.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty6.Focus()
                    e.Cancel = True
                ElseIf cboQty7.Text <> Nothing And IsNumeric(cboQty7.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty7.Focus()
                    e.Cancel = True
                ElseIf cboQty8.Text <> Nothing And IsNumeric(cboQty8.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty8.Focus()
                    e.Cancel = True
                ElseIf cboQty9.Text <> Nothing And IsNumeric(cboQty9.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty9.Focus()
                    e.Cancel = True
                ElseIf cboQty10.Text <> Nothing And IsNumeric(cboQty10.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty10.Focus()
                    e.Cancel = True
                ElseIf cboQty11.Text <> Nothing And IsNumeric(cboQty11.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty11.Focus()
                    e.Cancel = True
                ElseIf cboQty12.Text <> Nothing And IsNumeric(cboQty12.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty12.Focus()
                    e.Cancel = True
                ElseIf cboQty13.Text <> Nothing And IsNumeric(cboQty13.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty13.Focus()
                    e.Cancel = True
                ElseIf cboQty14.Text <> Nothing And IsNumeric(cboQty14.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty14.Focus()
                    e.Cancel = True
                ElseIf cboQty15.Text <> Nothing And IsNumeric(cboQty15.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty15.Focus()
                    e.Cancel = True
                ElseIf cboQty16.Text <> Nothing And IsNumeric(cboQty16.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty16.Focus()
                    e.Cancel = True
                ElseIf cboQty17.Text <> Nothing And IsNumeric(cboQty17.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty17.Focus()
                    e.Cancel = True
                ElseIf cboQty18.Text <> Nothing And IsNumeric(cboQty18.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty18.Focus()
                    e.Cancel = True
                ElseIf cboQty19.Text <> Nothing And IsNumeric(cboQty19.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty19.Focus()
                    e.Cancel = True
                ElseIf cboQty20.Text <> Nothing And IsNumeric(cboQty20.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty20.Focus()
                    e.Cancel = True
                ElseIf cboQty21.Text <> Nothing And IsNumeric(cboQty21.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty21.Focus()
                    e.Cancel = True
                ElseIf cboQty22.Text <> Nothing And IsNumeric(cboQty22.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty22.Focus()
                    e.Cancel = True
                End If
                ' Leaving here, before the row is looked up or any box is rescaled, means a failed
                ' check changes nothing in the dataset or the database, and the window stays open
                ' for correction.
                If e.Cancel Then Exit Sub

                'Assign variables equal to the values in the existing record to run calculation with qty text box values to provide new values if
                'servings entry has been changed.'

                Dim currentServes As Integer
                ' These twenty-two strings hold the quantities as last saved in the row, not the
                ' text now in the boxes. They are the base that the servings rescale works from.
                Dim newQty1 As String
                Dim newQty2 As String
                Dim newQty3 As String
                Dim newQty4 As String
                Dim newQty5 As String
                Dim newQty6 As String
                Dim newQty7 As String
                Dim newQty8 As String
                Dim newQty9 As String
                Dim newQty10 As String
                Dim newQty11 As String
                Dim newQty12 As String
                Dim newQty13 As String
                Dim newQty14 As String
                Dim newQty15 As String
                Dim newQty16 As String
                Dim newQty17 As String
                Dim newQty18 As String
                Dim newQty19 As String
                Dim newQty20 As String
                Dim newQty21 As String
                Dim newQty22 As String


                ' FindByRECIPE_ID looks the row up by primary key in the in-memory table, with the
                ' ID box's text converted to the key's type. If no row matches, rowRef is Nothing
                ' and reading SERVES on the next line raises an error that jumps to Err1, so the
                ' window stays open and nothing is saved.
                rowRef = RecipeToGoDataSet.tblRTG_RECIPE_MAIN.FindByRECIPE_ID(txtRecipeID.Text)
                ' Scaling starts from the amounts and servings last saved in the row, not from
                ' what the boxes show now. When the servings count has changed, every box that is
                ' filled has its contents replaced by the saved amount rescaled to the new count.
                currentServes = rowRef.SERVES
                ' Each QTY_n column is kept as text here. A saved amount only has to be numeric if
                ' its box is filled when the servings change, because only then does CDbl convert
                ' it.
                newQty1 = rowRef.QTY_1
                newQty2 = rowRef.QTY_2
                newQty3 = rowRef.QTY_3
                newQty4 = rowRef.QTY_4
                newQty5 = rowRef.QTY_5
                newQty6 = rowRef.QTY_6
                newQty7 = rowRef.QTY_7
                newQty8 = rowRef.QTY_8
                newQty9 = rowRef.QTY_9
                newQty10 = rowRef.QTY_10
                newQty11 = rowRef.QTY_11
                newQty12 = rowRef.QTY_12
                newQty13 = rowRef.QTY_13
                newQty14 = rowRef.QTY_14
                newQty15 = rowRef.QTY_15
                newQty16 = rowRef.QTY_16
                newQty17 = rowRef.QTY_17
                newQty18 = rowRef.QTY_18
                newQty19 = rowRef.QTY_19
                newQty20 = rowRef.QTY_20
                newQty21 = rowRef.QTY_21
                newQty22 = rowRef.QTY_22
                'Adjust quantity values based on change in servings.
                If txtServes_Entry.Text <> "" AndAlso CDbl(txtServes_Entry.Text) <> currentServes Then

                    ''Test for empty string before trying to convert to decimal number. If cboQty.Text is assigned an empty string
                    ''you will receive an error.
                    If cboQty1.Text <> String.Empty Then
                        ' Worked example: a saved QTY_1 of '2' for SERVES 4, with the servings box
                        ' changed to 6, gives 2 / 4 * 6 = 3, and the box then shows '3'. Each
                        ' result comes from the stored base, never from a value scaled earlier, so
                        ' closing twice with the same servings gives the same amounts.
                        cboQty1.Text = Math.Round((CDbl(newQty1) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                        'The number of decimal places is rounding the value to 3 places. This will insure consistency in recipe serves calculations.
                        'Your order of operation must consider and match calculations made by the user so be careful.
                    End If
                    ' Scaling only runs when the servings box is not empty and its number differs
                    ' from the saved SERVES. For example, '4' or '4.0' against a saved 4 leaves
                    ' every box exactly as the user typed it.
                    If cboQty2.Text <> String.Empty Then
                        ' Math.Round to 3 places uses round-half-to-even by default. As an
                        ' example, 1 cup for 3 servings scaled to 2 gives 0.6666..., shown as
                        ' '0.667'. The Double is turned back into text on assignment, so whole
                        ' results show no decimals.
                        cboQty2.Text = Math.Round((CDbl(newQty2) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    ' If a box is filled now but its saved QTY is empty or not a number, CDbl
                    ' cannot convert the saved text. The error goes to Err1 and the window stays
                    ' open, with the boxes before it already rescaled on screen.
                    If cboQty3.Text <> String.Empty Then
                        cboQty3.Text = Math.Round((CDbl(newQty3) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    If cboQty4.Text <> String.Empty Then
                        cboQty4.Text = Math.Round((CDbl(newQty4) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    If cboQty5.Text <> String.Empty Then
                        cboQty5.Text = Math.Round((CDbl(newQty5) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    If cboQty6.Text <> String.Empty Then
                        cboQty6.Text = Math.Round((CDbl(newQty6) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    If cboQty7.Text <> String.Empty Then
                        cboQty7.Text = Math.Round((CDbl(newQty7) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    If cboQty8.Text <> String.Empty Then
                        cboQty8.Text = Math.Round((CDbl(newQty8) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    If cboQty9.Text <> String.Empty Then
                        cboQty9.Text = Math.Round((CDbl(newQty9) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    If cboQty10.Text <> String.Empty Then
                        cboQty10.Text = Math.Round((CDbl(newQty10) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    If cboQty11.Text <> String.Empty Then
                        cboQty11.Text = Math.Round((CDbl(newQty11) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    If cboQty12.Text <> String.Empty Then
                        cboQty12.Text = Math.Round((CDbl(newQty12) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    If cboQty13.Text <> String.Empty Then
                        cboQty13.Text = Math.Round((CDbl(newQty13) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    If cboQty14.Text <> String.Empty Then
                        cboQty14.Text = Math.Round((CDbl(newQty14) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    If cboQty15.Text <> String.Empty Then
                        cboQty15.Text = Math.Round((CDbl(newQty15) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    If cboQty16.Text <> String.Empty Then
                        cboQty16.Text = Math.Round((CDbl(newQty16) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    If cboQty17.Text <> String.Empty Then
                        cboQty17.Text = Math.Round((CDbl(newQty17) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    If cboQty18.Text <> String.Empty Then
                        cboQty18.Text = Math.Round((CDbl(newQty18) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    If cboQty19.Text <> String.Empty Then
                        cboQty19.Text = Math.Round((CDbl(newQty19) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    If cboQty20.Text <> String.Empty Then
                        cboQty20.Text = Math.Round((CDbl(newQty20) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    If cboQty21.Text <> String.Empty Then
                        cboQty21.Text = Math.Round((CDbl(newQty21) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If
                    If cboQty22.Text <> String.Empty Then
                        ' When this block ends, every filled box holds its rescaled amount. The
                        ' row is written from the boxes below, so the new servings and the
                        ' matching amounts are saved together.
                        cboQty22.Text = Math.Round((CDbl(newQty22) / currentServes) * CDbl(txtServes_Entry.Text), 3)
                    End If

                End If
                'Update existing record (no image data to convert)
                If RecipePic_PictureBox_Entry.Image Is Nothing Then
                    'Save values from GUI to variables then write to existing record.
                    With rowRef
                        ' The no-picture branch and the picture branch copy the same controls in
                        ' the same order. This branch never assigns RECIPE_PIC, so any picture
                        ' already stored in the row is kept. A new column or control has to be
                        ' added to both, and to both new-recipe branches, to be saved in every
                        ' case.
                        .RECIPE_TITLE = txtRecipe_Title_Entry.Text
                        .CATEGORY = cboRecipe_Category_Entry.Text
                        .RECIPE_TYPE = cboRecipe_Type_Entry.Text
                        ' CUInt rounds to the nearest whole number with halves going to the even
                        ' one, so '4.5' is stored as 4 and '5.5' as 6. An empty, negative or
                        ' non-numeric servings box raises an error here that goes to Err1, after
                        ' the title, category and type have already been changed in the in-memory
                        ' row.
                        .SERVES = CUInt(txtServes_Entry.Text)
                        .EST_TIME = txtPrep_Time_Entry.Text
                        .INGREDIENT_1 = cboIngredient1.Text
                        ' Quantities are stored as the text shown in the box, so a rescaled amount
                        ' is saved in its rounded string form, for example '0.667'.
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
                        ' CheckState converts to 0 for Unchecked, 1 for Checked and 2 for
                        ' Indeterminate, and FAVOURITE stores that number.
                        .FAVOURITE = CInt(chkBx_AFavourite.CheckState)
                        ' Update on a single row sends only that row to the database through the
                        ' adapter's update command. On success the row's changes are accepted, so
                        ' it is no longer marked modified.
                        TblRTG_RECIPE_MAINTableAdapter.Update(rowRef)
                        ' editChange is cleared only after Update returns. If Update raises an
                        ' error, the flag stays set and Err1 keeps the window open.
                        editChange = False
                    End With
                Else
                    'Update existing record (image data to convert and save to database).
                    'Save images to database
                    Dim myArr() As Byte
                    ' The picture is turned into bytes before the row is touched, so a failure
                    ' while encoding the image leaves every field of the row as it was.
                    Dim myStream2 As New IO.MemoryStream
                    ' Saving with the image's RawFormat keeps the format the picture was loaded
                    ' in, such as JPEG or PNG, rather than converting it.
                    RecipePic_PictureBox_Entry.Image.Save(myStream2, RecipePic_PictureBox_Entry.Image.RawFormat)
                    ' ToArray copies the whole stream content into a new byte array, so closing
                    ' the stream right after leaves myArr intact.
                    myArr = myStream2.ToArray
                    myStream2.Close()

                    With rowRef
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
                        .FAVOURITE = CInt(chkBx_AFavourite.CheckState)
                        ' With a picture present, RECIPE_PIC is replaced by the bytes of whatever
                        ' the picture box shows now, even if that is the same picture already
                        ' stored.
                        .RECIPE_PIC = myArr.ToArray
                        editChange = False
                        ' Update runs after the picture bytes are in the row, so the text fields
                        ' and the picture reach the database in a single row update.
                        TblRTG_RECIPE_MAINTableAdapter.Update(rowRef)

                        editChange = False
                    End With
                End If
            ElseIf prompt1 = MsgBoxResult.No Then
                'Set edit change detection to false.
                editChange = False
            End If
        End If

        'For cases in which NEW RECIPE EDITING DATA IS ENTERED and NOT SAVED. This will detect if new * unsaved data was added
        'in a new record before switching screens.
        If newRecSave = True And editChange = True Then
            ' Asked only when the form holds a recipe that is not yet stored. No clears editChange
            ' and the window closes without adding a row; newRecSave is left as it is.
            prompt1 = MsgBox("Do you want to save as new recipe?", _
                        MsgBoxStyle.YesNo Or MsgBoxStyle.Question, recipetogoMsgBox)
            ' On Yes the checks run in this order: duplicate title, then quantity boxes, then
            ' required fields. Each failure sets e.Cancel, moves focus and returns, so at most one
            ' message is shown for each attempt to close.
            If prompt1 = MsgBoxResult.Yes Then
                ' This is the index for the title scan below, which walks the in-memory table row
                ' by row by position.
                Dim i As Integer = 0
                'Validate no dupliate recipe title.
                For i = 0 To RecipeToGoDataSet.tblRTG_RECIPE_MAIN.Count - 1
                    ' The typed title has to differ from every title already in the table; the
                    ' whole string is compared as typed. A match cancels the close before any
                    ' quantity or required-field check is made.
                    If RecipeToGoDataSet.tblRTG_RECIPE_MAIN.Rows(i).Item("RECIPE_TITLE") = txtRecipe_Title_Entry.Text Then
                        MsgBox("Recipe title already used." & vbNewLine & "Please assign a unique recipe title.", MsgBoxStyle.Exclamation, recipetogoMsgBox)
                        txtRecipe_Title_Entry.Focus()
                        e.Cancel = True
                        ' Returning here stops the scan at the first matching title, so later rows
                        ' are not examined.
                        Exit Sub 'Exit the routine.
                    End If
                Next

                'Validate fraction quantity in quantity combo boxes.
                If cboQty1.Text <> Nothing And IsNumeric(cboQty1.Text) = False Then
                    ' These are the same twenty-two quantity checks as for an existing recipe, run
                    ' here only after the title scan has passed. The first bad box gets focus and
                    ' cancels the close.
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty1.Focus()
                    e.Cancel = True
                ElseIf cboQty2.Text <> Nothing And IsNumeric(cboQty2.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty2.Focus()
                    e.Cancel = True
                ElseIf cboQty3.Text <> Nothing And IsNumeric(cboQty3.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty3.Focus()
                    e.Cancel = True
                ElseIf cboQty4.Text <> Nothing And IsNumeric(cboQty4.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty4.Focus()
                    e.Cancel = True
                ElseIf cboQty5.Text <> Nothing And IsNumeric(cboQty5.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty5.Focus()
                    e.Cancel = True
                ElseIf cboQty6.Text <> Nothing And IsNumeric(cboQty6.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty6.Focus()
                    e.Cancel = True
                ElseIf cboQty7.Text <> Nothing And IsNumeric(cboQty7.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty7.Focus()
                    e.Cancel = True
                ElseIf cboQty8.Text <> Nothing And IsNumeric(cboQty8.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty8.Focus()
                    e.Cancel = True
                ElseIf cboQty9.Text <> Nothing And IsNumeric(cboQty9.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty9.Focus()
                    e.Cancel = True
                ElseIf cboQty10.Text <> Nothing And IsNumeric(cboQty10.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty10.Focus()
                    e.Cancel = True
                ElseIf cboQty11.Text <> Nothing And IsNumeric(cboQty11.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty11.Focus()
                    e.Cancel = True
                ElseIf cboQty12.Text <> Nothing And IsNumeric(cboQty12.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty12.Focus()
                    e.Cancel = True
                ElseIf cboQty13.Text <> Nothing And IsNumeric(cboQty13.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty13.Focus()
                    e.Cancel = True
                ElseIf cboQty14.Text <> Nothing And IsNumeric(cboQty14.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty14.Focus()
                    e.Cancel = True
                ElseIf cboQty15.Text <> Nothing And IsNumeric(cboQty15.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty15.Focus()
                    e.Cancel = True
                ElseIf cboQty16.Text <> Nothing And IsNumeric(cboQty16.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty16.Focus()
                    e.Cancel = True
                ElseIf cboQty17.Text <> Nothing And IsNumeric(cboQty17.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty17.Focus()
                    e.Cancel = True
                ElseIf cboQty18.Text <> Nothing And IsNumeric(cboQty18.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty18.Focus()
                    e.Cancel = True
                ElseIf cboQty19.Text <> Nothing And IsNumeric(cboQty19.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty19.Focus()
                    e.Cancel = True
                ElseIf cboQty20.Text <> Nothing And IsNumeric(cboQty20.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty20.Focus()
                    e.Cancel = True
                ElseIf cboQty21.Text <> Nothing And IsNumeric(cboQty21.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty21.Focus()
                    e.Cancel = True
                ElseIf cboQty22.Text <> Nothing And IsNumeric(cboQty22.Text) = False Then
                    MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
                    cboQty22.Focus()
                    e.Cancel = True
                End If
                ' Nothing has been added to the table yet at this point, so leaving here after a
                ' failed check leaves the dataset as it was.
                If e.Cancel Then Exit Sub
                ' The required-field checks stop at the first empty field, in the order title,
                ' category, type, servings. Prep time, ingredients, directions and notes may all
                ' be left blank.
                If txtRecipe_Title_Entry.Text = "" Then
                    MsgBox("You must enter a title for your recipe.", MsgBoxStyle.OkOnly, recipetogoMsgBox)
                    txtRecipe_Title_Entry.Focus()
                    e.Cancel = True
                    Exit Sub
                End If
                If cboRecipe_Category_Entry.Text = "" Then
                    MsgBox("You must select a recipe category.", MsgBoxStyle.OkOnly, recipetogoMsgBox)
                    cboRecipe_Category_Entry.Focus()
                    e.Cancel = True
                    Exit Sub
                End If

                If cboRecipe_Type_Entry.Text = "" Then
                    MsgBox("You must select a recipe type.", MsgBoxStyle.OkOnly, recipetogoMsgBox)
                    cboRecipe_Type_Entry.Focus()
                    e.Cancel = True
                    Exit Sub
                End If

                ' For servings, only emptiness is checked. Text such as 'four' or '-2' passes this
                ' test, then fails in CUInt while the new row is filled; that error goes to Err1
                ' before the row is added to the table.
                If txtServes_Entry.Text = "" Then
                    MsgBox("Please enter serves quantity.", MsgBoxStyle.OkOnly, recipetogoMsgBox)
                    txtServes_Entry.Focus()
                    e.Cancel = True
                    Exit Sub
                End If
                'Add new record
                Dim Row As RecipeToGoDataSet.tblRTG_RECIPE_MAINRow
                ' NewtblRTG_RECIPE_MAINRow builds a row with the table's columns but does not put
                ' it in the table. Until Rows.Add runs, the row is detached and an adapter Update
                ' would have nothing to insert.
                Row = RecipeToGoDataSet.tblRTG_RECIPE_MAIN.NewtblRTG_RECIPE_MAINRow

                'Add new record (no image data to convert)
                If RecipePic_PictureBox_Entry.Image Is Nothing Then
                    'Save values from GUI to the new record.
                    With Row
                        ' The ID comes from the scan at the top of the handler. For example, with
                        ' stored IDs 3 and 4 and nothing else, this new recipe gets 5.
                        .RECIPE_ID = myRecID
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
                        .FAVOURITE = CInt(chkBx_AFavourite.CheckState)

                        'Add the record to the dataset before updating the database.
                        RecipeToGoDataSet.tblRTG_RECIPE_MAIN.Rows.Add(Row)
                        ' Once added, the row is in the Added state, so Update sends it through
                        ' the adapter's insert command and then marks it unchanged.
                        TblRTG_RECIPE_MAINTableAdapter.Update(Row)

                        'Enable the DELETE menu and toolbar button.
                        Delete_EditMenu.Enabled = True
                        ' A stored record is now on screen, so both delete controls are turned on
                        ' together.
                        Delete_Toolbar_Button.Enabled = True
                        ' Clearing newRecSave makes the form treat the shown recipe as an existing
                        ' one, so this handler's existing-recipe branch would later find it by ID
                        ' and update it instead of inserting it again.
                        newRecSave = False
                    End With
                Else
                    'Add new record (image data to convert and save to database).
                    'Save images to database
                    Dim myArr() As Byte
                    ' As in the edit path, the picture is encoded to bytes in its original format
                    ' before any field of the new row is set.
                    Dim myStream2 As New IO.MemoryStream
                    RecipePic_PictureBox_Entry.Image.Save(myStream2, RecipePic_PictureBox_Entry.Image.RawFormat)
                    myArr = myStream2.ToArray
                    myStream2.Close()

                    'Save values from GUI to the new record.
                    With Row
                        .RECIPE_ID = myRecID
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
                        .FAVOURITE = CInt(chkBx_AFavourite.CheckState)
                        ' RECIPE_PIC gets the encoded picture bytes; in the branch above, this
                        ' column is left unset on the new row.
                        .RECIPE_PIC = myArr.ToArray

                        'Add the record to the dataset before updating the database.
                        RecipeToGoDataSet.tblRTG_RECIPE_MAIN.Rows.Add(Row)
                        ' Add and Update run only after every field is set, so the inserted row
                        ' carries the ID, the text fields and the picture at once.
                        TblRTG_RECIPE_MAINTableAdapter.Update(Row)

                        'Enable the DELETE menu and toolbar button.
                        Delete_EditMenu.Enabled = True
                        Delete_Toolbar_Button.Enabled = True
                        ' This line is reached only after Update returns. If the insert raises an
                        ' error, control jumps to Err1 with the row already in the in-memory table
                        ' and newRecSave still True.
                        newRecSave = False
                    End With
                End If

            ElseIf prompt1 = MsgBoxResult.No Then
                'Set edit change detection to false.
                editChange = False
            End If
        End If


' The normal path falls through to this label with e.Cancel as the branches left it, so the window
' closes unless a check cancelled it.
Exit1:


        ' Exit Sub keeps the normal path out of the error block below.
        Exit Sub

Err1:

        ' Err.Description gives the text of whichever error jumped here, whether from a
        ' conversion, a missing row, image encoding or the database update.
        MsgBox(Err.Description)
        ' The close is cancelled even when the error came after some fields were already written
        ' to the in-memory row. Those changes stay in the dataset while the database keeps its old
        ' values.
        e.Cancel = True
        ' Resume Exit1 clears the error state before leaving, so no error escapes this handler.
        ' The close is cancelled so the unsaved edits stay on screen.
        Resume Exit1


    End Sub

End Class
