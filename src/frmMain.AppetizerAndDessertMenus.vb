' Each menu click handler here fills the recipe list tab with the recipes that match one fixed
' category and type, either Appetizer or Dessert. A handler first records its pair in the
' form-level fields modRecipeCategory and modRecipeType. It then turns off constraint checking on
' RecipeToGoDataSet, refills a query table through its table adapter with the pair as parameters,
' binds DataGridView_RecipeList to that table's binding source and switches TabControl1 to
' TabRecipeList. Last, it writes a caption and a "current of total" record indicator, read from
' the form's BindingContext for the grid's data source. The "All Desserts" handler instead fills
' qrySpecAllRecipeTypes with the type alone and leaves modRecipeCategory at whatever value it
' already held.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ' Module Level-Variables

    ' ******************************************************************************************************************
    '
    ' Tab 3 - Recipe List Event Handlers
    ' 

    ' --------------------------------------------------------------------------
    ' Our main menu: Appetizers (Italian; Japanese; North American; 
    ' Malaysian; Mediterranean; Mexican; Oriental (Other); Portuguese; Seafood; 
    ' South American; South Asian; Thai; Vegetarian)

    Private Sub ItalianAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItalianAppetizers_ToolStripMenuItem.Click

        ' Unstructured error handling covers the whole handler, so any failure below, including
        ' one raised inside Fill, jumps to DisplayDataError and does not propagate out of the
        ' click event.
        On Error GoTo DisplayDataError

        ' Specify the selected Category and Type
        Dim modCategory As String = "Italian"
        ' These locals become the query parameters, while the same literals are written separately
        ' to the form-level fields below, so an edited category or type must be changed in both
        ' places or the stored selection and the listed rows will disagree.
        Dim modType As String = "Appetizer"

        ' Populate the Recipe List Page

        ' Requery the tables and update the Recipe Listing
        modRecipeCategory = "Italian"
        ' The form-level fields are assigned before the query runs, so they already hold the new
        ' selection even if Fill then fails and the grid still shows the previous list.
        modRecipeType = "Appetizer"

        ' With constraints off, Fill does not raise a ConstraintException when returned rows break
        ' the typed table's keys or non-null rules, and the setting remains off after the handler
        ' returns.
        Me.RecipeToGoDataSet.EnforceConstraints = False

        ' The category and type are passed positionally as the query's two parameters, and the
        ' resulting rows land in qryRecipeCategoryType, which qryRecipeCategoryType_BindingSource
        ' exposes to the grid.
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modCategory, modType)
        ' This binding must come before the indicator lines, because
        ' BindingContext(DataGridView_RecipeList.DataSource) looks up the binding manager for
        ' whichever source the grid holds at that moment.
        Me.DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        ' The tab is switched only after the fill and binding, so it first appears already holding
        ' the new rows.
        TabControl1.SelectedTab = TabRecipeList

        lblRecipeTypesCategory_RecipeListTap.Text = "Italian Appetizers"
        ' Position is zero-based, so the first row displays as 1, and an empty result has position
        ' -1, which displays as 0.
        txtCurrentRecord_TabRecipeList.Text = (BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString()
        ' Count is the number of rows the binding source exposes, so 12 matching recipes give "of
        ' 12" and an empty result gives "of 0".
        lblRecordCount_TabRecipeList.Text = "of " & BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()

DisplayDataExit:
        ' Exit Sub keeps the success path from falling through into the error block below.
        Exit Sub

DisplayDataError:

        ' Err.Description holds the message of whichever runtime error caused the jump.
        MsgBox(Err.Description)
        ' Resume clears the error state and continues at DisplayDataExit, so steps after the
        ' failing line never run and the caption and indicator keep their earlier text.
        Resume DisplayDataExit

    End Sub

    ''' <summary>
    ''' Follows the same steps as the Italian handler, with "Japanese" as the category, so any
    ''' change to the fill, binding or indicator logic has to be repeated in every handler in this
    ''' class.
    ''' </summary>
    Private Sub JapaneseAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JapaneseAppetizers_ToolStripMenuItem.Click

        On Error GoTo DisplayDataError

        ' Specify the selected Category and Type
        Dim modCategory As String = "Japanese"
        Dim modType As String = "Appetizer"

        ' Populate the Recipe List Page

        ' Requery the tables and update the Recipe Listing
        modRecipeCategory = "Japanese"
        modRecipeType = "Appetizer"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        ' Fill's return value, the number of rows loaded, is discarded, and the count shown to the
        ' user comes from the binding manager instead.
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modCategory, modType)
        Me.DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        TabControl1.SelectedTab = TabRecipeList

        ' The caption is a separate literal from the category string, so its wording may differ;
        ' it only labels the list and takes no part in the query.
        lblRecipeTypesCategory_RecipeListTap.Text = "Japanese Appetizers"
        txtCurrentRecord_TabRecipeList.Text = (BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString()
        lblRecordCount_TabRecipeList.Text = "of " & BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()

DisplayDataExit:
        Exit Sub

DisplayDataError:

        MsgBox(Err.Description)
        Resume DisplayDataExit

    End Sub

    ''' <summary>
    ''' The category value contains a space and is passed exactly as written, with no trimming or
    ''' case change, so it must match the category text that the query compares against.
    ''' </summary>
    Private Sub NorthAmericanAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NorthAmericanAppetizers_ToolStripMenuItem.Click

        On Error GoTo DisplayDataError

        ' Specify the selected Category and Type
        Dim modCategory As String = "North American"
        Dim modType As String = "Appetizer"

        ' Populate the Recipe List Page

        ' Requery the tables and update the Recipe Listing
        modRecipeCategory = "North American"
        modRecipeType = "Appetizer"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        ' Every category handler fills this same qryRecipeCategoryType table through the same
        ' adapter, so the grid's rows depend on the most recent click.
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modCategory, modType)
        Me.DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        TabControl1.SelectedTab = TabRecipeList

        lblRecipeTypesCategory_RecipeListTap.Text = "North American Appetizers"
        ' For example, after a fill that returns 5 rows with the first row current, the box shows
        ' "1" and the label below shows "of 5".
        txtCurrentRecord_TabRecipeList.Text = (BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString()
        lblRecordCount_TabRecipeList.Text = "of " & BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()

DisplayDataExit:
        Exit Sub

DisplayDataError:

        MsgBox(Err.Description)
        Resume DisplayDataExit

    End Sub

    ''' <summary>
    ''' Same sequence as the other appetizer handlers, with "Malaysian" as the category value.
    ''' </summary>
    Private Sub MalaysianAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MalaysianAppetizers_ToolStripMenuItem.Click

        On Error GoTo DisplayDataError

        ' Specify the selected Category and Type
        Dim modCategory As String = "Malaysian"
        Dim modType As String = "Appetizer"

        ' Populate the Recipe List Page

        ' Requery the tables and update the Recipe Listing
        modRecipeCategory = "Malaysian"
        modRecipeType = "Appetizer"

        ' This line runs on every click, and setting the property when it is already False has no
        ' further effect.
        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modCategory, modType)
        Me.DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        TabControl1.SelectedTab = TabRecipeList

        lblRecipeTypesCategory_RecipeListTap.Text = "Malaysian Appetizers"
        txtCurrentRecord_TabRecipeList.Text = (BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString()
        lblRecordCount_TabRecipeList.Text = "of " & BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()

DisplayDataExit:
        Exit Sub

DisplayDataError:

        MsgBox(Err.Description)
        Resume DisplayDataExit

    End Sub

    ''' <summary>
    ''' Same sequence, with "Mediterranean" as the category.
    ''' </summary>
    Private Sub MediterraneanAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MediterraneanAppetizers_ToolStripMenuItem.Click

        On Error GoTo DisplayDataError

        ' Specify the selected Category and Type
        Dim modCategory As String = "Mediterranean"
        Dim modType As String = "Appetizer"

        ' Populate the Recipe List Page

        ' Requery the tables and update the Recipe Listing
        modRecipeCategory = "Mediterranean"
        modRecipeType = "Appetizer"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modCategory, modType)
        ' The grid is rebound on every click, even when it already uses this binding source, so
        ' switching away to the all-desserts source and back always works the same way.
        Me.DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        TabControl1.SelectedTab = TabRecipeList

        lblRecipeTypesCategory_RecipeListTap.Text = "Mediterranean Appetizers"
        txtCurrentRecord_TabRecipeList.Text = (BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString()
        lblRecordCount_TabRecipeList.Text = "of " & BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()

DisplayDataExit:
        Exit Sub

DisplayDataError:

        MsgBox(Err.Description)
        Resume DisplayDataExit

    End Sub

    ''' <summary>
    ''' Same sequence, with "Mexican" as the category.
    ''' </summary>
    Private Sub MexicanAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MexicanAppetizers_ToolStripMenuItem.Click

        On Error GoTo DisplayDataError

        ' Specify the selected Category and Type
        Dim modCategory As String = "Mexican"
        Dim modType As String = "Appetizer"

        ' Populate the Recipe List Page

        ' Requery the tables and update the Recipe Listing
        modRecipeCategory = "Mexican"
        modRecipeType = "Appetizer"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modCategory, modType)
        Me.DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        TabControl1.SelectedTab = TabRecipeList

        lblRecipeTypesCategory_RecipeListTap.Text = "Mexican Appetizers"
        ' The indicator is read once, right after binding, so it reflects the first row; moving
        ' through the grid later updates it only if other code handles that.
        txtCurrentRecord_TabRecipeList.Text = (BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString()
        lblRecordCount_TabRecipeList.Text = "of " & BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()

DisplayDataExit:
        Exit Sub

DisplayDataError:

        MsgBox(Err.Description)
        Resume DisplayDataExit

    End Sub

    ''' <summary>
    ''' The category literal uses a lowercase "(other)" suffix, and that exact text, parentheses
    ''' included, is what the query receives.
    ''' </summary>
    Private Sub OtherOrientalAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherOrientalAppetizers_ToolStripMenuItem.Click

        On Error GoTo DisplayDataError

        ' Specify the selected Category and Type
        Dim modCategory As String = "Oriental (other)"
        Dim modType As String = "Appetizer"

        ' Populate the Recipe List Page

        ' Requery the tables and update the Recipe Listing
        modRecipeCategory = "Oriental (other)"
        modRecipeType = "Appetizer"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modCategory, modType)
        Me.DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        TabControl1.SelectedTab = TabRecipeList

        ' For the "(other)" categories the caption puts " - " before the type, producing "Oriental
        ' (other) - Appetizers" rather than the plain "category type" pattern used elsewhere.
        lblRecipeTypesCategory_RecipeListTap.Text = "Oriental (other) - Appetizers"
        txtCurrentRecord_TabRecipeList.Text = (BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString()
        lblRecordCount_TabRecipeList.Text = "of " & BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()

DisplayDataExit:
        Exit Sub

DisplayDataError:

        MsgBox(Err.Description)
        Resume DisplayDataExit

    End Sub

    ''' <summary>
    ''' Same sequence, with "Portuguese" as the category.
    ''' </summary>
    Private Sub PortugueseAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortugueseAppetizers_ToolStripMenuItem.Click

        On Error GoTo DisplayDataError

        ' Specify the selected Category and Type
        Dim modCategory As String = "Portuguese"
        Dim modType As String = "Appetizer"

        ' Populate the Recipe List Page

        ' Requery the tables and update the Recipe Listing
        modRecipeCategory = "Portuguese"
        modRecipeType = "Appetizer"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modCategory, modType)
        Me.DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        TabControl1.SelectedTab = TabRecipeList

        ' If the query returns no rows, this caption still appears, alongside an indicator reading
        ' 0 of 0.
        lblRecipeTypesCategory_RecipeListTap.Text = "Portuguese Appetizers"
        txtCurrentRecord_TabRecipeList.Text = (BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString()
        lblRecordCount_TabRecipeList.Text = "of " & BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()

DisplayDataExit:
        Exit Sub

DisplayDataError:

        MsgBox(Err.Description)
        Resume DisplayDataExit

    End Sub

    ''' <summary>
    ''' "Seafood" is stored in the same category field as the cuisines, so the query filters it the
    ''' same way as any other category value.
    ''' </summary>
    Private Sub SeafoodAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeafoodAppetizers_ToolStripMenuItem.Click

        On Error GoTo DisplayDataError

        ' Specify the selected Category and Type
        Dim modCategory As String = "Seafood"
        Dim modType As String = "Appetizer"

        ' Populate the Recipe List Page

        ' Requery the tables and update the Recipe Listing
        modRecipeCategory = "Seafood"
        modRecipeType = "Appetizer"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modCategory, modType)
        Me.DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        TabControl1.SelectedTab = TabRecipeList

        lblRecipeTypesCategory_RecipeListTap.Text = "Seafood Appetizers"
        txtCurrentRecord_TabRecipeList.Text = (BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString()
        lblRecordCount_TabRecipeList.Text = "of " & BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()

DisplayDataExit:
        Exit Sub

DisplayDataError:

        MsgBox(Err.Description)
        Resume DisplayDataExit

    End Sub

    ''' <summary>
    ''' Same sequence, with "South American" as the category, which again contains a space that is
    ''' passed through unchanged.
    ''' </summary>
    Private Sub SouthAmericanAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SouthAmericanAppetizers_ToolStripMenuItem.Click

        On Error GoTo DisplayDataError

        ' Specify the selected Category and Type
        Dim modCategory As String = "South American"
        Dim modType As String = "Appetizer"

        ' Populate the Recipe List Page

        ' Requery the tables and update the Recipe Listing
        modRecipeCategory = "South American"
        modRecipeType = "Appetizer"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modCategory, modType)
        Me.DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        TabControl1.SelectedTab = TabRecipeList

        lblRecipeTypesCategory_RecipeListTap.Text = "South American Appetizers"
        txtCurrentRecord_TabRecipeList.Text = (BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString()
        lblRecordCount_TabRecipeList.Text = "of " & BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()

DisplayDataExit:
        Exit Sub

DisplayDataError:

        MsgBox(Err.Description)
        Resume DisplayDataExit

    End Sub

    ''' <summary>
    ''' The parameter is "South Asian (other)" rather than plain "South Asian", so only rows
    ''' carrying that exact category text are listed.
    ''' </summary>
    Private Sub SouthAsianOtherAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SouthAsianOtherAppetizers_ToolStripMenuItem.Click

        On Error GoTo DisplayDataError

        ' Specify the selected Category and Type
        Dim modCategory As String = "South Asian (other)"
        Dim modType As String = "Appetizer"

        ' Populate the Recipe List Page

        ' Requery the tables and update the Recipe Listing
        modRecipeCategory = "South Asian (other)"
        modRecipeType = "Appetizer"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modCategory, modType)
        Me.DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        TabControl1.SelectedTab = TabRecipeList

        ' Like the Oriental handler, this caption uses the " - " separator form used for "(other)"
        ' categories.
        lblRecipeTypesCategory_RecipeListTap.Text = "South Asian (other) - Appetizers"
        txtCurrentRecord_TabRecipeList.Text = (BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString()
        lblRecordCount_TabRecipeList.Text = "of " & BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()

DisplayDataExit:
        Exit Sub

DisplayDataError:

        MsgBox(Err.Description)
        Resume DisplayDataExit

    End Sub

    ''' <summary>
    ''' Same sequence, with "Thai" as the category.
    ''' </summary>
    Private Sub ThaiAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThaiAppetizers_ToolStripMenuItem.Click

        On Error GoTo DisplayDataError

        ' Specify the selected Category and Type
        Dim modCategory As String = "Thai"
        Dim modType As String = "Appetizer"

        ' Populate the Recipe List Page

        ' Requery the tables and update the Recipe Listing
        modRecipeCategory = "Thai"
        modRecipeType = "Appetizer"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        ' The type argument is "Appetizer" here and in every handler above it, so only the
        ' category distinguishes one appetizer list from another.
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modCategory, modType)
        Me.DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        TabControl1.SelectedTab = TabRecipeList

        lblRecipeTypesCategory_RecipeListTap.Text = "Thai Appetizers"
        txtCurrentRecord_TabRecipeList.Text = (BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString()
        lblRecordCount_TabRecipeList.Text = "of " & BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()

DisplayDataExit:
        Exit Sub

DisplayDataError:

        MsgBox(Err.Description)
        Resume DisplayDataExit

    End Sub

    ''' <summary>
    ''' Same sequence, with "Vegetarian" as the category; this is the last of the appetizer
    ''' handlers.
    ''' </summary>
    Private Sub VegetarianAppetizers_ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VegetarianAppetizers_ToolStripMenuItem.Click

        On Error GoTo DisplayDataError

        ' Specify the selected Category and Type
        Dim modCategory As String = "Vegetarian"
        Dim modType As String = "Appetizer"

        ' Populate the Recipe List Page

        ' Requery the tables and update the Recipe Listing
        modRecipeCategory = "Vegetarian"
        modRecipeType = "Appetizer"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modCategory, modType)
        Me.DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        TabControl1.SelectedTab = TabRecipeList

        lblRecipeTypesCategory_RecipeListTap.Text = "Vegetarian Appetizers"
        txtCurrentRecord_TabRecipeList.Text = (BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString()
        lblRecordCount_TabRecipeList.Text = "of " & BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()

DisplayDataExit:
        Exit Sub

DisplayDataError:

        MsgBox(Err.Description)
        Resume DisplayDataExit

    End Sub




    ' ******************************************************************************************************************
    ' ******************************************************************************************************************
    '
    '   Tab 3 - Recipe List Event Handlers
    '
    ' *****************************************************************************************************************************************
    ' 
    ' Our main menu: Desserts
    ' 

    Private Sub AllToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllToolStripMenuItem2.Click

        ' The same error path as the category handlers applies: a failure shows a message box and
        ' leaves the tab and labels as they were.
        On Error GoTo DisplayDataError

        ' Specify the selected Type
        Dim modType As String = "Dessert"

        ' Populate the Recipe List Page

        ' Requery the tables and update the Recipe Listing
        modRecipeType = "Dessert"

        ' Only modRecipeType is updated above, so modRecipeCategory keeps whatever value the last
        ' category handler, or its initializer, left in it.
        Me.RecipeToGoDataSet.EnforceConstraints = False

        ' This query takes only the type, so it returns desserts of every category into its own
        ' table, qrySpecAllRecipeTypes, instead of qryRecipeCategoryType.
        Me.QrySpecAllRecipeTypesTableAdapter.Fill(Me.RecipeToGoDataSet.qrySpecAllRecipeTypes, modType)
        ' Binding to QrySpecAllRecipeTypesBindingSource moves the grid to a different table, and
        ' the next category handler moves it back to qryRecipeCategoryType_BindingSource.
        Me.DataGridView_RecipeList.DataSource = QrySpecAllRecipeTypesBindingSource

        TabControl1.SelectedTab = TabRecipeList

        lblRecipeTypesCategory_RecipeListTap.Text = "All Desserts"
        ' The indicator now reads the binding manager for QrySpecAllRecipeTypesBindingSource,
        ' because the grid's DataSource was changed to it on the line before.
        txtCurrentRecord_TabRecipeList.Text = (BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString()
        lblRecordCount_TabRecipeList.Text = "of " & BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()

DisplayDataExit:
        Exit Sub

DisplayDataError:

        MsgBox(Err.Description)
        Resume DisplayDataExit

    End Sub

    ''' <summary>
    ''' From here on the type is "Dessert", using the same two-parameter category query as the
    ''' appetizer handlers.
    ''' </summary>
    Private Sub AfricanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AfricanToolStripMenuItem.Click

        On Error GoTo DisplayDataError

        ' Specify the selected Category and Type
        Dim modCategory As String = "African"
        ' Both the local and the form-level type say "Dessert", so any code that reads
        ' modRecipeType afterwards sees the dessert selection.
        Dim modType As String = "Dessert"

        ' Populate the Recipe List Page

        ' Requery the tables and update the Recipe Listing
        modRecipeCategory = "African"
        modRecipeType = "Dessert"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modCategory, modType)
        Me.DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        TabControl1.SelectedTab = TabRecipeList

        lblRecipeTypesCategory_RecipeListTap.Text = "African Desserts"
        txtCurrentRecord_TabRecipeList.Text = (BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString()
        lblRecordCount_TabRecipeList.Text = "of " & BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()

DisplayDataExit:
        Exit Sub

DisplayDataError:

        MsgBox(Err.Description)
        Resume DisplayDataExit

    End Sub

    ''' <summary>
    ''' Same dessert sequence, with "Cajun" as the category.
    ''' </summary>
    Private Sub CajunToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CajunToolStripMenuItem.Click

        On Error GoTo DisplayDataError

        ' Specify the selected Category and Type
        Dim modCategory As String = "Cajun"
        Dim modType As String = "Dessert"

        ' Populate the Recipe List Page

        ' Requery the tables and update the Recipe Listing
        modRecipeCategory = "Cajun"
        modRecipeType = "Dessert"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modCategory, modType)
        Me.DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        TabControl1.SelectedTab = TabRecipeList

        lblRecipeTypesCategory_RecipeListTap.Text = "Cajun Desserts"
        txtCurrentRecord_TabRecipeList.Text = (BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString()
        lblRecordCount_TabRecipeList.Text = "of " & BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()

DisplayDataExit:
        Exit Sub

DisplayDataError:

        MsgBox(Err.Description)
        Resume DisplayDataExit

    End Sub

    Private Sub CaribbeanWestIndianToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaribbeanWestIndianToolStripMenuItem.Click

        On Error GoTo DisplayDataError

        ' Specify the selected Category and Type
        Dim modCategory As String = "Caribbean/West Indian"
        ' The slash in "Caribbean/West Indian" is part of the parameter value and is sent as plain
        ' text, not treated as a separator between two categories.
        Dim modType As String = "Dessert"

        ' Populate the Recipe List Page

        ' Requery the tables and update the Recipe Listing
        modRecipeCategory = "Caribbean/West Indian"
        modRecipeType = "Dessert"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modCategory, modType)
        Me.DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        TabControl1.SelectedTab = TabRecipeList

        lblRecipeTypesCategory_RecipeListTap.Text = "Caribbean/West Indian Desserts"
        txtCurrentRecord_TabRecipeList.Text = (BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString()
        lblRecordCount_TabRecipeList.Text = "of " & BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()

DisplayDataExit:
        Exit Sub

DisplayDataError:

        MsgBox(Err.Description)
        Resume DisplayDataExit

    End Sub

    ''' <summary>
    ''' Same dessert sequence, with "Chinese" as the category.
    ''' </summary>
    Private Sub ChineseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChineseToolStripMenuItem.Click

        On Error GoTo DisplayDataError

        ' Specify the selected Category and Type
        Dim modCategory As String = "Chinese"
        Dim modType As String = "Dessert"

        ' Populate the Recipe List Page

        ' Requery the tables and update the Recipe Listing
        modRecipeCategory = "Chinese"
        modRecipeType = "Dessert"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modCategory, modType)
        Me.DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        TabControl1.SelectedTab = TabRecipeList

        lblRecipeTypesCategory_RecipeListTap.Text = "Chinese Desserts"
        txtCurrentRecord_TabRecipeList.Text = (BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString()
        lblRecordCount_TabRecipeList.Text = "of " & BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()

DisplayDataExit:
        Exit Sub

DisplayDataError:

        MsgBox(Err.Description)
        Resume DisplayDataExit

    End Sub

    ''' <summary>
    ''' The category is "European (other)", so its caption uses the " - " separator form, like the
    ''' other "(other)" categories.
    ''' </summary>
    Private Sub EuropeanotherToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EuropeanotherToolStripMenuItem.Click

        On Error GoTo DisplayDataError

        ' Specify the selected Category and Type
        Dim modCategory As String = "European (other)"
        Dim modType As String = "Dessert"

        ' Populate the Recipe List Page

        ' Requery the tables and update the Recipe Listing
        modRecipeCategory = "European (other)"
        modRecipeType = "Dessert"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, modCategory, modType)
        Me.DataGridView_RecipeList.DataSource = qryRecipeCategoryType_BindingSource

        TabControl1.SelectedTab = TabRecipeList

        lblRecipeTypesCategory_RecipeListTap.Text = "European (other) - Desserts"
        txtCurrentRecord_TabRecipeList.Text = (BindingContext(DataGridView_RecipeList.DataSource).Position + 1).ToString()
        lblRecordCount_TabRecipeList.Text = "of " & BindingContext(DataGridView_RecipeList.DataSource).Count.ToString()

DisplayDataExit:
        Exit Sub

DisplayDataError:

        MsgBox(Err.Description)
        ' As in every handler above, control ends at DisplayDataExit, so the error path always
        ' leaves through the single Exit Sub.
        Resume DisplayDataExit

    End Sub


End Class
