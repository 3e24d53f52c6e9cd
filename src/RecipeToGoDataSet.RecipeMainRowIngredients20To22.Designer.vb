Partial Public Class RecipeToGoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblRTG_RECIPE_MAINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_20() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_20' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM20() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM20' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE20() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE20' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_21() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_21' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_21() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_21' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM21() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM21' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE21() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE21' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_22() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_22' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_22() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_22' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM22() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM22' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE22() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE22' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIRECTION_STEPS() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.DIRECTION_STEPSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIRECTION_STEPS' in table 'tblRTG_RECIPE_MAIN' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.DIRECTION_STEPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTE() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.NOTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTE' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.NOTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EST_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EST_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EST_TIME' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EST_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAVOURITE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.FAVOURITEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAVOURITE' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.FAVOURITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REFERENCE() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.REFERENCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REFERENCE' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.REFERENCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECIPE_PIC() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.RECIPE_PICColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECIPE_PIC' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.RECIPE_PICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECIPE_TITLENull() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.RECIPE_TITLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECIPE_TITLENull()
            Me(Me.tabletblRTG_RECIPE_MAIN.RECIPE_TITLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCATEGORYNull() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.CATEGORYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCATEGORYNull()
            Me(Me.tabletblRTG_RECIPE_MAIN.CATEGORYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECIPE_TYPENull() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.RECIPE_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECIPE_TYPENull()
            Me(Me.tabletblRTG_RECIPE_MAIN.RECIPE_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSERVESNull() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.SERVESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSERVESNull()
            Me(Me.tabletblRTG_RECIPE_MAIN.SERVESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_1Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_1Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_1Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_1Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM1Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM1Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE1Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE1Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_2Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_2Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_2Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_2Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM2Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM2Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE2Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE2Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_3Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_3Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_3Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_3Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM3Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM3Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE3Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE3Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_4Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_4Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_4Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_4Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM4Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM4Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE4Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE4Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_5Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_5Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_5Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_5Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM5Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM5Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE5Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE5Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_6Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_6Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_6Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_6Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM6Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM6Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE6Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE6Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_7Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_7Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_7Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_7Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM7Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM7Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE7Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE7Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_8Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_8Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQTY_8Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.QTY_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQTY_8Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.QTY_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUOM8Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.UOM8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUOM8Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.UOM8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXTRA_NOTE8Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXTRA_NOTE8Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_9Null() As Boolean
            Return Me.IsNull(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_9Null()
            Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_9Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
