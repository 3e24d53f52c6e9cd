Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabHome As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lstbox_MyFavouriteRecipes As System.Windows.Forms.ListBox
    Friend WithEvents lblReturnedRecipes As System.Windows.Forms.Label
    Friend WithEvents GroupBox_TipsSponsors As System.Windows.Forms.GroupBox
    Friend WithEvents wbTipsSponsors As System.Windows.Forms.WebBrowser
    Friend WithEvents GroupBox_MyIngredients As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSaveIngredient_Pic As System.Windows.Forms.Button
    Friend WithEvents cmdSearchBuyIngredient As System.Windows.Forms.Button
    Friend WithEvents butLoadIngredientPic As System.Windows.Forms.Button
    Friend WithEvents lblIngredientPic As System.Windows.Forms.Label
    Friend WithEvents IngredientPic_PictureBox_Entry As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmdClearIngredients As System.Windows.Forms.Button
    Friend WithEvents cmdRetrieveRecipes As System.Windows.Forms.Button
    Friend WithEvents lblMyIngredients_ForRecipes As System.Windows.Forms.Label
    Friend WithEvents lstbx_MyIngredients As System.Windows.Forms.ListBox
    Friend WithEvents cmdAddIngredient As System.Windows.Forms.Button
    Friend WithEvents lblMyIngredients As System.Windows.Forms.Label
    Friend WithEvents cboMyIngredients As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox_RecentRecipes As System.Windows.Forms.GroupBox
    Friend WithEvents Linklbl_LatestRecipe5 As System.Windows.Forms.LinkLabel
    Friend WithEvents Linklbl_LatestRecipe4 As System.Windows.Forms.LinkLabel
    Friend WithEvents Linklbl_LatestRecipe3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Linklbl_LatestRecipe2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Linklbl_LatestRecipe1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox_ReturnedRecipes As System.Windows.Forms.GroupBox
    Friend WithEvents lstbox_ReturnedRecipes As System.Windows.Forms.ListBox
    Friend WithEvents TabRecipeEntry As System.Windows.Forms.TabPage
    Friend WithEvents txtRecipeID As System.Windows.Forms.TextBox
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents chkBx_AFavourite As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel_Ingredients_Directions As System.Windows.Forms.Panel
    Friend WithEvents cboIngredient22 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient21 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient20 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient19 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient18 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient17 As System.Windows.Forms.ComboBox
End Class
