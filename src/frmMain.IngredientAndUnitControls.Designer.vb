Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents cboIngredient16 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient15 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient14 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient13 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient12 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient11 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient10 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient9 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient8 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient7 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient6 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient5 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient3 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboIngredient1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM22 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM21 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM20 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM19 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM18 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM17 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM16 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM15 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM14 As System.Windows.Forms.ComboBox
End Class
