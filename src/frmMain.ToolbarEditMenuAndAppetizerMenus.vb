Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Variable Declarations"

    Private Sub cboMyIngredients_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMyIngredients.Leave
        ' Any error shows its text in a message box, and Resume ExitHandler then leaves the sub.
        ' If Fill throws, the buttons below keep whatever state they had before.
        On Error GoTo ErrHandler

        ' EnforceConstraints is dataset-wide and is never set back to True in this form. Once any
        ' handler turns it off, rows from every later Fill are accepted without key or null
        ' checks, and a query row that breaks a typed-table constraint no longer throws. The
        ' empty-text branch below does not turn it off itself.
        If cboMyIngredients.Text <> "" Then
            'turned off constrains to the qryIngredientPic Query
            RecipeToGoDataSet.EnforceConstraints = False

            ' This line of code loads data into the 'RecipeToGoDataSet.qryIngredientPic' table. 
            Me.QryIngredientPicTableAdapter.Fill(Me.RecipeToGoDataSet.qryIngredientPic, cboMyIngredients.Text)
            ' StretchImage scales the picture to the box size without keeping its aspect ratio.
            ' Setting it again on each call has no further effect.
            With IngredientPic_PictureBox_Entry
                .SizeMode = PictureBoxSizeMode.StretchImage
            End With
            'this section makes the button visable
            cmdSaveIngredient_Pic.Enabled = True
            ' The save and load buttons are enabled only while the combo box holds text. With
            ' empty text both are disabled and the table is filled with an empty name.
            butLoadIngredientPic.Enabled = True
        Else
            ' This line of code loads data into the 'RecipeToGoDataSet.qryIngredientPic' table. 
            Me.QryIngredientPicTableAdapter.Fill(Me.RecipeToGoDataSet.qryIngredientPic, "")
            'this section makes the button visable
            cmdSaveIngredient_Pic.Enabled = False
            butLoadIngredientPic.Enabled = False
        End If


ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        ' Resume clears the error state before leaving, so the next call starts with no pending
        ' error.
        Resume ExitHandler

    End Sub

    Private Sub cboMyIngredients_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMyIngredients.SelectedValueChanged
        On Error GoTo ErrHandler

        If cboMyIngredients.Text <> "" Then
            'turned off constrains to the qryIngredientPic Query
            RecipeToGoDataSet.EnforceConstraints = False

            ' This line of code loads data into the 'RecipeToGoDataSet.qryIngredientPic' table. 
            Me.QryIngredientPicTableAdapter.Fill(Me.RecipeToGoDataSet.qryIngredientPic, cboMyIngredients.Text)
            With IngredientPic_PictureBox_Entry
                .SizeMode = PictureBoxSizeMode.StretchImage
            End With
            'this section makes the button visable
            cmdSaveIngredient_Pic.Enabled = True
            butLoadIngredientPic.Enabled = True
        Else
            ' This line of code loads data into the 'RecipeToGoDataSet.qryIngredientPic' table. 
            Me.QryIngredientPicTableAdapter.Fill(Me.RecipeToGoDataSet.qryIngredientPic, "")
            'this section makes the button visable
            cmdSaveIngredient_Pic.Enabled = False
            butLoadIngredientPic.Enabled = False
        End If


ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler

    End Sub

    ''' <summary>
    ''' This handler, cboMyIngredients_Leave and cboMyIngredients_SelectedValueChanged have
    ''' identical bodies. A change to one must be made in all three, or the buttons and picture will
    ''' depend on which event fired last.
    ''' </summary>
    Private Sub cboMyIngredients_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMyIngredients.TextChanged
        On Error GoTo ErrHandler

        ' TextChanged fires on every keystroke, so the picture query runs once for each partial
        ' ingredient name typed. Together with Leave and SelectedValueChanged, one pick from the
        ' list can fill the same table two or three times.
        If cboMyIngredients.Text <> "" Then
            'turned off constrains to the qryIngredientPic Query
            RecipeToGoDataSet.EnforceConstraints = False

            ' This line of code loads data into the 'RecipeToGoDataSet.qryIngredientPic' table. 
            Me.QryIngredientPicTableAdapter.Fill(Me.RecipeToGoDataSet.qryIngredientPic, cboMyIngredients.Text)
            With IngredientPic_PictureBox_Entry
                .SizeMode = PictureBoxSizeMode.StretchImage
            End With
            'this section makes the button visable
            cmdSaveIngredient_Pic.Enabled = True
            butLoadIngredientPic.Enabled = True
        Else
            ' This line of code loads data into the 'RecipeToGoDataSet.qryIngredientPic' table. 
            Me.QryIngredientPicTableAdapter.Fill(Me.RecipeToGoDataSet.qryIngredientPic, "")
            'this section makes the button visable
            cmdSaveIngredient_Pic.Enabled = False
            butLoadIngredientPic.Enabled = False
        End If


ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler

    End Sub

    ''' <summary>
    ''' Each toolbar button only clicks its matching menu item, so the real work stays in the menu
    ''' Click handlers. Items not listed here do nothing. A new toolbar button needs its own branch.
    ''' </summary>
    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked
        On Error GoTo ErrHandler

        If e.ClickedItem Is Save_Toolbar_Button Then
            Save_FileMenu.PerformClick()
        ElseIf e.ClickedItem Is Email_Toolbar_Button Then
            Email_FileMenu.PerformClick()
        ElseIf e.ClickedItem Is GroceryList_ToolbarButton Then
            GroceryList_FileMenu.PerformClick()
        ElseIf e.ClickedItem Is Add_ToolbarButton Then
            AddRecipeToolStripMenuItem.PerformClick()
        ElseIf e.ClickedItem Is Print_Toolbar_Button Then
            Print_FileMenu.PerformClick()
        ElseIf e.ClickedItem Is PrintPreview_Toolbar_Button Then
            PrintPreview_FileMenu.PerformClick()
        ElseIf e.ClickedItem Is Edit_ToolbarButton Then
            EditRecipeToolStripMenuItem.PerformClick()
        ElseIf e.ClickedItem Is Delete_Toolbar_Button Then
            Delete_EditMenu.PerformClick()
        ElseIf e.ClickedItem Is Undo_Toolbar_Button Then
            Undo_EditMenu.PerformClick()
        ElseIf e.ClickedItem Is Redo_Toolbar_Button Then
            Redo_EditMenu.PerformClick()
        ElseIf e.ClickedItem Is Cut_Toolbar_Button Then
            Cut_EditMenu.PerformClick()
        ElseIf e.ClickedItem Is Copy_Toolbar_Button Then
            Copy_EditMenu.PerformClick()
        ElseIf e.ClickedItem Is Paste_Toolbar_Button Then
            Paste_EditMenu.PerformClick()
        ElseIf e.ClickedItem Is FindRecipe_Toolbar_Button Then
            FindRecipeToolStripMenuItem.PerformClick()
        End If

ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler
    End Sub

    Private Sub Undo_EditMenu_Click(ByVal Sender As System.Object, ByVal E As System.EventArgs) Handles Undo_EditMenu.Click
        ' This method will determine which object has focus and if
        ' that object is a TextBox or RichTextBox, the appropriate
        ' Undo will be called

        On Error GoTo ErrHandler

        ' RichTextBox does not inherit from TextBox; both come from TextBoxBase. So the two checks
        ' cannot overlap, and any other focused control, such as the grid or a combo box, is
        ' ignored.
        If TypeOf Me.ActiveControl Is RichTextBox Then
            Dim box As RichTextBox = CType(Me.ActiveControl, RichTextBox)
            If box.CanUndo Then
                box.Undo()
            End If
        ElseIf TypeOf Me.ActiveControl Is TextBox Then
            Dim box As TextBox = CType(Me.ActiveControl, TextBox)
            If box.CanUndo Then
                box.Undo()
            End If
        End If

ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler

    End Sub

    Private Sub Redo_EditMenu_Click(ByVal Sender As System.Object, ByVal E As System.EventArgs) Handles Redo_EditMenu.Click
        ' This method will determine which object has focus and if
        ' that object is a TextBox or RichTextBox, the appropriate
        ' Redo will be called

        On Error GoTo ErrHandler

        If TypeOf Me.ActiveControl Is RichTextBox Then
            Dim box As RichTextBox = CType(Me.ActiveControl, RichTextBox)
            If box.CanRedo Then
                ' When the next redo step is a deletion, nothing is redone and the method goes
                ' straight on to refresh the Redo menu state.
                If box.RedoActionName = "Delete" Then
                Else
                    box.Redo()
                End If
            End If
        ElseIf TypeOf Me.ActiveControl Is TextBox Then
            Dim box As TextBox = CType(Me.ActiveControl, TextBox)
            ' A TextBox keeps a single undo level, and a second Undo reverses the first, so Undo
            ' is called here to act as redo. CanUndo is checked because TextBox has no CanRedo.
            If box.CanUndo Then box.Undo()
        End If

        ' The Redo menu stays enabled for all boxes, since the checks above already skip a box
        ' that has nothing to redo.
        Redo_EditMenu.Enabled = True

ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler

    End Sub

    Private Sub Cut_EditMenu_Click(ByVal Sender As System.Object, ByVal E As System.EventArgs) Handles Cut_EditMenu.Click
        ' This method will determine which object has focus and if
        ' that object is a TextBox or RichTextBox, the appropriate
        ' Cut will be called

        On Error GoTo ErrHandler

        ' Cut, Copy and Paste act on the focused box's current selection. Menu and toolbar clicks
        ' are meant to run while the edited box is still the form's ActiveControl.
        If TypeOf Me.ActiveControl Is RichTextBox Then
            Dim box As RichTextBox = CType(Me.ActiveControl, RichTextBox)
            box.Cut()
        ElseIf TypeOf Me.ActiveControl Is TextBox Then
            Dim box As TextBox = CType(Me.ActiveControl, TextBox)
            box.Cut()

        End If

ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler

    End Sub


    Private Sub Copy_EditMenu_Click(ByVal Sender As System.Object, ByVal E As System.EventArgs) Handles Copy_EditMenu.Click
        ' This method will determine which object has focus and if
        ' that object is a TextBox or RichTextBox, the appropriate
        ' Copy will be called

        On Error GoTo ErrHandler

        If TypeOf Me.ActiveControl Is RichTextBox Then
            Dim box As RichTextBox = CType(Me.ActiveControl, RichTextBox)
            box.Copy()
        ElseIf TypeOf Me.ActiveControl Is TextBox Then
            Dim box As TextBox = CType(Me.ActiveControl, TextBox)
            box.Copy()

        End If

ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler

    End Sub

    Private Sub Paste_EditMenu_Click(ByVal Sender As System.Object, ByVal E As System.EventArgs) Handles Paste_EditMenu.Click
        ' This method will determine which object has focus and if
        ' that object is a TextBox or RichTextBox, the appropriate
        ' Paste will be called

        On Error GoTo ErrHandler

        If TypeOf Me.ActiveControl Is RichTextBox Then

            Dim box As RichTextBox = CType(Me.ActiveControl, RichTextBox)
            box.Paste()
        ElseIf TypeOf Me.ActiveControl Is TextBox Then
            Dim box As TextBox = CType(Me.ActiveControl, TextBox)
            box.Paste()
        End If

ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler

    End Sub

#End Region 'Edit Main Form: Toolstrip & Form Control Buttons

#Region "Edit Main Form: Recipe List"

    Private Sub FindRecipeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindRecipeToolStripMenuItem.Click

        ' The tab must be selected before Focus is called. A control on a hidden tab page cannot
        ' take focus, and the call would have no effect.
        TabControl1.SelectedTab = TabRecipeList

        txtSeekRecipe_TabRecipeList.Focus()

    End Sub

    Private Sub MeasurementConverterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MeasurementConverterToolStripMenuItem.Click

        ' This will activate the Unit of Measure Converter Tab Control
        TabControl1.SelectedTab = TabUnitOfMeasureConv

    End Sub

    ''' <summary>
    ''' The grid is pointed back at RecipeList_BindingSource without refilling it, so it shows
    ''' whatever that source last loaded. modRecipeType and modRecipeCategory are not changed here
    ''' and keep the values from the last filtered menu.
    ''' </summary>
    Private Sub AllRecipes_ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllRecipes_ToolStripMenuItem3.Click
        ' This section displays all of the recipes if the user does not
        ' pick a recipe type and category.
        On Error GoTo ErrHandler

        'This will display a list of all recipes using the regular recipe_List
        DataGridView_RecipeList.DataSource = RecipeList_BindingSource

        ' This will activate the Recipe List Tab Control
        TabControl1.SelectedTab = TabRecipeList

        'enter the type of Recipe selected on the Category Label
        lblRecipeTypesCategory_RecipeListTap.Text = "All Recipes"

        'This will track the amount of records in the result
        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        ' Position is zero-based, so 1 is added for display. For example, the first row of 12
        ' shows "1" and "of 12". An empty result has Position -1, which shows "0" and "of 0".
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler
    End Sub

    Private Sub AllAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllAppetizers_ToolStripMenuItem.Click
        ' This section displays all of the recipes of the selected type.
        On Error GoTo ErrHandler

        'define my varible
        Dim pRecipeType As String

        'Identify the category values desired
        pRecipeType = "Appetizer"
        ' Only modRecipeType is set here. modRecipeCategory still holds the category from the last
        ' category menu, though this list is filtered by type alone.
        modRecipeType = "Appetizer"
        'turned off constrains to the qrySpecAllRecipeTypes Query
        RecipeToGoDataSet.EnforceConstraints = False

        ' This line of code loads data into the 'RecipeToGoDataSet.qrySpecAllRecipeTypes' table.
        Me.QrySpecAllRecipeTypesTableAdapter.Fill(Me.RecipeToGoDataSet.qrySpecAllRecipeTypes, pRecipeType)
        'Populate our datagrid View with a list of recipes
        DataGridView_RecipeList.DataSource = QrySpecAllRecipeTypesBindingSource

        ' This will activate the Recipe List Tab Control
        TabControl1.SelectedTab = TabRecipeList

        'enter the type of Recipe selected on the Category Label
        lblRecipeTypesCategory_RecipeListTap.Text = "All Appetizers"

        'This will track the amount of records in the results
        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString


ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler
    End Sub

    Private Sub AfricanAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AfricanAppetizers_ToolStripMenuItem.Click
        ' This section displays the recipes of the selected type and category.
        On Error GoTo ErrHandler

        'define my varibles
        Dim pRecipeCategory As String
        Dim pMyRecipeType As String

        'Identify the category values desired
        pRecipeCategory = "African" : pMyRecipeType = "Appetizer"
        ' The category and type strings must match the stored values exactly, since they are
        ' passed straight to the query. Fill takes the category first and the type second. The mod
        ' fields keep this filter at form level after the handler ends.
        modRecipeCategory = "African" : modRecipeType = "Appetizer"
        'turned off constrains to the qryRecipeCategoryType Query
        RecipeToGoDataSet.EnforceConstraints = False

        ' This line of code loads data into the 'RecipeToGoDataSet.qryRecipeCategoryType' table. 
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, pRecipeCategory, pMyRecipeType)
        'Populate our datagrid View with a list of recipes
        DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        ' This will activate the Recipe List Tab Control
        TabControl1.SelectedTab = TabRecipeList

        'enter the type of Recipe selected on the Category Label
        lblRecipeTypesCategory_RecipeListTap.Text = "African Appetizers"

        'This will track the amount of records in the results
        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler
    End Sub
    Private Sub CajunAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CajunAppetizers_ToolStripMenuItem.Click
        ' This section displays the recipes of the selected type and category.
        On Error GoTo ErrHandler

        'define my varibles
        Dim pRecipeCategory As String
        Dim pMyRecipeType As String

        'Identify the category values desired
        pRecipeCategory = "Cajun" : pMyRecipeType = "Appetizer"
        modRecipeCategory = "Cajun" : modRecipeType = "Appetizer"
        'turned off constrains to the qryRecipeCategoryType Query
        RecipeToGoDataSet.EnforceConstraints = False

        ' This line of code loads data into the 'RecipeToGoDataSet.qryRecipeCategoryType' table. 
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, pRecipeCategory, pMyRecipeType)
        'Populate our datagrid View with a list of recipes
        DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        ' This will activate the Recipe List Tab Control
        TabControl1.SelectedTab = TabRecipeList

        'enter the type of Recipe selected on the Category Label
        lblRecipeTypesCategory_RecipeListTap.Text = "Cajun Appetizers"

        'This will track the amount of records in the results
        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler
    End Sub

    Private Sub CaribbeanAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaribbeanAppetizers_ToolStripMenuItem.Click
        ' This section displays the recipes of the selected type and category.
        On Error GoTo ErrHandler

        'define my varibles
        Dim pRecipeCategory As String
        Dim pMyRecipeType As String

        'Identify the category values desired
        pRecipeCategory = "Caribbean/West Indian" : pMyRecipeType = "Appetizer"
        ' The stored category text, "Caribbean/West Indian", differs from the label shown to the
        ' user. Changing one does not change the other.
        modRecipeCategory = "Caribbean/West Indian" : modRecipeType = "Appetizer"
        'turned off constrains to the qryRecipeCategoryType Query
        RecipeToGoDataSet.EnforceConstraints = False

        ' This line of code loads data into the 'RecipeToGoDataSet.qryRecipeCategoryType' table. 
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, pRecipeCategory, pMyRecipeType)
        'Populate our datagrid View with a list of recipes
        DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        ' This will activate the Recipe List Tab Control
        TabControl1.SelectedTab = TabRecipeList

        'enter the type of Recipe selected on the Category Label
        lblRecipeTypesCategory_RecipeListTap.Text = "Caribbean/West Indian Appetizers"

        'This will track the amount of records in the results
        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler
    End Sub

    Private Sub ChineseAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChineseAppetizers_ToolStripMenuItem.Click
        ' This section displays the recipes of the selected type and category.
        On Error GoTo ErrHandler

        'define my varibles
        Dim pRecipeCategory As String
        Dim pMyRecipeType As String

        'Identify the category values desired
        pRecipeCategory = "Chinese" : pMyRecipeType = "Appetizer"
        modRecipeCategory = "Chinese" : modRecipeType = "Appetizer"
        'turned off constrains to the qryRecipeCategoryType Query
        RecipeToGoDataSet.EnforceConstraints = False

        ' This line of code loads data into the 'RecipeToGoDataSet.qryRecipeCategoryType' table. 
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, pRecipeCategory, pMyRecipeType)
        'Populate our datagrid View with a list of recipes
        DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        ' This will activate the Recipe List Tab Control
        TabControl1.SelectedTab = TabRecipeList

        'enter the type of Recipe selected on the Category Label
        lblRecipeTypesCategory_RecipeListTap.Text = "Chinese Appetizers"

        'This will track the amount of records in the results
        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler
    End Sub

    Private Sub OtherEuropeanAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherEuropeanAppetizers_ToolStripMenuItem.Click
        ' This section displays the recipes of the selected type and category.
        On Error GoTo ErrHandler

        'define my varibles
        Dim pRecipeCategory As String
        Dim pMyRecipeType As String

        'Identify the category values desired
        pRecipeCategory = "European (other)" : pMyRecipeType = "Appetizer"
        ' "European (other)" is the value passed to the query. The label below adds " -
        ' Appetizers", so the label text cannot be used to rebuild the filter.
        modRecipeCategory = "European (other)" : modRecipeType = "Appetizer"
        'turned off constrains to the qryRecipeCategoryType Query
        RecipeToGoDataSet.EnforceConstraints = False

        ' This line of code loads data into the 'RecipeToGoDataSet.qryRecipeCategoryType' table. 
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, pRecipeCategory, pMyRecipeType)
        'Populate our datagrid View with a list of recipes
        DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        ' This will activate the Recipe List Tab Control
        TabControl1.SelectedTab = TabRecipeList

        'enter the type of Recipe selected on the Category Label
        lblRecipeTypesCategory_RecipeListTap.Text = "European (other) - Appetizers"

        'This will track the amount of records in the results
        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler
    End Sub

    Private Sub FrenchAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrenchAppetizers_ToolStripMenuItem.Click
        ' This section displays the recipes of the selected type and category.
        On Error GoTo ErrHandler

        'define my varibles
        Dim pRecipeCategory As String
        Dim pMyRecipeType As String

        'Identify the category values desired
        pRecipeCategory = "French" : pMyRecipeType = "Appetizer"
        modRecipeCategory = "French" : modRecipeType = "Appetizer"
        'turned off constrains to the qryRecipeCategoryType Query
        RecipeToGoDataSet.EnforceConstraints = False

        ' This line of code loads data into the 'RecipeToGoDataSet.qryRecipeCategoryType' table. 
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, pRecipeCategory, pMyRecipeType)
        'Populate our datagrid View with a list of recipes
        DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        ' This will activate the Recipe List Tab Control
        TabControl1.SelectedTab = TabRecipeList

        'enter the type of Recipe selected on the Category Label
        lblRecipeTypesCategory_RecipeListTap.Text = "French Appetizers"

        'This will track the amount of records in the results
        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler
    End Sub

    Private Sub GeneralAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralAppetizers_ToolStripMenuItem.Click
        ' This section displays the recipes of the selected type and category.
        On Error GoTo ErrHandler

        'define my varibles
        Dim pRecipeCategory As String
        Dim pMyRecipeType As String

        'Identify the category values desired
        pRecipeCategory = "General" : pMyRecipeType = "Appetizer"
        modRecipeCategory = "General" : modRecipeType = "Appetizer"
        'turned off constrains to the qryRecipeCategoryType Query
        RecipeToGoDataSet.EnforceConstraints = False

        ' This line of code loads data into the 'RecipeToGoDataSet.qryRecipeCategoryType' table. 
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, pRecipeCategory, pMyRecipeType)
        'Populate our datagrid View with a list of recipes
        DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        ' This will activate the Recipe List Tab Control
        TabControl1.SelectedTab = TabRecipeList

        'enter the type of Recipe selected on the Category Label
        lblRecipeTypesCategory_RecipeListTap.Text = "General Appetizers"

        'This will track the amount of records in the results
        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler
    End Sub

    Private Sub GreekAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreekAppetizers_ToolStripMenuItem.Click
        ' This section displays the recipes of the selected type and category.
        On Error GoTo ErrHandler

        'define my varibles
        Dim pRecipeCategory As String
        Dim pMyRecipeType As String

        'Identify the category values desired
        pRecipeCategory = "Greek" : pMyRecipeType = "Appetizer"
        modRecipeCategory = "Greek" : modRecipeType = "Appetizer"
        'turned off constrains to the qryRecipeCategoryType Query
        RecipeToGoDataSet.EnforceConstraints = False

        ' This line of code loads data into the 'RecipeToGoDataSet.qryRecipeCategoryType' table. 
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, pRecipeCategory, pMyRecipeType)
        'Populate our datagrid View with a list of recipes
        DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        ' This will activate the Recipe List Tab Control
        TabControl1.SelectedTab = TabRecipeList

        'enter the type of Recipe selected on the Category Label
        lblRecipeTypesCategory_RecipeListTap.Text = "Greek Appetizers"

        'This will track the amount of records in the results
        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler
    End Sub
    Private Sub GuyaneseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuyaneseToolStripMenuItem.Click
        ' This section displays the recipes of the selected type and category.
        On Error GoTo ErrHandler

        'define my varibles
        Dim pRecipeCategory As String
        Dim pMyRecipeType As String

        'Identify the category values desired
        pRecipeCategory = "Guyanese" : pMyRecipeType = "Appetizer"
        ' This handler filters on the Appetizer type like the other appetizer menus. Its category
        ' string is "Guyanese".
        modRecipeCategory = "Guyanese" : modRecipeType = "Appetizer"
        'turned off constrains to the qryRecipeCategoryType Query
        RecipeToGoDataSet.EnforceConstraints = False

        ' This line of code loads data into the 'RecipeToGoDataSet.qryRecipeCategoryType' table. 
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, pRecipeCategory, pMyRecipeType)
        'Populate our datagrid View with a list of recipes
        DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        ' This will activate the Recipe List Tab Control
        TabControl1.SelectedTab = TabRecipeList

        'enter the type of Recipe selected on the Category Label
        lblRecipeTypesCategory_RecipeListTap.Text = "Guyanese Appetizers"

        'This will track the amount of records in the results
        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler
    End Sub


    Private Sub IndianAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndianAppetizers_ToolStripMenuItem.Click
        ' This section displays the recipes of the selected type and category.
        On Error GoTo ErrHandler

        'define my varibles
        Dim pRecipeCategory As String
        Dim pMyRecipeType As String

        'Identify the category values desired
        pRecipeCategory = "Indian" : pMyRecipeType = "Appetizer"
        modRecipeCategory = "Indian" : modRecipeType = "Appetizer"
        'turned off constrains to the qryRecipeCategoryType Query
        RecipeToGoDataSet.EnforceConstraints = False

        ' This line of code loads data into the 'RecipeToGoDataSet.qryRecipeCategoryType' table. 
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, pRecipeCategory, pMyRecipeType)
        'Populate our datagrid View with a list of recipes
        DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        ' This will activate the Recipe List Tab Control
        TabControl1.SelectedTab = TabRecipeList

        'enter the type of Recipe selected on the Category Label
        lblRecipeTypesCategory_RecipeListTap.Text = "Indian Appetizers"

        'This will track the amount of records in the results
        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        lblRecordCount_TabRecipeList.Text = "of " & Me.BindingContext(DataGridView_RecipeList.DataSource).Count.ToString

ExitHandler:

        Exit Sub

ErrHandler:

        MsgBox(Err.Description)
        Resume ExitHandler
    End Sub


#End Region 'Edit Main Form: Recipe List
End Class
