' Loads the recipe list tab from menu clicks, with one handler per cuisine for desserts and a few
' for main courses. Most handlers fix a cuisine category and a course type and copy them into the
' form-level fields modRecipeCategory and modRecipeType. They then fill a typed dataset table
' through a table adapter using those values, bind DataGridView_RecipeList to the matching binding
' source, and switch TabControl1 to TabRecipeList. Last, they write a heading and a "current of
' count" position read from the grid's currency manager. The all-main-courses handler filters by
' course type alone through a separate adapter and table and leaves modRecipeCategory unchanged.
' Every handler traps runtime errors with On Error, shows the error text in a message box and
' skips its remaining steps.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "  ********SEARCH ALL, CATEOGRY, COURSETYPE - MENU ITEMS - TAB RecipeList ********"

    ''' <summary>
    ''' Runs when FrenchToolStripMenuItem2 is clicked and lists French desserts. The handlers below
    ''' repeat this sequence step for step with only the strings changed, except where noted, so a
    ''' change to one step here has to be made in each of them.
    ''' </summary>
    Private Sub FrenchToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrenchToolStripMenuItem2.Click

        ' Any runtime error from here on jumps to Err_Handle and the lines after the failing one
        ' do not run. For example, a failed Fill leaves the grid, the selected tab and the labels
        ' showing whatever the previous selection put there.
        On Error GoTo Err_Handle

        ' recipeCategory and recipeType are locals that only feed the Fill call; the copies that
        ' outlive this handler are the form-level mod fields assigned below.
        Dim recipeCategory As String

        Dim recipeType As System.String

        ' These literals go to Fill unchanged, so their exact spelling, spacing and capitalisation
        ' are what the adapter's parameters receive.
        recipeCategory = "French"
        recipeType = "Dessert"

        ' The form-level fields are assigned before Fill runs, so they already hold the new
        ' selection even when Fill raises an error and the handler exits early.
        modRecipeCategory = "French"
        modRecipeType = "Dessert"

        'finding out which menu item selectedd
        Me.RecipeToGoDataSet.EnforceConstraints = False
        ' Fill runs with the dataset's constraint checking switched off by the previous statement,
        ' so loaded rows are not rejected for key, uniqueness or null rules of the typed dataset.
        ' The setting is dataset-wide and is not switched back on here, so it stays off for every
        ' table in RecipeToGoDataSet after this handler returns.
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)
        ' The position and count below are read through BindingContext for this same binding
        ' source, so if the grid is bound to a different object those two lines must read from
        ' that object too, or they will describe another list.
        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource

        'opens the tab page RecipeList
        Me.TabControl1.SelectedTab = Me.TabRecipeList

        ' The heading is a fixed string and is not built from recipeCategory, so renaming a
        ' category means editing both literals and this text.
        Me.lblRecipeTypesCategory_RecipeListTap.Text = "French Desserts"
        ' BindingContext returns the currency manager for the binding source, and its Position is
        ' zero-based, so adding 1 gives the row number a user expects. After a fill the first row
        ' has Position 0 and shows "1"; an empty result has Position -1 and shows "0".
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        ' Count is the number of rows in the bound list, so 12 loaded recipes read "1" in the box
        ' above and "of 12" here, while an empty result reads "0" and "of 0".
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(DataGridView_RecipeList.DataSource).Count).ToString

Exit_Handle:
        Exit Sub
' Err.Description holds the message of whatever raised the error. Resume Exit_Handle clears the
' error state and continues at Exit Sub, so the exception is not passed on to the menu's Click
' event.
Err_Handle:
        MsgBox(Err.Description)
        Resume Exit_Handle
    End Sub
    ''' <summary>
    ''' Runs on GeneralToolStripMenuItem's Click and passes "General" with "Dessert". Apart from
    ''' those literals and the heading, every step matches the French handler.
    ''' </summary>
    Private Sub GeneralToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GeneralToolStripMenuItem.Click

        On Error GoTo Err_Handle

        Dim recipeCategory As String
        Dim recipeType As System.String

        recipeCategory = "General"
        recipeType = "Dessert"

        ' As in every handler, the course type stored here must agree with the one passed to Fill,
        ' since the two are written as separate literals rather than from one variable.
        modRecipeCategory = "General"
        modRecipeType = "Dessert"

        'finding out which menu item selectedd
        Me.RecipeToGoDataSet.EnforceConstraints = False
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)
        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource

        'opens the tab page RecipeList
        Me.TabControl1.SelectedTab = Me.TabRecipeList

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "General Desserts"
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(DataGridView_RecipeList.DataSource).Count).ToString

Exit_Handle:
        Exit Sub
Err_Handle:
        MsgBox(Err.Description)
        Resume Exit_Handle
    End Sub
    ''' <summary>
    ''' The Handles clause ties GreekToolStripMenuItem's Click to this method. If the menu item is
    ''' renamed in the designer this clause has to follow it, because Handles must name an existing
    ''' WithEvents control.
    ''' </summary>
    Private Sub GreekToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GreekToolStripMenuItem.Click

        On Error GoTo Err_Handle

        Dim recipeCategory As String
        Dim recipeType As System.String

        recipeCategory = "Greek"
        recipeType = "Dessert"

        modRecipeCategory = "Greek"
        modRecipeType = "Dessert"

        'finding out which menu item selectedd
        Me.RecipeToGoDataSet.EnforceConstraints = False
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)
        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource

        'opens the tab page RecipeList
        Me.TabControl1.SelectedTab = Me.TabRecipeList

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Greek Desserts"
        ' If no Greek desserts are returned, this box shows "0" because Position is -1 on an empty
        ' list.
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(DataGridView_RecipeList.DataSource).Count).ToString

