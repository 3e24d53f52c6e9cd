Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents AfricanToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CajunToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CaribbeanWestIndianToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChineseToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EuropeanotherToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrenchToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneralToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreekToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuyaneseToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndianToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalianToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JapaneseToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NorthAmericanToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MalaysianToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediterraneanToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MexicanToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrientalotherToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortugueseToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeafoodToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SouthAmericanToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SouthAsianotherToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VegetarianToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PastryCakeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaladsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SandwichesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SideDishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoupsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VegetarianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TblRecipesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RecipeToGoDataSet As RecipeToGo1.RecipeToGoDataSet
    Friend WithEvents QryRecipeViewTableAdapter As RecipeToGo1.RecipeToGoDataSetTableAdapters.qryRecipeViewTableAdapter
    Friend WithEvents RecipeList_BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblRTG_RECIPE_MAINTableAdapter As RecipeToGo1.RecipeToGoDataSetTableAdapters.tblRTG_RECIPE_MAINTableAdapter
    Friend WithEvents QryJoinIngredientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RecipeToGoDataSet1 As RecipeToGo1.RecipeToGoDataSet
    Friend WithEvents QryJoinIngredientsTableAdapter As RecipeToGo1.RecipeToGoDataSetTableAdapters.qryJoinIngredientsTableAdapter
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
End Class
