Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RecipePic_PictureBox_View.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.TblRecipesBindingSource, "RECIPE_PIC", True))
        Me.RecipePic_PictureBox_View.DataBindings("Image").FormattingEnabled = True
        Me.RecipePic_PictureBox_View.Location = New System.Drawing.Point(459, 36)
        Me.RecipePic_PictureBox_View.Name = "RecipePic_PictureBox_View"
        Me.RecipePic_PictureBox_View.Size = New System.Drawing.Size(182, 132)
        Me.RecipePic_PictureBox_View.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RecipePic_PictureBox_View.TabIndex = 11
        Me.RecipePic_PictureBox_View.TabStop = False
        '
        'TabRecipeList
        '
        Me.TabRecipeList.Controls.Add(Me.lblRecipeTypesCategory_RecipeListTap)
        Me.TabRecipeList.Controls.Add(Me.BindingNavigator1)
        Me.TabRecipeList.Controls.Add(Me.txtCurrentRecord_TabRecipeList)
        Me.TabRecipeList.Controls.Add(Me.lblRecordCount_TabRecipeList)
        Me.TabRecipeList.Controls.Add(Me.DataGridView_RecipeList)
        Me.TabRecipeList.Controls.Add(Me.cmdMoveLast_TabRecipeList)
        Me.TabRecipeList.Controls.Add(Me.cmdMoveNext_TabRecipeList)
        Me.TabRecipeList.Controls.Add(Me.cmdMoveFirst_TabRecipeList)
        Me.TabRecipeList.Controls.Add(Me.cmdMovePrevious_TabRecipeList)
        Me.TabRecipeList.Location = New System.Drawing.Point(4, 22)
        Me.TabRecipeList.Name = "TabRecipeList"
        Me.TabRecipeList.Padding = New System.Windows.Forms.Padding(3)
        Me.TabRecipeList.Size = New System.Drawing.Size(667, 632)
        Me.TabRecipeList.TabIndex = 3
        Me.TabRecipeList.Text = "Recipe List"
        Me.TabRecipeList.UseVisualStyleBackColor = True
        '
        'lblRecipeTypesCategory_RecipeListTap
        '
        Me.lblRecipeTypesCategory_RecipeListTap.AutoSize = True
        Me.lblRecipeTypesCategory_RecipeListTap.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecipeTypesCategory_RecipeListTap.ForeColor = System.Drawing.Color.Navy
        Me.lblRecipeTypesCategory_RecipeListTap.Location = New System.Drawing.Point(275, 8)
        Me.lblRecipeTypesCategory_RecipeListTap.Name = "lblRecipeTypesCategory_RecipeListTap"
        Me.lblRecipeTypesCategory_RecipeListTap.Size = New System.Drawing.Size(13, 16)
        Me.lblRecipeTypesCategory_RecipeListTap.TabIndex = 20
        Me.lblRecipeTypesCategory_RecipeListTap.Text = "-"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblSeekRecipe_TabRecipeList, Me.txtSeekRecipe_TabRecipeList})
        Me.BindingNavigator1.Location = New System.Drawing.Point(3, 3)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(661, 25)
        Me.BindingNavigator1.TabIndex = 19
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'lblSeekRecipe_TabRecipeList
        '
        Me.lblSeekRecipe_TabRecipeList.Name = "lblSeekRecipe_TabRecipeList"
        Me.lblSeekRecipe_TabRecipeList.Size = New System.Drawing.Size(75, 22)
        Me.lblSeekRecipe_TabRecipeList.Text = "Seek Recipe :"
        '
        'txtSeekRecipe_TabRecipeList
        '
        Me.txtSeekRecipe_TabRecipeList.BackColor = System.Drawing.Color.Lavender
        Me.txtSeekRecipe_TabRecipeList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeekRecipe_TabRecipeList.MaxLength = 200
        Me.txtSeekRecipe_TabRecipeList.Name = "txtSeekRecipe_TabRecipeList"
        Me.txtSeekRecipe_TabRecipeList.Size = New System.Drawing.Size(164, 25)
        '
        'txtCurrentRecord_TabRecipeList
        '
        Me.txtCurrentRecord_TabRecipeList.Location = New System.Drawing.Point(274, 582)
        Me.txtCurrentRecord_TabRecipeList.Name = "txtCurrentRecord_TabRecipeList"
        Me.txtCurrentRecord_TabRecipeList.Size = New System.Drawing.Size(59, 20)
        Me.txtCurrentRecord_TabRecipeList.TabIndex = 18
        Me.txtCurrentRecord_TabRecipeList.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblRecordCount_TabRecipeList
        '
        Me.lblRecordCount_TabRecipeList.AutoSize = True
        Me.lblRecordCount_TabRecipeList.Location = New System.Drawing.Point(339, 585)
        Me.lblRecordCount_TabRecipeList.Name = "lblRecordCount_TabRecipeList"
        Me.lblRecordCount_TabRecipeList.Size = New System.Drawing.Size(0, 13)
        Me.lblRecordCount_TabRecipeList.TabIndex = 13
        '
        'DataGridView_RecipeList
        '
        Me.DataGridView_RecipeList.AllowUserToAddRows = False
        Me.DataGridView_RecipeList.AllowUserToDeleteRows = False
        Me.DataGridView_RecipeList.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView_RecipeList.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView_RecipeList.AutoGenerateColumns = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_RecipeList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView_RecipeList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_RecipeList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RECIPEIDDataGridViewTextBoxColumn, Me.RECIPETITLEDataGridViewTextBoxColumn, Me.CATEGORYDataGridViewTextBoxColumn, Me.RECIPETYPEDataGridViewTextBoxColumn, Me.SERVESDataGridViewTextBoxColumn, Me.ESTTIMEDataGridViewTextBoxColumn})
        Me.DataGridView_RecipeList.DataSource = Me.RecipeList_BindingSource
        Me.DataGridView_RecipeList.Location = New System.Drawing.Point(6, 31)
        Me.DataGridView_RecipeList.MultiSelect = False
        Me.DataGridView_RecipeList.Name = "DataGridView_RecipeList"
        Me.DataGridView_RecipeList.ReadOnly = True
        Me.DataGridView_RecipeList.Size = New System.Drawing.Size(657, 521)
        Me.DataGridView_RecipeList.TabIndex = 2
        '
        'RECIPEIDDataGridViewTextBoxColumn
        '
        Me.RECIPEIDDataGridViewTextBoxColumn.DataPropertyName = "RECIPE_ID"
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RECIPEIDDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.RECIPEIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.RECIPEIDDataGridViewTextBoxColumn.Name = "RECIPEIDDataGridViewTextBoxColumn"
        Me.RECIPEIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.RECIPEIDDataGridViewTextBoxColumn.Width = 50
        '
        'RECIPETITLEDataGridViewTextBoxColumn
        '
        Me.RECIPETITLEDataGridViewTextBoxColumn.DataPropertyName = "RECIPE_TITLE"
        Me.RECIPETITLEDataGridViewTextBoxColumn.HeaderText = "Recipe Title"
        Me.RECIPETITLEDataGridViewTextBoxColumn.LinkColor = System.Drawing.Color.Green
        Me.RECIPETITLEDataGridViewTextBoxColumn.Name = "RECIPETITLEDataGridViewTextBoxColumn"
        Me.RECIPETITLEDataGridViewTextBoxColumn.ReadOnly = True
        Me.RECIPETITLEDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RECIPETITLEDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.RECIPETITLEDataGridViewTextBoxColumn.VisitedLinkColor = System.Drawing.Color.Green
        Me.RECIPETITLEDataGridViewTextBoxColumn.Width = 250
        '
        'CATEGORYDataGridViewTextBoxColumn
        '
        Me.CATEGORYDataGridViewTextBoxColumn.DataPropertyName = "CATEGORY"
        Me.CATEGORYDataGridViewTextBoxColumn.HeaderText = "Recipe Category"
        Me.CATEGORYDataGridViewTextBoxColumn.MaxInputLength = 30
        Me.CATEGORYDataGridViewTextBoxColumn.Name = "CATEGORYDataGridViewTextBoxColumn"
        Me.CATEGORYDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RECIPETYPEDataGridViewTextBoxColumn
        '
        Me.RECIPETYPEDataGridViewTextBoxColumn.DataPropertyName = "RECIPE_TYPE"
        Me.RECIPETYPEDataGridViewTextBoxColumn.HeaderText = "Recipe Type"
        Me.RECIPETYPEDataGridViewTextBoxColumn.MaxInputLength = 30
        Me.RECIPETYPEDataGridViewTextBoxColumn.Name = "RECIPETYPEDataGridViewTextBoxColumn"
        Me.RECIPETYPEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SERVESDataGridViewTextBoxColumn
        '
        Me.SERVESDataGridViewTextBoxColumn.DataPropertyName = "SERVES"
        Me.SERVESDataGridViewTextBoxColumn.HeaderText = "Serves"
        Me.SERVESDataGridViewTextBoxColumn.MaxInputLength = 3
        Me.SERVESDataGridViewTextBoxColumn.Name = "SERVESDataGridViewTextBoxColumn"
        Me.SERVESDataGridViewTextBoxColumn.ReadOnly = True
        Me.SERVESDataGridViewTextBoxColumn.Width = 55
        '
        'ESTTIMEDataGridViewTextBoxColumn
        '
        Me.ESTTIMEDataGridViewTextBoxColumn.DataPropertyName = "EST_TIME"
        Me.ESTTIMEDataGridViewTextBoxColumn.HeaderText = "Prep. Time"
        Me.ESTTIMEDataGridViewTextBoxColumn.MaxInputLength = 30
        Me.ESTTIMEDataGridViewTextBoxColumn.Name = "ESTTIMEDataGridViewTextBoxColumn"
        Me.ESTTIMEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RecipeList_BindingSource
        '
        Me.RecipeList_BindingSource.DataMember = "tblRTG_RECIPE_MAIN"
        Me.RecipeList_BindingSource.DataSource = Me.RecipeToGoDataSet
        '
        'cmdMoveLast_TabRecipeList
        '
        Me.cmdMoveLast_TabRecipeList.Image = My.Resources.Resources.arrow_right_32_d_2
        Me.cmdMoveLast_TabRecipeList.Location = New System.Drawing.Point(459, 570)
        Me.cmdMoveLast_TabRecipeList.Name = "cmdMoveLast_TabRecipeList"
        Me.cmdMoveLast_TabRecipeList.Size = New System.Drawing.Size(56, 42)
        Me.cmdMoveLast_TabRecipeList.TabIndex = 17
        Me.cmdMoveLast_TabRecipeList.UseVisualStyleBackColor = True
        '
        'cmdMoveNext_TabRecipeList
        '
        Me.cmdMoveNext_TabRecipeList.Image = My.Resources.Resources.arrow_right_32_h
        Me.cmdMoveNext_TabRecipeList.Location = New System.Drawing.Point(397, 570)
        Me.cmdMoveNext_TabRecipeList.Name = "cmdMoveNext_TabRecipeList"
        Me.cmdMoveNext_TabRecipeList.Size = New System.Drawing.Size(56, 42)
        Me.cmdMoveNext_TabRecipeList.TabIndex = 16
        Me.cmdMoveNext_TabRecipeList.UseVisualStyleBackColor = True
        '
        'cmdMoveFirst_TabRecipeList
        '
        Me.cmdMoveFirst_TabRecipeList.Image = My.Resources.Resources.arrow_left_32_h_2
        Me.cmdMoveFirst_TabRecipeList.Location = New System.Drawing.Point(150, 570)
        Me.cmdMoveFirst_TabRecipeList.Name = "cmdMoveFirst_TabRecipeList"
        Me.cmdMoveFirst_TabRecipeList.Size = New System.Drawing.Size(56, 42)
        Me.cmdMoveFirst_TabRecipeList.TabIndex = 15
        Me.cmdMoveFirst_TabRecipeList.UseVisualStyleBackColor = True
        '
        'cmdMovePrevious_TabRecipeList
        '
        Me.cmdMovePrevious_TabRecipeList.Image = My.Resources.Resources.arrow_left_32_h
        Me.cmdMovePrevious_TabRecipeList.Location = New System.Drawing.Point(212, 570)
        Me.cmdMovePrevious_TabRecipeList.Name = "cmdMovePrevious_TabRecipeList"
        Me.cmdMovePrevious_TabRecipeList.Size = New System.Drawing.Size(56, 42)
        Me.cmdMovePrevious_TabRecipeList.TabIndex = 14
        Me.cmdMovePrevious_TabRecipeList.UseVisualStyleBackColor = True
        '
        'TabUnitOfMeasureConv
        '
        Me.TabUnitOfMeasureConv.Controls.Add(Me.GroupBox3)
        Me.TabUnitOfMeasureConv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabUnitOfMeasureConv.Location = New System.Drawing.Point(4, 22)
        Me.TabUnitOfMeasureConv.Name = "TabUnitOfMeasureConv"
        Me.TabUnitOfMeasureConv.Padding = New System.Windows.Forms.Padding(3)
        Me.TabUnitOfMeasureConv.Size = New System.Drawing.Size(667, 632)
        Me.TabUnitOfMeasureConv.TabIndex = 5
        Me.TabUnitOfMeasureConv.Text = "Unit of Measure Conversion - Volume"
        Me.TabUnitOfMeasureConv.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox3.Controls.Add(Me.lblOutputMeasurement)
        Me.GroupBox3.Controls.Add(Me.lblInputMeasurement)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.txtOutput)
        Me.GroupBox3.Controls.Add(Me.lblOutput)
        Me.GroupBox3.Controls.Add(Me.txtInput)
        Me.GroupBox3.Controls.Add(Me.lblInput)
        Me.GroupBox3.Controls.Add(Me.GroupBox_SelectOutput_VolMeasurement)
        Me.GroupBox3.Controls.Add(Me.GroupBox_SelectInput_VolMeasurement)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox3.Location = New System.Drawing.Point(13, 24)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(643, 451)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Volume Measurement Conversion"
        '
        'lblOutputMeasurement
        '
        Me.lblOutputMeasurement.AutoSize = True
        Me.lblOutputMeasurement.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutputMeasurement.Location = New System.Drawing.Point(307, 397)
        Me.lblOutputMeasurement.Name = "lblOutputMeasurement"
        Me.lblOutputMeasurement.Size = New System.Drawing.Size(0, 13)
        Me.lblOutputMeasurement.TabIndex = 8
        '
        'lblInputMeasurement
        '
        Me.lblInputMeasurement.AutoSize = True
        Me.lblInputMeasurement.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputMeasurement.Location = New System.Drawing.Point(307, 336)
        Me.lblInputMeasurement.Name = "lblInputMeasurement"
        Me.lblInputMeasurement.Size = New System.Drawing.Size(0, 13)
        Me.lblInputMeasurement.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(163, 361)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 24)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "="
        '
        'txtOutput
        '
        Me.txtOutput.Enabled = False
        Me.txtOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutput.ForeColor = System.Drawing.Color.Navy
        Me.txtOutput.Location = New System.Drawing.Point(67, 394)
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.Size = New System.Drawing.Size(234, 21)
        Me.txtOutput.TabIndex = 5
        '
        'lblOutput
        '
        Me.lblOutput.AutoSize = True
        Me.lblOutput.BackColor = System.Drawing.Color.Gainsboro
        Me.lblOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput.Location = New System.Drawing.Point(9, 394)
        Me.lblOutput.Name = "lblOutput"
        Me.lblOutput.Size = New System.Drawing.Size(53, 15)
        Me.lblOutput.TabIndex = 4
        Me.lblOutput.Text = "Output:"
        '
        'txtInput
        '
        Me.txtInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput.Location = New System.Drawing.Point(67, 333)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(234, 21)
        Me.txtInput.TabIndex = 3
        '
        'lblInput
        '
        Me.lblInput.AutoSize = True
        Me.lblInput.BackColor = System.Drawing.Color.Gainsboro
        Me.lblInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput.Location = New System.Drawing.Point(19, 333)
        Me.lblInput.Name = "lblInput"
        Me.lblInput.Size = New System.Drawing.Size(43, 15)
        Me.lblInput.TabIndex = 2
        Me.lblInput.Text = "Input:"
        '
        'GroupBox_SelectOutput_VolMeasurement
        '
        Me.GroupBox_SelectOutput_VolMeasurement.Controls.Add(Me.lstOutput)
        Me.GroupBox_SelectOutput_VolMeasurement.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_SelectOutput_VolMeasurement.Location = New System.Drawing.Point(339, 18)
        Me.GroupBox_SelectOutput_VolMeasurement.Name = "GroupBox_SelectOutput_VolMeasurement"
        Me.GroupBox_SelectOutput_VolMeasurement.Size = New System.Drawing.Size(280, 294)
        Me.GroupBox_SelectOutput_VolMeasurement.TabIndex = 1
        Me.GroupBox_SelectOutput_VolMeasurement.TabStop = False
        Me.GroupBox_SelectOutput_VolMeasurement.Text = "Select Output:"
        '
        'lstOutput
        '
        Me.lstOutput.BackColor = System.Drawing.Color.Gainsboro
        Me.lstOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstOutput.FormattingEnabled = True
        Me.lstOutput.ItemHeight = 16
        Me.lstOutput.Items.AddRange(New Object() {"cup", "dram", "drop", "gallon", "gallon (UK)", "liter", "milliliter", "ounce (oz)", "ounce (oz) (UK)", "pint (pt)", "pint (pt) (UK)", "quart", "tablespoon (tbs)", "teaspoon (tsp)"})
        Me.lstOutput.Location = New System.Drawing.Point(16, 26)
        Me.lstOutput.Name = "lstOutput"
        Me.lstOutput.Size = New System.Drawing.Size(248, 244)
        Me.lstOutput.TabIndex = 1
        '
        'GroupBox_SelectInput_VolMeasurement
        '
        Me.GroupBox_SelectInput_VolMeasurement.Controls.Add(Me.lstInput)
        Me.GroupBox_SelectInput_VolMeasurement.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_SelectInput_VolMeasurement.Location = New System.Drawing.Point(21, 18)
        Me.GroupBox_SelectInput_VolMeasurement.Name = "GroupBox_SelectInput_VolMeasurement"
        Me.GroupBox_SelectInput_VolMeasurement.Size = New System.Drawing.Size(280, 294)
        Me.GroupBox_SelectInput_VolMeasurement.TabIndex = 0
        Me.GroupBox_SelectInput_VolMeasurement.TabStop = False
        Me.GroupBox_SelectInput_VolMeasurement.Text = "Select Input:"
        '
        'lstInput
        '
        Me.lstInput.BackColor = System.Drawing.Color.Gainsboro
        Me.lstInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstInput.FormattingEnabled = True
        Me.lstInput.ItemHeight = 16
        Me.lstInput.Items.AddRange(New Object() {"cup", "dram", "drop", "gallon", "gallon (UK)", "liter", "milliliter", "ounce (oz)", "ounce (oz) (UK)", "pint (pt)", "pint (pt) (UK)", "quart", "tablespoon (tbs)", "teaspoon (tsp)"})
        Me.lstInput.Location = New System.Drawing.Point(17, 26)
        Me.lstInput.Name = "lstInput"
        Me.lstInput.Size = New System.Drawing.Size(248, 244)
        Me.lstInput.TabIndex = 0
        '
        'RecipeToGoDataSet1
        '
        Me.RecipeToGoDataSet1.DataSetName = "RecipeToGoDataSet"
        Me.RecipeToGoDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.wbAds)
        Me.GroupBox1.Location = New System.Drawing.Point(686, 74)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(176, 650)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Advertisement"
        '
        'wbAds
        '
        Me.wbAds.Location = New System.Drawing.Point(9, 16)
        Me.wbAds.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbAds.Name = "wbAds"
        Me.wbAds.ScrollBarsEnabled = False
        Me.wbAds.Size = New System.Drawing.Size(160, 600)
        Me.wbAds.TabIndex = 0
        Me.wbAds.TabStop = False
        Me.wbAds.Url = New System.Uri("http://www.cookbook-ads.example/index-RTG-App.php", System.UriKind.Absolute)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(869, 24)
        Me.MenuStrip1.TabIndex = 13
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.Save_FileMenu, Me.Email_FileMenu, Me.AddRecipeToolStripMenuItem, Me.GroceryList_FileMenu, Me.Divider1_FileMenu, Me.PrintPreview_FileMenu, Me.Print_FileMenu, Me.Divider2_FileMenu, Me.Exit_FileMenu})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(170, 6)
        '
        'Save_FileMenu
        '
        Me.Save_FileMenu.Image = My.Resources.Resources.save_256_h
        Me.Save_FileMenu.Name = "Save_FileMenu"
        Me.Save_FileMenu.Size = New System.Drawing.Size(173, 22)
        Me.Save_FileMenu.Text = "&Save"
        '
        'Email_FileMenu
        '
        Me.Email_FileMenu.Image = My.Resources.Resources.mail_a_256_h
        Me.Email_FileMenu.Name = "Email_FileMenu"
        Me.Email_FileMenu.Size = New System.Drawing.Size(173, 22)
        Me.Email_FileMenu.Text = "&Email..."
        '
        'AddRecipeToolStripMenuItem
        '
        Me.AddRecipeToolStripMenuItem.Name = "AddRecipeToolStripMenuItem"
        Me.AddRecipeToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.AddRecipeToolStripMenuItem.Text = "&Add Recipe"
        '
        'GroceryList_FileMenu
        '
        Me.GroceryList_FileMenu.Image = My.Resources.Resources.GroceryBag
        Me.GroceryList_FileMenu.Name = "GroceryList_FileMenu"
        Me.GroceryList_FileMenu.Size = New System.Drawing.Size(173, 22)
        Me.GroceryList_FileMenu.Text = "&Create Grocery List"
        '
        'Divider1_FileMenu
        '
        Me.Divider1_FileMenu.Name = "Divider1_FileMenu"
        Me.Divider1_FileMenu.Size = New System.Drawing.Size(170, 6)
        '
        'PrintPreview_FileMenu
        '
        Me.PrintPreview_FileMenu.Image = My.Resources.Resources.print_preview_unlined_256_h
        Me.PrintPreview_FileMenu.Name = "PrintPreview_FileMenu"
        Me.PrintPreview_FileMenu.Size = New System.Drawing.Size(173, 22)
        Me.PrintPreview_FileMenu.Text = "Print Pre&view..."
        '
        'Print_FileMenu
        '
        Me.Print_FileMenu.Image = My.Resources.Resources.print_256_h
        Me.Print_FileMenu.Name = "Print_FileMenu"
        Me.Print_FileMenu.Size = New System.Drawing.Size(173, 22)
        Me.Print_FileMenu.Text = "&Print..."
        '
        'Divider2_FileMenu
        '
        Me.Divider2_FileMenu.Name = "Divider2_FileMenu"
        Me.Divider2_FileMenu.Size = New System.Drawing.Size(170, 6)
        '
        'Exit_FileMenu
        '
        Me.Exit_FileMenu.Name = "Exit_FileMenu"
        Me.Exit_FileMenu.Size = New System.Drawing.Size(173, 22)
        Me.Exit_FileMenu.Text = "E&xit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Undo_EditMenu, Me.Redo_EditMenu, Me.Divider1_EditMenu, Me.Cut_EditMenu, Me.Copy_EditMenu, Me.Paste_EditMenu, Me.EditRecipeToolStripMenuItem, Me.Delete_EditMenu, Me.Divider2_EditMenu})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'Undo_EditMenu
        '
        Me.Undo_EditMenu.Image = My.Resources.Resources.undo_round_256_h
        Me.Undo_EditMenu.Name = "Undo_EditMenu"
        Me.Undo_EditMenu.Size = New System.Drawing.Size(132, 22)
        Me.Undo_EditMenu.Text = "&Undo"
        '
        'Redo_EditMenu
        '
        Me.Redo_EditMenu.Image = My.Resources.Resources.redo_round_256_h
        Me.Redo_EditMenu.Name = "Redo_EditMenu"
        Me.Redo_EditMenu.Size = New System.Drawing.Size(132, 22)
        Me.Redo_EditMenu.Text = "&Redo"
        '
        'Divider1_EditMenu
        '
        Me.Divider1_EditMenu.Name = "Divider1_EditMenu"
        Me.Divider1_EditMenu.Size = New System.Drawing.Size(129, 6)
        '
        'Cut_EditMenu
        '
        Me.Cut_EditMenu.Image = My.Resources.Resources.clipboard_cut_256_h
        Me.Cut_EditMenu.Name = "Cut_EditMenu"
        Me.Cut_EditMenu.Size = New System.Drawing.Size(132, 22)
        Me.Cut_EditMenu.Text = "Cu&t"
        '
        'Copy_EditMenu
        '
        Me.Copy_EditMenu.Image = My.Resources.Resources.clipboard_copy_unlined_256_h
        Me.Copy_EditMenu.Name = "Copy_EditMenu"
        Me.Copy_EditMenu.Size = New System.Drawing.Size(132, 22)
        Me.Copy_EditMenu.Text = "&Copy"
        '
        'Paste_EditMenu
        '
        Me.Paste_EditMenu.Image = My.Resources.Resources.clipboard_paste_unlined_256_h
        Me.Paste_EditMenu.Name = "Paste_EditMenu"
        Me.Paste_EditMenu.Size = New System.Drawing.Size(132, 22)
        Me.Paste_EditMenu.Text = "&Paste"
        '
        'EditRecipeToolStripMenuItem
        '
        Me.EditRecipeToolStripMenuItem.Name = "EditRecipeToolStripMenuItem"
        Me.EditRecipeToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.EditRecipeToolStripMenuItem.Text = "Edit Rec&ipe"
        '
        'Delete_EditMenu
        '
        Me.Delete_EditMenu.Image = My.Resources.Resources.delete_256_h
        Me.Delete_EditMenu.Name = "Delete_EditMenu"
        Me.Delete_EditMenu.Size = New System.Drawing.Size(132, 22)
        Me.Delete_EditMenu.Text = "&Delete"
        '
        'Divider2_EditMenu
        '
        Me.Divider2_EditMenu.Name = "Divider2_EditMenu"
        Me.Divider2_EditMenu.Size = New System.Drawing.Size(129, 6)
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FindRecipeToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "&View"
        '
        'FindRecipeToolStripMenuItem
        '
        Me.FindRecipeToolStripMenuItem.Image = My.Resources.Resources.search1
        Me.FindRecipeToolStripMenuItem.Name = "FindRecipeToolStripMenuItem"
        Me.FindRecipeToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.FindRecipeToolStripMenuItem.Text = "Find &Recipe..."
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MeasurementConverterToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'MeasurementConverterToolStripMenuItem
        '
        Me.MeasurementConverterToolStripMenuItem.Name = "MeasurementConverterToolStripMenuItem"
        Me.MeasurementConverterToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.MeasurementConverterToolStripMenuItem.Text = "Measurement &Converter..."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpTopicsToolStripMenuItem, Me.AboutRecipeToGoToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'HelpTopicsToolStripMenuItem
        '
        Me.HelpTopicsToolStripMenuItem.Image = My.Resources.Resources.HelpFile
        Me.HelpTopicsToolStripMenuItem.Name = "HelpTopicsToolStripMenuItem"
        Me.HelpTopicsToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.HelpTopicsToolStripMenuItem.Text = "Help &Topics..."
        '
        'AboutRecipeToGoToolStripMenuItem
        '
        Me.AboutRecipeToGoToolStripMenuItem.Name = "AboutRecipeToGoToolStripMenuItem"
        Me.AboutRecipeToGoToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.AboutRecipeToGoToolStripMenuItem.Text = "&About Recipe To Go 1.0"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Save_Toolbar_Button, Me.Email_Toolbar_Button, Me.GroceryList_ToolbarButton, Me.ToolStripSeparator2, Me.Add_ToolbarButton, Me.Edit_ToolbarButton, Me.ToolStripSeparator4, Me.PrintPreview_Toolbar_Button, Me.Print_Toolbar_Button, Me.ToolStripSeparator3, Me.Copy_Toolbar_Button, Me.Cut_Toolbar_Button, Me.Paste_Toolbar_Button, Me.Delete_Toolbar_Button, Me.ToolStripSeparator6, Me.Undo_Toolbar_Button, Me.Redo_Toolbar_Button, Me.ToolStripSeparator5, Me.FindRecipe_Toolbar_Button, Me.ToolStripSeparator1, Me.QuickRecipeToGo_Label_Toolbar, Me.QuickRecipeToGo_DropDownButton_Toolbar})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(869, 39)
        Me.ToolStrip1.TabIndex = 14
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'Save_Toolbar_Button
        '
        Me.Save_Toolbar_Button.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Save_Toolbar_Button.Image = My.Resources.Resources.save_256_h
        Me.Save_Toolbar_Button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Save_Toolbar_Button.Name = "Save_Toolbar_Button"
        Me.Save_Toolbar_Button.Size = New System.Drawing.Size(36, 36)
        Me.Save_Toolbar_Button.Text = "ToolStripButton2"
        Me.Save_Toolbar_Button.ToolTipText = "Save Recipe"
        '
        'Email_Toolbar_Button
        '
        Me.Email_Toolbar_Button.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Email_Toolbar_Button.Image = My.Resources.Resources.mail_a_256_h
        Me.Email_Toolbar_Button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Email_Toolbar_Button.Name = "Email_Toolbar_Button"
        Me.Email_Toolbar_Button.Size = New System.Drawing.Size(36, 36)
        Me.Email_Toolbar_Button.Text = "ToolStripButton1"
        Me.Email_Toolbar_Button.ToolTipText = "Email Recipe"
        '
        'GroceryList_ToolbarButton
        '
        Me.GroceryList_ToolbarButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.GroceryList_ToolbarButton.Image = My.Resources.Resources.GroceryBag
        Me.GroceryList_ToolbarButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.GroceryList_ToolbarButton.Name = "GroceryList_ToolbarButton"
        Me.GroceryList_ToolbarButton.Size = New System.Drawing.Size(36, 36)
        Me.GroceryList_ToolbarButton.Text = "ToolStripButton1"
        Me.GroceryList_ToolbarButton.ToolTipText = "Create Grocery List"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'Add_ToolbarButton
        '
        Me.Add_ToolbarButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Add_ToolbarButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Add_ToolbarButton.Name = "Add_ToolbarButton"
        Me.Add_ToolbarButton.Size = New System.Drawing.Size(71, 36)
        Me.Add_ToolbarButton.Text = "Add Recipe"
        '
        'Edit_ToolbarButton
        '
        Me.Edit_ToolbarButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Edit_ToolbarButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Edit_ToolbarButton.Name = "Edit_ToolbarButton"
        Me.Edit_ToolbarButton.Size = New System.Drawing.Size(69, 36)
        Me.Edit_ToolbarButton.Text = "Edit Recipe"
        Me.Edit_ToolbarButton.ToolTipText = "Edit Recipe"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 39)
        '
        'PrintPreview_Toolbar_Button
        '
        Me.PrintPreview_Toolbar_Button.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintPreview_Toolbar_Button.Image = My.Resources.Resources.print_preview_unlined_256_h
        Me.PrintPreview_Toolbar_Button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintPreview_Toolbar_Button.Name = "PrintPreview_Toolbar_Button"
        Me.PrintPreview_Toolbar_Button.Size = New System.Drawing.Size(36, 36)
        Me.PrintPreview_Toolbar_Button.Text = "ToolStripButton3"
        Me.PrintPreview_Toolbar_Button.ToolTipText = "Print Preview"
        '
        'Print_Toolbar_Button
        '
        Me.Print_Toolbar_Button.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Print_Toolbar_Button.Image = My.Resources.Resources.print_256_h
        Me.Print_Toolbar_Button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Print_Toolbar_Button.Name = "Print_Toolbar_Button"
        Me.Print_Toolbar_Button.Size = New System.Drawing.Size(36, 36)
        Me.Print_Toolbar_Button.Text = "ToolStripButton4"
        Me.Print_Toolbar_Button.ToolTipText = "Print"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'Copy_Toolbar_Button
        '
        Me.Copy_Toolbar_Button.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Copy_Toolbar_Button.Image = My.Resources.Resources.clipboard_copy_unlined_256_h
        Me.Copy_Toolbar_Button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Copy_Toolbar_Button.Name = "Copy_Toolbar_Button"
        Me.Copy_Toolbar_Button.Size = New System.Drawing.Size(36, 36)
        Me.Copy_Toolbar_Button.Text = "ToolStripButton3"
        Me.Copy_Toolbar_Button.ToolTipText = "Copy"
        '
        'Cut_Toolbar_Button
        '
        Me.Cut_Toolbar_Button.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Cut_Toolbar_Button.Image = My.Resources.Resources.clipboard_cut_256_h
        Me.Cut_Toolbar_Button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Cut_Toolbar_Button.Name = "Cut_Toolbar_Button"
        Me.Cut_Toolbar_Button.Size = New System.Drawing.Size(36, 36)
        Me.Cut_Toolbar_Button.Text = "ToolStripButton4"
        Me.Cut_Toolbar_Button.ToolTipText = "Cut"
        '
        'Paste_Toolbar_Button
        '
        Me.Paste_Toolbar_Button.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Paste_Toolbar_Button.Image = My.Resources.Resources.clipboard_paste_unlined_256_h
        Me.Paste_Toolbar_Button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Paste_Toolbar_Button.Name = "Paste_Toolbar_Button"
        Me.Paste_Toolbar_Button.Size = New System.Drawing.Size(36, 36)
        Me.Paste_Toolbar_Button.Text = "ToolStripButton5"
        Me.Paste_Toolbar_Button.ToolTipText = "Paste"
        '
        'Delete_Toolbar_Button
        '
        Me.Delete_Toolbar_Button.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Delete_Toolbar_Button.Image = My.Resources.Resources.delete_256_h
        Me.Delete_Toolbar_Button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Delete_Toolbar_Button.Name = "Delete_Toolbar_Button"
        Me.Delete_Toolbar_Button.Size = New System.Drawing.Size(36, 36)
        Me.Delete_Toolbar_Button.Text = "ToolStripButton1"
        Me.Delete_Toolbar_Button.ToolTipText = "Delete Recipe"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 39)
        '
        'Undo_Toolbar_Button
        '
        Me.Undo_Toolbar_Button.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Undo_Toolbar_Button.Image = My.Resources.Resources.undo_round_256_h
        Me.Undo_Toolbar_Button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Undo_Toolbar_Button.Name = "Undo_Toolbar_Button"
        Me.Undo_Toolbar_Button.Size = New System.Drawing.Size(36, 36)
        Me.Undo_Toolbar_Button.Text = "Undo"
        '
        'Redo_Toolbar_Button
        '
        Me.Redo_Toolbar_Button.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Redo_Toolbar_Button.Image = My.Resources.Resources.redo_round_256_h
        Me.Redo_Toolbar_Button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Redo_Toolbar_Button.Name = "Redo_Toolbar_Button"
        Me.Redo_Toolbar_Button.Size = New System.Drawing.Size(36, 36)
        Me.Redo_Toolbar_Button.Text = "ToolStripButton2"
        Me.Redo_Toolbar_Button.ToolTipText = "Redo"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 39)
        '
        'FindRecipe_Toolbar_Button
        '
        Me.FindRecipe_Toolbar_Button.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FindRecipe_Toolbar_Button.Image = My.Resources.Resources.search1
        Me.FindRecipe_Toolbar_Button.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FindRecipe_Toolbar_Button.Name = "FindRecipe_Toolbar_Button"
        Me.FindRecipe_Toolbar_Button.Size = New System.Drawing.Size(36, 36)
        Me.FindRecipe_Toolbar_Button.Text = "ToolStripButton1"
        Me.FindRecipe_Toolbar_Button.ToolTipText = "Find Recipe"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'QuickRecipeToGo_Label_Toolbar
        '
        Me.QuickRecipeToGo_Label_Toolbar.Name = "QuickRecipeToGo_Label_Toolbar"
        Me.QuickRecipeToGo_Label_Toolbar.Size = New System.Drawing.Size(111, 36)
        Me.QuickRecipeToGo_Label_Toolbar.Text = "Quick Recipe To Go"
        Me.QuickRecipeToGo_Label_Toolbar.ToolTipText = "Quick Recipe Finder"
        '
        'QuickRecipeToGo_DropDownButton_Toolbar
        '
        Me.QuickRecipeToGo_DropDownButton_Toolbar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.QuickRecipeToGo_DropDownButton_Toolbar.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllRecipes_ToolStripMenuItem3, Me.AppetizersToolStripMenuItem, Me.DessertsToolStripMenuItem, Me.DrinksCocktailsToolStripMenuItem, Me.MainCoursesToolStripMenuItem, Me.OtherToolStripMenuItem, Me.PastryCakeToolStripMenuItem, Me.SaladsToolStripMenuItem, Me.SandwichesToolStripMenuItem, Me.SideDishToolStripMenuItem, Me.SoupsToolStripMenuItem, Me.VegetarianToolStripMenuItem})
        Me.QuickRecipeToGo_DropDownButton_Toolbar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.QuickRecipeToGo_DropDownButton_Toolbar.Name = "QuickRecipeToGo_DropDownButton_Toolbar"
        Me.QuickRecipeToGo_DropDownButton_Toolbar.Size = New System.Drawing.Size(13, 36)
        Me.QuickRecipeToGo_DropDownButton_Toolbar.Text = "Quick Recipe To Go"
        '
        'AllRecipes_ToolStripMenuItem3
        '
        Me.AllRecipes_ToolStripMenuItem3.Name = "AllRecipes_ToolStripMenuItem3"
        Me.AllRecipes_ToolStripMenuItem3.Size = New System.Drawing.Size(160, 22)
        Me.AllRecipes_ToolStripMenuItem3.Text = "All"
        '
        'AppetizersToolStripMenuItem
        '
        Me.AppetizersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllAppetizers_ToolStripMenuItem, Me.AfricanAppetizers_ToolStripMenuItem, Me.CajunAppetizers_ToolStripMenuItem, Me.CaribbeanAppetizers_ToolStripMenuItem, Me.ChineseAppetizers_ToolStripMenuItem, Me.OtherEuropeanAppetizers_ToolStripMenuItem, Me.FrenchAppetizers_ToolStripMenuItem, Me.GeneralAppetizers_ToolStripMenuItem, Me.GreekAppetizers_ToolStripMenuItem, Me.GuyaneseToolStripMenuItem, Me.IndianAppetizers_ToolStripMenuItem, Me.ItalianAppetizers_ToolStripMenuItem, Me.JapaneseAppetizers_ToolStripMenuItem, Me.NorthAmericanAppetizers_ToolStripMenuItem, Me.MalaysianAppetizers_ToolStripMenuItem, Me.MediterraneanAppetizers_ToolStripMenuItem, Me.MexicanAppetizers_ToolStripMenuItem, Me.OtherOrientalAppetizers_ToolStripMenuItem, Me.PortugueseAppetizers_ToolStripMenuItem, Me.SeafoodAppetizers_ToolStripMenuItem, Me.SouthAmericanAppetizers_ToolStripMenuItem, Me.SouthAsianOtherAppetizers_ToolStripMenuItem, Me.ThaiAppetizers_ToolStripMenuItem, Me.VegetarianAppetizers_ToolStripMenuItem})
        Me.AppetizersToolStripMenuItem.Name = "AppetizersToolStripMenuItem"
        Me.AppetizersToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.AppetizersToolStripMenuItem.Text = "Appetizers"
        '
        'AllAppetizers_ToolStripMenuItem
        '
        Me.AllAppetizers_ToolStripMenuItem.Name = "AllAppetizers_ToolStripMenuItem"
        Me.AllAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.AllAppetizers_ToolStripMenuItem.Text = "All"
        '
        'AfricanAppetizers_ToolStripMenuItem
        '
        Me.AfricanAppetizers_ToolStripMenuItem.Name = "AfricanAppetizers_ToolStripMenuItem"
        Me.AfricanAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.AfricanAppetizers_ToolStripMenuItem.Text = "African"
        '
        'CajunAppetizers_ToolStripMenuItem
        '
        Me.CajunAppetizers_ToolStripMenuItem.Name = "CajunAppetizers_ToolStripMenuItem"
        Me.CajunAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.CajunAppetizers_ToolStripMenuItem.Text = "Cajun"
        '
        'CaribbeanAppetizers_ToolStripMenuItem
        '
        Me.CaribbeanAppetizers_ToolStripMenuItem.Name = "CaribbeanAppetizers_ToolStripMenuItem"
        Me.CaribbeanAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.CaribbeanAppetizers_ToolStripMenuItem.Text = "Caribbean/West Indian"
        '
        'ChineseAppetizers_ToolStripMenuItem
        '
        Me.ChineseAppetizers_ToolStripMenuItem.Name = "ChineseAppetizers_ToolStripMenuItem"
        Me.ChineseAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ChineseAppetizers_ToolStripMenuItem.Text = "Chinese"
        '
        'OtherEuropeanAppetizers_ToolStripMenuItem
        '
        Me.OtherEuropeanAppetizers_ToolStripMenuItem.Name = "OtherEuropeanAppetizers_ToolStripMenuItem"
        Me.OtherEuropeanAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.OtherEuropeanAppetizers_ToolStripMenuItem.Text = "European (other)"
        '
        'FrenchAppetizers_ToolStripMenuItem
        '
        Me.FrenchAppetizers_ToolStripMenuItem.Name = "FrenchAppetizers_ToolStripMenuItem"
        Me.FrenchAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.FrenchAppetizers_ToolStripMenuItem.Text = "French"
        '
        'GeneralAppetizers_ToolStripMenuItem
        '
        Me.GeneralAppetizers_ToolStripMenuItem.Name = "GeneralAppetizers_ToolStripMenuItem"
        Me.GeneralAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.GeneralAppetizers_ToolStripMenuItem.Text = "General"
        '
        'GreekAppetizers_ToolStripMenuItem
        '
        Me.GreekAppetizers_ToolStripMenuItem.Name = "GreekAppetizers_ToolStripMenuItem"
        Me.GreekAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.GreekAppetizers_ToolStripMenuItem.Text = "Greek"
        '
        'GuyaneseToolStripMenuItem
        '
        Me.GuyaneseToolStripMenuItem.Name = "GuyaneseToolStripMenuItem"
        Me.GuyaneseToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.GuyaneseToolStripMenuItem.Text = "Guyanese"
        '
        'IndianAppetizers_ToolStripMenuItem
        '
        Me.IndianAppetizers_ToolStripMenuItem.Name = "IndianAppetizers_ToolStripMenuItem"
        Me.IndianAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.IndianAppetizers_ToolStripMenuItem.Text = "Indian"
        '
        'ItalianAppetizers_ToolStripMenuItem
        '
        Me.ItalianAppetizers_ToolStripMenuItem.Name = "ItalianAppetizers_ToolStripMenuItem"
        Me.ItalianAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ItalianAppetizers_ToolStripMenuItem.Text = "Italian"
        '
        'JapaneseAppetizers_ToolStripMenuItem
        '
        Me.JapaneseAppetizers_ToolStripMenuItem.Name = "JapaneseAppetizers_ToolStripMenuItem"
        Me.JapaneseAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.JapaneseAppetizers_ToolStripMenuItem.Text = "Japanese"
        '
        'NorthAmericanAppetizers_ToolStripMenuItem
        '
        Me.NorthAmericanAppetizers_ToolStripMenuItem.Name = "NorthAmericanAppetizers_ToolStripMenuItem"
        Me.NorthAmericanAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.NorthAmericanAppetizers_ToolStripMenuItem.Text = "North American"
        '
        'MalaysianAppetizers_ToolStripMenuItem
        '
        Me.MalaysianAppetizers_ToolStripMenuItem.Name = "MalaysianAppetizers_ToolStripMenuItem"
        Me.MalaysianAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.MalaysianAppetizers_ToolStripMenuItem.Text = "Malaysian"
        '
        'MediterraneanAppetizers_ToolStripMenuItem
        '
        Me.MediterraneanAppetizers_ToolStripMenuItem.Name = "MediterraneanAppetizers_ToolStripMenuItem"
        Me.MediterraneanAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.MediterraneanAppetizers_ToolStripMenuItem.Text = "Mediterranean"
        '
        'MexicanAppetizers_ToolStripMenuItem
        '
        Me.MexicanAppetizers_ToolStripMenuItem.Name = "MexicanAppetizers_ToolStripMenuItem"
        Me.MexicanAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.MexicanAppetizers_ToolStripMenuItem.Text = "Mexican"
        '
        'OtherOrientalAppetizers_ToolStripMenuItem
        '
        Me.OtherOrientalAppetizers_ToolStripMenuItem.Name = "OtherOrientalAppetizers_ToolStripMenuItem"
        Me.OtherOrientalAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.OtherOrientalAppetizers_ToolStripMenuItem.Text = "Oriental (other)"
        '
        'PortugueseAppetizers_ToolStripMenuItem
        '
        Me.PortugueseAppetizers_ToolStripMenuItem.Name = "PortugueseAppetizers_ToolStripMenuItem"
        Me.PortugueseAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.PortugueseAppetizers_ToolStripMenuItem.Text = "Portuguese"
        '
        'SeafoodAppetizers_ToolStripMenuItem
        '
        Me.SeafoodAppetizers_ToolStripMenuItem.Name = "SeafoodAppetizers_ToolStripMenuItem"
        Me.SeafoodAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.SeafoodAppetizers_ToolStripMenuItem.Text = "Seafood"
        '
        'SouthAmericanAppetizers_ToolStripMenuItem
        '
        Me.SouthAmericanAppetizers_ToolStripMenuItem.Name = "SouthAmericanAppetizers_ToolStripMenuItem"
        Me.SouthAmericanAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.SouthAmericanAppetizers_ToolStripMenuItem.Text = "South American"
        '
        'SouthAsianOtherAppetizers_ToolStripMenuItem
        '
        Me.SouthAsianOtherAppetizers_ToolStripMenuItem.Name = "SouthAsianOtherAppetizers_ToolStripMenuItem"
        Me.SouthAsianOtherAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.SouthAsianOtherAppetizers_ToolStripMenuItem.Text = "South Asian (other)"
        '
        'ThaiAppetizers_ToolStripMenuItem
        '
        Me.ThaiAppetizers_ToolStripMenuItem.Name = "ThaiAppetizers_ToolStripMenuItem"
        Me.ThaiAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ThaiAppetizers_ToolStripMenuItem.Text = "Thai"
        '
        'VegetarianAppetizers_ToolStripMenuItem
        '
        Me.VegetarianAppetizers_ToolStripMenuItem.Name = "VegetarianAppetizers_ToolStripMenuItem"
        Me.VegetarianAppetizers_ToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.VegetarianAppetizers_ToolStripMenuItem.Text = "Vegetarian"
        '
    End Sub
End Class