Exit_Handle:
        Exit Sub
Err_Handle:
        MsgBox(Err.Description)
        Resume Exit_Handle
    End Sub
    ''' <summary>
    ''' The trailing 1 in GuyaneseToolStripMenuItem1 belongs to the control name only; the category
    ''' passed to Fill is plain "Guyanese".
    ''' </summary>
    Private Sub GuyaneseToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GuyaneseToolStripMenuItem1.Click

        On Error GoTo Err_Handle

        Dim recipeCategory As String
        Dim recipeType As System.String

        recipeCategory = "Guyanese"
        recipeType = "Dessert"

        modRecipeCategory = "Guyanese"
        modRecipeType = "Dessert"

        'finding out which menu item selectedd
        Me.RecipeToGoDataSet.EnforceConstraints = False
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)
        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource

        'opens the tab page RecipeList
        Me.TabControl1.SelectedTab = Me.TabRecipeList

        ' Heading for the Guyanese dessert list; it follows the "<category> Desserts" pattern used
        ' by most dessert handlers.
        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Guyanese Desserts"
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(DataGridView_RecipeList.DataSource).Count).ToString

Exit_Handle:
        Exit Sub
Err_Handle:
        MsgBox(Err.Description)
        Resume Exit_Handle
    End Sub
    ''' <summary>
    ''' Lists Indian desserts from IndianToolStripMenuItem's Click using the shared
    ''' category-and-type adapter.
    ''' </summary>
    Private Sub IndianToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IndianToolStripMenuItem.Click

        On Error GoTo Err_Handle

        Dim recipeCategory As String
        Dim recipeType As System.String

        recipeCategory = "Indian"
        recipeType = "Dessert"

        modRecipeCategory = "Indian"
        modRecipeType = "Dessert"

        'finding out which menu item selectedd
        Me.RecipeToGoDataSet.EnforceConstraints = False
        ' Fill takes the category first and the type second; swapping the two arguments would look
        ' up a category named "Dessert".
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)
        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource

        'opens the tab page RecipeList
        Me.TabControl1.SelectedTab = Me.TabRecipeList

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Indian Desserts"
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(DataGridView_RecipeList.DataSource).Count).ToString

Exit_Handle:
        Exit Sub
Err_Handle:
        MsgBox(Err.Description)
        Resume Exit_Handle
    End Sub
    ''' <summary>
    ''' Lists Italian desserts from ItalianToolStripMenuItem2's Click; as with the French item, the
    ''' numeral is part of the control name, not the category.
    ''' </summary>
    Private Sub ItalianToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItalianToolStripMenuItem2.Click

        On Error GoTo Err_Handle

        Dim recipeCategory As String
        Dim recipeType As System.String

        recipeCategory = "Italian"
        recipeType = "Dessert"

        modRecipeCategory = "Italian"
        modRecipeType = "Dessert"

        'finding out which menu item selectedd
        Me.RecipeToGoDataSet.EnforceConstraints = False
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)
        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource

        'opens the tab page RecipeList
        Me.TabControl1.SelectedTab = Me.TabRecipeList

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Italian Desserts"
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(DataGridView_RecipeList.DataSource).Count).ToString

Exit_Handle:
        Exit Sub
