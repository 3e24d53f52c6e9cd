' Handles the main form's menu commands and the status-bar hints for its buttons. Menu handlers
' open other forms, switch between the list and entry tabs, clear bound controls for a new recipe,
' and load the recipe picture from the first row of qryRecipeView. Handlers using On Error send
' any runtime error to Err_Handler, which shows Err.Description and resumes at Exit_Function, so
' no exception leaves a click. Each hover handler writes a hint to ToolStripStatusLabel3 and the
' matching leave handler blanks it, so a hint shows only while the pointer is on that button.
' Activation rechecks the network and refreshes two browser controls.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub HelpTopicsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpTopicsToolStripMenuItem.Click
        On Error GoTo Err_Handler
Show_Form:
        ' RTG_HelpFiles is used through its default instance, so repeated clicks act on the same
        ' form object rather than creating a new one.
        RTG_HelpFiles.Show()
Exit_Function:
        Exit Sub
Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Function
    End Sub

    Private Sub AboutRecipeToGoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutRecipeToGoToolStripMenuItem.Click

        On Error GoTo Err_Handler
Show_Form:
        RTG_AboutBox.Show()
Exit_Function:
        Exit Sub
Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Function

    End Sub

    Private Sub Email_FileMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Email_FileMenu.Click
        On Error GoTo Err_Handler

Show_Form:
        ' An empty binding source means there is no recipe to send; the message is shown and GoTo
        ' skips opening the email form.
        If TblRecipesBindingSource.Count = 0 Then
            MsgBox("There is no selected recipe to email.", MsgBoxStyle.Information, recipetogoMsgBox)
            GoTo Exit_Function
        End If
        frmEmailRecipe.Show()
        frmEmailRecipe.Focus()
        ' The subject comes from the first row of qryRecipeView, not from the binding source's
        ' position; an empty table raises an error that Err_Handler reports after the form is
        ' already open.
        frmEmailRecipe.txtSubject.Text = Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_TITLE")
Exit_Function:
        Exit Sub
Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Function
    End Sub

    Private Sub TabRecipeList_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles TabRecipeList.Enter
        On Error GoTo Err_Handler

Show_Form:

        ' Entering the list tab leaves Delete enabled and turns undo, redo and save off.
        Me.Delete_EditMenu.Enabled = True
        Me.Delete_Toolbar_Button.Enabled = True
        Me.Undo_EditMenu.Enabled = False
        Me.Undo_Toolbar_Button.Enabled = False
        Me.Undo_EditMenu.Enabled = False
        Me.Redo_Toolbar_Button.Enabled = False
        Me.Redo_EditMenu.Enabled = False
        Me.Save_Toolbar_Button.Enabled = False
        Me.Save_FileMenu.Enabled = False
        ' Position is zero-based, so the first of 12 rows shows "1" and "of 12"; an empty list has
        ' Position -1, giving "0" and "of 0".
        Me.txtCurrentRecord_TabRecipeList.Text = CType(Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1, String)
        Me.lblRecordCount_TabRecipeList.Text = "of " & CType(Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count, String)
Exit_Function:
        Exit Sub
Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Function
    End Sub

    Private Sub AddRecipeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddRecipeToolStripMenuItem.Click
        On Error GoTo Err_Handler

Show_Form:
        ' The view is refilled with "" as the query argument before the controls bound through
        ' TblRecipesBindingSource are cleared.
        Me.QryRecipeViewTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeView, "")
        ' Mono's bindings leave their controls as they were when the list empties, so they are cleared here.
        For Each b As Binding In Me.BindingContext(Me.TblRecipesBindingSource).Bindings
            ' CallByName with CallType.Let sets the bound property named by the binding, such as
            ' Text, to Nothing through late binding, so each control is handled the same way
            ' whatever its property.
            CallByName(b.Control, b.PropertyName, CallType.Let, New Object() {Nothing})
        Next
        ' Add is the only handler in this file that sets the form-level newRecSave flag.
        newRecSave = True
        Me.TabControl1.SelectedTab = Me.TabRecipeEntry
        Me.txtRecipe_Title_Entry.Focus()
        ' Delete stays off while the entry tab holds the blank recipe; entering the list tab
        ' enables it again.
        Me.Delete_EditMenu.Enabled = False
        Me.Delete_Toolbar_Button.Enabled = False
Exit_Function:
        Exit Sub
Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Function
    End Sub

    Private Sub GroceryList_FileMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroceryList_FileMenu.Click
        On Error GoTo Err_Handler
