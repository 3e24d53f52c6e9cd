Option Strict Off
Option Explicit On

Partial Public Class RecipeToGoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryRecipeViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_3' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_3' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM3() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM3' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE3() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE3' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_4' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_4' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM4() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM4' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE4() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE4' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_5' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_5' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM5() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM5' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE5() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE5' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_6' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_6' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM6() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM6' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE6() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE6' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_7' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_7' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM7() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM7' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE7() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE7' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_8' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_8' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM8() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM8' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE8() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE8' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_9' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_9' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM9() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM9' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE9() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE9' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_10' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_10' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM10() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM10' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE10() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE10' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_11() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_11' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_11() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_11' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM11() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM11' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE11() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE11' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_12() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_12' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_12() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_12' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM12() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM12' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE12() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE12' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_13() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_13' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_13() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_13' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM13() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM13' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE13() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE13' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE13Column) = value
            End Set
        End Property
        
    End Class
    
End Class
