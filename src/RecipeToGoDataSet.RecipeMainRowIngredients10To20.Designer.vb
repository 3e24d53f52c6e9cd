Option Strict Off
Option Explicit On

Partial Public Class RecipeToGoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblRTG_RECIPE_MAINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_10() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_10' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM10() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM10' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE10() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE10' in table 'tblRTG_RECIPE_MAIN' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_11() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_11' in table 'tblRTG_RECIPE_MAIN' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_11() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_11' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM11() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM11' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE11() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE11' in table 'tblRTG_RECIPE_MAIN' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_12() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_12' in table 'tblRTG_RECIPE_MAIN' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_12() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_12' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM12() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM12' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE12() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE12' in table 'tblRTG_RECIPE_MAIN' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_13() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_13' in table 'tblRTG_RECIPE_MAIN' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_13() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_13' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM13() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM13' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE13() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE13' in table 'tblRTG_RECIPE_MAIN' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_14() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_14' in table 'tblRTG_RECIPE_MAIN' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_14() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_14' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM14() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM14' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE14() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE14' in table 'tblRTG_RECIPE_MAIN' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_15() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_15' in table 'tblRTG_RECIPE_MAIN' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_15() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_15' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM15() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM15' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE15() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE15' in table 'tblRTG_RECIPE_MAIN' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_16() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_16' in table 'tblRTG_RECIPE_MAIN' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_16() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_16' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM16() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM16' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE16() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE16' in table 'tblRTG_RECIPE_MAIN' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_17() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_17' in table 'tblRTG_RECIPE_MAIN' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_17() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_17' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM17() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM17' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE17() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE17' in table 'tblRTG_RECIPE_MAIN' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_18() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_18' in table 'tblRTG_RECIPE_MAIN' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_18() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_18' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM18() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM18' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE18() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE18' in table 'tblRTG_RECIPE_MAIN' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_19() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_19' in table 'tblRTG_RECIPE_MAIN' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_19() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_19' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM19() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM19' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE19() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE19' in table 'tblRTG_RECIPE_MAIN' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_20() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_20' in table 'tblRTG_RECIPE_MAIN' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_20Column) = value
            End Set
        End Property
        
    End Class
    
End Class
