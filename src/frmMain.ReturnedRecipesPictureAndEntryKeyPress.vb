' Shows a recipe picked from the search results, removes entries from the user's ingredient list,
' opens an ingredient search page, loads a picture for the recipe being entered, and flags unsaved
' edits. A click in the returned-recipes list fills the qryRecipeView table through its table
' adapter and switches to the view tab. It then copies the 22 quantity columns into the view text
' boxes, joins the 22 ingredient slots into one lowercase block and shows the stored picture. Most
' entry handlers only set the form-level editChange flag to True, and the picture loader sets it
' too. Handlers that use On Error show the error text in a message box and leave.
Imports System.Data.OleDb
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every click in the list, including a click that leaves nothing selected. The
    ''' selected item's text is the only input. All output goes to the controls on the Recipe View
    ''' tab, which are read back here to build the ingredient block.
    ''' </summary>
    Private Sub lstbox_ReturnedRecipes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstbox_ReturnedRecipes.Click

        ' Any runtime error below, such as a failed fill or a missing column, jumps to
        ' ErrorHandler. The handler shows the message and resumes at ExitHere, so the view may be
        ' left partly filled.
        On Error GoTo ErrorHandler

        ' SelectedIndex is -1 when the list is empty or the click lands on no item. Leaving here
        ' keeps the fill from being called with no selected item.
        If lstbox_ReturnedRecipes.SelectedIndex < 0 Then
            Exit Sub
        End If

        'Find the record that is selected and display it in detail.

        Me.RecipeToGoDataSet.EnforceConstraints = False
        ' Constraint checking is turned off before the fill, so rows that break the typed table's
        ' keys or non-null rules do not make Fill throw. The selected text is passed to the
        ' adapter as its query parameter. All the reads below use Rows(0), so if the fill returns
        ' no rows, the first read raises an error and the handler reports it.
        Me.QryRecipeViewTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeView, CStr(Me.lstbox_ReturnedRecipes.SelectedItem))

        'Switch to the Recipe View tab
        Me.TabControl1.SelectedTab = Me.TabRecipeView

        'Get around DbNull values in the quantity fields,
        'which caused program problems when trying to represent recipe.
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_1"))) Then
            ' The column value is turned into a string with CStr, and the Dec2FracView result is
            ' what the user sees. The IsDBNull test on the line above keeps CStr from being given
            ' a DBNull, which it cannot convert.
            Me.txtView_Qty1.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_1")))
        End If
        ' Each QTY_n column feeds txtView_Qtyn with the same number, for n from 1 to 22. Adding a
        ' slot needs a new column, a new text box, a pair of lines like this one and a new row in
        ' the concatenation below.
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_2"))) Then
            Me.txtView_Qty2.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_2")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_3"))) Then
            Me.txtView_Qty3.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_3")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_4"))) Then
            Me.txtView_Qty4.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_4")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_5"))) Then
            Me.txtView_Qty5.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_5")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_6"))) Then
            Me.txtView_Qty6.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_6")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_7"))) Then
            Me.txtView_Qty7.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_7")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_8"))) Then
            Me.txtView_Qty8.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_8")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_9"))) Then
            Me.txtView_Qty9.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_9")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_10"))) Then
            Me.txtView_Qty10.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_10")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_11"))) Then
            Me.txtView_Qty11.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_11")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_12"))) Then
            Me.txtView_Qty12.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_12")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_13"))) Then
            Me.txtView_Qty13.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_13")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_14"))) Then
            Me.txtView_Qty14.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_14")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_15"))) Then
            Me.txtView_Qty15.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_15")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_16"))) Then
            Me.txtView_Qty16.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_16")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_17"))) Then
            Me.txtView_Qty17.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_17")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_18"))) Then
            Me.txtView_Qty18.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_18")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_19"))) Then
            Me.txtView_Qty19.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_19")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_20"))) Then
            Me.txtView_Qty20.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_20")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_21"))) Then
            Me.txtView_Qty21.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_21")))
        End If
        If Not (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_22"))) Then
            ' This is the last slot. The join below also stops at slot 22, so the two lists must
            ' be changed together.
            Me.txtView_Qty22.Text = Dec2FracView(CStr(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_22")))
        End If

        ' Each slot becomes quantity, unit, ingredient and note joined by single spaces, then two
        ' line breaks. The whole block is then lowercased. For example, a qty box showing 2, a
        ' unit of Cups, an ingredient of Flour and an empty note give "2 cups flour " followed by
        ' a blank line. Slots with all fields empty still add three spaces and two line breaks
        ' each, so all 22 slots always take up space in the box.
        Me.RtxtIngredients.Text = LCase(Me.txtView_Qty1.Text + " " + Me.txtView_UOM1.Text + " " + Me.txtView_Ingredient1.Text + " " + Me.txtView_Note1.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty2.Text + " " + Me.txtView_UOM2.Text + " " + Me.txtView_Ingredient2.Text + " " + Me.txtView_Note2.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty3.Text + " " + Me.txtView_UOM3.Text + " " + Me.txtView_Ingredient3.Text + " " + Me.txtView_Note3.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty4.Text + " " + Me.txtView_UOM4.Text + " " + Me.txtView_Ingredient4.Text + " " + Me.txtView_Note4.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty5.Text + " " + Me.txtView_UOM5.Text + " " + Me.txtView_Ingredient5.Text + " " + Me.txtView_Note5.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty6.Text + " " + Me.txtView_UOM6.Text + " " + Me.txtView_Ingredient6.Text + " " + Me.txtView_Note6.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty7.Text + " " + Me.txtView_UOM7.Text + " " + Me.txtView_Ingredient7.Text + " " + Me.txtView_Note7.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty8.Text + " " + Me.txtView_UOM8.Text + " " + Me.txtView_Ingredient8.Text + " " + Me.txtView_Note8.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty9.Text + " " + Me.txtView_UOM9.Text + " " + Me.txtView_Ingredient9.Text + " " + Me.txtView_Note9.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty10.Text + " " + Me.txtView_UOM10.Text + " " + Me.txtView_Ingredient10.Text + " " + Me.txtView_Note10.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty11.Text + " " + Me.txtView_UOM11.Text + " " + Me.txtView_Ingredient11.Text + " " + Me.txtView_Note11.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty12.Text + " " + Me.txtView_UOM12.Text + " " + Me.txtView_Ingredient12.Text + " " + Me.txtView_Note12.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty13.Text + " " + Me.txtView_UOM13.Text + " " + Me.txtView_Ingredient13.Text + " " + Me.txtView_Note13.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty14.Text + " " + Me.txtView_UOM14.Text + " " + Me.txtView_Ingredient14.Text + " " + Me.txtView_Note14.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty15.Text + " " + Me.txtView_UOM15.Text + " " + Me.txtView_Ingredient15.Text + " " + Me.txtView_Note15.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty16.Text + " " + Me.txtView_UOM16.Text + " " + Me.txtView_Ingredient16.Text + " " + Me.txtView_Note16.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty17.Text + " " + Me.txtView_UOM17.Text + " " + Me.txtView_Ingredient17.Text + " " + Me.txtView_Note17.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty18.Text + " " + Me.txtView_UOM18.Text + " " + Me.txtView_Ingredient18.Text + " " + Me.txtView_Note18.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty19.Text + " " + Me.txtView_UOM19.Text + " " + Me.txtView_Ingredient19.Text + " " + Me.txtView_Note19.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty20.Text + " " + Me.txtView_UOM20.Text + " " + Me.txtView_Ingredient20.Text + " " + Me.txtView_Note20.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty21.Text + " " + Me.txtView_UOM21.Text + " " + Me.txtView_Ingredient21.Text + " " + Me.txtView_Note21.Text + vbNewLine + vbNewLine + _
                                             Me.txtView_Qty22.Text + " " + Me.txtView_UOM22.Text + " " + Me.txtView_Ingredient22.Text + " " + Me.txtView_Note22.Text + vbNewLine + vbNewLine)

        'Process the recipe picture. Null values break everything,
        'so substitute a void picture.
        If IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_PIC")) Then
            ' A DBNull picture cannot be cast to a byte array, so the built-in placeholder
            ' resource is shown instead.
            Me.RecipePic_PictureBox_View.Image = My.Resources.unavailableRecipePic
            ' Jumps straight to the exit, so the SizeMode set in the Else branch is not applied on
            ' this path. The box keeps whatever mode it last had.
            GoTo ExitHere
        Else
            Dim RecPic As Byte()
            ' The RECIPE_PIC column is expected to hold the raw image file bytes. A value of any
            ' other type makes CType throw, and the error handler reports it.
            RecPic = CType(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_PIC"), Byte())
            ' The stream is not closed or disposed here. An image created with Image.FromStream
            ' needs its stream to stay open for as long as the image is in use.
            Dim RecMStream As New IO.MemoryStream(RecPic)
            With Me.RecipePic_PictureBox_View
                ' The old image is kept so it can be disposed only after the new one is in place.
                ' This way the picture box never points at a disposed image, and the old image's
                ' resources are released instead of waiting for garbage collection. If FromStream
                ' fails on bad bytes, the jump to the handler skips the swap and the old picture
                ' stays shown.
                Dim OldPic As Image = .Image
                .Image = Image.FromStream(RecMStream)
                If OldPic IsNot Nothing Then OldPic.Dispose()
                ' Stretching fills the whole box whatever the picture's own size or aspect ratio,
                ' so pictures may look distorted.
                .SizeMode = PictureBoxSizeMode.StretchImage
            End With
        End If

' Normal exit point, shared by the placeholder path, the end of the loaded-picture path and the
' error handler's Resume.
ExitHere:
        Exit Sub

' Shows only Err.Description. Resume ExitHere clears the error state before leaving, so nothing is
' raised to the caller.
ErrorHandler:
        MsgBox(Err.Description)
        Resume ExitHere
    End Sub

    ''' <summary>
    ''' A double-click removes the item that is selected at that moment. The removal is only in the
    ''' list box's Items collection, and nothing here touches the data set or sets editChange.
    ''' </summary>
    Private Sub lstbx_MyIngredients_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstbx_MyIngredients.DoubleClick
        Me.lstbx_MyIngredients.Items.Remove(Me.lstbx_MyIngredients.SelectedItem)
    End Sub

    Private Sub cmdSearchBuyIngredient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearchBuyIngredient.Click
        On Error GoTo ErrorHandler

        ' Process.Start with a web address hands it to the shell, which opens it in the default
        ' browser. If no handler is registered or the launch fails, the error goes to the message
        ' box below.
        System.Diagnostics.Process.Start("http://www.pantry-market.example/App-IngredientSearchBuy.php")

ExitHere:
        Exit Sub
' Same report-and-exit pattern as the other handlers in this form.
ErrorHandler:
        MsgBox(Err.Description)
        Resume ExitHere
    End Sub

    ''' <summary>
    ''' Lets the user choose an image file for the recipe being entered and shows it in the entry
    ''' picture box. Nothing is written to the data set here; the picture only lives in the control
    ''' until other code saves it.
    ''' </summary>
    Private Sub butLoadPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butLoadPicture.Click
        On Error GoTo ErrorHandler

        ' The file is read into memory, so it is not kept locked. A file that is not a valid
        ' image raises an ArgumentException, which the handler reports.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            'Read the picture file into the entry picture box
            Dim OldPic As Image = Me.RecipePic_PictureBox_Entry.Image
            ' ReadAllBytes copies the whole file into memory before the image is made, so a large
            ' file is fully loaded at this point. The MemoryStream is left open on purpose,
            ' because an image from FromStream needs its stream for its whole lifetime.
            Me.RecipePic_PictureBox_Entry.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
            ' The previous image is disposed only after the new one has been assigned, in the same
            ' order as in the view handler.
            If OldPic IsNot Nothing Then OldPic.Dispose()
            ' The flag is set only after the new image is in place. If loading fails, this line is
            ' skipped.
            editChange = True
        End If

        ' This line runs whether or not a file was chosen. Only a loaded picture sets editChange,
        ' and an error while loading jumps past it, so editChange stays as it was.
        Me.RecipePic_PictureBox_Entry.SizeMode = PictureBoxSizeMode.StretchImage

