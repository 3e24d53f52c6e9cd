Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents cboUOM13 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM12 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM11 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM10 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM9 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM8 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM7 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM6 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM5 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM3 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboUOM1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty22 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty21 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty20 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty19 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty18 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty17 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty16 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty15 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty14 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty13 As System.Windows.Forms.ComboBox
    Friend WithEvents cboQty12 As System.Windows.Forms.ComboBox
End Class
