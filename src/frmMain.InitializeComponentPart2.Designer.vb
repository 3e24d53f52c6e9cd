Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim NOTELabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim RECIPE_TYPELabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim CATEGORYLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim PREP_TIMELabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        '
        'NOTELabel
        '
        NOTELabel.AutoSize = True
        NOTELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NOTELabel.Location = New System.Drawing.Point(36, 88)
        NOTELabel.Name = "NOTELabel"
        NOTELabel.Size = New System.Drawing.Size(68, 13)
        NOTELabel.TabIndex = 10
        NOTELabel.Text = "Comments:"
        '
        'RECIPE_TYPELabel
        '
        RECIPE_TYPELabel.AutoSize = True
        RECIPE_TYPELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RECIPE_TYPELabel.Location = New System.Drawing.Point(153, 52)
        RECIPE_TYPELabel.Name = "RECIPE_TYPELabel"
        RECIPE_TYPELabel.Size = New System.Drawing.Size(83, 13)
        RECIPE_TYPELabel.TabIndex = 8
        RECIPE_TYPELabel.Text = "Recipe Type:"
        '
        'CATEGORYLabel
        '
        CATEGORYLabel.AutoSize = True
        CATEGORYLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CATEGORYLabel.Location = New System.Drawing.Point(32, 52)
        CATEGORYLabel.Name = "CATEGORYLabel"
        CATEGORYLabel.Size = New System.Drawing.Size(105, 13)
        CATEGORYLabel.TabIndex = 6
        CATEGORYLabel.Text = "Recipe Category:"
        '
        'PREP_TIMELabel
        '
        PREP_TIMELabel.AutoSize = True
        PREP_TIMELabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PREP_TIMELabel.Location = New System.Drawing.Point(330, 52)
        PREP_TIMELabel.Name = "PREP_TIMELabel"
        PREP_TIMELabel.Size = New System.Drawing.Size(107, 13)
        PREP_TIMELabel.TabIndex = 4
        PREP_TIMELabel.Text = "Prep./Cook Time:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabHome)
        Me.TabControl1.Controls.Add(Me.TabRecipeEntry)
        Me.TabControl1.Controls.Add(Me.TabRecipeView)
        Me.TabControl1.Controls.Add(Me.TabRecipeList)
        Me.TabControl1.Controls.Add(Me.TabUnitOfMeasureConv)
        Me.TabControl1.Location = New System.Drawing.Point(5, 66)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(675, 658)
        Me.TabControl1.TabIndex = 11
        '
        'TabHome
        '
        Me.TabHome.Controls.Add(Me.GroupBox5)
        Me.TabHome.Controls.Add(Me.lblReturnedRecipes)
        Me.TabHome.Controls.Add(Me.GroupBox_TipsSponsors)
        Me.TabHome.Controls.Add(Me.GroupBox_MyIngredients)
        Me.TabHome.Controls.Add(Me.GroupBox_RecentRecipes)
        Me.TabHome.Controls.Add(Me.GroupBox_ReturnedRecipes)
        Me.TabHome.Location = New System.Drawing.Point(4, 22)
        Me.TabHome.Name = "TabHome"
        Me.TabHome.Padding = New System.Windows.Forms.Padding(3)
        Me.TabHome.Size = New System.Drawing.Size(667, 632)
        Me.TabHome.TabIndex = 0
        Me.TabHome.Text = "Home"
        Me.TabHome.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lstbox_MyFavouriteRecipes)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox5.Location = New System.Drawing.Point(16, 181)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(236, 121)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "My Favourite Recipes"
        '
        'lstbox_MyFavouriteRecipes
        '
        Me.lstbox_MyFavouriteRecipes.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstbox_MyFavouriteRecipes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstbox_MyFavouriteRecipes.ForeColor = System.Drawing.Color.Green
        Me.lstbox_MyFavouriteRecipes.FormattingEnabled = True
        Me.lstbox_MyFavouriteRecipes.ItemHeight = 15
        Me.lstbox_MyFavouriteRecipes.Location = New System.Drawing.Point(6, 19)
        Me.lstbox_MyFavouriteRecipes.Name = "lstbox_MyFavouriteRecipes"
        Me.lstbox_MyFavouriteRecipes.Size = New System.Drawing.Size(224, 94)
        Me.lstbox_MyFavouriteRecipes.Sorted = True
        Me.lstbox_MyFavouriteRecipes.TabIndex = 0
        '
        'lblReturnedRecipes
        '
        Me.lblReturnedRecipes.AutoSize = True
        Me.lblReturnedRecipes.BackColor = System.Drawing.Color.LightGray
        Me.lblReturnedRecipes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReturnedRecipes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblReturnedRecipes.Location = New System.Drawing.Point(418, 320)
        Me.lblReturnedRecipes.Name = "lblReturnedRecipes"
        Me.lblReturnedRecipes.Size = New System.Drawing.Size(0, 13)
        Me.lblReturnedRecipes.TabIndex = 4
        '
        'GroupBox_TipsSponsors
        '
        Me.GroupBox_TipsSponsors.Controls.Add(Me.wbTipsSponsors)
        Me.GroupBox_TipsSponsors.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_TipsSponsors.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox_TipsSponsors.Location = New System.Drawing.Point(16, 320)
        Me.GroupBox_TipsSponsors.Name = "GroupBox_TipsSponsors"
        Me.GroupBox_TipsSponsors.Size = New System.Drawing.Size(397, 306)
        Me.GroupBox_TipsSponsors.TabIndex = 2
        Me.GroupBox_TipsSponsors.TabStop = False
        Me.GroupBox_TipsSponsors.Text = "Tips/Sponsors "
        '
        'wbTipsSponsors
        '
        Me.wbTipsSponsors.Location = New System.Drawing.Point(18, 16)
        Me.wbTipsSponsors.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbTipsSponsors.Name = "wbTipsSponsors"
        Me.wbTipsSponsors.ScrollBarsEnabled = False
        Me.wbTipsSponsors.Size = New System.Drawing.Size(360, 282)
        Me.wbTipsSponsors.TabIndex = 3
        Me.wbTipsSponsors.Url = New System.Uri("http://www.kitchen-tips.example/index-app2.php", System.UriKind.Absolute)
        '
        'GroupBox_MyIngredients
        '
        Me.GroupBox_MyIngredients.Controls.Add(Me.cmdSaveIngredient_Pic)
        Me.GroupBox_MyIngredients.Controls.Add(Me.cmdSearchBuyIngredient)
        Me.GroupBox_MyIngredients.Controls.Add(Me.butLoadIngredientPic)
        Me.GroupBox_MyIngredients.Controls.Add(Me.lblIngredientPic)
        Me.GroupBox_MyIngredients.Controls.Add(Me.IngredientPic_PictureBox_Entry)
        Me.GroupBox_MyIngredients.Controls.Add(Me.Label7)
        Me.GroupBox_MyIngredients.Controls.Add(Me.cmdClearIngredients)
        Me.GroupBox_MyIngredients.Controls.Add(Me.cmdRetrieveRecipes)
        Me.GroupBox_MyIngredients.Controls.Add(Me.lblMyIngredients_ForRecipes)
        Me.GroupBox_MyIngredients.Controls.Add(Me.lstbx_MyIngredients)
        Me.GroupBox_MyIngredients.Controls.Add(Me.cmdAddIngredient)
        Me.GroupBox_MyIngredients.Controls.Add(Me.lblMyIngredients)
        Me.GroupBox_MyIngredients.Controls.Add(Me.cboMyIngredients)
        Me.GroupBox_MyIngredients.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_MyIngredients.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox_MyIngredients.Location = New System.Drawing.Point(259, 6)
        Me.GroupBox_MyIngredients.Name = "GroupBox_MyIngredients"
        Me.GroupBox_MyIngredients.Size = New System.Drawing.Size(397, 297)
        Me.GroupBox_MyIngredients.TabIndex = 1
        Me.GroupBox_MyIngredients.TabStop = False
        Me.GroupBox_MyIngredients.Text = "My Ingredients for Recipes"
        '
        'cmdSaveIngredient_Pic
        '
        Me.cmdSaveIngredient_Pic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveIngredient_Pic.ForeColor = System.Drawing.Color.Black
        Me.cmdSaveIngredient_Pic.Location = New System.Drawing.Point(6, 221)
        Me.cmdSaveIngredient_Pic.Name = "cmdSaveIngredient_Pic"
        Me.cmdSaveIngredient_Pic.Size = New System.Drawing.Size(60, 23)
        Me.cmdSaveIngredient_Pic.TabIndex = 12
        Me.cmdSaveIngredient_Pic.Text = "S&ave"
        Me.cmdSaveIngredient_Pic.UseVisualStyleBackColor = True
        '
        'cmdSearchBuyIngredient
        '
        Me.cmdSearchBuyIngredient.ForeColor = System.Drawing.Color.Green
        Me.cmdSearchBuyIngredient.Location = New System.Drawing.Point(24, 250)
        Me.cmdSearchBuyIngredient.Name = "cmdSearchBuyIngredient"
        Me.cmdSearchBuyIngredient.Size = New System.Drawing.Size(126, 35)
        Me.cmdSearchBuyIngredient.TabIndex = 11
        Me.cmdSearchBuyIngredient.Text = "&Search/Buy Ingredient Online"
        Me.cmdSearchBuyIngredient.UseVisualStyleBackColor = True
        '
        'butLoadIngredientPic
        '
        Me.butLoadIngredientPic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butLoadIngredientPic.ForeColor = System.Drawing.Color.Black
        Me.butLoadIngredientPic.Location = New System.Drawing.Point(81, 221)
        Me.butLoadIngredientPic.Name = "butLoadIngredientPic"
        Me.butLoadIngredientPic.Size = New System.Drawing.Size(85, 23)
        Me.butLoadIngredientPic.TabIndex = 10
        Me.butLoadIngredientPic.Text = "Load Picture..."
        Me.butLoadIngredientPic.UseVisualStyleBackColor = True
        '
        'lblIngredientPic
        '
        Me.lblIngredientPic.AutoSize = True
        Me.lblIngredientPic.ForeColor = System.Drawing.Color.Black
        Me.lblIngredientPic.Location = New System.Drawing.Point(3, 111)
        Me.lblIngredientPic.Name = "lblIngredientPic"
        Me.lblIngredientPic.Size = New System.Drawing.Size(112, 13)
        Me.lblIngredientPic.TabIndex = 9
        Me.lblIngredientPic.Text = "Ingredient Picture:"
        '
        'IngredientPic_PictureBox_Entry
        '
        Me.IngredientPic_PictureBox_Entry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IngredientPic_PictureBox_Entry.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.QryIngredientPicBindingSource, "Ingredient_Pic", True))
        Me.IngredientPic_PictureBox_Entry.Location = New System.Drawing.Point(6, 124)
        Me.IngredientPic_PictureBox_Entry.Name = "IngredientPic_PictureBox_Entry"
        Me.IngredientPic_PictureBox_Entry.Size = New System.Drawing.Size(159, 96)
        Me.IngredientPic_PictureBox_Entry.TabIndex = 8
        Me.IngredientPic_PictureBox_Entry.TabStop = False
        '
        'QryIngredientPicBindingSource
        '
        Me.QryIngredientPicBindingSource.DataMember = "qryIngredientPic"
        Me.QryIngredientPicBindingSource.DataSource = Me.RecipeToGoDataSet
        '
        'RecipeToGoDataSet
        '
        Me.RecipeToGoDataSet.DataSetName = "RecipeToGoDataSet"
        Me.RecipeToGoDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(180, 221)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(198, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Double click to remove ingredient"
        '
        'cmdClearIngredients
        '
        Me.cmdClearIngredients.ForeColor = System.Drawing.Color.Green
        Me.cmdClearIngredients.Location = New System.Drawing.Point(289, 250)
        Me.cmdClearIngredients.Name = "cmdClearIngredients"
        Me.cmdClearIngredients.Size = New System.Drawing.Size(82, 35)
        Me.cmdClearIngredients.TabIndex = 6
        Me.cmdClearIngredients.Text = "&Clear Ingredients"
        Me.cmdClearIngredients.UseVisualStyleBackColor = True
        '
        'cmdRetrieveRecipes
        '
        Me.cmdRetrieveRecipes.ForeColor = System.Drawing.Color.Green
        Me.cmdRetrieveRecipes.Location = New System.Drawing.Point(191, 251)
        Me.cmdRetrieveRecipes.Name = "cmdRetrieveRecipes"
        Me.cmdRetrieveRecipes.Size = New System.Drawing.Size(82, 35)
        Me.cmdRetrieveRecipes.TabIndex = 5
        Me.cmdRetrieveRecipes.Text = "&Get Recipes"
        Me.cmdRetrieveRecipes.UseVisualStyleBackColor = True
        '
        'lblMyIngredients_ForRecipes
        '
        Me.lblMyIngredients_ForRecipes.AutoSize = True
        Me.lblMyIngredients_ForRecipes.BackColor = System.Drawing.Color.LightGray
        Me.lblMyIngredients_ForRecipes.ForeColor = System.Drawing.Color.Black
        Me.lblMyIngredients_ForRecipes.Location = New System.Drawing.Point(172, 21)
        Me.lblMyIngredients_ForRecipes.Name = "lblMyIngredients_ForRecipes"
        Me.lblMyIngredients_ForRecipes.Size = New System.Drawing.Size(163, 13)
        Me.lblMyIngredients_ForRecipes.TabIndex = 4
        Me.lblMyIngredients_ForRecipes.Text = "My Ingredients for Recipes:"
        '
        'lstbx_MyIngredients
        '
        Me.lstbx_MyIngredients.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstbx_MyIngredients.FormattingEnabled = True
        Me.lstbx_MyIngredients.ItemHeight = 16
        Me.lstbx_MyIngredients.Location = New System.Drawing.Point(171, 37)
        Me.lstbx_MyIngredients.Name = "lstbx_MyIngredients"
        Me.lstbx_MyIngredients.Size = New System.Drawing.Size(220, 180)
        Me.lstbx_MyIngredients.TabIndex = 3
        '
        'cmdAddIngredient
        '
        Me.cmdAddIngredient.ForeColor = System.Drawing.Color.Green
        Me.cmdAddIngredient.Location = New System.Drawing.Point(31, 69)
        Me.cmdAddIngredient.Name = "cmdAddIngredient"
        Me.cmdAddIngredient.Size = New System.Drawing.Size(100, 35)
        Me.cmdAddIngredient.TabIndex = 2
        Me.cmdAddIngredient.Text = "&Add Ingredient>>"
        Me.cmdAddIngredient.UseVisualStyleBackColor = True
        '
        'lblMyIngredients
        '
        Me.lblMyIngredients.AutoSize = True
        Me.lblMyIngredients.BackColor = System.Drawing.Color.LightGray
        Me.lblMyIngredients.ForeColor = System.Drawing.Color.Black
        Me.lblMyIngredients.Location = New System.Drawing.Point(6, 21)
        Me.lblMyIngredients.Name = "lblMyIngredients"
        Me.lblMyIngredients.Size = New System.Drawing.Size(144, 13)
        Me.lblMyIngredients.TabIndex = 1
        Me.lblMyIngredients.Text = "Enter/Select Ingredient:"
        '
        'cboMyIngredients
        '
        Me.cboMyIngredients.DataSource = Me.QryJoinIngredientsBindingSource
        Me.cboMyIngredients.DisplayMember = "INGREDIENT_1"
        Me.cboMyIngredients.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMyIngredients.FormattingEnabled = True
        Me.cboMyIngredients.Location = New System.Drawing.Point(6, 37)
        Me.cboMyIngredients.Name = "cboMyIngredients"
        Me.cboMyIngredients.Size = New System.Drawing.Size(160, 21)
        Me.cboMyIngredients.TabIndex = 0
        '
        'QryJoinIngredientsBindingSource
        '
        Me.QryJoinIngredientsBindingSource.DataMember = "qryJoinIngredients"
        Me.QryJoinIngredientsBindingSource.DataSource = Me.RecipeToGoDataSet
        '
        'GroupBox_RecentRecipes
        '
        Me.GroupBox_RecentRecipes.Controls.Add(Me.Linklbl_LatestRecipe5)
        Me.GroupBox_RecentRecipes.Controls.Add(Me.Linklbl_LatestRecipe4)
        Me.GroupBox_RecentRecipes.Controls.Add(Me.Linklbl_LatestRecipe3)
        Me.GroupBox_RecentRecipes.Controls.Add(Me.Linklbl_LatestRecipe2)
        Me.GroupBox_RecentRecipes.Controls.Add(Me.Linklbl_LatestRecipe1)
        Me.GroupBox_RecentRecipes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_RecentRecipes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox_RecentRecipes.Location = New System.Drawing.Point(15, 6)
        Me.GroupBox_RecentRecipes.Name = "GroupBox_RecentRecipes"
        Me.GroupBox_RecentRecipes.Size = New System.Drawing.Size(238, 169)
        Me.GroupBox_RecentRecipes.TabIndex = 0
        Me.GroupBox_RecentRecipes.TabStop = False
        Me.GroupBox_RecentRecipes.Text = "Recently Viewed Recipes"
        '
        'Linklbl_LatestRecipe5
        '
        Me.Linklbl_LatestRecipe5.AutoEllipsis = True
        Me.Linklbl_LatestRecipe5.ForeColor = System.Drawing.Color.Green
        Me.Linklbl_LatestRecipe5.LinkColor = System.Drawing.Color.Green
        Me.Linklbl_LatestRecipe5.Location = New System.Drawing.Point(19, 140)
        Me.Linklbl_LatestRecipe5.Name = "Linklbl_LatestRecipe5"
        Me.Linklbl_LatestRecipe5.Size = New System.Drawing.Size(200, 20)
        Me.Linklbl_LatestRecipe5.TabIndex = 4
        Me.Linklbl_LatestRecipe5.TabStop = True
        Me.Linklbl_LatestRecipe5.Text = "_"
        '
        'Linklbl_LatestRecipe4
        '
        Me.Linklbl_LatestRecipe4.AutoEllipsis = True
        Me.Linklbl_LatestRecipe4.ForeColor = System.Drawing.Color.Green
        Me.Linklbl_LatestRecipe4.LinkColor = System.Drawing.Color.Green
        Me.Linklbl_LatestRecipe4.Location = New System.Drawing.Point(19, 111)
        Me.Linklbl_LatestRecipe4.Name = "Linklbl_LatestRecipe4"
        Me.Linklbl_LatestRecipe4.Size = New System.Drawing.Size(200, 20)
        Me.Linklbl_LatestRecipe4.TabIndex = 3
        Me.Linklbl_LatestRecipe4.TabStop = True
        Me.Linklbl_LatestRecipe4.Text = "_"
        '
        'Linklbl_LatestRecipe3
        '
        Me.Linklbl_LatestRecipe3.AutoEllipsis = True
        Me.Linklbl_LatestRecipe3.ForeColor = System.Drawing.Color.Green
        Me.Linklbl_LatestRecipe3.LinkColor = System.Drawing.Color.Green
        Me.Linklbl_LatestRecipe3.Location = New System.Drawing.Point(19, 80)
        Me.Linklbl_LatestRecipe3.Name = "Linklbl_LatestRecipe3"
        Me.Linklbl_LatestRecipe3.Size = New System.Drawing.Size(200, 20)
        Me.Linklbl_LatestRecipe3.TabIndex = 2
        Me.Linklbl_LatestRecipe3.TabStop = True
        Me.Linklbl_LatestRecipe3.Text = "_"
        '
        'Linklbl_LatestRecipe2
        '
        Me.Linklbl_LatestRecipe2.AutoEllipsis = True
        Me.Linklbl_LatestRecipe2.ForeColor = System.Drawing.Color.Green
        Me.Linklbl_LatestRecipe2.LinkColor = System.Drawing.Color.Green
        Me.Linklbl_LatestRecipe2.Location = New System.Drawing.Point(19, 50)
        Me.Linklbl_LatestRecipe2.Name = "Linklbl_LatestRecipe2"
        Me.Linklbl_LatestRecipe2.Size = New System.Drawing.Size(200, 20)
        Me.Linklbl_LatestRecipe2.TabIndex = 1
        Me.Linklbl_LatestRecipe2.TabStop = True
        Me.Linklbl_LatestRecipe2.Text = "_"
        '
        'Linklbl_LatestRecipe1
        '
        Me.Linklbl_LatestRecipe1.AutoEllipsis = True
        Me.Linklbl_LatestRecipe1.ForeColor = System.Drawing.Color.Green
        Me.Linklbl_LatestRecipe1.LinkColor = System.Drawing.Color.Green
        Me.Linklbl_LatestRecipe1.Location = New System.Drawing.Point(19, 21)
        Me.Linklbl_LatestRecipe1.Name = "Linklbl_LatestRecipe1"
        Me.Linklbl_LatestRecipe1.Size = New System.Drawing.Size(200, 20)
        Me.Linklbl_LatestRecipe1.TabIndex = 0
        Me.Linklbl_LatestRecipe1.TabStop = True
        Me.Linklbl_LatestRecipe1.Text = "_"
        '
        'GroupBox_ReturnedRecipes
        '
        Me.GroupBox_ReturnedRecipes.Controls.Add(Me.lstbox_ReturnedRecipes)
        Me.GroupBox_ReturnedRecipes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_ReturnedRecipes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox_ReturnedRecipes.Location = New System.Drawing.Point(417, 321)
        Me.GroupBox_ReturnedRecipes.Name = "GroupBox_ReturnedRecipes"
        Me.GroupBox_ReturnedRecipes.Size = New System.Drawing.Size(238, 305)
        Me.GroupBox_ReturnedRecipes.TabIndex = 5
        Me.GroupBox_ReturnedRecipes.TabStop = False
        Me.GroupBox_ReturnedRecipes.Text = "Returned Available Recipes:"
        '
        'lstbox_ReturnedRecipes
        '
        Me.lstbox_ReturnedRecipes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstbox_ReturnedRecipes.ForeColor = System.Drawing.Color.Green
        Me.lstbox_ReturnedRecipes.FormattingEnabled = True
        Me.lstbox_ReturnedRecipes.ItemHeight = 16
        Me.lstbox_ReturnedRecipes.Location = New System.Drawing.Point(4, 19)
        Me.lstbox_ReturnedRecipes.Name = "lstbox_ReturnedRecipes"
        Me.lstbox_ReturnedRecipes.Size = New System.Drawing.Size(231, 276)
        Me.lstbox_ReturnedRecipes.Sorted = True
        Me.lstbox_ReturnedRecipes.TabIndex = 3
        '
        'TabRecipeEntry
        '
        Me.TabRecipeEntry.Controls.Add(Me.txtRecipeID)
        Me.TabRecipeEntry.Controls.Add(Me.lblID)
        Me.TabRecipeEntry.Controls.Add(Me.chkBx_AFavourite)
        Me.TabRecipeEntry.Controls.Add(Me.Label4)
        Me.TabRecipeEntry.Controls.Add(Me.Panel_Ingredients_Directions)
        Me.TabRecipeEntry.Controls.Add(Me.lblRecipe_Picture)
        Me.TabRecipeEntry.Controls.Add(Me.lblComments)
        Me.TabRecipeEntry.Controls.Add(Me.RtxtComments_Entry)
        Me.TabRecipeEntry.Controls.Add(Me.txtPrep_Time_Entry)
        Me.TabRecipeEntry.Controls.Add(Me.txtServes_Entry)
        Me.TabRecipeEntry.Controls.Add(Me.txtRecipe_Title_Entry)
        Me.TabRecipeEntry.Controls.Add(Me.lblPreparation_Time)
        Me.TabRecipeEntry.Controls.Add(Me.lblServes)
        Me.TabRecipeEntry.Controls.Add(Me.cboRecipe_Type_Entry)
        Me.TabRecipeEntry.Controls.Add(Me.lblRecipe_Type)
        Me.TabRecipeEntry.Controls.Add(Me.lblRecipe_Category)
        Me.TabRecipeEntry.Controls.Add(Me.cboRecipe_Category_Entry)
        Me.TabRecipeEntry.Controls.Add(Me.lblRecipe_Title)
        Me.TabRecipeEntry.Controls.Add(Me.butLoadPicture)
        Me.TabRecipeEntry.Controls.Add(Me.RecipePic_PictureBox_Entry)
        Me.TabRecipeEntry.Location = New System.Drawing.Point(4, 22)
        Me.TabRecipeEntry.Name = "TabRecipeEntry"
        Me.TabRecipeEntry.Padding = New System.Windows.Forms.Padding(3)
        Me.TabRecipeEntry.Size = New System.Drawing.Size(667, 632)
        Me.TabRecipeEntry.TabIndex = 1
        Me.TabRecipeEntry.Text = "Recipe Entry/Edit"
        Me.TabRecipeEntry.UseVisualStyleBackColor = True
        '
        'txtRecipeID
        '
        Me.txtRecipeID.BackColor = System.Drawing.Color.LightGray
        Me.txtRecipeID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "RECIPE_ID", True))
        Me.txtRecipeID.Enabled = False
        Me.txtRecipeID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecipeID.Location = New System.Drawing.Point(524, 19)
        Me.txtRecipeID.Name = "txtRecipeID"
        Me.txtRecipeID.Size = New System.Drawing.Size(135, 21)
        Me.txtRecipeID.TabIndex = 22
        Me.txtRecipeID.TabStop = False
        '
        'TblRecipesBindingSource
        '
        Me.TblRecipesBindingSource.DataMember = "qryRecipeView"
        Me.TblRecipesBindingSource.DataSource = Me.RecipeToGoDataSet
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblID.Location = New System.Drawing.Point(523, 3)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(68, 13)
        Me.lblID.TabIndex = 21
        Me.lblID.Text = "Recipe ID:"
        '
        'chkBx_AFavourite
        '
        Me.chkBx_AFavourite.AutoSize = True
        Me.chkBx_AFavourite.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TblRecipesBindingSource, "FAVOURITE", True))
        Me.chkBx_AFavourite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBx_AFavourite.Location = New System.Drawing.Point(6, 211)
        Me.chkBx_AFavourite.Name = "chkBx_AFavourite"
        Me.chkBx_AFavourite.Size = New System.Drawing.Size(183, 17)
        Me.chkBx_AFavourite.TabIndex = 7
        Me.chkBx_AFavourite.Text = "A Favourite Recipe Of Mine"
        Me.chkBx_AFavourite.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(6, 248)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(260, 24)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Ingredients and Directions:"
        '
        'Panel_Ingredients_Directions
        '
        Me.Panel_Ingredients_Directions.AutoScroll = True
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient22)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient21)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient20)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient19)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient18)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient17)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient16)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient15)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient14)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient13)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient12)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient11)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient10)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient9)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient8)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient7)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient6)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient5)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient4)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient3)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient2)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboIngredient1)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM22)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM21)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM20)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM19)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM18)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM17)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM16)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM15)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM14)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM13)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM12)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM11)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM10)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM9)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM8)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM7)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM6)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM5)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM4)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM3)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM2)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboUOM1)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty22)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty21)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty20)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty19)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty18)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty17)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty16)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty15)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty14)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty13)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty12)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty11)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty10)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty9)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty8)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty7)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty6)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty5)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty4)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty3)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty2)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.cboQty1)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote22)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote21)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote20)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote19)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote18)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.RtxtDirections_Entry)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote17)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote16)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote15)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote14)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote13)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote12)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote10)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote9)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote8)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote7)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote6)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote11)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote5)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote4)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote3)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote2)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.txtExtraNote1)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.Label6)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.Label5)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.Label3)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.Label2)
        Me.Panel_Ingredients_Directions.Controls.Add(Me.Label1)
        Me.Panel_Ingredients_Directions.Location = New System.Drawing.Point(6, 275)
        Me.Panel_Ingredients_Directions.Name = "Panel_Ingredients_Directions"
        Me.Panel_Ingredients_Directions.Size = New System.Drawing.Size(655, 346)
        Me.Panel_Ingredients_Directions.TabIndex = 17
        '
        'cboIngredient22
        '
        Me.cboIngredient22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_22", True))
        Me.cboIngredient22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient22.FormattingEnabled = True
        Me.cboIngredient22.Location = New System.Drawing.Point(5, 566)
        Me.cboIngredient22.MaxLength = 50
        Me.cboIngredient22.Name = "cboIngredient22"
        Me.cboIngredient22.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient22.TabIndex = 118
        '
        'cboIngredient21
        '
        Me.cboIngredient21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_21", True))
        Me.cboIngredient21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient21.FormattingEnabled = True
        Me.cboIngredient21.Location = New System.Drawing.Point(5, 541)
        Me.cboIngredient21.MaxLength = 50
        Me.cboIngredient21.Name = "cboIngredient21"
        Me.cboIngredient21.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient21.TabIndex = 117
        '
        'cboIngredient20
        '
        Me.cboIngredient20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_20", True))
        Me.cboIngredient20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient20.FormattingEnabled = True
        Me.cboIngredient20.Location = New System.Drawing.Point(5, 516)
        Me.cboIngredient20.MaxLength = 50
        Me.cboIngredient20.Name = "cboIngredient20"
        Me.cboIngredient20.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient20.TabIndex = 116
        '
        'cboIngredient19
        '
        Me.cboIngredient19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_19", True))
        Me.cboIngredient19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient19.FormattingEnabled = True
        Me.cboIngredient19.Location = New System.Drawing.Point(5, 488)
        Me.cboIngredient19.MaxLength = 50
        Me.cboIngredient19.Name = "cboIngredient19"
        Me.cboIngredient19.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient19.TabIndex = 115
        '
        'cboIngredient18
        '
        Me.cboIngredient18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_18", True))
        Me.cboIngredient18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient18.FormattingEnabled = True
        Me.cboIngredient18.Location = New System.Drawing.Point(5, 464)
        Me.cboIngredient18.MaxLength = 50
        Me.cboIngredient18.Name = "cboIngredient18"
        Me.cboIngredient18.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient18.TabIndex = 114
        '
        'cboIngredient17
        '
        Me.cboIngredient17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_17", True))
        Me.cboIngredient17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient17.FormattingEnabled = True
        Me.cboIngredient17.Location = New System.Drawing.Point(5, 436)
        Me.cboIngredient17.MaxLength = 50
        Me.cboIngredient17.Name = "cboIngredient17"
        Me.cboIngredient17.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient17.TabIndex = 113
        '
        'cboIngredient16
        '
        Me.cboIngredient16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_16", True))
        Me.cboIngredient16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient16.FormattingEnabled = True
        Me.cboIngredient16.Location = New System.Drawing.Point(5, 411)
        Me.cboIngredient16.MaxLength = 50
        Me.cboIngredient16.Name = "cboIngredient16"
        Me.cboIngredient16.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient16.TabIndex = 112
        '
        'cboIngredient15
        '
        Me.cboIngredient15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_15", True))
        Me.cboIngredient15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient15.FormattingEnabled = True
        Me.cboIngredient15.Location = New System.Drawing.Point(5, 385)
        Me.cboIngredient15.MaxLength = 50
        Me.cboIngredient15.Name = "cboIngredient15"
        Me.cboIngredient15.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient15.TabIndex = 111
        '
        'cboIngredient14
        '
        Me.cboIngredient14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_14", True))
        Me.cboIngredient14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient14.FormattingEnabled = True
        Me.cboIngredient14.Location = New System.Drawing.Point(5, 358)
        Me.cboIngredient14.MaxLength = 50
        Me.cboIngredient14.Name = "cboIngredient14"
        Me.cboIngredient14.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient14.TabIndex = 110
        '
        'cboIngredient13
        '
        Me.cboIngredient13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_13", True))
        Me.cboIngredient13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient13.FormattingEnabled = True
        Me.cboIngredient13.Location = New System.Drawing.Point(5, 333)
        Me.cboIngredient13.MaxLength = 50
        Me.cboIngredient13.Name = "cboIngredient13"
        Me.cboIngredient13.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient13.TabIndex = 109
        '
        'cboIngredient12
        '
        Me.cboIngredient12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_12", True))
        Me.cboIngredient12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient12.FormattingEnabled = True
        Me.cboIngredient12.Location = New System.Drawing.Point(5, 307)
        Me.cboIngredient12.MaxLength = 50
        Me.cboIngredient12.Name = "cboIngredient12"
        Me.cboIngredient12.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient12.TabIndex = 108
        '
        'cboIngredient11
        '
        Me.cboIngredient11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_11", True))
        Me.cboIngredient11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient11.FormattingEnabled = True
        Me.cboIngredient11.Location = New System.Drawing.Point(5, 282)
        Me.cboIngredient11.MaxLength = 50
        Me.cboIngredient11.Name = "cboIngredient11"
        Me.cboIngredient11.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient11.TabIndex = 107
        '
        'cboIngredient10
        '
        Me.cboIngredient10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_10", True))
        Me.cboIngredient10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient10.FormattingEnabled = True
        Me.cboIngredient10.Location = New System.Drawing.Point(5, 255)
        Me.cboIngredient10.MaxLength = 50
        Me.cboIngredient10.Name = "cboIngredient10"
        Me.cboIngredient10.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient10.TabIndex = 106
        '
        'cboIngredient9
        '
        Me.cboIngredient9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_9", True))
        Me.cboIngredient9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient9.FormattingEnabled = True
        Me.cboIngredient9.Location = New System.Drawing.Point(5, 231)
        Me.cboIngredient9.MaxLength = 50
        Me.cboIngredient9.Name = "cboIngredient9"
        Me.cboIngredient9.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient9.TabIndex = 105
        '
        'cboIngredient8
        '
        Me.cboIngredient8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_8", True))
        Me.cboIngredient8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient8.FormattingEnabled = True
        Me.cboIngredient8.Location = New System.Drawing.Point(5, 204)
        Me.cboIngredient8.MaxLength = 50
        Me.cboIngredient8.Name = "cboIngredient8"
        Me.cboIngredient8.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient8.TabIndex = 104
        '
        'cboIngredient7
        '
        Me.cboIngredient7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_7", True))
        Me.cboIngredient7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient7.FormattingEnabled = True
        Me.cboIngredient7.Location = New System.Drawing.Point(5, 179)
        Me.cboIngredient7.MaxLength = 50
        Me.cboIngredient7.Name = "cboIngredient7"
        Me.cboIngredient7.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient7.TabIndex = 103
        '
        'cboIngredient6
        '
        Me.cboIngredient6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_6", True))
        Me.cboIngredient6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient6.FormattingEnabled = True
        Me.cboIngredient6.Location = New System.Drawing.Point(5, 152)
        Me.cboIngredient6.MaxLength = 50
        Me.cboIngredient6.Name = "cboIngredient6"
        Me.cboIngredient6.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient6.TabIndex = 102
        '
        'cboIngredient5
        '
        Me.cboIngredient5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_5", True))
        Me.cboIngredient5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient5.FormattingEnabled = True
        Me.cboIngredient5.Location = New System.Drawing.Point(5, 127)
        Me.cboIngredient5.MaxLength = 50
        Me.cboIngredient5.Name = "cboIngredient5"
        Me.cboIngredient5.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient5.TabIndex = 101
        '
        'cboIngredient4
        '
        Me.cboIngredient4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_4", True))
        Me.cboIngredient4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient4.FormattingEnabled = True
        Me.cboIngredient4.Location = New System.Drawing.Point(5, 100)
        Me.cboIngredient4.MaxLength = 50
        Me.cboIngredient4.Name = "cboIngredient4"
        Me.cboIngredient4.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient4.TabIndex = 100
        '
        'cboIngredient3
        '
        Me.cboIngredient3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_3", True))
        Me.cboIngredient3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient3.FormattingEnabled = True
        Me.cboIngredient3.Location = New System.Drawing.Point(5, 75)
        Me.cboIngredient3.MaxLength = 50
        Me.cboIngredient3.Name = "cboIngredient3"
        Me.cboIngredient3.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient3.TabIndex = 99
        '
        'cboIngredient2
        '
        Me.cboIngredient2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_2", True))
        Me.cboIngredient2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient2.FormattingEnabled = True
        Me.cboIngredient2.Location = New System.Drawing.Point(5, 49)
        Me.cboIngredient2.MaxLength = 50
        Me.cboIngredient2.Name = "cboIngredient2"
        Me.cboIngredient2.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient2.TabIndex = 98
        '
        'cboIngredient1
        '
        Me.cboIngredient1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_1", True))
        Me.cboIngredient1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboIngredient1.FormattingEnabled = True
        Me.cboIngredient1.Location = New System.Drawing.Point(5, 23)
        Me.cboIngredient1.MaxLength = 50
        Me.cboIngredient1.Name = "cboIngredient1"
        Me.cboIngredient1.Size = New System.Drawing.Size(152, 23)
        Me.cboIngredient1.TabIndex = 97
        '
        'cboUOM22
        '
        Me.cboUOM22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM22", True))
        Me.cboUOM22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM22.FormattingEnabled = True
        Me.cboUOM22.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM22.Location = New System.Drawing.Point(215, 566)
        Me.cboUOM22.MaxLength = 20
        Me.cboUOM22.Name = "cboUOM22"
        Me.cboUOM22.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM22.TabIndex = 94
        '
        'cboUOM21
        '
        Me.cboUOM21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM21", True))
        Me.cboUOM21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM21.FormattingEnabled = True
        Me.cboUOM21.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM21.Location = New System.Drawing.Point(215, 541)
        Me.cboUOM21.MaxLength = 20
        Me.cboUOM21.Name = "cboUOM21"
        Me.cboUOM21.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM21.TabIndex = 90
        '
        'cboUOM20
        '
        Me.cboUOM20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM20", True))
        Me.cboUOM20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM20.FormattingEnabled = True
        Me.cboUOM20.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM20.Location = New System.Drawing.Point(215, 516)
        Me.cboUOM20.MaxLength = 20
        Me.cboUOM20.Name = "cboUOM20"
        Me.cboUOM20.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM20.TabIndex = 86
        '
        'cboUOM19
        '
        Me.cboUOM19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM19", True))
        Me.cboUOM19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM19.FormattingEnabled = True
        Me.cboUOM19.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM19.Location = New System.Drawing.Point(215, 488)
        Me.cboUOM19.MaxLength = 20
        Me.cboUOM19.Name = "cboUOM19"
        Me.cboUOM19.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM19.TabIndex = 82
        '
        'cboUOM18
        '
        Me.cboUOM18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM18", True))
        Me.cboUOM18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM18.FormattingEnabled = True
        Me.cboUOM18.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM18.Location = New System.Drawing.Point(215, 464)
        Me.cboUOM18.MaxLength = 20
        Me.cboUOM18.Name = "cboUOM18"
        Me.cboUOM18.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM18.TabIndex = 78
        '
        'cboUOM17
        '
        Me.cboUOM17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM17", True))
        Me.cboUOM17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM17.FormattingEnabled = True
        Me.cboUOM17.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM17.Location = New System.Drawing.Point(215, 436)
        Me.cboUOM17.MaxLength = 20
        Me.cboUOM17.Name = "cboUOM17"
        Me.cboUOM17.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM17.TabIndex = 74
        '
        'cboUOM16
        '
        Me.cboUOM16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM16", True))
        Me.cboUOM16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM16.FormattingEnabled = True
        Me.cboUOM16.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM16.Location = New System.Drawing.Point(215, 411)
        Me.cboUOM16.MaxLength = 20
        Me.cboUOM16.Name = "cboUOM16"
        Me.cboUOM16.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM16.TabIndex = 70
        '
        'cboUOM15
        '
        Me.cboUOM15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM15", True))
        Me.cboUOM15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM15.FormattingEnabled = True
        Me.cboUOM15.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM15.Location = New System.Drawing.Point(215, 385)
        Me.cboUOM15.MaxLength = 20
        Me.cboUOM15.Name = "cboUOM15"
        Me.cboUOM15.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM15.TabIndex = 66
        '
        'cboUOM14
        '
        Me.cboUOM14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM14", True))
        Me.cboUOM14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM14.FormattingEnabled = True
        Me.cboUOM14.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM14.Location = New System.Drawing.Point(215, 358)
        Me.cboUOM14.MaxLength = 20
        Me.cboUOM14.Name = "cboUOM14"
        Me.cboUOM14.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM14.TabIndex = 62
        '
        'cboUOM13
        '
        Me.cboUOM13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM13", True))
        Me.cboUOM13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM13.FormattingEnabled = True
        Me.cboUOM13.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM13.Location = New System.Drawing.Point(215, 333)
        Me.cboUOM13.MaxLength = 20
        Me.cboUOM13.Name = "cboUOM13"
        Me.cboUOM13.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM13.TabIndex = 58
        '
        'cboUOM12
        '
        Me.cboUOM12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM12", True))
        Me.cboUOM12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM12.FormattingEnabled = True
        Me.cboUOM12.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM12.Location = New System.Drawing.Point(215, 307)
        Me.cboUOM12.MaxLength = 20
        Me.cboUOM12.Name = "cboUOM12"
        Me.cboUOM12.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM12.TabIndex = 54
        '
        'cboUOM11
        '
        Me.cboUOM11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM11", True))
        Me.cboUOM11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM11.FormattingEnabled = True
        Me.cboUOM11.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM11.Location = New System.Drawing.Point(215, 282)
        Me.cboUOM11.MaxLength = 20
        Me.cboUOM11.Name = "cboUOM11"
        Me.cboUOM11.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM11.TabIndex = 50
        '
        'cboUOM10
        '
        Me.cboUOM10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM10", True))
        Me.cboUOM10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM10.FormattingEnabled = True
        Me.cboUOM10.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM10.Location = New System.Drawing.Point(215, 255)
        Me.cboUOM10.MaxLength = 20
        Me.cboUOM10.Name = "cboUOM10"
        Me.cboUOM10.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM10.TabIndex = 46
        '
        'cboUOM9
        '
        Me.cboUOM9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM9", True))
        Me.cboUOM9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM9.FormattingEnabled = True
        Me.cboUOM9.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM9.Location = New System.Drawing.Point(215, 231)
        Me.cboUOM9.MaxLength = 20
        Me.cboUOM9.Name = "cboUOM9"
        Me.cboUOM9.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM9.TabIndex = 42
        '
        'cboUOM8
        '
        Me.cboUOM8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM8", True))
        Me.cboUOM8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM8.FormattingEnabled = True
        Me.cboUOM8.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM8.Location = New System.Drawing.Point(215, 204)
        Me.cboUOM8.MaxLength = 20
        Me.cboUOM8.Name = "cboUOM8"
        Me.cboUOM8.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM8.TabIndex = 38
        '
        'cboUOM7
        '
        Me.cboUOM7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM7", True))
        Me.cboUOM7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM7.FormattingEnabled = True
        Me.cboUOM7.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM7.Location = New System.Drawing.Point(215, 179)
        Me.cboUOM7.MaxLength = 20
        Me.cboUOM7.Name = "cboUOM7"
        Me.cboUOM7.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM7.TabIndex = 34
        '
        'cboUOM6
        '
        Me.cboUOM6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM6", True))
        Me.cboUOM6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM6.FormattingEnabled = True
        Me.cboUOM6.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM6.Location = New System.Drawing.Point(215, 152)
        Me.cboUOM6.MaxLength = 20
        Me.cboUOM6.Name = "cboUOM6"
        Me.cboUOM6.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM6.TabIndex = 30
        '
        'cboUOM5
        '
        Me.cboUOM5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM5", True))
        Me.cboUOM5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM5.FormattingEnabled = True
        Me.cboUOM5.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM5.Location = New System.Drawing.Point(215, 127)
        Me.cboUOM5.MaxLength = 20
        Me.cboUOM5.Name = "cboUOM5"
        Me.cboUOM5.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM5.TabIndex = 26
        '
        'cboUOM4
        '
        Me.cboUOM4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM4", True))
        Me.cboUOM4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM4.FormattingEnabled = True
        Me.cboUOM4.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM4.Location = New System.Drawing.Point(215, 100)
        Me.cboUOM4.MaxLength = 20
        Me.cboUOM4.Name = "cboUOM4"
        Me.cboUOM4.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM4.TabIndex = 22
        '
        'cboUOM3
        '
        Me.cboUOM3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM3", True))
        Me.cboUOM3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM3.FormattingEnabled = True
        Me.cboUOM3.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM3.Location = New System.Drawing.Point(215, 75)
        Me.cboUOM3.MaxLength = 20
        Me.cboUOM3.Name = "cboUOM3"
        Me.cboUOM3.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM3.TabIndex = 18
        '
        'cboUOM2
        '
        Me.cboUOM2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM2", True))
        Me.cboUOM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM2.FormattingEnabled = True
        Me.cboUOM2.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM2.Location = New System.Drawing.Point(215, 49)
        Me.cboUOM2.MaxLength = 20
        Me.cboUOM2.Name = "cboUOM2"
        Me.cboUOM2.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM2.TabIndex = 14
        '
        'cboUOM1
        '
        Me.cboUOM1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM1", True))
        Me.cboUOM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUOM1.FormattingEnabled = True
        Me.cboUOM1.Items.AddRange(New Object() {"can", "clove", "cup", "dram", "drop", "gallon", "gallon-UK", "gram", "halve", "kg", "large", "lb", "liter", "medium", "milliliter", "minim - US", "ounce", "ounce-UK", "package", "pint", "pint-UK", "quart", "quarter", "small", "tablespoon", "teaspoon"})
        Me.cboUOM1.Location = New System.Drawing.Point(215, 23)
        Me.cboUOM1.MaxLength = 20
        Me.cboUOM1.Name = "cboUOM1"
        Me.cboUOM1.Size = New System.Drawing.Size(94, 23)
        Me.cboUOM1.TabIndex = 10
        '
        'cboQty22
        '
        Me.cboQty22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_22", True))
        Me.cboQty22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty22.FormattingEnabled = True
        Me.cboQty22.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty22.Location = New System.Drawing.Point(159, 566)
        Me.cboQty22.MaxLength = 50
        Me.cboQty22.Name = "cboQty22"
        Me.cboQty22.Size = New System.Drawing.Size(54, 23)
        Me.cboQty22.TabIndex = 93
        '
        'cboQty21
        '
        Me.cboQty21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_21", True))
        Me.cboQty21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty21.FormattingEnabled = True
        Me.cboQty21.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty21.Location = New System.Drawing.Point(159, 541)
        Me.cboQty21.MaxLength = 50
        Me.cboQty21.Name = "cboQty21"
        Me.cboQty21.Size = New System.Drawing.Size(54, 23)
        Me.cboQty21.TabIndex = 89
        '
        'cboQty20
        '
        Me.cboQty20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_20", True))
        Me.cboQty20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty20.FormattingEnabled = True
        Me.cboQty20.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty20.Location = New System.Drawing.Point(159, 516)
        Me.cboQty20.MaxLength = 50
        Me.cboQty20.Name = "cboQty20"
        Me.cboQty20.Size = New System.Drawing.Size(54, 23)
        Me.cboQty20.TabIndex = 85
        '
        'cboQty19
        '
        Me.cboQty19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_19", True))
        Me.cboQty19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty19.FormattingEnabled = True
        Me.cboQty19.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty19.Location = New System.Drawing.Point(159, 488)
        Me.cboQty19.MaxLength = 50
        Me.cboQty19.Name = "cboQty19"
        Me.cboQty19.Size = New System.Drawing.Size(54, 23)
        Me.cboQty19.TabIndex = 81
        '
        'cboQty18
        '
        Me.cboQty18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_18", True))
        Me.cboQty18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty18.FormattingEnabled = True
        Me.cboQty18.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty18.Location = New System.Drawing.Point(159, 464)
        Me.cboQty18.MaxLength = 50
        Me.cboQty18.Name = "cboQty18"
        Me.cboQty18.Size = New System.Drawing.Size(54, 23)
        Me.cboQty18.TabIndex = 77
        '
        'cboQty17
        '
        Me.cboQty17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_17", True))
        Me.cboQty17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty17.FormattingEnabled = True
        Me.cboQty17.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty17.Location = New System.Drawing.Point(159, 436)
        Me.cboQty17.MaxLength = 50
        Me.cboQty17.Name = "cboQty17"
        Me.cboQty17.Size = New System.Drawing.Size(54, 23)
        Me.cboQty17.TabIndex = 73
        '
        'cboQty16
        '
        Me.cboQty16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_16", True))
        Me.cboQty16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty16.FormattingEnabled = True
        Me.cboQty16.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty16.Location = New System.Drawing.Point(159, 411)
        Me.cboQty16.MaxLength = 50
        Me.cboQty16.Name = "cboQty16"
        Me.cboQty16.Size = New System.Drawing.Size(54, 23)
        Me.cboQty16.TabIndex = 69
        '
        'cboQty15
        '
        Me.cboQty15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_15", True))
        Me.cboQty15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty15.FormattingEnabled = True
        Me.cboQty15.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty15.Location = New System.Drawing.Point(159, 385)
        Me.cboQty15.MaxLength = 50
        Me.cboQty15.Name = "cboQty15"
        Me.cboQty15.Size = New System.Drawing.Size(54, 23)
        Me.cboQty15.TabIndex = 65
        '
        'cboQty14
        '
        Me.cboQty14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_14", True))
        Me.cboQty14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty14.FormattingEnabled = True
        Me.cboQty14.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty14.Location = New System.Drawing.Point(159, 358)
        Me.cboQty14.MaxLength = 50
        Me.cboQty14.Name = "cboQty14"
        Me.cboQty14.Size = New System.Drawing.Size(54, 23)
        Me.cboQty14.TabIndex = 61
        '
        'cboQty13
        '
        Me.cboQty13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_13", True))
        Me.cboQty13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty13.FormattingEnabled = True
        Me.cboQty13.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty13.Location = New System.Drawing.Point(159, 333)
        Me.cboQty13.MaxLength = 50
        Me.cboQty13.Name = "cboQty13"
        Me.cboQty13.Size = New System.Drawing.Size(54, 23)
        Me.cboQty13.TabIndex = 57
        '
        'cboQty12
        '
        Me.cboQty12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_12", True))
        Me.cboQty12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty12.FormattingEnabled = True
        Me.cboQty12.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty12.Location = New System.Drawing.Point(159, 307)
        Me.cboQty12.MaxLength = 50
        Me.cboQty12.Name = "cboQty12"
        Me.cboQty12.Size = New System.Drawing.Size(54, 23)
        Me.cboQty12.TabIndex = 53
        '
        'cboQty11
        '
        Me.cboQty11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_11", True))
        Me.cboQty11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty11.FormattingEnabled = True
        Me.cboQty11.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty11.Location = New System.Drawing.Point(159, 282)
        Me.cboQty11.MaxLength = 50
        Me.cboQty11.Name = "cboQty11"
        Me.cboQty11.Size = New System.Drawing.Size(54, 23)
        Me.cboQty11.TabIndex = 49
        '
        'cboQty10
        '
        Me.cboQty10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_10", True))
        Me.cboQty10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty10.FormattingEnabled = True
        Me.cboQty10.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty10.Location = New System.Drawing.Point(159, 255)
        Me.cboQty10.MaxLength = 50
        Me.cboQty10.Name = "cboQty10"
        Me.cboQty10.Size = New System.Drawing.Size(54, 23)
        Me.cboQty10.TabIndex = 45
        '
        'cboQty9
        '
        Me.cboQty9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_9", True))
        Me.cboQty9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty9.FormattingEnabled = True
        Me.cboQty9.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty9.Location = New System.Drawing.Point(159, 231)
        Me.cboQty9.MaxLength = 50
        Me.cboQty9.Name = "cboQty9"
        Me.cboQty9.Size = New System.Drawing.Size(54, 23)
        Me.cboQty9.TabIndex = 41
        '
        'cboQty8
        '
        Me.cboQty8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_8", True))
        Me.cboQty8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty8.FormattingEnabled = True
        Me.cboQty8.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty8.Location = New System.Drawing.Point(159, 204)
        Me.cboQty8.MaxLength = 50
        Me.cboQty8.Name = "cboQty8"
        Me.cboQty8.Size = New System.Drawing.Size(54, 23)
        Me.cboQty8.TabIndex = 37
        '
        'cboQty7
        '
        Me.cboQty7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_7", True))
        Me.cboQty7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty7.FormattingEnabled = True
        Me.cboQty7.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty7.Location = New System.Drawing.Point(159, 179)
        Me.cboQty7.MaxLength = 50
        Me.cboQty7.Name = "cboQty7"
        Me.cboQty7.Size = New System.Drawing.Size(54, 23)
        Me.cboQty7.TabIndex = 33
        '
        'cboQty6
        '
        Me.cboQty6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_6", True))
        Me.cboQty6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty6.FormattingEnabled = True
        Me.cboQty6.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty6.Location = New System.Drawing.Point(159, 152)
        Me.cboQty6.MaxLength = 50
        Me.cboQty6.Name = "cboQty6"
        Me.cboQty6.Size = New System.Drawing.Size(54, 23)
        Me.cboQty6.TabIndex = 29
        '
        'cboQty5
        '
        Me.cboQty5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_5", True))
        Me.cboQty5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty5.FormattingEnabled = True
        Me.cboQty5.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty5.Location = New System.Drawing.Point(159, 127)
        Me.cboQty5.MaxLength = 50
        Me.cboQty5.Name = "cboQty5"
        Me.cboQty5.Size = New System.Drawing.Size(54, 23)
        Me.cboQty5.TabIndex = 25
        '
        'cboQty4
        '
        Me.cboQty4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_4", True))
        Me.cboQty4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty4.FormattingEnabled = True
        Me.cboQty4.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty4.Location = New System.Drawing.Point(159, 100)
        Me.cboQty4.MaxLength = 50
        Me.cboQty4.Name = "cboQty4"
        Me.cboQty4.Size = New System.Drawing.Size(54, 23)
        Me.cboQty4.TabIndex = 21
        '
        'cboQty3
        '
        Me.cboQty3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_3", True))
        Me.cboQty3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty3.FormattingEnabled = True
        Me.cboQty3.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty3.Location = New System.Drawing.Point(159, 75)
        Me.cboQty3.MaxLength = 50
        Me.cboQty3.Name = "cboQty3"
        Me.cboQty3.Size = New System.Drawing.Size(54, 23)
        Me.cboQty3.TabIndex = 17
        '
        'cboQty2
        '
        Me.cboQty2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_2", True))
        Me.cboQty2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty2.FormattingEnabled = True
        Me.cboQty2.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty2.Location = New System.Drawing.Point(159, 49)
        Me.cboQty2.MaxLength = 50
        Me.cboQty2.Name = "cboQty2"
        Me.cboQty2.Size = New System.Drawing.Size(54, 23)
        Me.cboQty2.TabIndex = 13
        '
        'cboQty1
        '
        Me.cboQty1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboQty1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_1", True))
        Me.cboQty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboQty1.FormattingEnabled = True
        Me.cboQty1.Items.AddRange(New Object() {"1/4", "1/2", "3/4", "1/3", "2/3", "1/5", "2/5", "3/5", "4/5", "1/8", "3/8", "5/8", "7/8"})
        Me.cboQty1.Location = New System.Drawing.Point(159, 23)
        Me.cboQty1.MaxLength = 50
        Me.cboQty1.Name = "cboQty1"
        Me.cboQty1.Size = New System.Drawing.Size(54, 23)
        Me.cboQty1.TabIndex = 9
        '
        'txtExtraNote22
        '
        Me.txtExtraNote22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE22", True))
        Me.txtExtraNote22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote22.Location = New System.Drawing.Point(311, 566)
        Me.txtExtraNote22.MaxLength = 50
        Me.txtExtraNote22.Name = "txtExtraNote22"
        Me.txtExtraNote22.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote22.TabIndex = 95
        '
        'txtExtraNote21
        '
        Me.txtExtraNote21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE21", True))
        Me.txtExtraNote21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote21.Location = New System.Drawing.Point(311, 541)
        Me.txtExtraNote21.MaxLength = 50
        Me.txtExtraNote21.Name = "txtExtraNote21"
        Me.txtExtraNote21.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote21.TabIndex = 91
        '
        'txtExtraNote20
        '
        Me.txtExtraNote20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE20", True))
        Me.txtExtraNote20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote20.Location = New System.Drawing.Point(311, 516)
        Me.txtExtraNote20.MaxLength = 50
        Me.txtExtraNote20.Name = "txtExtraNote20"
        Me.txtExtraNote20.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote20.TabIndex = 87
        '
        'txtExtraNote19
        '
        Me.txtExtraNote19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE19", True))
        Me.txtExtraNote19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote19.Location = New System.Drawing.Point(311, 488)
        Me.txtExtraNote19.MaxLength = 50
        Me.txtExtraNote19.Name = "txtExtraNote19"
        Me.txtExtraNote19.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote19.TabIndex = 83
        '
        'txtExtraNote18
        '
        Me.txtExtraNote18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE18", True))
        Me.txtExtraNote18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote18.Location = New System.Drawing.Point(311, 464)
        Me.txtExtraNote18.MaxLength = 50
        Me.txtExtraNote18.Name = "txtExtraNote18"
        Me.txtExtraNote18.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote18.TabIndex = 79
        '
        'RtxtDirections_Entry
        '
        Me.RtxtDirections_Entry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "DIRECTION_STEPS", True))
        Me.RtxtDirections_Entry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtxtDirections_Entry.Location = New System.Drawing.Point(432, 24)
        Me.RtxtDirections_Entry.Name = "RtxtDirections_Entry"
        Me.RtxtDirections_Entry.Size = New System.Drawing.Size(203, 306)
        Me.RtxtDirections_Entry.TabIndex = 96
        Me.RtxtDirections_Entry.Text = ""
        '
        'txtExtraNote17
        '
        Me.txtExtraNote17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE17", True))
        Me.txtExtraNote17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote17.Location = New System.Drawing.Point(311, 436)
        Me.txtExtraNote17.MaxLength = 50
        Me.txtExtraNote17.Name = "txtExtraNote17"
        Me.txtExtraNote17.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote17.TabIndex = 75
        '
        'txtExtraNote16
        '
        Me.txtExtraNote16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE16", True))
        Me.txtExtraNote16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote16.Location = New System.Drawing.Point(311, 411)
        Me.txtExtraNote16.MaxLength = 50
        Me.txtExtraNote16.Name = "txtExtraNote16"
        Me.txtExtraNote16.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote16.TabIndex = 71
        '
        'txtExtraNote15
        '
        Me.txtExtraNote15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE15", True))
        Me.txtExtraNote15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote15.Location = New System.Drawing.Point(311, 385)
        Me.txtExtraNote15.MaxLength = 50
        Me.txtExtraNote15.Name = "txtExtraNote15"
        Me.txtExtraNote15.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote15.TabIndex = 67
        '
        'txtExtraNote14
        '
        Me.txtExtraNote14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE14", True))
        Me.txtExtraNote14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote14.Location = New System.Drawing.Point(311, 358)
        Me.txtExtraNote14.MaxLength = 50
        Me.txtExtraNote14.Name = "txtExtraNote14"
        Me.txtExtraNote14.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote14.TabIndex = 63
        '
        'txtExtraNote13
        '
        Me.txtExtraNote13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE13", True))
        Me.txtExtraNote13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote13.Location = New System.Drawing.Point(311, 333)
        Me.txtExtraNote13.MaxLength = 50
        Me.txtExtraNote13.Name = "txtExtraNote13"
        Me.txtExtraNote13.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote13.TabIndex = 59
        '
        'txtExtraNote12
        '
        Me.txtExtraNote12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE12", True))
        Me.txtExtraNote12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote12.Location = New System.Drawing.Point(311, 307)
        Me.txtExtraNote12.MaxLength = 50
        Me.txtExtraNote12.Name = "txtExtraNote12"
        Me.txtExtraNote12.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote12.TabIndex = 55
        '
        'txtExtraNote10
        '
        Me.txtExtraNote10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE10", True))
        Me.txtExtraNote10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote10.Location = New System.Drawing.Point(311, 255)
        Me.txtExtraNote10.MaxLength = 50
        Me.txtExtraNote10.Name = "txtExtraNote10"
        Me.txtExtraNote10.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote10.TabIndex = 47
        '
        'txtExtraNote9
        '
        Me.txtExtraNote9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE9", True))
        Me.txtExtraNote9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote9.Location = New System.Drawing.Point(311, 231)
        Me.txtExtraNote9.MaxLength = 50
        Me.txtExtraNote9.Name = "txtExtraNote9"
        Me.txtExtraNote9.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote9.TabIndex = 43
        '
        'txtExtraNote8
        '
        Me.txtExtraNote8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE8", True))
        Me.txtExtraNote8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote8.Location = New System.Drawing.Point(311, 204)
        Me.txtExtraNote8.MaxLength = 50
        Me.txtExtraNote8.Name = "txtExtraNote8"
        Me.txtExtraNote8.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote8.TabIndex = 39
        '
        'txtExtraNote7
        '
        Me.txtExtraNote7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE7", True))
        Me.txtExtraNote7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote7.Location = New System.Drawing.Point(311, 179)
        Me.txtExtraNote7.MaxLength = 50
        Me.txtExtraNote7.Name = "txtExtraNote7"
        Me.txtExtraNote7.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote7.TabIndex = 35
        '
        'txtExtraNote6
        '
        Me.txtExtraNote6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE6", True))
        Me.txtExtraNote6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote6.Location = New System.Drawing.Point(311, 152)
        Me.txtExtraNote6.MaxLength = 50
        Me.txtExtraNote6.Name = "txtExtraNote6"
        Me.txtExtraNote6.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote6.TabIndex = 31
        '
        'txtExtraNote11
        '
        Me.txtExtraNote11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE11", True))
        Me.txtExtraNote11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote11.Location = New System.Drawing.Point(311, 282)
        Me.txtExtraNote11.MaxLength = 50
        Me.txtExtraNote11.Name = "txtExtraNote11"
        Me.txtExtraNote11.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote11.TabIndex = 51
        '
        'txtExtraNote5
        '
        Me.txtExtraNote5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE5", True))
        Me.txtExtraNote5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote5.Location = New System.Drawing.Point(311, 127)
        Me.txtExtraNote5.MaxLength = 50
        Me.txtExtraNote5.Name = "txtExtraNote5"
        Me.txtExtraNote5.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote5.TabIndex = 27
        '
        'txtExtraNote4
        '
        Me.txtExtraNote4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE4", True))
        Me.txtExtraNote4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote4.Location = New System.Drawing.Point(311, 100)
        Me.txtExtraNote4.MaxLength = 50
        Me.txtExtraNote4.Name = "txtExtraNote4"
        Me.txtExtraNote4.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote4.TabIndex = 23
        '
        'txtExtraNote3
        '
        Me.txtExtraNote3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE3", True))
        Me.txtExtraNote3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote3.Location = New System.Drawing.Point(311, 75)
        Me.txtExtraNote3.MaxLength = 50
        Me.txtExtraNote3.Name = "txtExtraNote3"
        Me.txtExtraNote3.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote3.TabIndex = 19
        '
        'txtExtraNote2
        '
        Me.txtExtraNote2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE2", True))
        Me.txtExtraNote2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote2.Location = New System.Drawing.Point(311, 49)
        Me.txtExtraNote2.MaxLength = 50
        Me.txtExtraNote2.Name = "txtExtraNote2"
        Me.txtExtraNote2.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote2.TabIndex = 15
        '
        'txtExtraNote1
        '
        Me.txtExtraNote1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE1", True))
        Me.txtExtraNote1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExtraNote1.Location = New System.Drawing.Point(311, 23)
        Me.txtExtraNote1.MaxLength = 50
        Me.txtExtraNote1.Name = "txtExtraNote1"
        Me.txtExtraNote1.Size = New System.Drawing.Size(117, 21)
        Me.txtExtraNote1.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(429, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Directions:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(311, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Extra Note:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(212, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Unit of Measure: "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(156, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Qty:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Ingredients:"
        '
        'lblRecipe_Picture
        '
        Me.lblRecipe_Picture.AutoSize = True
        Me.lblRecipe_Picture.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecipe_Picture.Location = New System.Drawing.Point(476, 108)
        Me.lblRecipe_Picture.Name = "lblRecipe_Picture"
        Me.lblRecipe_Picture.Size = New System.Drawing.Size(95, 13)
        Me.lblRecipe_Picture.TabIndex = 16
        Me.lblRecipe_Picture.Text = "Recipe Picture:"
        '
        'lblComments
        '
        Me.lblComments.AutoSize = True
        Me.lblComments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComments.Location = New System.Drawing.Point(7, 108)
        Me.lblComments.Name = "lblComments"
        Me.lblComments.Size = New System.Drawing.Size(68, 13)
        Me.lblComments.TabIndex = 15
        Me.lblComments.Text = "Comments:"
        '
        'RtxtComments_Entry
        '
        Me.RtxtComments_Entry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "NOTE", True))
        Me.RtxtComments_Entry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtxtComments_Entry.Location = New System.Drawing.Point(6, 124)
        Me.RtxtComments_Entry.Name = "RtxtComments_Entry"
        Me.RtxtComments_Entry.Size = New System.Drawing.Size(448, 81)
        Me.RtxtComments_Entry.TabIndex = 5
        Me.RtxtComments_Entry.Text = ""
        '
        'txtPrep_Time_Entry
        '
        Me.txtPrep_Time_Entry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EST_TIME", True))
        Me.txtPrep_Time_Entry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrep_Time_Entry.Location = New System.Drawing.Point(524, 67)
        Me.txtPrep_Time_Entry.Name = "txtPrep_Time_Entry"
        Me.txtPrep_Time_Entry.Size = New System.Drawing.Size(135, 21)
        Me.txtPrep_Time_Entry.TabIndex = 4
        '
        'txtServes_Entry
        '
        Me.txtServes_Entry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "SERVES", True))
        Me.txtServes_Entry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtServes_Entry.Location = New System.Drawing.Point(460, 67)
        Me.txtServes_Entry.Name = "txtServes_Entry"
        Me.txtServes_Entry.Size = New System.Drawing.Size(58, 21)
        Me.txtServes_Entry.TabIndex = 3
        '
        'txtRecipe_Title_Entry
        '
        Me.txtRecipe_Title_Entry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "RECIPE_TITLE", True))
        Me.txtRecipe_Title_Entry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecipe_Title_Entry.Location = New System.Drawing.Point(6, 19)
        Me.txtRecipe_Title_Entry.Name = "txtRecipe_Title_Entry"
        Me.txtRecipe_Title_Entry.Size = New System.Drawing.Size(512, 21)
        Me.txtRecipe_Title_Entry.TabIndex = 0
        '
        'lblPreparation_Time
        '
        Me.lblPreparation_Time.AutoSize = True
        Me.lblPreparation_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPreparation_Time.Location = New System.Drawing.Point(523, 49)
        Me.lblPreparation_Time.Name = "lblPreparation_Time"
        Me.lblPreparation_Time.Size = New System.Drawing.Size(107, 13)
        Me.lblPreparation_Time.TabIndex = 12
        Me.lblPreparation_Time.Text = "Prep./Cook Time:"
        '
        'lblServes
        '
        Me.lblServes.AutoSize = True
        Me.lblServes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblServes.Location = New System.Drawing.Point(457, 49)
        Me.lblServes.Name = "lblServes"
        Me.lblServes.Size = New System.Drawing.Size(50, 13)
        Me.lblServes.TabIndex = 10
        Me.lblServes.Text = "Serves:"
        '
        'cboRecipe_Type_Entry
        '
        Me.cboRecipe_Type_Entry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "RECIPE_TYPE", True))
        Me.cboRecipe_Type_Entry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRecipe_Type_Entry.FormattingEnabled = True
        Me.cboRecipe_Type_Entry.Items.AddRange(New Object() {"Appetizer", "Dessert", "Drink/Cocktail", "Main Course", "Other", "Salad", "Sandwich", "Pastry/Cake", "Side Dish", "Soup/Stock", "Vegetarian"})
        Me.cboRecipe_Type_Entry.Location = New System.Drawing.Point(253, 67)
        Me.cboRecipe_Type_Entry.Name = "cboRecipe_Type_Entry"
        Me.cboRecipe_Type_Entry.Size = New System.Drawing.Size(201, 23)
        Me.cboRecipe_Type_Entry.TabIndex = 2
        '
        'lblRecipe_Type
        '
        Me.lblRecipe_Type.AutoSize = True
        Me.lblRecipe_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecipe_Type.Location = New System.Drawing.Point(250, 49)
        Me.lblRecipe_Type.Name = "lblRecipe_Type"
        Me.lblRecipe_Type.Size = New System.Drawing.Size(83, 13)
        Me.lblRecipe_Type.TabIndex = 8
        Me.lblRecipe_Type.Text = "Recipe Type:"
        '
        'lblRecipe_Category
        '
        Me.lblRecipe_Category.AutoSize = True
        Me.lblRecipe_Category.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecipe_Category.Location = New System.Drawing.Point(7, 51)
        Me.lblRecipe_Category.Name = "lblRecipe_Category"
        Me.lblRecipe_Category.Size = New System.Drawing.Size(105, 13)
        Me.lblRecipe_Category.TabIndex = 7
        Me.lblRecipe_Category.Text = "Recipe Category:"
        '
        'cboRecipe_Category_Entry
        '
        Me.cboRecipe_Category_Entry.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cboRecipe_Category_Entry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "CATEGORY", True))
        Me.cboRecipe_Category_Entry.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRecipe_Category_Entry.FormattingEnabled = True
        Me.cboRecipe_Category_Entry.Items.AddRange(New Object() {"African", "Cajun", "Caribbean/West Indian", "Chinese", "European (other)", "French", "General", "Greek", "Guyanese", "Indian", "Italian", "Japanese", "North American", "Malaysian", "Mediterranean", "Mexican", "Oriental (other)", "Portuguese", "Seafood", "South American", "South Asian (other)", "Thai", "Vegetarian"})
        Me.cboRecipe_Category_Entry.Location = New System.Drawing.Point(6, 67)
        Me.cboRecipe_Category_Entry.Name = "cboRecipe_Category_Entry"
        Me.cboRecipe_Category_Entry.Size = New System.Drawing.Size(241, 23)
        Me.cboRecipe_Category_Entry.TabIndex = 1
        '
        'lblRecipe_Title
        '
        Me.lblRecipe_Title.AutoSize = True
        Me.lblRecipe_Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecipe_Title.Location = New System.Drawing.Point(7, 3)
        Me.lblRecipe_Title.Name = "lblRecipe_Title"
        Me.lblRecipe_Title.Size = New System.Drawing.Size(80, 13)
        Me.lblRecipe_Title.TabIndex = 5
        Me.lblRecipe_Title.Text = "Recipe Title:"
        '
        'butLoadPicture
        '
        Me.butLoadPicture.Location = New System.Drawing.Point(576, 98)
        Me.butLoadPicture.Name = "butLoadPicture"
        Me.butLoadPicture.Size = New System.Drawing.Size(85, 23)
        Me.butLoadPicture.TabIndex = 6
        Me.butLoadPicture.Text = "Load Picture..."
        Me.butLoadPicture.UseVisualStyleBackColor = True
        '
        'RecipePic_PictureBox_Entry
        '
        Me.RecipePic_PictureBox_Entry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecipePic_PictureBox_Entry.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.TblRecipesBindingSource, "RECIPE_PIC", True))
        Me.RecipePic_PictureBox_Entry.DataBindings("Image").FormattingEnabled = True
        Me.RecipePic_PictureBox_Entry.Location = New System.Drawing.Point(479, 124)
        Me.RecipePic_PictureBox_Entry.Name = "RecipePic_PictureBox_Entry"
        Me.RecipePic_PictureBox_Entry.Size = New System.Drawing.Size(182, 132)
        Me.RecipePic_PictureBox_Entry.TabIndex = 0
        Me.RecipePic_PictureBox_Entry.TabStop = False
        '
        'TabRecipeView
        '
        Me.TabRecipeView.AutoScroll = True
        Me.TabRecipeView.Controls.Add(Me.GroupBox2)
        Me.TabRecipeView.Controls.Add(Me.RtxtComments_View)
        Me.TabRecipeView.Controls.Add(Me.Directions_GroupBox)
        Me.TabRecipeView.Controls.Add(NOTELabel)
        Me.TabRecipeView.Controls.Add(RECIPE_TYPELabel)
        Me.TabRecipeView.Controls.Add(Me.lblRECIPE_TYPE_View)
        Me.TabRecipeView.Controls.Add(CATEGORYLabel)
        Me.TabRecipeView.Controls.Add(Me.lblCATEGORY_View)
        Me.TabRecipeView.Controls.Add(Me.SERVES_Label)
        Me.TabRecipeView.Controls.Add(PREP_TIMELabel)
    End Sub

End Class
