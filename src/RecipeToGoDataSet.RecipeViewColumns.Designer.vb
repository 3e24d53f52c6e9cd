Option Strict Off
Option Explicit On

Partial Public Class RecipeToGoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryRecipeViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryRecipeViewRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RECIPE_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECIPE_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RECIPE_TITLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECIPE_TITLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CATEGORYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RECIPE_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECIPE_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SERVESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERVES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QTY_22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQTY_22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UOM22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUOM22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXTRA_NOTE22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXTRA_NOTE22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIRECTION_STEPSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIRECTION_STEPS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EST_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEST_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAVOURITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAVOURITE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REFERENCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREFERENCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RECIPE_PICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECIPE_PIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryRecipeViewRow
            Get
                Return CType(Me.Rows(index),qryRecipeViewRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqryRecipeViewRow(ByVal row As qryRecipeViewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqryRecipeViewRow(ByVal RECIPE_TITLE As String, ByVal CATEGORY As String, ByVal RECIPE_TYPE As String, ByVal SERVES As Byte, ByVal INGREDIENT_1 As String, ByVal QTY_1 As String, ByVal UOM1 As String, ByVal EXTRA_NOTE1 As String, ByVal INGREDIENT_2 As String, ByVal QTY_2 As String, ByVal UOM2 As String, ByVal EXTRA_NOTE2 As String, ByVal INGREDIENT_3 As String, ByVal QTY_3 As String, ByVal UOM3 As String, ByVal EXTRA_NOTE3 As String, ByVal INGREDIENT_4 As String, ByVal QTY_4 As String, ByVal UOM4 As String, ByVal EXTRA_NOTE4 As String, ByVal INGREDIENT_5 As String, ByVal QTY_5 As String, ByVal UOM5 As String, ByVal EXTRA_NOTE5 As String, ByVal INGREDIENT_6 As String, ByVal QTY_6 As String, ByVal UOM6 As String, ByVal EXTRA_NOTE6 As String, ByVal INGREDIENT_7 As String, ByVal QTY_7 As String, ByVal UOM7 As String, ByVal EXTRA_NOTE7 As String, ByVal INGREDIENT_8 As String, ByVal QTY_8 As String, ByVal UOM8 As String, ByVal EXTRA_NOTE8 As String, ByVal INGREDIENT_9 As String, ByVal QTY_9 As String, ByVal UOM9 As String, ByVal EXTRA_NOTE9 As String, ByVal INGREDIENT_10 As String, ByVal QTY_10 As String, ByVal UOM10 As String, ByVal EXTRA_NOTE10 As String, ByVal INGREDIENT_11 As String, ByVal QTY_11 As String, ByVal UOM11 As String, ByVal EXTRA_NOTE11 As String, ByVal INGREDIENT_12 As String, ByVal QTY_12 As String, ByVal UOM12 As String, ByVal EXTRA_NOTE12 As String, ByVal INGREDIENT_13 As String, ByVal QTY_13 As String, ByVal UOM13 As String, ByVal EXTRA_NOTE13 As String, ByVal INGREDIENT_14 As String, ByVal QTY_14 As String, ByVal UOM14 As String, ByVal EXTRA_NOTE14 As String, ByVal INGREDIENT_15 As String, ByVal QTY_15 As String, ByVal UOM15 As String, ByVal EXTRA_NOTE15 As String, ByVal INGREDIENT_16 As String, ByVal QTY_16 As String, ByVal UOM16 As String, ByVal EXTRA_NOTE16 As String, ByVal INGREDIENT_17 As String, ByVal QTY_17 As String, ByVal UOM17 As String, ByVal EXTRA_NOTE17 As String, ByVal INGREDIENT_18 As String, ByVal QTY_18 As String, ByVal UOM18 As String, ByVal EXTRA_NOTE18 As String, ByVal INGREDIENT_19 As String, ByVal QTY_19 As String, ByVal UOM19 As String, ByVal EXTRA_NOTE19 As String, ByVal INGREDIENT_20 As String, ByVal QTY_20 As String, ByVal UOM20 As String, ByVal EXTRA_NOTE20 As String, ByVal INGREDIENT_21 As String, ByVal QTY_21 As String, ByVal UOM21 As String, ByVal EXTRA_NOTE21 As String, ByVal INGREDIENT_22 As String, ByVal QTY_22 As String, ByVal UOM22 As String, ByVal EXTRA_NOTE22 As String, ByVal DIRECTION_STEPS As String, ByVal NOTE As String, ByVal EST_TIME As String, ByVal FAVOURITE As Boolean, ByVal REFERENCE As String, ByVal RECIPE_PIC() As Byte) As qryRecipeViewRow
            Dim rowqryRecipeViewRow As qryRecipeViewRow = CType(Me.NewRow,qryRecipeViewRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RECIPE_TITLE, CATEGORY, RECIPE_TYPE, SERVES, INGREDIENT_1, QTY_1, UOM1, EXTRA_NOTE1, INGREDIENT_2, QTY_2, UOM2, EXTRA_NOTE2, INGREDIENT_3, QTY_3, UOM3, EXTRA_NOTE3, INGREDIENT_4, QTY_4, UOM4, EXTRA_NOTE4, INGREDIENT_5, QTY_5, UOM5, EXTRA_NOTE5, INGREDIENT_6, QTY_6, UOM6, EXTRA_NOTE6, INGREDIENT_7, QTY_7, UOM7, EXTRA_NOTE7, INGREDIENT_8, QTY_8, UOM8, EXTRA_NOTE8, INGREDIENT_9, QTY_9, UOM9, EXTRA_NOTE9, INGREDIENT_10, QTY_10, UOM10, EXTRA_NOTE10, INGREDIENT_11, QTY_11, UOM11, EXTRA_NOTE11, INGREDIENT_12, QTY_12, UOM12, EXTRA_NOTE12, INGREDIENT_13, QTY_13, UOM13, EXTRA_NOTE13, INGREDIENT_14, QTY_14, UOM14, EXTRA_NOTE14, INGREDIENT_15, QTY_15, UOM15, EXTRA_NOTE15, INGREDIENT_16, QTY_16, UOM16, EXTRA_NOTE16, INGREDIENT_17, QTY_17, UOM17, EXTRA_NOTE17, INGREDIENT_18, QTY_18, UOM18, EXTRA_NOTE18, INGREDIENT_19, QTY_19, UOM19, EXTRA_NOTE19, INGREDIENT_20, QTY_20, UOM20, EXTRA_NOTE20, INGREDIENT_21, QTY_21, UOM21, EXTRA_NOTE21, INGREDIENT_22, QTY_22, UOM22, EXTRA_NOTE22, DIRECTION_STEPS, NOTE, EST_TIME, FAVOURITE, REFERENCE, RECIPE_PIC}
            rowqryRecipeViewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryRecipeViewRow)
            Return rowqryRecipeViewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRECIPE_ID(ByVal RECIPE_ID As Integer) As qryRecipeViewRow
            Return CType(Me.Rows.Find(New Object() {RECIPE_ID}),qryRecipeViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryRecipeViewDataTable = CType(MyBase.Clone,qryRecipeViewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryRecipeViewDataTable()
        End Function
        
    End Class
    
End Class
