Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents NorthAmericanAppetizers_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MalaysianAppetizers_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediterraneanAppetizers_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MexicanAppetizers_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtherOrientalAppetizers_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortugueseAppetizers_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeafoodAppetizers_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SouthAmericanAppetizers_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SouthAsianOtherAppetizers_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThaiAppetizers_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VegetarianAppetizers_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DessertsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AfricanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CajunToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CaribbeanWestIndianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChineseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EuropeanotherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FrenchToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneralToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuyaneseToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalianToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JapaneseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NorthAmericanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MalaysianToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediterraneanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MexicanToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrientalotherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortugueseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SouthAmericanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SouthAsianotherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThaiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DrinksCocktailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainCoursesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
End Class