ExitHere:
        Exit Sub

' Reports the error, such as an unreadable file or bad image data, and leaves without changing
' editChange.
ErrorHandler:
        MsgBox(Err.Description)
        Resume ExitHere
    End Sub

    '6/29/2013
    '//    Catch all for entries to notate that the recipe has changed.
    '//    Values from ListBoxes and ComboBoxes are selected and then committed to back end
    '//    so they can be listed in descending alpha order. This is captured with the 2nd
    '//    catch all below for the SelectionChangeCommitted event like cboQty12_SelectionChangeCommitted.
    '//    TextBoxes and RichTextBoxes are covered with the first 2 events RtxtComments_Entry_KeyPress
    '//    and txtRecipe_Title_Entry_KeyPress.

    Private Sub RtxtComments_Entry_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RtxtComments_Entry.KeyPress
        ' KeyPress fires for character keys, including Backspace and Enter, but not for arrows,
        ' Delete or other non-character keys. So any typed character marks the recipe as changed,
        ' even if the text ends up the same. Nothing in this file sets editChange back to False.
        editChange = True
    End Sub

    Private Sub txtRecipe_Title_Entry_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRecipe_Title_Entry.KeyPress
        ' The title box uses the same KeyPress rule. Pasting with the mouse raises no KeyPress, so
        ' an edit made that way does not set the flag through this handler.
        editChange = True
    End Sub

    Private Sub cboRecipe_Category_Entry_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboRecipe_Category_Entry.KeyPress
        ' For a combo box, KeyPress covers only typed text. A value picked from the drop-down is
        ' caught by the SelectionChangeCommitted handler further down.
        editChange = True
    End Sub

    Private Sub cboRecipe_Type_Entry_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboRecipe_Type_Entry.KeyPress
        ' Same pairing as the category box: typed text is caught here, and a list pick is caught
        ' by cboRecipe_Type_Entry_SelectionChangeCommitted.
        editChange = True
    End Sub

    Private Sub txtServes_Entry_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtServes_Entry.KeyPress
        ' Any character key sets the flag, including ones the box may go on to reject, because
        ' nothing here checks e.KeyChar.
        editChange = True
    End Sub

    Private Sub txtPrep_Time_Entry_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrep_Time_Entry.KeyPress
        ' Same rule as the servings box; e.Handled is never set, so the key still reaches the text
        ' box as usual.
        editChange = True
    End Sub

    Private Sub cboIngredient1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboQty1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty1.KeyPress
        ' Typing in the first quantity combo sets the flag. A pick from its list is caught
        ' separately by cboQty1_SelectionChangeCommitted.
        editChange = True
    End Sub

    Private Sub cboUOM1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM1.KeyPress
        ' The unit combos for slots 1 to 11 have KeyPress handlers in this file, but none has a
        ' SelectionChangeCommitted handler. Choosing a unit from the list therefore raises no
        ' handler here.
        editChange = True
    End Sub

    Private Sub txtExtraNote1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote1.KeyPress
        ' The note text box for each of slots 1 to 6 has its own KeyPress handler here. Notes for
        ' higher slots have no handler in this file.
        editChange = True
    End Sub

    Private Sub cboIngredient2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboQty2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty2.KeyPress
        ' Slots 2 to 6 repeat the slot 1 pattern: one KeyPress handler each for quantity, unit and
        ' note.
        editChange = True
    End Sub

    Private Sub cboUOM2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM2.KeyPress
        ' As with cboUOM1, only typed text in this unit box reaches a handler here.
        editChange = True
    End Sub

    Private Sub txtExtraNote2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote2.KeyPress
        ' Same KeyPress-only rule as the first note box.
        editChange = True
    End Sub

    Private Sub cboIngredient3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboQty3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty3.KeyPress
        editChange = True
    End Sub

    Private Sub cboUOM3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM3.KeyPress
        editChange = True
    End Sub

    Private Sub txtExtraNote3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote3.KeyPress
        editChange = True
    End Sub

    Private Sub cboIngredient4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboQty4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty4.KeyPress
        ' Slot 4 quantity, typed text only. Its list picks go to cboQty4_SelectionChangeCommitted.
        editChange = True
    End Sub

    Private Sub cboUOM4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM4.KeyPress
        editChange = True
    End Sub

    Private Sub txtExtraNote4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote4.KeyPress
        editChange = True
    End Sub

    Private Sub cboIngredient5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboQty5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty5.KeyPress
        ' Slot 5 quantity, typed text only. Its list picks go to cboQty5_SelectionChangeCommitted.
        editChange = True
    End Sub

    Private Sub cboUOM5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM5.KeyPress
        editChange = True
    End Sub

    Private Sub txtExtraNote5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote5.KeyPress
        editChange = True
    End Sub

    Private Sub cboIngredient6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboQty6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty6.KeyPress
        editChange = True
    End Sub

    Private Sub cboUOM6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM6.KeyPress
        ' The last unit handler in the slots 1 to 6 block. Slots 7 to 11 continue further down.
        editChange = True
    End Sub

    Private Sub txtExtraNote6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtExtraNote6.KeyPress
        editChange = True
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only when the user commits a choice from the list, not when
    ''' code sets SelectedIndex or Text. So filling the combo while loading a recipe does not mark
    ''' it as changed.
    ''' </summary>
    Private Sub cboRecipe_Category_Entry_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRecipe_Category_Entry.SelectionChangeCommitted
        editChange = True
    End Sub

    ''' <summary>
    ''' Same user-only rule as the category combo, so code that sets the type value leaves the flag
    ''' untouched.
    ''' </summary>
    Private Sub cboRecipe_Type_Entry_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRecipe_Type_Entry.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboIngredient7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient8_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient9_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient10_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient11_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient12_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient13_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient14_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient15_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient16_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient17_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient18_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient19_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient20_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient21_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    Private Sub cboIngredient22_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        editChange = True
    End Sub

    ''' <summary>
    ''' Handles a list pick in quantity slot 1. Together with cboQty1_KeyPress, this covers both
    ''' ways a user can change that combo.
    ''' </summary>
    Private Sub cboQty1_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty1.SelectionChangeCommitted
        editChange = True
    End Sub

    ''' <summary>
    ''' Quantity combos 7 to 22 each get a KeyPress handler here. Their list picks are covered by
    ''' the SelectionChangeCommitted handlers that follow.
    ''' </summary>
    Private Sub cboQty7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty7.KeyPress
        editChange = True
    End Sub

    Private Sub cboQty8_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty8.KeyPress
        editChange = True
    End Sub

    Private Sub cboQty9_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty9.KeyPress
        editChange = True
    End Sub

    Private Sub cboQty10_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty10.KeyPress
        editChange = True
    End Sub

    Private Sub cboQty11_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty11.KeyPress
        editChange = True
    End Sub

    Private Sub cboQty12_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty12.KeyPress
        editChange = True
    End Sub

    Private Sub cboQty13_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty13.KeyPress
        editChange = True
    End Sub

    Private Sub cboQty14_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty14.KeyPress
        editChange = True
    End Sub

    Private Sub cboQty15_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty15.KeyPress
        editChange = True
    End Sub

    Private Sub cboQty16_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty16.KeyPress
        editChange = True
    End Sub

    Private Sub cboQty17_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty17.KeyPress
        editChange = True
    End Sub

    Private Sub cboQty18_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty18.KeyPress
        editChange = True
    End Sub

    Private Sub cboQty19_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty19.KeyPress
        editChange = True
    End Sub

    Private Sub cboQty20_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty20.KeyPress
        editChange = True
    End Sub

    Private Sub cboQty21_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty21.KeyPress
        editChange = True
    End Sub

    ''' <summary>
    ''' This is the last quantity KeyPress handler. All 22 quantity combos now have one.
    ''' </summary>
    Private Sub cboQty22_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboQty22.KeyPress
        editChange = True
    End Sub

    ''' <summary>
    ''' Quantity slots 2 to 22 each get a SelectionChangeCommitted handler, matching the one for
    ''' slot 1 above. Since this event is raised only by user actions, loading a recipe into these
    ''' combos from code does not trip the flag.
    ''' </summary>
    Private Sub cboQty2_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty2.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboQty3_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty3.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboQty4_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty4.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboQty5_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty5.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboQty6_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty6.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboQty7_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty7.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboQty8_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty8.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboQty9_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty9.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboQty10_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty10.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboQty11_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty11.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboQty12_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty12.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboQty13_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty13.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboQty14_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty14.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboQty15_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty15.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboQty16_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty16.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboQty17_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty17.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboQty18_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty18.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboQty19_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty19.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboQty20_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty20.SelectionChangeCommitted
        editChange = True
    End Sub

    Private Sub cboQty21_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty21.SelectionChangeCommitted
        editChange = True
    End Sub

    ''' <summary>
    ''' This is the last quantity commit handler. Every quantity combo from 1 to 22 now sets the
    ''' flag both on a keystroke and on a committed list pick.
    ''' </summary>
    Private Sub cboQty22_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty22.SelectionChangeCommitted
        editChange = True
    End Sub

    ''' <summary>
    ''' Unit combos 7 to 11 follow the same KeyPress-only pattern as units 1 to 6.
    ''' </summary>
    Private Sub cboUOM7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM7.KeyPress
        editChange = True
    End Sub

    Private Sub cboUOM8_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM8.KeyPress
        editChange = True
    End Sub

    Private Sub cboUOM9_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM9.KeyPress
        editChange = True
    End Sub

    Private Sub cboUOM10_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM10.KeyPress
        editChange = True
    End Sub

    Private Sub cboUOM11_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboUOM11.KeyPress
        ' This is the last handler in the file, for unit slot 11. It sets the flag on any
        ' character typed into that combo.
        editChange = True
    End Sub

End Class
