' Event handlers on the main form for the favourites list, the "my ingredients" list and
' ingredient pictures. Clicking a favourite fills qryRecipeView for that title, switches to the
' recipe view tab and copies the first result row into the quantity boxes, the combined
' ingredients text and the picture box. The ingredient handlers build a list of unique names from
' the combo box and match it against rows already held in qryAllIngredientsByRecipes. A separate
' pair of handlers loads a picture from disk and then inserts or updates it in tblIngredient_Pic.
' Every handler traps errors with On Error GoTo, shows Err.Description in a message box and exits.
Imports System.Data.OleDb
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub lstbox_MyFavouriteRecipes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstbox_MyFavouriteRecipes.Click

        On Error GoTo ErrorHandler

        ' A click on empty space leaves SelectedIndex at -1, so nothing is loaded.
        If (lstbox_MyFavouriteRecipes.SelectedIndex < 0) Then Exit Sub

        ' Turning off constraint checking keeps Fill from raising a ConstraintException when the
        ' query's rows do not fit the dataset's schema rules.
        RecipeToGoDataSet.EnforceConstraints = False
        ' The selected list item is passed as the query parameter. If no row comes back, the
        ' Rows(0) reads below throw, and the error handler shows the message.
        QryRecipeViewTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeView, lstbox_MyFavouriteRecipes.SelectedItem)
        TabControl1.SelectedTab = TabRecipeView

        ' A null quantity leaves that text box holding whatever it already had. Each non-null
        ' value goes through Dec2FracView before it is shown.
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_1")) Then txtView_Qty1.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_1"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_2")) Then txtView_Qty2.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_2"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_3")) Then txtView_Qty3.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_3"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_4")) Then txtView_Qty4.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_4"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_5")) Then txtView_Qty5.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_5"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_6")) Then txtView_Qty6.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_6"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_7")) Then txtView_Qty7.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_7"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_8")) Then txtView_Qty8.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_8"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_9")) Then txtView_Qty9.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_9"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_10")) Then txtView_Qty10.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_10"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_11")) Then txtView_Qty11.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_11"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_12")) Then txtView_Qty12.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_12"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_13")) Then txtView_Qty13.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_13"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_14")) Then txtView_Qty14.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_14"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_15")) Then txtView_Qty15.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_15"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_16")) Then txtView_Qty16.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_16"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_17")) Then txtView_Qty17.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_17"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_18")) Then txtView_Qty18.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_18"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_19")) Then txtView_Qty19.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_19"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_20")) Then txtView_Qty20.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_20"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_21")) Then txtView_Qty21.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_21"))
        If Not IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_22")) Then txtView_Qty22.Text = Dec2FracView(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_22"))

        ' Builds one line per slot from 1 to 22 as quantity, unit, ingredient and note separated
        ' by spaces, with a blank line after each. The whole text is then lower-cased, so "2 Cups
        ' Flour Sifted" becomes "2 cups flour sifted". Empty slots still add their spaces and line
        ' breaks.
        RtxtIngredients.Text = LCase(txtView_Qty1.Text & " " & txtView_UOM1.Text & " " & txtView_Ingredient1.Text & " " & txtView_Note1.Text & vbCrLf & vbCrLf &
                              txtView_Qty2.Text & " " & txtView_UOM2.Text & " " & txtView_Ingredient2.Text & " " & txtView_Note2.Text & vbCrLf & vbCrLf &
                              txtView_Qty3.Text & " " & txtView_UOM3.Text & " " & txtView_Ingredient3.Text & " " & txtView_Note3.Text & vbCrLf & vbCrLf &
                              txtView_Qty4.Text & " " & txtView_UOM4.Text & " " & txtView_Ingredient4.Text & " " & txtView_Note4.Text & vbCrLf & vbCrLf &
                              txtView_Qty5.Text & " " & txtView_UOM5.Text & " " & txtView_Ingredient5.Text & " " & txtView_Note5.Text & vbCrLf & vbCrLf &
                              txtView_Qty6.Text & " " & txtView_UOM6.Text & " " & txtView_Ingredient6.Text & " " & txtView_Note6.Text & vbCrLf & vbCrLf &
                              txtView_Qty7.Text & " " & txtView_UOM7.Text & " " & txtView_Ingredient7.Text & " " & txtView_Note7.Text & vbCrLf & vbCrLf &
                              txtView_Qty8.Text & " " & txtView_UOM8.Text & " " & txtView_Ingredient8.Text & " " & txtView_Note8.Text & vbCrLf & vbCrLf &
                              txtView_Qty9.Text & " " & txtView_UOM9.Text & " " & txtView_Ingredient9.Text & " " & txtView_Note9.Text & vbCrLf & vbCrLf &
                              txtView_Qty10.Text & " " & txtView_UOM10.Text & " " & txtView_Ingredient10.Text & " " & txtView_Note10.Text & vbCrLf & vbCrLf &
                              txtView_Qty11.Text & " " & txtView_UOM11.Text & " " & txtView_Ingredient11.Text & " " & txtView_Note11.Text & vbCrLf & vbCrLf &
                              txtView_Qty12.Text & " " & txtView_UOM12.Text & " " & txtView_Ingredient12.Text & " " & txtView_Note12.Text & vbCrLf & vbCrLf &
                              txtView_Qty13.Text & " " & txtView_UOM13.Text & " " & txtView_Ingredient13.Text & " " & txtView_Note13.Text & vbCrLf & vbCrLf &
                              txtView_Qty14.Text & " " & txtView_UOM14.Text & " " & txtView_Ingredient14.Text & " " & txtView_Note14.Text & vbCrLf & vbCrLf &
                              txtView_Qty15.Text & " " & txtView_UOM15.Text & " " & txtView_Ingredient15.Text & " " & txtView_Note15.Text & vbCrLf & vbCrLf &
                              txtView_Qty16.Text & " " & txtView_UOM16.Text & " " & txtView_Ingredient16.Text & " " & txtView_Note16.Text & vbCrLf & vbCrLf &
                              txtView_Qty17.Text & " " & txtView_UOM17.Text & " " & txtView_Ingredient17.Text & " " & txtView_Note17.Text & vbCrLf & vbCrLf &
                              txtView_Qty18.Text & " " & txtView_UOM18.Text & " " & txtView_Ingredient18.Text & " " & txtView_Note18.Text & vbCrLf & vbCrLf &
                              txtView_Qty19.Text & " " & txtView_UOM19.Text & " " & txtView_Ingredient19.Text & " " & txtView_Note19.Text & vbCrLf & vbCrLf &
                              txtView_Qty20.Text & " " & txtView_UOM20.Text & " " & txtView_Ingredient20.Text & " " & txtView_Note20.Text & vbCrLf & vbCrLf &
                              txtView_Qty21.Text & " " & txtView_UOM21.Text & " " & txtView_Ingredient21.Text & " " & txtView_Note21.Text & vbCrLf & vbCrLf &
                              txtView_Qty22.Text & " " & txtView_UOM22.Text & " " & txtView_Ingredient22.Text & " " & txtView_Note22.Text & vbCrLf & vbCrLf)

        ' With no stored picture, the placeholder resource is shown and SizeMode is left as it
        ' was.
        If (IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_PIC"))) Then
            RecipePic_PictureBox_View.Image = My.Resources.unavailableRecipePic
        Else

            ' The column holds the raw image bytes, read straight into a byte array.
            Dim Rpic As Byte() = Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_PIC")
            ' The stream is not closed, because Image.FromStream needs it to stay open for as long
            ' as the image is in use.
            Dim rms As New MemoryStream(Rpic)
            With RecipePic_PictureBox_View
                .Image = Bitmap.FromStream(rms)
                .SizeMode = PictureBoxSizeMode.StretchImage
            End With

        End If

' Both the normal path and the error path leave through this label.
ExitSub:
        Exit Sub

' Any runtime error in the handler, including a missing row 0, ends up here. Resume clears the
' error state before leaving.
ErrorHandler:
        MsgBox(Err.Description)
        Resume ExitSub


    End Sub

    ''' <summary>
    ''' Adds the combo box text to the ingredient list unless an equal entry is already there. An
    ''' empty combo box adds an empty entry.
    ''' </summary>
    Private Sub cmdAddIngredient_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAddIngredient.Click

        On Error GoTo ErrorHandler

        ' An empty list cannot hold a duplicate, so the text is added without scanning.
        If lstbx_MyIngredients.Items.Count = 0 Then
            lstbx_MyIngredients.Items.Add(cboMyIngredients.Text)
        Else
            Dim i As Integer
            For i = 0 To (lstbx_MyIngredients.Items.Count - 1)
                ' Items(i) is an Object compared late-bound with the string. The first match
                ' leaves the handler, so for a list holding "Egg", adding "Egg" again does
                ' nothing.
                If cboMyIngredients.Text = lstbx_MyIngredients.Items(i) Then
                    Exit Sub
                End If
            Next

            ' This is reached only after every existing item failed to match.
            lstbx_MyIngredients.Items.Add(cboMyIngredients.Text)
        End If

ExitSub:
        Exit Sub

ErrorHandler:
        MsgBox(Err.Description)
        Resume ExitSub

    End Sub

    ''' <summary>
    ''' When the binding source is empty, the ingredient is treated as having no stored row and a
    ''' new one is inserted. Otherwise the first qryIngredientPic row has its picture replaced.
    ''' </summary>
    Private Sub cmdSaveIngredient_Pic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSaveIngredient_Pic.Click

        On Error GoTo ErrorHandler

        If QryIngredientPicBindingSource.Count = 0 Then
            ' The new row is typed to tblIngredient_Pic, so the table adapter below can insert it
            ' directly.
            Dim NewIngred_PicRow As RecipeToGoDataSet.tblIngredient_PicRow = Me.RecipeToGoDataSet.tblIngredient_Pic.NewtblIngredient_PicRow()
            'First check if there is a picture to save. If not, save everything else except the ingredient pic
            If (IngredientPic_PictureBox_Entry.Image Is Nothing) Then
                ' Without an image, only the ingredient name is stored and the picture column is
                ' left unset.
                NewIngred_PicRow.Ingredient = cboMyIngredients.Text
                Me.RecipeToGoDataSet.tblIngredient_Pic.Rows.Add(NewIngred_PicRow)
                ' Update sends the new row to the database as an insert.
                Me.TblIngredient_PicTableAdapter.Update(NewIngred_PicRow)
                ' After the insert, qryIngredientPic is refilled for the same ingredient, so a
                ' later save for it can find the stored row.
                Me.RecipeToGoDataSet.EnforceConstraints = False
                Me.QryIngredientPicTableAdapter.Fill(Me.RecipeToGoDataSet.qryIngredientPic, cboMyIngredients.Text)
                MsgBox("Save successful.", MsgBoxStyle.Information, Me.recipetogoMsgBox)
            Else
                Dim blob As Byte()
                Dim ms As New MemoryStream()

                ' Saving in the image's RawFormat keeps the encoding it was loaded with, such as
                ' JPEG or PNG, instead of converting it.
                IngredientPic_PictureBox_Entry.Image.Save(ms, IngredientPic_PictureBox_Entry.Image.RawFormat)
                blob = ms.ToArray()
                ms.Close()

                NewIngred_PicRow.Ingredient = cboMyIngredients.Text
                ' ToArray hands the row a copy of the byte array.
                NewIngred_PicRow.Ingredient_Pic = blob.ToArray
                Me.RecipeToGoDataSet.tblIngredient_Pic.Rows.Add(NewIngred_PicRow)
                Me.TblIngredient_PicTableAdapter.Update(NewIngred_PicRow)
                Me.RecipeToGoDataSet.EnforceConstraints = False
                ' This refill has the same purpose as in the branch without an image.
                Me.QryIngredientPicTableAdapter.Fill(Me.RecipeToGoDataSet.qryIngredientPic, cboMyIngredients.Text)
                MsgBox("Save successful.", MsgBoxStyle.Information, Me.recipetogoMsgBox)
            End If
        Else
            'UPDATE INGREDIENT PICTURE IF ONE EXISTS
            Dim UpdateRow As RecipeToGoDataSet.qryIngredientPicRow = Me.RecipeToGoDataSet.qryIngredientPic.Rows(0)
            ' With a row already stored and no image to save, the handler exits without any
            ' message.
            If (IngredientPic_PictureBox_Entry.Image Is Nothing) Then Exit Sub
            Dim blob As Byte()
            Dim ms As New MemoryStream()

            ' The replacement picture is encoded the same way as on insert, in its RawFormat.
            IngredientPic_PictureBox_Entry.Image.Save(ms, IngredientPic_PictureBox_Entry.Image.RawFormat)
            blob = ms.ToArray()
            ms.Close()
            UpdateRow.Ingredient_Pic = blob.ToArray
            ' The changed row is written back through the tblIngredient_Pic adapter, and the
            ' ingredient name is kept.
            Me.TblIngredient_PicTableAdapter.Update(UpdateRow)
            MsgBox("Save successful.", MsgBoxStyle.Information, Me.recipetogoMsgBox)
        End If

ExitSub:
        Exit Sub

ErrorHandler:
        MsgBox(Err.Description)
        Resume ExitSub

    End Sub

    ''' <summary>
    ''' Loads an image file chosen by the user into the entry picture box. Nothing is written to the
    ''' database until the save button is pressed.
    ''' </summary>
    Private Sub butLoadIngredientPic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butLoadIngredientPic.Click

        On Error GoTo ErrorHandler

        If (OpenFileDialog2.ShowDialog = DialogResult.OK) Then
            ' The old image is held so it can be disposed only after the picture box stops showing
            ' it. Disposing it first would leave the box pointing at a disposed image.
            Dim oldImage As System.Drawing.Image = IngredientPic_PictureBox_Entry.Image
            ' Bitmap.FromFile keeps the file locked while the image is alive, so disposing
            ' replaced images releases those files.
            IngredientPic_PictureBox_Entry.Image = Bitmap.FromFile(OpenFileDialog2.FileName)
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If

        ' This runs even when the dialog is cancelled, so the current image is stretched either
        ' way.
        IngredientPic_PictureBox_Entry.SizeMode = PictureBoxSizeMode.StretchImage

ExitSub:
        Exit Sub

ErrorHandler:
        MsgBox(Err.Description)
        Resume ExitSub


    End Sub

    ''' <summary>
    ''' Lists the title of every row in qryAllIngredientsByRecipes whose INGREDIENT_1 equals an
    ''' entry in the ingredient list. That query must already be filled elsewhere, because this
    ''' handler only reads it.
    ''' </summary>
    Private Sub cmdRetrieveRecipes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRetrieveRecipes.Click

        On Error GoTo ErrorHandler

        ' Earlier results are removed, so repeated clicks do not pile up titles.
        If lstbox_ReturnedRecipes.Items.Count > 0 Then lstbox_ReturnedRecipes.Items.Clear()
        If Not IsDBNull(lstbx_MyIngredients.Items) Then

            Dim i As Integer
            Dim j As Integer
            For i = 0 To (lstbx_MyIngredients.Items.Count - 1)
                ' For each list entry, every row is scanned. A row matches only on its first
                ' ingredient column, and other ingredient columns are not checked.
                For j = 0 To (RecipeToGoDataSet.qryAllIngredientsByRecipes.Count - 1)
                    ' A null INGREDIENT_1 is skipped, because comparing DBNull with a string would
                    ' raise an error.
                    If Not IsDBNull(RecipeToGoDataSet.qryAllIngredientsByRecipes.Rows(j).Item("INGREDIENT_1")) Then
                        If RecipeToGoDataSet.qryAllIngredientsByRecipes.Rows(j).Item("INGREDIENT_1") = lstbx_MyIngredients.Items.Item(i) Then
                            ' With the list [Egg, Milk] and rows (Pancakes, Egg) and (Soup,
                            ' Onion), only Pancakes is added. A title appears once for each
                            ' matching row.
                            lstbox_ReturnedRecipes.Items.Add(RecipeToGoDataSet.qryAllIngredientsByRecipes.Rows(j).Item("RECIPE_TITLE"))
                        End If
                    End If
                Next

            Next
        End If
        ' The group caption shows how many titles were found, including zero when nothing matched.
        GroupBox_ReturnedRecipes.Text = "Returned Available Recipes: " & lstbox_ReturnedRecipes.Items.Count

ExitSub:
        Exit Sub

ErrorHandler:
        MsgBox(Err.Description)
        Resume ExitSub


    End Sub

    ''' <summary>
    ''' Empties the ingredient list. Titles already shown in the returned recipes list stay until
    ''' the next retrieve.
    ''' </summary>
    Private Sub cmdClearIngredients_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClearIngredients.Click

        On Error GoTo ErrorHandler

        ' Clearing an already empty list raises no error.
        lstbx_MyIngredients.Items.Clear()

ExitSub:
        Exit Sub

ErrorHandler:
        MsgBox(Err.Description)
        Resume ExitSub

    End Sub

End Class
