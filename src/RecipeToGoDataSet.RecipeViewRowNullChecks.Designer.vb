Option Strict Off
Option Explicit On

Partial Public Class RecipeToGoDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class qryRecipeViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryRecipeView As qryRecipeViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSERVESNull()
            Me(Me.tableqryRecipeView.SERVESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_1Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.INGREDIENT_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_1Null()
            Me(Me.tableqryRecipeView.INGREDIENT_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_1Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.QTY_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_1Null()
            Me(Me.tableqryRecipeView.QTY_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM1Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.UOM1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM1Null()
            Me(Me.tableqryRecipeView.UOM1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE1Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.EXTRA_NOTE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE1Null()
            Me(Me.tableqryRecipeView.EXTRA_NOTE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_2Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.INGREDIENT_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_2Null()
            Me(Me.tableqryRecipeView.INGREDIENT_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_2Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.QTY_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_2Null()
            Me(Me.tableqryRecipeView.QTY_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM2Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.UOM2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM2Null()
            Me(Me.tableqryRecipeView.UOM2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE2Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.EXTRA_NOTE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE2Null()
            Me(Me.tableqryRecipeView.EXTRA_NOTE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_3Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.INGREDIENT_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_3Null()
            Me(Me.tableqryRecipeView.INGREDIENT_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_3Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.QTY_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_3Null()
            Me(Me.tableqryRecipeView.QTY_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM3Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.UOM3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM3Null()
            Me(Me.tableqryRecipeView.UOM3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE3Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.EXTRA_NOTE3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE3Null()
            Me(Me.tableqryRecipeView.EXTRA_NOTE3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_4Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.INGREDIENT_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_4Null()
            Me(Me.tableqryRecipeView.INGREDIENT_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_4Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.QTY_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_4Null()
            Me(Me.tableqryRecipeView.QTY_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM4Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.UOM4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM4Null()
            Me(Me.tableqryRecipeView.UOM4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE4Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.EXTRA_NOTE4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE4Null()
            Me(Me.tableqryRecipeView.EXTRA_NOTE4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_5Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.INGREDIENT_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_5Null()
            Me(Me.tableqryRecipeView.INGREDIENT_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_5Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.QTY_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_5Null()
            Me(Me.tableqryRecipeView.QTY_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM5Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.UOM5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM5Null()
            Me(Me.tableqryRecipeView.UOM5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE5Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.EXTRA_NOTE5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE5Null()
            Me(Me.tableqryRecipeView.EXTRA_NOTE5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_6Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.INGREDIENT_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_6Null()
            Me(Me.tableqryRecipeView.INGREDIENT_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_6Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.QTY_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_6Null()
            Me(Me.tableqryRecipeView.QTY_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM6Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.UOM6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM6Null()
            Me(Me.tableqryRecipeView.UOM6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE6Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.EXTRA_NOTE6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE6Null()
            Me(Me.tableqryRecipeView.EXTRA_NOTE6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_7Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.INGREDIENT_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_7Null()
            Me(Me.tableqryRecipeView.INGREDIENT_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_7Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.QTY_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_7Null()
            Me(Me.tableqryRecipeView.QTY_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM7Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.UOM7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM7Null()
            Me(Me.tableqryRecipeView.UOM7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE7Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.EXTRA_NOTE7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE7Null()
            Me(Me.tableqryRecipeView.EXTRA_NOTE7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_8Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.INGREDIENT_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_8Null()
            Me(Me.tableqryRecipeView.INGREDIENT_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_8Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.QTY_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_8Null()
            Me(Me.tableqryRecipeView.QTY_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM8Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.UOM8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM8Null()
            Me(Me.tableqryRecipeView.UOM8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE8Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.EXTRA_NOTE8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE8Null()
            Me(Me.tableqryRecipeView.EXTRA_NOTE8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_9Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.INGREDIENT_9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_9Null()
            Me(Me.tableqryRecipeView.INGREDIENT_9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_9Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.QTY_9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_9Null()
            Me(Me.tableqryRecipeView.QTY_9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM9Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.UOM9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM9Null()
            Me(Me.tableqryRecipeView.UOM9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE9Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.EXTRA_NOTE9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE9Null()
            Me(Me.tableqryRecipeView.EXTRA_NOTE9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_10Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.INGREDIENT_10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_10Null()
            Me(Me.tableqryRecipeView.INGREDIENT_10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_10Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.QTY_10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_10Null()
            Me(Me.tableqryRecipeView.QTY_10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM10Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.UOM10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM10Null()
            Me(Me.tableqryRecipeView.UOM10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE10Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.EXTRA_NOTE10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE10Null()
            Me(Me.tableqryRecipeView.EXTRA_NOTE10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_11Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.INGREDIENT_11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_11Null()
            Me(Me.tableqryRecipeView.INGREDIENT_11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_11Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.QTY_11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_11Null()
            Me(Me.tableqryRecipeView.QTY_11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM11Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.UOM11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM11Null()
            Me(Me.tableqryRecipeView.UOM11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE11Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.EXTRA_NOTE11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE11Null()
            Me(Me.tableqryRecipeView.EXTRA_NOTE11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_12Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.INGREDIENT_12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_12Null()
            Me(Me.tableqryRecipeView.INGREDIENT_12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_12Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.QTY_12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_12Null()
            Me(Me.tableqryRecipeView.QTY_12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM12Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.UOM12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM12Null()
            Me(Me.tableqryRecipeView.UOM12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE12Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.EXTRA_NOTE12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE12Null()
            Me(Me.tableqryRecipeView.EXTRA_NOTE12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_13Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.INGREDIENT_13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_13Null()
            Me(Me.tableqryRecipeView.INGREDIENT_13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_13Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.QTY_13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_13Null()
            Me(Me.tableqryRecipeView.QTY_13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM13Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.UOM13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM13Null()
            Me(Me.tableqryRecipeView.UOM13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE13Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.EXTRA_NOTE13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE13Null()
            Me(Me.tableqryRecipeView.EXTRA_NOTE13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_14Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.INGREDIENT_14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_14Null()
            Me(Me.tableqryRecipeView.INGREDIENT_14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_14Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.QTY_14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_14Null()
            Me(Me.tableqryRecipeView.QTY_14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM14Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.UOM14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM14Null()
            Me(Me.tableqryRecipeView.UOM14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE14Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.EXTRA_NOTE14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE14Null()
            Me(Me.tableqryRecipeView.EXTRA_NOTE14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_15Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.INGREDIENT_15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_15Null()
            Me(Me.tableqryRecipeView.INGREDIENT_15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_15Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.QTY_15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_15Null()
            Me(Me.tableqryRecipeView.QTY_15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM15Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.UOM15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM15Null()
            Me(Me.tableqryRecipeView.UOM15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE15Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.EXTRA_NOTE15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE15Null()
            Me(Me.tableqryRecipeView.EXTRA_NOTE15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_16Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.INGREDIENT_16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_16Null()
            Me(Me.tableqryRecipeView.INGREDIENT_16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_16Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.QTY_16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_16Null()
            Me(Me.tableqryRecipeView.QTY_16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM16Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.UOM16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM16Null()
            Me(Me.tableqryRecipeView.UOM16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE16Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.EXTRA_NOTE16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE16Null()
            Me(Me.tableqryRecipeView.EXTRA_NOTE16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_17Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.INGREDIENT_17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_17Null()
            Me(Me.tableqryRecipeView.INGREDIENT_17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_17Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.QTY_17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_17Null()
            Me(Me.tableqryRecipeView.QTY_17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM17Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.UOM17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM17Null()
            Me(Me.tableqryRecipeView.UOM17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE17Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.EXTRA_NOTE17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE17Null()
            Me(Me.tableqryRecipeView.EXTRA_NOTE17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_18Null() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.INGREDIENT_18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_18Null()
            Me(Me.tableqryRecipeView.INGREDIENT_18Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
