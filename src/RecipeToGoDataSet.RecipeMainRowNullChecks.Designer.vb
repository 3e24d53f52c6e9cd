Partial Public Class RecipeToGoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblRTG_RECIPE_MAINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_9Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_9Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM9Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM9Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE9Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE9Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_10Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_10Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_10Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_10Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM10Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM10Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE10Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE10Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_11Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_11Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_11Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_11Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM11Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM11Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE11Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE11Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_12Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_12Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_12Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_12Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM12Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM12Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE12Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE12Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_13Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_13Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_13Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_13Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM13Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM13Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE13Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE13Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_14Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_14Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_14Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_14Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM14Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM14Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE14Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE14Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_15Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_15Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_15Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_15Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM15Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM15Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE15Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE15Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_16Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_16Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_16Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_16Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM16Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM16Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE16Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE16Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_17Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_17Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_17Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_17Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM17Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM17Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE17Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE17Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_18Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_18Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_18Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_18Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM18Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM18Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE18Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE18Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_19Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_19Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_19Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_19Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM19Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM19Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE19Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE19Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_20Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_20Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_20Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_20Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM20Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM20Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE20Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE20Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_21Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_21Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_21Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_21Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM21Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM21Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE21Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE21Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_22Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_22Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_22Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_22Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM22Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM22Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE22Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE22Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIRECTION_STEPSNull() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.DIRECTION_STEPSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIRECTION_STEPSNull()
            Me(Me.tabletblRTG_RECIPE_MAIN.DIRECTION_STEPSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOTENull() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.NOTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOTENull()
            Me(Me.tabletblRTG_RECIPE_MAIN.NOTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEST_TIMENull() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EST_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEST_TIMENull()
            Me(Me.tabletblRTG_RECIPE_MAIN.EST_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAVOURITENull() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.FAVOURITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAVOURITENull()
            Me(Me.tabletblRTG_RECIPE_MAIN.FAVOURITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREFERENCENull() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.REFERENCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREFERENCENull()
            Me(Me.tabletblRTG_RECIPE_MAIN.REFERENCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECIPE_PICNull() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.RECIPE_PICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECIPE_PICNull()
            Me(Me.tabletblRTG_RECIPE_MAIN.RECIPE_PICColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryAllAppetizersRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryAllAppetizers As qryAllAppetizersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryAllAppetizers = CType(Me.Table,qryAllAppetizersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECIPE_ID() As Integer
            Get
                Return CType(Me(Me.tableqryAllAppetizers.RECIPE_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableqryAllAppetizers.RECIPE_IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
