Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents QryIngredientPicBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QryIngredientPicTableAdapter As RecipeToGo1.RecipeToGoDataSetTableAdapters.qryIngredientPicTableAdapter
    Friend WithEvents QryMyFavouriteRecipesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QryMyFavouriteRecipesTableAdapter As RecipeToGo1.RecipeToGoDataSetTableAdapters.qryMyFavouriteRecipesTableAdapter
    Friend WithEvents QrySpecAllRecipeTypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QrySpecAllRecipeTypesTableAdapter As RecipeToGo1.RecipeToGoDataSetTableAdapters.qrySpecAllRecipeTypesTableAdapter
    Friend WithEvents qryRecipeCategoryType_BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QryRecipeCategoryTypeTableAdapter As RecipeToGo1.RecipeToGoDataSetTableAdapters.qryRecipeCategoryTypeTableAdapter
    Friend WithEvents TblIngredientPicBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblIngredient_PicTableAdapter As RecipeToGo1.RecipeToGoDataSetTableAdapters.tblIngredient_PicTableAdapter
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents QryAllIngredientsByRecipes As System.Windows.Forms.BindingSource
    Friend WithEvents QryAllIngredientsByRecipesTableAdapter As RecipeToGo1.RecipeToGoDataSetTableAdapters.qryAllIngredientsByRecipesTableAdapter
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents AddRecipeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroceryList_ToolbarButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroceryList_FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RECIPEIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RECIPETITLEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents CATEGORYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RECIPETYPEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SERVESDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ESTTIMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EditRecipeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
