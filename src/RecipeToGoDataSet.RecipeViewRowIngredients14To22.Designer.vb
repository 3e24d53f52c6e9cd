Partial Public Class RecipeToGoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryRecipeViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_14() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_14' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_14() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_14' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM14() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM14' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE14() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE14' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_15() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_15' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_15() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_15' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM15() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM15' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE15() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE15' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_16() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_16' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_16() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_16' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM16() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM16' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE16() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE16' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_17() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_17' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_17() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_17' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM17() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM17' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE17() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE17' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_18() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_18' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_18() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_18' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM18() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM18' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE18() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE18' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_19() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_19' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_19() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_19' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM19() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM19' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE19() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE19' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_20() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_20' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_20() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_20' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM20() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM20' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE20() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE20' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_21() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_21' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_21() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_21' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM21() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM21' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE21() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE21' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_22() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_22' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_22() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_22' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM22() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM22' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE22() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE22' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIRECTION_STEPS() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.DIRECTION_STEPSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIRECTION_STEPS' in table 'qryRecipeView' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.DIRECTION_STEPSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOTE() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.NOTEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTE' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.NOTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EST_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EST_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EST_TIME' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EST_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAVOURITE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.FAVOURITEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAVOURITE' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.FAVOURITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REFERENCE() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.REFERENCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REFERENCE' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.REFERENCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECIPE_PIC() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.RECIPE_PICColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECIPE_PIC' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.RECIPE_PICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECIPE_TITLENull() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.RECIPE_TITLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECIPE_TITLENull()
            Me(Me.tableqryRecipeView.RECIPE_TITLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCATEGORYNull() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.CATEGORYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCATEGORYNull()
            Me(Me.tableqryRecipeView.CATEGORYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECIPE_TYPENull() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.RECIPE_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECIPE_TYPENull()
            Me(Me.tableqryRecipeView.RECIPE_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSERVESNull() As Boolean
            Return Me.IsNull(Me.tableqryRecipeView.SERVESColumn)
        End Function
        
    End Class
    
End Class