Err_Handle:
        MsgBox(Err.Description)
        Resume Exit_Handle
    End Sub
    ''' <summary>
    ''' Lists Japanese desserts from JapaneseToolStripMenuItem's Click.
    ''' </summary>
    Private Sub JapaneseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles JapaneseToolStripMenuItem.Click

        On Error GoTo Err_Handle

        Dim recipeCategory As String
        Dim recipeType As System.String

        recipeCategory = "Japanese"
        recipeType = "Dessert"

        modRecipeCategory = "Japanese"
        modRecipeType = "Dessert"

        'finding out which menu item selectedd
        Me.RecipeToGoDataSet.EnforceConstraints = False
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)
        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource

        'opens the tab page RecipeList
        Me.TabControl1.SelectedTab = Me.TabRecipeList

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Japanese Desserts"
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(DataGridView_RecipeList.DataSource).Count).ToString

Exit_Handle:
        Exit Sub
Err_Handle:
        MsgBox(Err.Description)
        Resume Exit_Handle
    End Sub
    ''' <summary>
    ''' Lists North American desserts; the category contains a space, and it is passed with that
    ''' space to Fill.
    ''' </summary>
    Private Sub NorthAmericanToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NorthAmericanToolStripMenuItem.Click

        On Error GoTo Err_Handle

        Dim recipeCategory As String
        Dim recipeType As System.String

        recipeCategory = "North American"
        recipeType = "Dessert"

        modRecipeCategory = "North American"
        modRecipeType = "Dessert"

        'finding out which menu item selectedd
        Me.RecipeToGoDataSet.EnforceConstraints = False
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)
        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource

        'opens the tab page RecipeList
        Me.TabControl1.SelectedTab = Me.TabRecipeList

        ' The heading repeats the two-word category exactly, giving "North American Desserts".
        Me.lblRecipeTypesCategory_RecipeListTap.Text = "North American Desserts"
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(DataGridView_RecipeList.DataSource).Count).ToString

Exit_Handle:
        Exit Sub
Err_Handle:
        MsgBox(Err.Description)
        Resume Exit_Handle
    End Sub
    ''' <summary>
    ''' Lists Malaysian desserts from MalaysianToolStripMenuItem's Click.
    ''' </summary>
    Private Sub MalaysianToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MalaysianToolStripMenuItem.Click

        On Error GoTo Err_Handle

        Dim recipeCategory As String
        Dim recipeType As System.String

        recipeCategory = "Malaysian"
        recipeType = "Dessert"

        modRecipeCategory = "Malaysian"
        modRecipeType = "Dessert"

        'finding out which menu item selectedd
        Me.RecipeToGoDataSet.EnforceConstraints = False
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)
        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource

        'opens the tab page RecipeList
        Me.TabControl1.SelectedTab = Me.TabRecipeList

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Malaysian Desserts"
        ' The position box is a text box, so the number written here is plain text and is only
        ' refreshed when a handler such as this one runs.
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(DataGridView_RecipeList.DataSource).Count).ToString

Exit_Handle:
        Exit Sub
Err_Handle:
        MsgBox(Err.Description)
        Resume Exit_Handle
    End Sub
    ''' <summary>
    ''' Lists Mediterranean desserts from MediterraneanToolStripMenuItem's Click.
    ''' </summary>
    Private Sub MediterraneanToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MediterraneanToolStripMenuItem.Click

        On Error GoTo Err_Handle

        Dim recipeCategory As String
        Dim recipeType As System.String

        recipeCategory = "Mediterranean"
        recipeType = "Dessert"

        modRecipeCategory = "Mediterranean"
        modRecipeType = "Dessert"

        'finding out which menu item selectedd
        Me.RecipeToGoDataSet.EnforceConstraints = False
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)
        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource

        'opens the tab page RecipeList
        Me.TabControl1.SelectedTab = Me.TabRecipeList

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Mediterranean Desserts"
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(DataGridView_RecipeList.DataSource).Count).ToString

Exit_Handle:
        Exit Sub
Err_Handle:
        MsgBox(Err.Description)
        Resume Exit_Handle
    End Sub
    ''' <summary>
    ''' Lists Mexican desserts from MexicanToolStripMenuItem2's Click.
    ''' </summary>
    Private Sub MexicanToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MexicanToolStripMenuItem2.Click

        On Error GoTo Err_Handle

        Dim recipeCategory As String
        Dim recipeType As System.String

        recipeCategory = "Mexican"
        recipeType = "Dessert"

        modRecipeCategory = "Mexican"
        modRecipeType = "Dessert"

        'finding out which menu item selectedd
        Me.RecipeToGoDataSet.EnforceConstraints = False
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)
        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource

        'opens the tab page RecipeList
        Me.TabControl1.SelectedTab = Me.TabRecipeList

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Mexican Desserts"
        ' After Fill the binding source normally sits on its first row, so this typically shows
        ' "1" whenever rows were found.
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(DataGridView_RecipeList.DataSource).Count).ToString

