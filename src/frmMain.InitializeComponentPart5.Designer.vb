Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'DessertsToolStripMenuItem
        '
        Me.DessertsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllToolStripMenuItem2, Me.AfricanToolStripMenuItem, Me.CajunToolStripMenuItem, Me.CaribbeanWestIndianToolStripMenuItem, Me.ChineseToolStripMenuItem, Me.EuropeanotherToolStripMenuItem, Me.FrenchToolStripMenuItem2, Me.GeneralToolStripMenuItem, Me.GreekToolStripMenuItem, Me.GuyaneseToolStripMenuItem1, Me.IndianToolStripMenuItem, Me.ItalianToolStripMenuItem2, Me.JapaneseToolStripMenuItem, Me.NorthAmericanToolStripMenuItem, Me.MalaysianToolStripMenuItem, Me.MediterraneanToolStripMenuItem, Me.MexicanToolStripMenuItem2, Me.OrientalotherToolStripMenuItem, Me.PortugueseToolStripMenuItem, Me.SouthAmericanToolStripMenuItem, Me.SouthAsianotherToolStripMenuItem, Me.ThaiToolStripMenuItem})
        Me.DessertsToolStripMenuItem.Name = "DessertsToolStripMenuItem"
        Me.DessertsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.DessertsToolStripMenuItem.Text = "Desserts"
        '
        'AllToolStripMenuItem2
        '
        Me.AllToolStripMenuItem2.Name = "AllToolStripMenuItem2"
        Me.AllToolStripMenuItem2.Size = New System.Drawing.Size(195, 22)
        Me.AllToolStripMenuItem2.Text = "All"
        '
        'AfricanToolStripMenuItem
        '
        Me.AfricanToolStripMenuItem.Name = "AfricanToolStripMenuItem"
        Me.AfricanToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.AfricanToolStripMenuItem.Text = "African"
        '
        'CajunToolStripMenuItem
        '
        Me.CajunToolStripMenuItem.Name = "CajunToolStripMenuItem"
        Me.CajunToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.CajunToolStripMenuItem.Text = "Cajun"
        '
        'CaribbeanWestIndianToolStripMenuItem
        '
        Me.CaribbeanWestIndianToolStripMenuItem.Name = "CaribbeanWestIndianToolStripMenuItem"
        Me.CaribbeanWestIndianToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.CaribbeanWestIndianToolStripMenuItem.Text = "Caribbean/West Indian"
        '
        'ChineseToolStripMenuItem
        '
        Me.ChineseToolStripMenuItem.Name = "ChineseToolStripMenuItem"
        Me.ChineseToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ChineseToolStripMenuItem.Text = "Chinese"
        '
        'EuropeanotherToolStripMenuItem
        '
        Me.EuropeanotherToolStripMenuItem.Name = "EuropeanotherToolStripMenuItem"
        Me.EuropeanotherToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.EuropeanotherToolStripMenuItem.Text = "European (other)"
        '
        'FrenchToolStripMenuItem2
        '
        Me.FrenchToolStripMenuItem2.Name = "FrenchToolStripMenuItem2"
        Me.FrenchToolStripMenuItem2.Size = New System.Drawing.Size(195, 22)
        Me.FrenchToolStripMenuItem2.Text = "French"
        '
        'GeneralToolStripMenuItem
        '
        Me.GeneralToolStripMenuItem.Name = "GeneralToolStripMenuItem"
        Me.GeneralToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.GeneralToolStripMenuItem.Text = "General"
        '
        'GreekToolStripMenuItem
        '
        Me.GreekToolStripMenuItem.Name = "GreekToolStripMenuItem"
        Me.GreekToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.GreekToolStripMenuItem.Text = "Greek"
        '
        'GuyaneseToolStripMenuItem1
        '
        Me.GuyaneseToolStripMenuItem1.Name = "GuyaneseToolStripMenuItem1"
        Me.GuyaneseToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.GuyaneseToolStripMenuItem1.Text = "Guyanese"
        '
        'IndianToolStripMenuItem
        '
        Me.IndianToolStripMenuItem.Name = "IndianToolStripMenuItem"
        Me.IndianToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.IndianToolStripMenuItem.Text = "Indian"
        '
        'ItalianToolStripMenuItem2
        '
        Me.ItalianToolStripMenuItem2.Name = "ItalianToolStripMenuItem2"
        Me.ItalianToolStripMenuItem2.Size = New System.Drawing.Size(195, 22)
        Me.ItalianToolStripMenuItem2.Text = "Italian"
        '
        'JapaneseToolStripMenuItem
        '
        Me.JapaneseToolStripMenuItem.Name = "JapaneseToolStripMenuItem"
        Me.JapaneseToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.JapaneseToolStripMenuItem.Text = "Japanese"
        '
        'NorthAmericanToolStripMenuItem
        '
        Me.NorthAmericanToolStripMenuItem.Name = "NorthAmericanToolStripMenuItem"
        Me.NorthAmericanToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.NorthAmericanToolStripMenuItem.Text = "North American"
        '
        'MalaysianToolStripMenuItem
        '
        Me.MalaysianToolStripMenuItem.Name = "MalaysianToolStripMenuItem"
        Me.MalaysianToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.MalaysianToolStripMenuItem.Text = "Malaysian"
        '
        'MediterraneanToolStripMenuItem
        '
        Me.MediterraneanToolStripMenuItem.Name = "MediterraneanToolStripMenuItem"
        Me.MediterraneanToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.MediterraneanToolStripMenuItem.Text = "Mediterranean"
        '
        'MexicanToolStripMenuItem2
        '
        Me.MexicanToolStripMenuItem2.Name = "MexicanToolStripMenuItem2"
        Me.MexicanToolStripMenuItem2.Size = New System.Drawing.Size(195, 22)
        Me.MexicanToolStripMenuItem2.Text = "Mexican"
        '
        'OrientalotherToolStripMenuItem
        '
        Me.OrientalotherToolStripMenuItem.Name = "OrientalotherToolStripMenuItem"
        Me.OrientalotherToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.OrientalotherToolStripMenuItem.Text = "Oriental (other)"
        '
        'PortugueseToolStripMenuItem
        '
        Me.PortugueseToolStripMenuItem.Name = "PortugueseToolStripMenuItem"
        Me.PortugueseToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.PortugueseToolStripMenuItem.Text = "Portuguese"
        '
        'SouthAmericanToolStripMenuItem
        '
        Me.SouthAmericanToolStripMenuItem.Name = "SouthAmericanToolStripMenuItem"
        Me.SouthAmericanToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.SouthAmericanToolStripMenuItem.Text = "South American"
        '
        'SouthAsianotherToolStripMenuItem
        '
        Me.SouthAsianotherToolStripMenuItem.Name = "SouthAsianotherToolStripMenuItem"
        Me.SouthAsianotherToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.SouthAsianotherToolStripMenuItem.Text = "South Asian (other)"
        '
        'ThaiToolStripMenuItem
        '
        Me.ThaiToolStripMenuItem.Name = "ThaiToolStripMenuItem"
        Me.ThaiToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ThaiToolStripMenuItem.Text = "Thai"
        '
        'DrinksCocktailsToolStripMenuItem
        '
        Me.DrinksCocktailsToolStripMenuItem.Name = "DrinksCocktailsToolStripMenuItem"
        Me.DrinksCocktailsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.DrinksCocktailsToolStripMenuItem.Text = "Drinks/Cocktails"
        '
        'MainCoursesToolStripMenuItem
        '
        Me.MainCoursesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllToolStripMenuItem1, Me.AfricanToolStripMenuItem1, Me.CajunToolStripMenuItem1, Me.CaribbeanWestIndianToolStripMenuItem1, Me.ChineseToolStripMenuItem1, Me.EuropeanotherToolStripMenuItem1, Me.FrenchToolStripMenuItem1, Me.GeneralToolStripMenuItem1, Me.GreekToolStripMenuItem1, Me.GuyaneseToolStripMenuItem2, Me.IndianToolStripMenuItem1, Me.ItalianToolStripMenuItem1, Me.JapaneseToolStripMenuItem1, Me.NorthAmericanToolStripMenuItem1, Me.MalaysianToolStripMenuItem1, Me.MediterraneanToolStripMenuItem1, Me.MexicanToolStripMenuItem1, Me.OrientalotherToolStripMenuItem1, Me.PortugueseToolStripMenuItem1, Me.SeafoodToolStripMenuItem1, Me.SouthAmericanToolStripMenuItem1, Me.SouthAsianotherToolStripMenuItem1, Me.ThaToolStripMenuItem, Me.VegetarianToolStripMenuItem2})
        Me.MainCoursesToolStripMenuItem.Name = "MainCoursesToolStripMenuItem"
        Me.MainCoursesToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.MainCoursesToolStripMenuItem.Text = "Main Courses"
        '
        'AllToolStripMenuItem1
        '
        Me.AllToolStripMenuItem1.Name = "AllToolStripMenuItem1"
        Me.AllToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.AllToolStripMenuItem1.Text = "All"
        '
        'AfricanToolStripMenuItem1
        '
        Me.AfricanToolStripMenuItem1.Name = "AfricanToolStripMenuItem1"
        Me.AfricanToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.AfricanToolStripMenuItem1.Text = "African"
        '
        'CajunToolStripMenuItem1
        '
        Me.CajunToolStripMenuItem1.Name = "CajunToolStripMenuItem1"
        Me.CajunToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.CajunToolStripMenuItem1.Text = "Cajun"
        '
        'CaribbeanWestIndianToolStripMenuItem1
        '
        Me.CaribbeanWestIndianToolStripMenuItem1.Name = "CaribbeanWestIndianToolStripMenuItem1"
        Me.CaribbeanWestIndianToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.CaribbeanWestIndianToolStripMenuItem1.Text = "Caribbean/West Indian"
        '
        'ChineseToolStripMenuItem1
        '
        Me.ChineseToolStripMenuItem1.Name = "ChineseToolStripMenuItem1"
        Me.ChineseToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.ChineseToolStripMenuItem1.Text = "Chinese"
        '
        'EuropeanotherToolStripMenuItem1
        '
        Me.EuropeanotherToolStripMenuItem1.Name = "EuropeanotherToolStripMenuItem1"
        Me.EuropeanotherToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.EuropeanotherToolStripMenuItem1.Text = "European (other)"
        '
        'FrenchToolStripMenuItem1
        '
        Me.FrenchToolStripMenuItem1.Name = "FrenchToolStripMenuItem1"
        Me.FrenchToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.FrenchToolStripMenuItem1.Text = "French"
        '
        'GeneralToolStripMenuItem1
        '
        Me.GeneralToolStripMenuItem1.Name = "GeneralToolStripMenuItem1"
        Me.GeneralToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.GeneralToolStripMenuItem1.Text = "General"
        '
        'GreekToolStripMenuItem1
        '
        Me.GreekToolStripMenuItem1.Name = "GreekToolStripMenuItem1"
        Me.GreekToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.GreekToolStripMenuItem1.Text = "Greek"
        '
        'GuyaneseToolStripMenuItem2
        '
        Me.GuyaneseToolStripMenuItem2.Name = "GuyaneseToolStripMenuItem2"
        Me.GuyaneseToolStripMenuItem2.Size = New System.Drawing.Size(195, 22)
        Me.GuyaneseToolStripMenuItem2.Text = "Guyanese"
        '
        'IndianToolStripMenuItem1
        '
        Me.IndianToolStripMenuItem1.Name = "IndianToolStripMenuItem1"
        Me.IndianToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.IndianToolStripMenuItem1.Text = "Indian"
        '
        'ItalianToolStripMenuItem1
        '
        Me.ItalianToolStripMenuItem1.Name = "ItalianToolStripMenuItem1"
        Me.ItalianToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.ItalianToolStripMenuItem1.Text = "Italian"
        '
        'JapaneseToolStripMenuItem1
        '
        Me.JapaneseToolStripMenuItem1.Name = "JapaneseToolStripMenuItem1"
        Me.JapaneseToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.JapaneseToolStripMenuItem1.Text = "Japanese"
        '
        'NorthAmericanToolStripMenuItem1
        '
        Me.NorthAmericanToolStripMenuItem1.Name = "NorthAmericanToolStripMenuItem1"
        Me.NorthAmericanToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.NorthAmericanToolStripMenuItem1.Text = "North American"
        '
        'MalaysianToolStripMenuItem1
        '
        Me.MalaysianToolStripMenuItem1.Name = "MalaysianToolStripMenuItem1"
        Me.MalaysianToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.MalaysianToolStripMenuItem1.Text = "Malaysian"
        '
        'MediterraneanToolStripMenuItem1
        '
        Me.MediterraneanToolStripMenuItem1.Name = "MediterraneanToolStripMenuItem1"
        Me.MediterraneanToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.MediterraneanToolStripMenuItem1.Text = "Mediterranean"
        '
        'MexicanToolStripMenuItem1
        '
        Me.MexicanToolStripMenuItem1.Name = "MexicanToolStripMenuItem1"
        Me.MexicanToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.MexicanToolStripMenuItem1.Text = "Mexican"
        '
        'OrientalotherToolStripMenuItem1
        '
        Me.OrientalotherToolStripMenuItem1.Name = "OrientalotherToolStripMenuItem1"
        Me.OrientalotherToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.OrientalotherToolStripMenuItem1.Text = "Oriental (other)"
        '
        'PortugueseToolStripMenuItem1
        '
        Me.PortugueseToolStripMenuItem1.Name = "PortugueseToolStripMenuItem1"
        Me.PortugueseToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.PortugueseToolStripMenuItem1.Text = "Portuguese"
        '
        'SeafoodToolStripMenuItem1
        '
        Me.SeafoodToolStripMenuItem1.Name = "SeafoodToolStripMenuItem1"
        Me.SeafoodToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.SeafoodToolStripMenuItem1.Text = "Seafood"
        '
        'SouthAmericanToolStripMenuItem1
        '
        Me.SouthAmericanToolStripMenuItem1.Name = "SouthAmericanToolStripMenuItem1"
        Me.SouthAmericanToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.SouthAmericanToolStripMenuItem1.Text = "South American"
        '
        'SouthAsianotherToolStripMenuItem1
        '
        Me.SouthAsianotherToolStripMenuItem1.Name = "SouthAsianotherToolStripMenuItem1"
        Me.SouthAsianotherToolStripMenuItem1.Size = New System.Drawing.Size(195, 22)
        Me.SouthAsianotherToolStripMenuItem1.Text = "South Asian (other)"
        '
        'ThaToolStripMenuItem
        '
        Me.ThaToolStripMenuItem.Name = "ThaToolStripMenuItem"
        Me.ThaToolStripMenuItem.Size = New System.Drawing.Size(195, 22)
        Me.ThaToolStripMenuItem.Text = "Thai"
        '
        'VegetarianToolStripMenuItem2
        '
        Me.VegetarianToolStripMenuItem2.Name = "VegetarianToolStripMenuItem2"
        Me.VegetarianToolStripMenuItem2.Size = New System.Drawing.Size(195, 22)
        Me.VegetarianToolStripMenuItem2.Text = "Vegetarian"
        '
        'OtherToolStripMenuItem
        '
        Me.OtherToolStripMenuItem.Name = "OtherToolStripMenuItem"
        Me.OtherToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.OtherToolStripMenuItem.Text = "Other"
        '
        'PastryCakeToolStripMenuItem
        '
        Me.PastryCakeToolStripMenuItem.Name = "PastryCakeToolStripMenuItem"
        Me.PastryCakeToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.PastryCakeToolStripMenuItem.Text = "Pastry/Cake"
        '
        'SaladsToolStripMenuItem
        '
        Me.SaladsToolStripMenuItem.Name = "SaladsToolStripMenuItem"
        Me.SaladsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.SaladsToolStripMenuItem.Text = "Salads"
        '
        'SandwichesToolStripMenuItem
        '
        Me.SandwichesToolStripMenuItem.Name = "SandwichesToolStripMenuItem"
        Me.SandwichesToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.SandwichesToolStripMenuItem.Text = "Sandwiches"
        '
        'SideDishToolStripMenuItem
        '
        Me.SideDishToolStripMenuItem.Name = "SideDishToolStripMenuItem"
        Me.SideDishToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.SideDishToolStripMenuItem.Text = "Side Dish"
        '
        'SoupsToolStripMenuItem
        '
        Me.SoupsToolStripMenuItem.Name = "SoupsToolStripMenuItem"
        Me.SoupsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.SoupsToolStripMenuItem.Text = "Soups/Stocks"
        '
        'VegetarianToolStripMenuItem
        '
        Me.VegetarianToolStripMenuItem.Name = "VegetarianToolStripMenuItem"
        Me.VegetarianToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.VegetarianToolStripMenuItem.Text = "Vegetarian"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 727)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(869, 22)
        Me.StatusStrip1.TabIndex = 15
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(10, 17)
        Me.ToolStripStatusLabel2.Text = "|"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(0, 17)
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'QryRecipeViewTableAdapter
        '
        Me.QryRecipeViewTableAdapter.ClearBeforeFill = True
        '
        'TblRTG_RECIPE_MAINTableAdapter
        '
        Me.TblRTG_RECIPE_MAINTableAdapter.ClearBeforeFill = True
        '
        'QryJoinIngredientsTableAdapter
        '
        Me.QryJoinIngredientsTableAdapter.ClearBeforeFill = True
        '
        'QryIngredientPicTableAdapter
        '
        Me.QryIngredientPicTableAdapter.ClearBeforeFill = True
        '
        'QryMyFavouriteRecipesBindingSource
        '
        Me.QryMyFavouriteRecipesBindingSource.DataMember = "qryMyFavouriteRecipes"
        Me.QryMyFavouriteRecipesBindingSource.DataSource = Me.RecipeToGoDataSet1
        '
        'QryMyFavouriteRecipesTableAdapter
        '
        Me.QryMyFavouriteRecipesTableAdapter.ClearBeforeFill = True
        '
        'QrySpecAllRecipeTypesBindingSource
        '
        Me.QrySpecAllRecipeTypesBindingSource.DataMember = "qrySpecAllRecipeTypes"
        Me.QrySpecAllRecipeTypesBindingSource.DataSource = Me.RecipeToGoDataSet
        '
        'QrySpecAllRecipeTypesTableAdapter
        '
        Me.QrySpecAllRecipeTypesTableAdapter.ClearBeforeFill = True
        '
        'qryRecipeCategoryType_BindingSource
        '
        Me.qryRecipeCategoryType_BindingSource.DataMember = "qryRecipeCategoryType"
        Me.qryRecipeCategoryType_BindingSource.DataSource = Me.RecipeToGoDataSet
        '
        'QryRecipeCategoryTypeTableAdapter
        '
        Me.QryRecipeCategoryTypeTableAdapter.ClearBeforeFill = True
        '
        'TblIngredientPicBindingSource
        '
        Me.TblIngredientPicBindingSource.DataMember = "tblIngredient_Pic"
        Me.TblIngredientPicBindingSource.DataSource = Me.RecipeToGoDataSet
        '
        'TblIngredient_PicTableAdapter
        '
        Me.TblIngredient_PicTableAdapter.ClearBeforeFill = True
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog1"
        '
        'QryAllIngredientsByRecipes
        '
        Me.QryAllIngredientsByRecipes.DataMember = "qryAllIngredientsByRecipes"
        Me.QryAllIngredientsByRecipes.DataSource = Me.RecipeToGoDataSet
        '
        'QryAllIngredientsByRecipesTableAdapter
        '
        Me.QryAllIngredientsByRecipesTableAdapter.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(869, 749)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recipe To Go - 1.0"
        Me.TabControl1.ResumeLayout(False)
        Me.TabHome.ResumeLayout(False)
        Me.TabHome.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox_TipsSponsors.ResumeLayout(False)
        Me.GroupBox_MyIngredients.ResumeLayout(False)
        Me.GroupBox_MyIngredients.PerformLayout()
        CType(Me.IngredientPic_PictureBox_Entry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QryIngredientPicBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecipeToGoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QryJoinIngredientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_RecentRecipes.ResumeLayout(False)
        Me.GroupBox_ReturnedRecipes.ResumeLayout(False)
        Me.TabRecipeEntry.ResumeLayout(False)
        Me.TabRecipeEntry.PerformLayout()
        CType(Me.TblRecipesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Ingredients_Directions.ResumeLayout(False)
        Me.Panel_Ingredients_Directions.PerformLayout()
        CType(Me.RecipePic_PictureBox_Entry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabRecipeView.ResumeLayout(False)
        Me.TabRecipeView.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Directions_GroupBox.ResumeLayout(False)
        CType(Me.RecipePic_PictureBox_View, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabRecipeList.ResumeLayout(False)
        Me.TabRecipeList.PerformLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.DataGridView_RecipeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecipeList_BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabUnitOfMeasureConv.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox_SelectOutput_VolMeasurement.ResumeLayout(False)
        Me.GroupBox_SelectInput_VolMeasurement.ResumeLayout(False)
        CType(Me.RecipeToGoDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.QryMyFavouriteRecipesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QrySpecAllRecipeTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qryRecipeCategoryType_BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblIngredientPicBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QryAllIngredientsByRecipes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
