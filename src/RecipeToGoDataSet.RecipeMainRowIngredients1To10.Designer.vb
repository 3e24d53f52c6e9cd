Option Strict Off
Option Explicit On

Partial Public Class RecipeToGoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblRTG_RECIPE_MAINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORY() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.CATEGORYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CATEGORY' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.CATEGORYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECIPE_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.RECIPE_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECIPE_TYPE' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.RECIPE_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SERVES() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.SERVESColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERVES' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.SERVESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_1' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_1' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM1' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE1' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_2' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_2' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM2' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE2' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_3' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_3' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM3' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE3' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_4' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_4' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM4' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE4' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_5' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_5' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM5' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE5' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_6() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_6' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_6() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_6' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM6() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM6' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE6() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE6' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_7() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_7' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_7() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_7' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM7() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM7' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE7() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE7' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_8() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_8' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_8() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_8' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM8() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM8' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE8() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE8' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_9() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_9' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_9() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.QTY_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_9' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.QTY_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM9() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.UOM9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM9' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.UOM9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE9() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE9' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.EXTRA_NOTE9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_10() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_10' in table 'tblRTG_RECIPE_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblRTG_RECIPE_MAIN.INGREDIENT_10Column) = value
            End Set
        End Property
        
    End Class
    
End Class