Exit_Handle:
        Exit Sub
Err_Handle:
        MsgBox(Err.Description)
        Resume Exit_Handle
    End Sub
    ''' <summary>
    ''' Lists desserts whose category is "Oriental (other)"; the parentheses and inner space are
    ''' part of the value sent to Fill.
    ''' </summary>
    Private Sub OrientalotherToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OrientalotherToolStripMenuItem.Click

        On Error GoTo Err_Handle

        Dim recipeCategory As String
        Dim recipeType As System.String

        recipeCategory = "Oriental (other)"
        recipeType = "Dessert"

        modRecipeCategory = "Oriental (other)"
        modRecipeType = "Dessert"

        'finding out which menu item selectedd
        Me.RecipeToGoDataSet.EnforceConstraints = False
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)
        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource

        'opens the tab page RecipeList
        Me.TabControl1.SelectedTab = Me.TabRecipeList

        ' The heading here breaks the usual pattern and uses " - Desserts", because the category
        ' already ends in a parenthesis.
        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Oriental (other) - Desserts"
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(DataGridView_RecipeList.DataSource).Count).ToString

Exit_Handle:
        Exit Sub
Err_Handle:
        MsgBox(Err.Description)
        Resume Exit_Handle
    End Sub
    ''' <summary>
    ''' Lists Portuguese desserts from PortugueseToolStripMenuItem's Click.
    ''' </summary>
    Private Sub PortugueseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PortugueseToolStripMenuItem.Click

        On Error GoTo Err_Handle

        Dim recipeCategory As String
        Dim recipeType As System.String

        recipeCategory = "Portuguese"
        recipeType = "Dessert"

        modRecipeCategory = "Portuguese"
        modRecipeType = "Dessert"

        'finding out which menu item selectedd
        Me.RecipeToGoDataSet.EnforceConstraints = False
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)
        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource

        'opens the tab page RecipeList
        Me.TabControl1.SelectedTab = Me.TabRecipeList

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Portuguese Desserts"
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(DataGridView_RecipeList.DataSource).Count).ToString

Exit_Handle:
        Exit Sub
Err_Handle:
        ' A message box is the only report of a failure; nothing is logged, and the handler then
        ' exits through Exit_Handle.
        MsgBox(Err.Description)
        Resume Exit_Handle
    End Sub
    ''' <summary>
    ''' Lists South American desserts; like "North American", the category is two words.
    ''' </summary>
    Private Sub SouthAmericanToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SouthAmericanToolStripMenuItem.Click

        On Error GoTo Err_Handle

        Dim recipeCategory As String
        Dim recipeType As System.String

        recipeCategory = "South American"
        recipeType = "Dessert"

        modRecipeCategory = "South American"
        modRecipeType = "Dessert"

        'finding out which menu item selectedd
        Me.RecipeToGoDataSet.EnforceConstraints = False
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)
        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource

        'opens the tab page RecipeList
        Me.TabControl1.SelectedTab = Me.TabRecipeList

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "South American Desserts"
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(DataGridView_RecipeList.DataSource).Count).ToString

Exit_Handle:
        Exit Sub
Err_Handle:
        MsgBox(Err.Description)
        Resume Exit_Handle
    End Sub
    ''' <summary>
    ''' Lists desserts whose category is "South Asian (other)"; the category string and the heading
    ''' are written separately.
    ''' </summary>
    Private Sub SouthAsianotherToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SouthAsianotherToolStripMenuItem.Click

        On Error GoTo Err_Handle

        Dim recipeCategory As String
        Dim recipeType As System.String

        recipeCategory = "South Asian (other)"
        recipeType = "Dessert"

        modRecipeCategory = "South Asian (other)"
        modRecipeType = "Dessert"

        'finding out which menu item selectedd
        Me.RecipeToGoDataSet.EnforceConstraints = False
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)
        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource

        'opens the tab page RecipeList
        Me.TabControl1.SelectedTab = Me.TabRecipeList

        ' Uses the same " - Desserts" form as the Oriental (other) heading.
        Me.lblRecipeTypesCategory_RecipeListTap.Text = "South Asian (other) - Desserts"
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(DataGridView_RecipeList.DataSource).Count).ToString

Exit_Handle:
        Exit Sub
