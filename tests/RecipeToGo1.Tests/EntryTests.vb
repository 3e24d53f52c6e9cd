Imports System.Drawing

' The entry side of the main form: add, edit, delete, picture, close-save and the edit commands.
<TestFixture>
Public Class EntryTests
    ''' <summary>
    ''' Runs after every test, so an open main form does not carry over into the next test.
    ''' </summary>
    <TearDown>
    Public Sub CloseForm()
        Harness.CloseMain()
    End Sub

    ''' <summary>A mouse click on a toolbar button (PerformClick does not raise ToolStrip.ItemClicked under Mono).</summary>
    Private Shared Sub Click(ByVal item As ToolStripItem)
        ' The point lies 4 pixels inside the item's bounds so the owning strip hit-tests it; move,
        ' down and up are raised in the order a real click produces them.
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, item.Bounds.X + 4, item.Bounds.Y + 4, 0)
        For Each m As String In {"OnMouseMove", "OnMouseDown", "OnMouseUp"}
            Harness.Raise(item.Owner, m, e)
        Next
    End Sub

    ''' <summary>Types text into a field as a key stroke does: focus, text, KeyPress.</summary>
    Private Shared Sub Type(ByVal box As Control, ByVal text As String)
        ' Focus and a pump come first so focus-dependent handlers see the field as active; the
        ' KeyPress carries the first character, or a space for empty text, because (text & " ")(0)
        ' cannot fail on "".
        box.Focus()
        Harness.Pump(20)
        box.Text = text
        Harness.Raise(box, "OnKeyPress", New KeyPressEventArgs((text & " ")(0)))
    End Sub

    ''' <summary>Clicks the recipe's title in the Recipe List grid, which opens it on the View tab.</summary>
    Private Shared Sub View(ByVal f As frmMain, ByVal title As String)
        f.TabControl1.SelectedTab = f.TabRecipeList
        ' First throws when no row has the title; setting CurrentCell makes the row current before
        ' the content click, as a real click would.
        Dim row As DataGridViewRow = f.DataGridView_RecipeList.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = title)
        f.DataGridView_RecipeList.CurrentCell = row.Cells(1)
        Harness.Raise(f.DataGridView_RecipeList, "OnCellContentClick", New DataGridViewCellEventArgs(1, row.Index))
        Harness.Pump(100)
    End Sub

    ''' <summary>The stored row with this title, read straight from the database; Nothing when none.</summary>
    Private Shared Function Stored(ByVal title As String) As DataRow
        Dim t As New DataTable
        ' A separate adapter on the program's connection string reads past the form's dataset, so
        ' the test sees the stored row, not the form's copy; the first match is returned.
        Using a As New SqlClient.SqlDataAdapter("SELECT * FROM tblRTG_RECIPE_MAIN WHERE RECIPE_TITLE = @t", Global.RecipeToGo1.My.MySettings.Default.RecipeToGoConnectionString)
            a.SelectCommand.Parameters.AddWithValue("@t", title)
            a.Fill(t)
        End Using
        Return If(t.Rows.Count = 0, Nothing, t.Rows(0))
    End Function

    ''' <summary>Opens the entry tab for a new recipe (toolbar Add) and fills the required fields.</summary>
    Private Shared Function Add(ByVal title As String) As frmMain
        Dim f As frmMain = Harness.ShowMain()
        ' Category and type are set through SelectedItem, since Save accepts only values from the
        ' lists, while title and serves are typed so their key handlers run.
        Click(f.Add_ToolbarButton)
        Type(f.txtRecipe_Title_Entry, title)
        f.cboRecipe_Category_Entry.SelectedItem = "French"
        f.cboRecipe_Type_Entry.SelectedItem = "Soup/Stock"
        Type(f.txtServes_Entry, "4")
        Return f
    End Function

    <Test>
    Public Sub AddAfterViewingARecipeOpensTheEntryTabEmpty()
        Dim title As String = Harness.Unique("Leek Pie")
        Harness.StoreRecipe(title, "French", "Soup", True, "leek")
        Dim f As frmMain = Harness.ShowMain()
        ' The viewed recipe is a favourite, so an Add that reused it would leave a title, an
        ' ingredient or a checked favourite box behind.
        View(f, title)
        Assert.AreEqual(title, f.lblRECIPE_TITLE_View.Text)
        f.AddRecipeToolStripMenuItem.PerformClick()
        Assert.AreSame(f.TabRecipeEntry, f.TabControl1.SelectedTab)
        Assert.AreEqual("", f.txtRecipe_Title_Entry.Text)
        Assert.AreEqual("", f.cboIngredient1.Text)
        Assert.IsFalse(f.chkBx_AFavourite.Checked)
    End Sub

    <Test>
    Public Sub AddSavesTheRecipeToTheListViewAndIngredientPickersOnce()
        Dim title As String = Harness.Unique("Onion Soup"), onion As String = Harness.Unique("onion")
        Dim f As frmMain = Add(title)
        Assert.AreSame(f.TabRecipeEntry, f.TabControl1.SelectedTab)
        Type(f.txtPrep_Time_Entry, "40 min")
        Type(f.cboIngredient1, onion)
        ' 3/4 is stored as 0.75 and shown again as 3/4 on the view tab.
        Type(f.cboQty1, "3/4")
        f.cboUOM1.SelectedItem = "cup"
        Type(f.txtExtraNote1, "sliced")
        Type(f.cboIngredient2, "stock")
        Type(f.cboQty2, "2")
        Type(f.RtxtDirections_Entry, "Simmer.")
        Type(f.RtxtComments_Entry, "Serve hot.")
        f.Save_FileMenu.PerformClick()
        Assert.That(Harness.Messages, Has.Member("RecipeToGo1|New recipe insert successful."))
        Dim row As DataRow = Stored(title)
        ' Every stored value is compared as text, serves included.
        Assert.AreEqual({"French", "Soup/Stock", "4", "40 min", onion, "0.75", "cup", "sliced", "stock", "2", "Simmer.", "Serve hot."},
                        {row!CATEGORY, row!RECIPE_TYPE, row!SERVES, row!EST_TIME, row!INGREDIENT_1, row!QTY_1, row!UOM1, row!EXTRA_NOTE1, row!INGREDIENT_2, row!QTY_2, row!DIRECTION_STEPS, row!NOTE}.Select(Function(v) CStr(v)))
        Assert.That(f.DataGridView_RecipeList.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value), Has.Member(title))
        ' After saving, the view query is expected to hold the new row.
        Assert.AreEqual(row!RECIPE_ID, f.RecipeToGoDataSet.qryRecipeView(0).RECIPE_ID)
        ' Saving again updates the row and lists each ingredient once in every picker.
        Type(f.txtPrep_Time_Entry, "45 min")
        Click(f.Save_Toolbar_Button)
        Assert.That(Harness.Messages, Has.Member("RecipeToGo1|Recipe update successful."))
        Assert.AreEqual("45 min", Stored(title)!EST_TIME)
        ' A count of exactly 1 shows the pickers gain no duplicate on each save; cboIngredient22
        ' stands for the later pickers.
        Assert.AreEqual(1, f.cboIngredient1.Items.Cast(Of Object).Count(Function(i) CStr(i) = onion))
        Assert.AreEqual(1, f.cboIngredient22.Items.Cast(Of Object).Count(Function(i) CStr(i) = onion))
        View(f, title)
        Assert.AreEqual("3/4", f.txtView_Qty1.Text)
    End Sub

    <Test>
    Public Sub SaveRefusesMissingFieldsUnlistedChoicesBadQuantitiesAndTakenTitles()
        Dim taken As String = Harness.Unique("Taken")
        Harness.StoreRecipe(taken, "French", "Soup/Stock", False)
        Dim title As String = Harness.Unique("Refused")
        Dim f As frmMain = Harness.ShowMain()
        f.AddRecipeToolStripMenuItem.PerformClick()
        Dim refuse = Sub(change As Action, message As String)
                         change()
                         Harness.Messages.Clear()
                         f.Save_FileMenu.PerformClick()
                         Assert.That(Harness.Messages, Has.Member("RecipeToGo1|" & message))
                         Assert.IsNull(Stored(title))
                     End Sub
        ' With every field empty, a bad quantity is reported before the missing title, so the
        ' quantity check runs first; each later step fixes the previous field so the next check is
        ' the first to fail.
        refuse(Sub() Type(f.cboQty3, "lots"), "Please enter a numeric value or select/enter proper format of" & vbCrLf & "fraction quantity in ""Qty"" box.")
        refuse(Sub() f.cboQty3.Text = "", "You must enter a title for your recipe.")
        refuse(Sub() Type(f.txtRecipe_Title_Entry, taken), "Recipe title already used." & vbCrLf & "Please assign a unique recipe title.")
        f.txtRecipe_Title_Entry.Text = title
        refuse(Sub() Type(f.cboRecipe_Category_Entry, "Martian"), "Please select a recipe category from the list.")
        refuse(Sub() f.cboRecipe_Category_Entry.Text = "", "You must select a recipe category.")
        ' Valid values are set between refusals so the following check is reached.
        f.cboRecipe_Category_Entry.SelectedItem = "Greek"
        refuse(Sub() Type(f.cboRecipe_Type_Entry, "Breakfast"), "Please select a recipe type from the list.")
        refuse(Sub() f.cboRecipe_Type_Entry.Text = "", "You must select a recipe type.")
        f.cboRecipe_Type_Entry.SelectedItem = "Salad"
        refuse(Sub() f.txtServes_Entry.Text = "", "Please enter serves quantity.")
        Type(f.txtServes_Entry, "2")
        ' Once serves is filled, the save goes through and the row appears.
        f.Save_FileMenu.PerformClick()
        Assert.AreEqual("Greek", Stored(title)!CATEGORY)
    End Sub

    ''' <summary>Adds and saves a recipe through the entry tab, as the program stores it (empty unused slots).</summary>
    Private Shared Function Saved(ByVal title As String) As frmMain
        Dim f As frmMain = Add(title)
        Type(f.cboIngredient1, "leek")
        Type(f.cboQty1, "2")
        Type(f.cboIngredient2, "butter")
        Type(f.cboQty2, "1")
        ' Quantities 2 and 1 for 4 serves are the base the edit test rescales.
        f.Save_FileMenu.PerformClick()
        Return f
    End Function

    <Test>
    Public Sub EditSavesChangesRescalesQuantitiesToServesAndConvertsFractions()
        Dim title As String = Harness.Unique("Leek Pie")
        Dim f As frmMain = Saved(title)
        View(f, title)
        Click(f.Edit_ToolbarButton)
        Assert.AreSame(f.TabRecipeEntry, f.TabControl1.SelectedTab)
        Assert.AreEqual(title, f.txtRecipe_Title_Entry.Text)
        ' Serves from 4 to 6 scales each quantity by 6/4: 2 becomes 3 and 1 becomes 1.5, expected
        ' once focus leaves the serves box.
        Type(f.txtServes_Entry, "6")
        f.cboQty2.Focus()
        Assert.AreEqual({"3", "1.5"}, {f.cboQty1.Text, f.cboQty2.Text})
        ' A typed 1/3 is expected as 0.33, two decimals, after focus moves on to the title.
        Type(f.cboQty2, "1/3")
        Type(f.txtRecipe_Title_Entry, title & " Deluxe")
        Assert.AreEqual("0.33", f.cboQty2.Text)
        f.Save_FileMenu.PerformClick()
        Assert.That(Harness.Messages, Has.Member("RecipeToGo1|Recipe update successful."))
        ' Renaming changes the same row's title, so the old title no longer exists.
        Assert.IsNull(Stored(title))
        Dim row As DataRow = Stored(title & " Deluxe")
        Assert.AreEqual({"6", "3", "0.33"}, {CStr(row!SERVES), row!QTY_1, row!QTY_2})
    End Sub

    <Test>
    Public Sub DeleteRemovesTheViewedRecipeOnlyAfterYes()
        Dim title As String = Harness.Unique("Bean Stew")
        Dim listed As String = Harness.Unique("Pea Stew")
        Harness.StoreRecipe(title, "General", "Main Course", False, "bean")
        Harness.StoreRecipe(listed, "General", "Main Course", False, "pea")
        Dim f As frmMain = Harness.ShowMain()
        f.AllRecipes_ToolStripMenuItem3.PerformClick()
        ' Edit-menu delete on the list tab acts on the current grid row; one Yes is queued for its
        ' confirmation.
        f.DataGridView_RecipeList.CurrentCell = f.DataGridView_RecipeList.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = listed).Cells(1)
        Harness.Answers.Enqueue(MsgBoxResult.Yes)
        f.Delete_EditMenu.PerformClick()
        Assert.IsNull(Stored(listed))
        View(f, title)
        ' With No queued, the toolbar delete asks with the title in the text and keeps the row.
        Harness.Answers.Enqueue(MsgBoxResult.No)
        Click(f.Delete_Toolbar_Button)
        Assert.That(Harness.Messages.Last(), Does.StartWith("RecipeToGo1|Are you sure you want to delete recipe '" & title & "'"))
        Assert.IsNotNull(Stored(title))
        Harness.Answers.Enqueue(MsgBoxResult.Yes)
        f.Delete_EditMenu.PerformClick()
        Assert.IsNull(Stored(title))
        ' After deleting, the form returns to the list tab and the grid drops the title.
        Assert.AreSame(f.TabRecipeList, f.TabControl1.SelectedTab)
        Assert.That(f.DataGridView_RecipeList.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value), Has.No.Member(title))
    End Sub

    <Test>
    Public Sub LoadedPictureIsSavedWithTheRecipeAndShownOnTheViewTab()
        Dim file As String = IO.Path.Combine(Harness.Pictures, Harness.Unique("dish") & ".png")
        Using b As New Bitmap(12, 8)
            ' A single red pixel at (3, 2) shows the stored bytes and the view picture are the
            ' same image, not just the same size.
            b.SetPixel(3, 2, Color.Red)
            b.Save(file, Imaging.ImageFormat.Png)
        End Using
        Dim title As String = Harness.Unique("Picture Pie")
        Dim f As frmMain = Add(title)
        Harness.AnswerFileDialog(f.OpenFileDialog1, file)
        f.butLoadPicture.PerformClick()
        Assert.AreEqual(New Size(12, 8), f.RecipePic_PictureBox_Entry.Image.Size)
        f.Save_FileMenu.PerformClick()
        ' RECIPE_PIC holds encoded image bytes that decode back into a bitmap.
        Using pic As New Bitmap(New IO.MemoryStream(CType(Stored(title)!RECIPE_PIC, Byte())))
            Assert.AreEqual(Color.Red.ToArgb(), pic.GetPixel(3, 2).ToArgb())
        End Using
        View(f, title)
        Assert.AreSame(f.TabRecipeView, f.TabControl1.SelectedTab)
        Assert.AreEqual(Color.Red.ToArgb(), CType(f.RecipePic_PictureBox_View.Image, Bitmap).GetPixel(3, 2).ToArgb())
    End Sub

    <Test>
    Public Sub ClosingWithUnsavedChangesAsksAndSaves()
        Dim title As String = Harness.Unique("Fig Jam")
        Dim f As frmMain = Saved(title)
        View(f, title)
        f.EditRecipeToolStripMenuItem.PerformClick()
        Type(f.txtPrep_Time_Entry, "1 hour")
        ' "x" is not a valid quantity, so the save offered on closing is refused.
        Type(f.cboQty1, "x")
        Harness.Answers.Enqueue(MsgBoxResult.Yes)
        f.Close()
        ' With Yes answered but the save refused, the form stays open and the stored quantity is
        ' still 2.
        Assert.IsTrue(f.Visible)
        Assert.AreEqual("2", Stored(title)!QTY_1)
        ' With a valid quantity, Yes saves both changes and the close goes ahead.
        Type(f.cboQty1, "5")
        Harness.Answers.Enqueue(MsgBoxResult.Yes)
        f.Close()
        Assert.That(Harness.Messages, Has.Member("RecipeToGo1|Do you want to save changes?"))
        Assert.AreEqual("1 hour", Stored(title)!EST_TIME)
        Assert.AreEqual("5", Stored(title)!QTY_1)
    End Sub

    <Test>
    Public Sub UndoRedoCutCopyPasteActOnTheFocusedEntryField()
        Dim f As frmMain = Add(Harness.Unique("Commands"))
        Dim box As RichTextBox = f.RtxtDirections_Entry
        Type(box, "Stir well")
        ' Select(0, 4) picks "Stir".
        box.Select(0, 4)
        Click(f.Copy_Toolbar_Button)
        Assert.AreEqual("Stir", Clipboard.GetText())
        ' Select(4, 5) picks " well", leading space included.
        box.Select(4, 5)
        f.Cut_EditMenu.PerformClick()
        Assert.AreEqual({"Stir", " well"}, {box.Text, Clipboard.GetText()})
        f.Undo_EditMenu.PerformClick()
        Assert.AreEqual("Stir well", box.Text)
        Click(f.Redo_Toolbar_Button)
        Assert.AreEqual("Stir", box.Text)
        ' An empty selection at 0 makes the paste insert " well" before "Stir".
        box.Select(0, 0)
        Click(f.Paste_Toolbar_Button)
        Assert.AreEqual(" wellStir", box.Text.TrimEnd()) ' Mono's RichTextBox ends a paste with a line break
        Dim prep As TextBox = f.txtPrep_Time_Entry
        Type(prep, "10 min")
        prep.SelectAll()
        f.Copy_EditMenu.PerformClick()
        ' The caret moves to the end, so the paste appends a copy.
        prep.Select(prep.TextLength, 0)
        f.Paste_EditMenu.PerformClick()
        Assert.AreEqual("10 min10 min", prep.Text)
        ' One undo removes the whole paste.
        Click(f.Undo_Toolbar_Button)
        Assert.AreEqual("10 min", prep.Text)
        ' Cutting the first three characters leaves "min" and puts "10 " on the clipboard.
        prep.Select(0, 3)
        Click(f.Cut_Toolbar_Button)
        Assert.AreEqual({"min", "10 "}, {prep.Text, Clipboard.GetText()})
    End Sub
End Class
