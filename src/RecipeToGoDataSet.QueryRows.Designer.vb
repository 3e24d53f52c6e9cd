Option Strict Off
Option Explicit On

Partial Public Class RecipeToGoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryAllAppetizersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECIPE_TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryAllAppetizers.RECIPE_TITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECIPE_TITLE' in table 'qryAllAppetizers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAllAppetizers.RECIPE_TITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORY() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryAllAppetizers.CATEGORYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CATEGORY' in table 'qryAllAppetizers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAllAppetizers.CATEGORYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECIPE_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryAllAppetizers.RECIPE_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECIPE_TYPE' in table 'qryAllAppetizers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAllAppetizers.RECIPE_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SERVES() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableqryAllAppetizers.SERVESColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERVES' in table 'qryAllAppetizers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAllAppetizers.SERVESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EST_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryAllAppetizers.EST_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EST_TIME' in table 'qryAllAppetizers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAllAppetizers.EST_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECIPE_TITLENull() As Boolean
            Return Me.IsNull(Me.tableqryAllAppetizers.RECIPE_TITLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECIPE_TITLENull()
            Me(Me.tableqryAllAppetizers.RECIPE_TITLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCATEGORYNull() As Boolean
            Return Me.IsNull(Me.tableqryAllAppetizers.CATEGORYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCATEGORYNull()
            Me(Me.tableqryAllAppetizers.CATEGORYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECIPE_TYPENull() As Boolean
            Return Me.IsNull(Me.tableqryAllAppetizers.RECIPE_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECIPE_TYPENull()
            Me(Me.tableqryAllAppetizers.RECIPE_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSERVESNull() As Boolean
            Return Me.IsNull(Me.tableqryAllAppetizers.SERVESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSERVESNull()
            Me(Me.tableqryAllAppetizers.SERVESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEST_TIMENull() As Boolean
            Return Me.IsNull(Me.tableqryAllAppetizers.EST_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEST_TIMENull()
            Me(Me.tableqryAllAppetizers.EST_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qryAllIngredientsByRecipesRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryAllIngredientsByRecipes As qryAllIngredientsByRecipesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryAllIngredientsByRecipes = CType(Me.Table,qryAllIngredientsByRecipesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryAllIngredientsByRecipes.INGREDIENT_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_1' in table 'qryAllIngredientsByRecipes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAllIngredientsByRecipes.INGREDIENT_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECIPE_ID() As Integer
            Get
                Return CType(Me(Me.tableqryAllIngredientsByRecipes.RECIPE_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableqryAllIngredientsByRecipes.RECIPE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECIPE_TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryAllIngredientsByRecipes.RECIPE_TITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECIPE_TITLE' in table 'qryAllIngredientsByRecipes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAllIngredientsByRecipes.RECIPE_TITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORY() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryAllIngredientsByRecipes.CATEGORYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CATEGORY' in table 'qryAllIngredientsByRecipes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAllIngredientsByRecipes.CATEGORYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECIPE_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryAllIngredientsByRecipes.RECIPE_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECIPE_TYPE' in table 'qryAllIngredientsByRecipes' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAllIngredientsByRecipes.RECIPE_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SERVES() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableqryAllIngredientsByRecipes.SERVESColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERVES' in table 'qryAllIngredientsByRecipes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAllIngredientsByRecipes.SERVESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EST_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryAllIngredientsByRecipes.EST_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EST_TIME' in table 'qryAllIngredientsByRecipes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryAllIngredientsByRecipes.EST_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_1Null() As Boolean
            Return Me.IsNull(Me.tableqryAllIngredientsByRecipes.INGREDIENT_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_1Null()
            Me(Me.tableqryAllIngredientsByRecipes.INGREDIENT_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECIPE_TITLENull() As Boolean
            Return Me.IsNull(Me.tableqryAllIngredientsByRecipes.RECIPE_TITLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECIPE_TITLENull()
            Me(Me.tableqryAllIngredientsByRecipes.RECIPE_TITLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCATEGORYNull() As Boolean
            Return Me.IsNull(Me.tableqryAllIngredientsByRecipes.CATEGORYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCATEGORYNull()
            Me(Me.tableqryAllIngredientsByRecipes.CATEGORYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECIPE_TYPENull() As Boolean
            Return Me.IsNull(Me.tableqryAllIngredientsByRecipes.RECIPE_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECIPE_TYPENull()
            Me(Me.tableqryAllIngredientsByRecipes.RECIPE_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSERVESNull() As Boolean
            Return Me.IsNull(Me.tableqryAllIngredientsByRecipes.SERVESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSERVESNull()
            Me(Me.tableqryAllIngredientsByRecipes.SERVESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEST_TIMENull() As Boolean
            Return Me.IsNull(Me.tableqryAllIngredientsByRecipes.EST_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEST_TIMENull()
            Me(Me.tableqryAllIngredientsByRecipes.EST_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qryIngredientPicRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryIngredientPic As qryIngredientPicDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryIngredientPic = CType(Me.Table,qryIngredientPicDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ingredient() As String
            Get
                Return CType(Me(Me.tableqryIngredientPic.IngredientColumn),String)
            End Get
            Set
                Me(Me.tableqryIngredientPic.IngredientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ingredient_Pic() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqryIngredientPic.Ingredient_PicColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ingredient_Pic' in table 'qryIngredientPic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryIngredientPic.Ingredient_PicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIngredient_PicNull() As Boolean
            Return Me.IsNull(Me.tableqryIngredientPic.Ingredient_PicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIngredient_PicNull()
            Me(Me.tableqryIngredientPic.Ingredient_PicColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qryJoinIngredientsRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryJoinIngredients As qryJoinIngredientsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryJoinIngredients = CType(Me.Table,qryJoinIngredientsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryJoinIngredients.INGREDIENT_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_1' in table 'qryJoinIngredients' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryJoinIngredients.INGREDIENT_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINGREDIENT_1Null() As Boolean
            Return Me.IsNull(Me.tableqryJoinIngredients.INGREDIENT_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINGREDIENT_1Null()
            Me(Me.tableqryJoinIngredients.INGREDIENT_1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qryMyFavouriteRecipesRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryMyFavouriteRecipes As qryMyFavouriteRecipesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryMyFavouriteRecipes = CType(Me.Table,qryMyFavouriteRecipesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECIPE_ID() As Integer
            Get
                Return CType(Me(Me.tableqryMyFavouriteRecipes.RECIPE_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableqryMyFavouriteRecipes.RECIPE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECIPE_TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryMyFavouriteRecipes.RECIPE_TITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECIPE_TITLE' in table 'qryMyFavouriteRecipes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMyFavouriteRecipes.RECIPE_TITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAVOURITE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryMyFavouriteRecipes.FAVOURITEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAVOURITE' in table 'qryMyFavouriteRecipes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryMyFavouriteRecipes.FAVOURITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRECIPE_TITLENull() As Boolean
            Return Me.IsNull(Me.tableqryMyFavouriteRecipes.RECIPE_TITLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRECIPE_TITLENull()
            Me(Me.tableqryMyFavouriteRecipes.RECIPE_TITLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAVOURITENull() As Boolean
            Return Me.IsNull(Me.tableqryMyFavouriteRecipes.FAVOURITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAVOURITENull()
            Me(Me.tableqryMyFavouriteRecipes.FAVOURITEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryRecipeViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryRecipeView = CType(Me.Table,qryRecipeViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECIPE_ID() As Integer
            Get
                Return CType(Me(Me.tableqryRecipeView.RECIPE_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableqryRecipeView.RECIPE_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECIPE_TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.RECIPE_TITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECIPE_TITLE' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.RECIPE_TITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CATEGORY() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.CATEGORYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CATEGORY' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.CATEGORYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RECIPE_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.RECIPE_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECIPE_TYPE' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.RECIPE_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SERVES() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.SERVESColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERVES' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.SERVESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_1' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_1' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM1' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE1' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INGREDIENT_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.INGREDIENT_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INGREDIENT_2' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.INGREDIENT_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QTY_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.QTY_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QTY_2' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.QTY_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UOM2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.UOM2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UOM2' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.UOM2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXTRA_NOTE2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryRecipeView.EXTRA_NOTE2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXTRA_NOTE2' in table 'qryRecipeView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryRecipeView.EXTRA_NOTE2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