Err_Handle:
        MsgBox(Err.Description)
        Resume Exit_Handle
    End Sub
    ''' <summary>
    ''' Lists Thai desserts from ThaiToolStripMenuItem's Click; it is the last dessert handler in
    ''' this file.
    ''' </summary>
    Private Sub ThaiToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThaiToolStripMenuItem.Click

        On Error GoTo Err_Handle

        Dim recipeCategory As String
        Dim recipeType As System.String

        recipeCategory = "Thai"
        recipeType = "Dessert"

        modRecipeCategory = "Thai"
        modRecipeType = "Dessert"

        'finding out which menu item selectedd
        Me.RecipeToGoDataSet.EnforceConstraints = False
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)
        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource

        'opens the tab page RecipeList
        Me.TabControl1.SelectedTab = Me.TabRecipeList

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Thai Desserts"
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(DataGridView_RecipeList.DataSource).Count).ToString

Exit_Handle:
        Exit Sub
Err_Handle:
        MsgBox(Err.Description)
        Resume Exit_Handle
    End Sub
    ''' <summary>
    ''' Lists every main course regardless of category through QrySpecAllRecipeTypesTableAdapter,
    ''' which takes only the course type. Only modRecipeType is assigned, so modRecipeCategory keeps
    ''' whatever value an earlier handler left in it.
    ''' </summary>
    Private Sub AllToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllToolStripMenuItem1.Click

        On Error GoTo Err_Handle

        Dim recipeType As String = "Main Course"
        modRecipeType = "Main Course"

        'finding out which menu item selectedd
        Me.RecipeToGoDataSet.EnforceConstraints = False
        ' This fills the separate qrySpecAllRecipeTypes table, so the category-and-type table used
        ' by the other handlers is left as it was.
        Me.QrySpecAllRecipeTypesTableAdapter.Fill(Me.RecipeToGoDataSet.qrySpecAllRecipeTypes, recipeType)
        ' The grid switches to QrySpecAllRecipeTypesBindingSource, so the position and count lines
        ' below now read that binding source's currency manager instead of the one used by the
        ' cuisine handlers.
        Me.DataGridView_RecipeList.DataSource = Me.QrySpecAllRecipeTypesBindingSource

        'opens the tab page RecipeList
        Me.TabControl1.SelectedTab = Me.TabRecipeList

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "All Main Courses"
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(DataGridView_RecipeList.DataSource).Count).ToString

Exit_Handle:
        Exit Sub
Err_Handle:
        MsgBox(Err.Description)
        Resume Exit_Handle
    End Sub
    ''' <summary>
    ''' Lists African main courses; from here the handlers return to the shared category-and-type
    ''' adapter, with "Main Course" as the type.
    ''' </summary>
    Private Sub AfricanToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AfricanToolStripMenuItem1.Click

        On Error GoTo Err_Handle

        Dim recipeCategory As String
        Dim recipeType As System.String

        recipeCategory = "African"
        recipeType = "Main Course"

        modRecipeCategory = "African"
        modRecipeType = "Main Course"

        'finding out which menu item selectedd
        Me.RecipeToGoDataSet.EnforceConstraints = False
        ' This is the same adapter and table the dessert handlers use, so after this call the grid
        ' shows main-course rows through qryRecipeCategoryType_BindingSource.
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)
        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource

        'opens the tab page RecipeList
        Me.TabControl1.SelectedTab = Me.TabRecipeList

        ' Main-course headings follow "<category> Main Courses", for example "African Main
        ' Courses".
        Me.lblRecipeTypesCategory_RecipeListTap.Text = "African Main Courses"
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(DataGridView_RecipeList.DataSource).Count).ToString

Exit_Handle:
        Exit Sub
Err_Handle:
        MsgBox(Err.Description)
        Resume Exit_Handle
    End Sub
    ''' <summary>
    ''' Lists Cajun main courses from CajunToolStripMenuItem1's Click; it follows the same steps as
    ''' the African handler.
    ''' </summary>
    Private Sub CajunToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CajunToolStripMenuItem1.Click

        On Error GoTo Err_Handle

        Dim recipeCategory As String
        Dim recipeType As System.String

        recipeCategory = "Cajun"
        recipeType = "Main Course"

        modRecipeCategory = "Cajun"
        modRecipeType = "Main Course"

        'finding out which menu item selectedd
        Me.RecipeToGoDataSet.EnforceConstraints = False
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)
        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource

        'opens the tab page RecipeList
        Me.TabControl1.SelectedTab = Me.TabRecipeList

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Cajun Main Courses"
        Me.txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString
        ' With, say, 5 Cajun main courses loaded, the two boxes read "1" and "of 5".
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(DataGridView_RecipeList.DataSource).Count).ToString

Exit_Handle:
        Exit Sub
Err_Handle:
        MsgBox(Err.Description)
        Resume Exit_Handle
    End Sub

#End Region

End Class
