Option Strict Off

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Main Menu - Recipe Category/Type Drop Down Menu subitems"


#Region "Caribbean/West Indian Recipes"

    ''' <summary>
    ''' Loads the "Caribbean/West Indian" main courses into the list tab, switches to it, and sets
    ''' the heading and the record counter. Every cuisine handler below runs the same steps. Only
    ''' the category string and the heading text differ.
    ''' </summary>
    Private Sub CaribbeanWestIndianToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaribbeanWestIndianToolStripMenuItem1.Click
        ' Any runtime error from here on jumps to Err_Handler, which shows Err.Description and
        ' leaves. Steps already done, such as setting the fields or filling the table, stay done,
        ' and the steps after the failing line are skipped.
        On Error GoTo Err_Handler

        ' The same category appears three times: here, in modRecipeCategory, and reworded in the
        ' heading. Renaming a category means changing all three.
        Dim recipeCategory As String = "Caribbean/West Indian"
        Dim recipeType As String = "Main Course"

        ' Set before Fill, so these fields hold the new choice even when the load below fails.
        modRecipeCategory = "Caribbean/West Indian"
        modRecipeType = "Main Course"

        ' Turned off before Fill so that rows breaking the typed table's keys, null rules or
        ' relations load without raising ConstraintException. Such an exception would end up in
        ' Err_Handler and leave the tab unswitched.
        Me.RecipeToGoDataSet.EnforceConstraints = False

        ' The category and the type are passed to the adapter's query in this order. A category
        ' that is spelled differently from the stored value returns no rows, and no error is
        ' raised.
        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)

        ' The counter lines further down look up BindingContext by the grid's DataSource, so this
        ' assignment has to come before them. The counter then reads the position and count of
        ' this binding source, not of whatever the grid showed before.
        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource


        ' The counter filled below uses the zero-based Position plus one. With 15 rows and the
        ' first row current, Position is 0, so the box shows 1 next to "of 15". With no matching
        ' recipes Position is -1 and Count is 0, so the tab shows 0 and "of 0" rather than raising
        ' an error.
        Me.TabControl1.SelectedTab = Me.TabRecipeList


        'Modify the lable on the Recipe List to display the current Recipe Category - Recipe Type

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Caribbean/West Indian Main Courses"

        'This is the current record txtbox (ex.  1 of 15, this is the 1 of 15 part)

        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1).ToString

        'Modify the record count label, see above record counter information.
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count).ToString

' Both normal completion and the error handler's Resume arrive here. Exit Sub keeps execution from
' falling through into Err_Handler.
Exit_Sub:
        Exit Sub

Err_Handler:
        MsgBox(Err.Description)
        ' Resume Exit_Sub clears the Err object and returns to the normal exit path.
        Resume Exit_Sub

    End Sub

#End Region

#Region "Chinese Recipes - Main Courses"
    ''' <summary>
    ''' Loads the "Chinese" main courses by the same steps as the Caribbean/West Indian handler. The
    ''' category literal and the heading "Chinese Main Courses" must be changed together.
    ''' </summary>
    Private Sub ChineseToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChineseToolStripMenuItem1.Click
        On Error GoTo Err_Handler


        Dim recipeCategory As String = "Chinese"
        Dim recipeType As String = "Main Course"

        modRecipeCategory = "Chinese"
        modRecipeType = "Main Course"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)

        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource


        Me.TabControl1.SelectedTab = Me.TabRecipeList


        'Modify the lable on the Recipe List to display the current Recipe Category - Recipe Type

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Chinese Main Courses"

        'This is the current record txtbox (ex.  1 of 15, this is the 1 of 15 part)

        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1).ToString

        'Modify the record count label, see above record counter information.
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count).ToString

Exit_Sub:
        Exit Sub

Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Sub

    End Sub
#End Region


#Region "European (other) Recipes - Main Courses"

    ''' <summary>
    ''' Loads the "European (other)" main courses by the same steps as the Caribbean/West Indian
    ''' handler. Its heading puts a dash before "Main Courses", unlike most of the other headings.
    ''' </summary>
    Private Sub EuropeanotherToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EuropeanotherToolStripMenuItem1.Click
        On Error GoTo Err_Handler

        Dim recipeCategory As String = "European (other)"
        Dim recipeType As String = "Main Course"

        modRecipeCategory = "European (other)"
        modRecipeType = "Main Course"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)

        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource


        Me.TabControl1.SelectedTab = Me.TabRecipeList


        'Modify the lable on the Recipe List to display the current Recipe Category - Recipe Type

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "European (other) - Main Courses"

        'This is the current record txtbox (ex.  1 of 15, this is the 1 of 15 part)

        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1).ToString

        'Modify the record count label, see above record counter information.
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count).ToString

Exit_Sub:
        Exit Sub

Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Sub

    End Sub

#End Region

#Region "French Recipes - Main Courses"

    ''' <summary>
    ''' Loads the "French" main courses by the same steps as the Caribbean/West Indian handler. The
    ''' category is passed to Fill and stored in modRecipeCategory.
    ''' </summary>
    Private Sub FrenchToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrenchToolStripMenuItem1.Click
        On Error GoTo Err_Handler

        Dim recipeCategory As String = "French"
        Dim recipeType As String = "Main Course"

        modRecipeCategory = "French"
        modRecipeType = "Main Course"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)

        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource


        Me.TabControl1.SelectedTab = Me.TabRecipeList


        'Modify the lable on the Recipe List to display the current Recipe Category - Recipe Type

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "French Main Courses"

        'This is the current record txtbox (ex.  1 of 15, this is the 1 of 15 part)

        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1).ToString

        'Modify the record count label, see above record counter information.
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count).ToString

Exit_Sub:
        Exit Sub

Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Sub

    End Sub
#End Region


#Region "General"

    ''' <summary>
    ''' Loads the "General" main courses by the same steps as the Caribbean/West Indian handler.
    ''' "General" is passed to Fill as a category like any cuisine name.
    ''' </summary>
    Private Sub GeneralToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralToolStripMenuItem1.Click
        On Error GoTo Err_Handler

        Dim recipeCategory As String = "General"
        Dim recipeType As String = "Main Course"

        modRecipeCategory = "General"
        modRecipeType = "Main Course"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)

        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource


        Me.TabControl1.SelectedTab = Me.TabRecipeList


        'Modify the lable on the Recipe List to display the current Recipe Category - Recipe Type

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "General Main Courses"

        'This is the current record txtbox (ex.  1 of 15, this is the 1 of 15 part)

        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1).ToString

        'Modify the record count label, see above record counter information.
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count).ToString

Exit_Sub:
        Exit Sub

Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Sub

    End Sub

#End Region

#Region "Greek Recipes - Main Courses"

    ''' <summary>
    ''' Loads the "Greek" main courses by the same steps as the Caribbean/West Indian handler. The
    ''' heading reads "Greek Main Courses".
    ''' </summary>
    Private Sub GreekToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GreekToolStripMenuItem1.Click
        On Error GoTo Err_Handler


        Dim recipeCategory As String = "Greek"
        Dim recipeType As String = "Main Course"

        modRecipeCategory = "Greek"
        modRecipeType = "Main Course"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)

        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource


        Me.TabControl1.SelectedTab = Me.TabRecipeList


        'Modify the lable on the Recipe List to display the current Recipe Category - Recipe Type

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Greek Main Courses"

        'This is the current record txtbox (ex.  1 of 15, this is the 1 of 15 part)

        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1).ToString

        'Modify the record count label, see above record counter information.
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count).ToString

Exit_Sub:
        Exit Sub

Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Sub

    End Sub

#End Region

#Region "Guyanese Recipes"
    ''' <summary>
    ''' Loads the "Guyanese" main courses by the same steps as the Caribbean/West Indian handler.
    ''' The menu item it handles is GuyaneseToolStripMenuItem2.
    ''' </summary>
    Private Sub GuyaneseToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuyaneseToolStripMenuItem2.Click
        On Error GoTo Err_Handler


        Dim recipeCategory As String = "Guyanese"
        Dim recipeType As String = "Main Course"

        modRecipeCategory = "Guyanese"
        modRecipeType = "Main Course"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)

        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource


        Me.TabControl1.SelectedTab = Me.TabRecipeList


        'Modify the lable on the Recipe List to display the current Recipe Category - Recipe Type

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Guyanese Main Courses"

        'This is the current record txtbox (ex.  1 of 15, this is the 1 of 15 part)

        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1).ToString

        'Modify the record count label, see above record counter information.
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count).ToString

Exit_Sub:
        Exit Sub

Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Sub

    End Sub

#End Region

#Region "Indian Recipes"

    ''' <summary>
    ''' Loads the "Indian" main courses by the same steps as the Caribbean/West Indian handler. The
    ''' category literal appears three times here as well.
    ''' </summary>
    Private Sub IndianToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndianToolStripMenuItem1.Click
        On Error GoTo Err_Handler

        Dim recipeCategory As String = "Indian"
        Dim recipeType As String = "Main Course"

        modRecipeCategory = "Indian"
        modRecipeType = "Main Course"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)

        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource


        Me.TabControl1.SelectedTab = Me.TabRecipeList


        'Modify the lable on the Recipe List to display the current Recipe Category - Recipe Type

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Indian Main Courses"

        'This is the current record txtbox (ex.  1 of 15, this is the 1 of 15 part)

        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1).ToString

        'Modify the record count label, see above record counter information.
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count).ToString

Exit_Sub:
        Exit Sub

Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Sub

    End Sub

#End Region

#Region "Italian Recipes - Main Courses"

    ''' <summary>
    ''' Loads the "Italian" main courses by the same steps as the Caribbean/West Indian handler. An
    ''' empty result shows 0 and "of 0".
    ''' </summary>
    Private Sub ItalianToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItalianToolStripMenuItem1.Click
        On Error GoTo Err_Handler

        Dim recipeCategory As String = "Italian"
        Dim recipeType As String = "Main Course"

        modRecipeCategory = "Italian"
        modRecipeType = "Main Course"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)

        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource


        Me.TabControl1.SelectedTab = Me.TabRecipeList


        'Modify the lable on the Recipe List to display the current Recipe Category - Recipe Type

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Italian Main Courses"

        'This is the current record txtbox (ex.  1 of 15, this is the 1 of 15 part)

        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1).ToString

        'Modify the record count label, see above record counter information.
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count).ToString

Exit_Sub:
        Exit Sub

Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Sub

    End Sub

#End Region

#Region "Japanese Recipes"

    ''' <summary>
    ''' Loads the "Japanese" main courses by the same steps as the Caribbean/West Indian handler.
    ''' The heading reads "Japanese Main Courses".
    ''' </summary>
    Private Sub JapaneseToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JapaneseToolStripMenuItem1.Click
        On Error GoTo Err_Handler


        Dim recipeCategory As String = "Japanese"
        Dim recipeType As String = "Main Course"

        modRecipeCategory = "Japanese"
        modRecipeType = "Main Course"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)

        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource


        Me.TabControl1.SelectedTab = Me.TabRecipeList


        'Modify the lable on the Recipe List to display the current Recipe Category - Recipe Type

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Japanese Main Courses"

        'This is the current record txtbox (ex.  1 of 15, this is the 1 of 15 part)

        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1).ToString

        'Modify the record count label, see above record counter information.
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count).ToString

Exit_Sub:
        Exit Sub

Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Sub

    End Sub

#End Region

#Region "North American Recipes - Main Courses"

    ''' <summary>
    ''' Loads the "North American" main courses by the same steps as the Caribbean/West Indian
    ''' handler. The category contains a space and is passed to Fill as written.
    ''' </summary>
    Private Sub NorthAmericanToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NorthAmericanToolStripMenuItem1.Click
        On Error GoTo Err_Handler


        Dim recipeCategory As String = "North American"
        Dim recipeType As String = "Main Course"

        modRecipeCategory = "North American"
        modRecipeType = "Main Course"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)

        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource


        Me.TabControl1.SelectedTab = Me.TabRecipeList


        'Modify the lable on the Recipe List to display the current Recipe Category - Recipe Type

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "North American Main Courses"

        'This is the current record txtbox (ex.  1 of 15, this is the 1 of 15 part)

        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1).ToString

        'Modify the record count label, see above record counter information.
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count).ToString

Exit_Sub:
        Exit Sub

Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Sub

    End Sub

#End Region

#Region "Malaysian Recipes"
    ''' <summary>
    ''' Loads the "Malaysian" main courses by the same steps as the Caribbean/West Indian handler.
    ''' The heading reads "Malaysian Main Courses".
    ''' </summary>
    Private Sub MalaysianToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MalaysianToolStripMenuItem1.Click
        On Error GoTo Err_Handler


        Dim recipeCategory As String = "Malaysian"
        Dim recipeType As String = "Main Course"

        modRecipeCategory = "Malaysian"
        modRecipeType = "Main Course"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)

        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource


        Me.TabControl1.SelectedTab = Me.TabRecipeList


        'Modify the lable on the Recipe List to display the current Recipe Category - Recipe Type

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Malaysian Main Courses"

        'This is the current record txtbox (ex.  1 of 15, this is the 1 of 15 part)

        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1).ToString

        'Modify the record count label, see above record counter information.
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count).ToString

Exit_Sub:
        Exit Sub

Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Sub

    End Sub

#End Region

#Region "Mediterranean Recipes"

    ''' <summary>
    ''' Loads the "Mediterranean" main courses by the same steps as the Caribbean/West Indian
    ''' handler. The heading reads "Mediterranean Main Courses".
    ''' </summary>
    Private Sub MediterraneanToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MediterraneanToolStripMenuItem1.Click
        On Error GoTo Err_Handler


        Dim recipeCategory As String = "Mediterranean"
        Dim recipeType As String = "Main Course"

        modRecipeCategory = "Mediterranean"
        modRecipeType = "Main Course"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)

        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource


        Me.TabControl1.SelectedTab = Me.TabRecipeList


        'Modify the lable on the Recipe List to display the current Recipe Category - Recipe Type

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Mediterranean Main Courses"

        'This is the current record txtbox (ex.  1 of 15, this is the 1 of 15 part)

        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1).ToString

        'Modify the record count label, see above record counter information.
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count).ToString

Exit_Sub:
        Exit Sub

Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Sub

    End Sub

#End Region

#Region "Mexican Recipes"

    ''' <summary>
    ''' Loads the "Mexican" main courses by the same steps as the Caribbean/West Indian handler. The
    ''' heading reads "Mexican Main Courses".
    ''' </summary>
    Private Sub MexicanToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MexicanToolStripMenuItem1.Click
        On Error GoTo Err_Handler

        Dim recipeCategory As String = "Mexican"
        Dim recipeType As String = "Main Course"

        modRecipeCategory = "Mexican"
        modRecipeType = "Main Course"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)

        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource


        Me.TabControl1.SelectedTab = Me.TabRecipeList


        'Modify the lable on the Recipe List to display the current Recipe Category - Recipe Type

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Mexican Main Courses"

        'This is the current record txtbox (ex.  1 of 15, this is the 1 of 15 part)

        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1).ToString

        'Modify the record count label, see above record counter information.
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count).ToString

Exit_Sub:
        Exit Sub

Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Sub

    End Sub

#End Region


#Region "Oriental (other) Recipes - Main Courses"

    ''' <summary>
    ''' Loads the "Oriental (other)" main courses by the same steps as the Caribbean/West Indian
    ''' handler. Its heading puts a dash before "Main Courses".
    ''' </summary>
    Private Sub OrientalotherToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrientalotherToolStripMenuItem1.Click
        On Error GoTo Err_Handler

        Dim recipeCategory As String = "Oriental (other)"
        Dim recipeType As String = "Main Course"

        modRecipeCategory = "Oriental (other)"
        modRecipeType = "Main Course"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)

        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource


        Me.TabControl1.SelectedTab = Me.TabRecipeList


        'Modify the lable on the Recipe List to display the current Recipe Category - Recipe Type

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Oriental (other) - Main Courses"

        'This is the current record txtbox (ex.  1 of 15, this is the 1 of 15 part)

        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1).ToString

        'Modify the record count label, see above record counter information.
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count).ToString

Exit_Sub:
        Exit Sub

Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Sub

    End Sub
#End Region

#Region "Portuguese Recipes"
    ''' <summary>
    ''' Loads the "Portuguese" main courses by the same steps as the Caribbean/West Indian handler.
    ''' The heading reads "Portuguese Main Courses".
    ''' </summary>
    Private Sub PortugueseToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortugueseToolStripMenuItem1.Click
        On Error GoTo Err_Handler

        Dim recipeCategory As String = "Portuguese"
        Dim recipeType As String = "Main Course"

        modRecipeCategory = "Portuguese"
        modRecipeType = "Main Course"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)

        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource


        Me.TabControl1.SelectedTab = Me.TabRecipeList


        'Modify the lable on the Recipe List to display the current Recipe Category - Recipe Type

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Portuguese Main Courses"

        'This is the current record txtbox (ex.  1 of 15, this is the 1 of 15 part)

        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1).ToString

        'Modify the record count label, see above record counter information.
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count).ToString

Exit_Sub:
        Exit Sub

Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Sub

    End Sub
#End Region

#Region "Seafood Recipes"

    ''' <summary>
    ''' Loads the "Seafood" main courses by the same steps as the Caribbean/West Indian handler.
    ''' "Seafood" is passed to Fill as a category like the cuisine names.
    ''' </summary>
    Private Sub SeafoodToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeafoodToolStripMenuItem1.Click
        On Error GoTo Err_Handler


        Dim recipeCategory As String = "Seafood"
        Dim recipeType As String = "Main Course"

        modRecipeCategory = "Seafood"
        modRecipeType = "Main Course"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)

        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource


        Me.TabControl1.SelectedTab = Me.TabRecipeList


        'Modify the lable on the Recipe List to display the current Recipe Category - Recipe Type

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "Seafood Main Courses"

        'This is the current record txtbox (ex.  1 of 15, this is the 1 of 15 part)

        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1).ToString

        'Modify the record count label, see above record counter information.
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count).ToString

Exit_Sub:
        Exit Sub

Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Sub

    End Sub

#End Region

#Region "South American Recipes"

    ''' <summary>
    ''' Loads the "South American" main courses by the same steps as the Caribbean/West Indian
    ''' handler. The category contains a space and is passed as written.
    ''' </summary>
    Private Sub SouthAmericanToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SouthAmericanToolStripMenuItem1.Click
        On Error GoTo Err_Handler

        Dim recipeCategory As String = "South American"
        Dim recipeType As String = "Main Course"

        modRecipeCategory = "South American"
        modRecipeType = "Main Course"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)

        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource


        Me.TabControl1.SelectedTab = Me.TabRecipeList


        'Modify the lable on the Recipe List to display the current Recipe Category - Recipe Type

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "South American Main Courses"

        'This is the current record txtbox (ex.  1 of 15, this is the 1 of 15 part)

        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1).ToString

        'Modify the record count label, see above record counter information.
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count).ToString

Exit_Sub:
        Exit Sub

Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Sub

    End Sub
#End Region

#Region "South Asian (other) Recipes - Main Courses"

    ''' <summary>
    ''' Loads the "South Asian (other)" main courses by the same steps as the Caribbean/West Indian
    ''' handler. Its heading puts a dash before "Main Courses".
    ''' </summary>
    Private Sub SouthAsianotherToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SouthAsianotherToolStripMenuItem1.Click
        On Error GoTo Err_Handler

        Dim recipeCategory As String = "South Asian (other)"
        Dim recipeType As String = "Main Course"

        modRecipeCategory = "South Asian (other)"
        modRecipeType = "Main Course"

        Me.RecipeToGoDataSet.EnforceConstraints = False

        Me.QryRecipeCategoryTypeTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeCategoryType, recipeCategory, recipeType)

        Me.DataGridView_RecipeList.DataSource = Me.qryRecipeCategoryType_BindingSource


        Me.TabControl1.SelectedTab = Me.TabRecipeList


        'Modify the lable on the Recipe List to display the current Recipe Category - Recipe Type

        Me.lblRecipeTypesCategory_RecipeListTap.Text = "South Asian (other) - Main Courses"

        'This is the current record txtbox (ex.  1 of 15, this is the 1 of 15 part)

        txtCurrentRecord_TabRecipeList.Text = (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Position + 1).ToString

        'Modify the record count label, see above record counter information.
        Me.lblRecordCount_TabRecipeList.Text = "of " & (Me.BindingContext(Me.DataGridView_RecipeList.DataSource).Count).ToString

Exit_Sub:
        Exit Sub

Err_Handler:
        MsgBox(Err.Description)
        Resume Exit_Sub

    End Sub
#End Region

#End Region
End Class