Show_Form:
        GroceryList.Show()
        GroceryList.Focus()
Exit_Function:
        Exit Sub
Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Function
    End Sub

    Private Sub EditRecipeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditRecipeToolStripMenuItem.Click
        On Error GoTo Err_Handler
Show_Form:
        Me.TabControl1.SelectedTab = Me.TabRecipeEntry
        ' A DBNull picture column clears the box, so an image from a previous recipe does not
        ' remain.
        If IsDBNull(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_PIC")) Then
            Me.RecipePic_PictureBox_Entry.Image = Nothing
        Else
            Dim ImageData() As Byte = CType(Me.RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_PIC"), Byte())
            ' The stream is not closed, because an image made with Image.FromStream needs its
            ' stream open for as long as the image is used.
            Dim ImageStream As New IO.MemoryStream(ImageData)
            With Me.RecipePic_PictureBox_Entry
                .Image = Image.FromStream(ImageStream)
                ' StretchImage scales the picture to the box's size without keeping its aspect
                ' ratio.
                .SizeMode = PictureBoxSizeMode.StretchImage
            End With
        End If
Exit_Function:
        Exit Sub
Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Function
    End Sub

    Private Sub cmdAddIngredient_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles _
        cmdAddIngredient.MouseHover
        ' Doubled quotes put literal quotation marks around the list box name in the hint.
        ToolStripStatusLabel3.Text = "Will add entered/selected ingredient to ""My Ingredients for Recipes"" listbox."
    End Sub

    Private Sub cmdRetrieveRecipes_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles _
        cmdRetrieveRecipes.MouseHover
        ToolStripStatusLabel3.Text = "Will return possible recipes based on ingredients you have."
    End Sub

    Private Sub cmdClearIngredients_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles _
        cmdClearIngredients.MouseHover
        ToolStripStatusLabel3.Text = "Will clear all ingredients in ""My Ingredients for Recipes"" listbox."

    End Sub

    Private Sub cmdAddIngredient_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles _
        cmdAddIngredient.MouseLeave
        ' Blanking the label on leave stops the hint from staying after the pointer moves off the
        ' button.
        ToolStripStatusLabel3.Text = ""

    End Sub

    Private Sub cmdRetrieveRecipes_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles _
        cmdRetrieveRecipes.MouseLeave
        ToolStripStatusLabel3.Text = ""

    End Sub

    Private Sub cmdClearIngredients_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles _
        cmdClearIngredients.MouseLeave
        ToolStripStatusLabel3.Text = ""

    End Sub

    Private Sub butLoadPicture_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles _
        butLoadPicture.MouseHover
        ToolStripStatusLabel3.Text = "Will allow you to search for picture on computer or connected devices."

    End Sub

    Private Sub butLoadPicture_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles _
        butLoadPicture.MouseLeave
        ToolStripStatusLabel3.Text = ""

    End Sub

    Private Sub butLoadIngredientPic_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles _
        butLoadIngredientPic.MouseHover
        ToolStripStatusLabel3.Text = "Will allow you to search for ingredient picture on computer or connected devices."

    End Sub

    Private Sub butLoadIngredientPic_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles _
        butLoadIngredientPic.MouseLeave
        ToolStripStatusLabel3.Text = ""

    End Sub

    Private Sub cmdSearchBuyIngredient_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles _
        cmdSearchBuyIngredient.MouseHover
        ToolStripStatusLabel3.Text = "Search or buy ingredients online."
    End Sub

    Private Sub cmdSearchBuyIngredient_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles _
        cmdSearchBuyIngredient.MouseLeave
        ToolStripStatusLabel3.Text = ""

    End Sub

    Private Sub frmMain_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles _
        Me.Activated
        On Error GoTo Err_Handler
Show_Form:
        ' This runs on every activation, such as when focus returns from the help or email form,
        ' so the label follows changes in connectivity.
        If My.Computer.Network.IsAvailable = True Then
            ToolStripStatusLabel1.Text = "Recipe To Go is currently connected to the Internet"
            ' The two browser controls reload their current pages only when a network is
            ' available.
            wbAds.Refresh()
            wbTipsSponsors.Refresh()
        Else
            ToolStripStatusLabel1.Text = "Recipe To Go is currently not connected to the Internet"
        End If
Exit_Function:
        Exit Sub
Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Function

    End Sub
End Class
