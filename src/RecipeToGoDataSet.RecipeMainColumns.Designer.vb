Partial Public Class RecipeToGoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblRTG_RECIPE_MAINDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblRTG_RECIPE_MAINRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblRTG_RECIPE_MAINRow
            Get
                Return CType(Me.Rows(index),tblRTG_RECIPE_MAINRow)
            End Get
        End Property
        
        Public Event tblRTG_RECIPE_MAINRowChanging As tblRTG_RECIPE_MAINRowChangeEventHandler
        
        Public Event tblRTG_RECIPE_MAINRowChanged As tblRTG_RECIPE_MAINRowChangeEventHandler
        
        Public Event tblRTG_RECIPE_MAINRowDeleting As tblRTG_RECIPE_MAINRowChangeEventHandler
        
        Public Event tblRTG_RECIPE_MAINRowDeleted As tblRTG_RECIPE_MAINRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblRTG_RECIPE_MAINRow(ByVal row As tblRTG_RECIPE_MAINRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblRTG_RECIPE_MAINRow( _
                    ByVal RECIPE_TITLE As String,  _
                    ByVal CATEGORY As String,  _
                    ByVal RECIPE_TYPE As String,  _
                    ByVal SERVES As Byte,  _
                    ByVal INGREDIENT_1 As String,  _
                    ByVal QTY_1 As String,  _
                    ByVal UOM1 As String,  _
                    ByVal EXTRA_NOTE1 As String,  _
                    ByVal INGREDIENT_2 As String,  _
                    ByVal QTY_2 As String,  _
                    ByVal UOM2 As String,  _
                    ByVal EXTRA_NOTE2 As String,  _
                    ByVal INGREDIENT_3 As String,  _
                    ByVal QTY_3 As String,  _
                    ByVal UOM3 As String,  _
                    ByVal EXTRA_NOTE3 As String,  _
                    ByVal INGREDIENT_4 As String,  _
                    ByVal QTY_4 As String,  _
                    ByVal UOM4 As String,  _
                    ByVal EXTRA_NOTE4 As String,  _
                    ByVal INGREDIENT_5 As String,  _
                    ByVal QTY_5 As String,  _
                    ByVal UOM5 As String,  _
                    ByVal EXTRA_NOTE5 As String,  _
                    ByVal INGREDIENT_6 As String,  _
                    ByVal QTY_6 As String,  _
                    ByVal UOM6 As String,  _
                    ByVal EXTRA_NOTE6 As String,  _
                    ByVal INGREDIENT_7 As String,  _
                    ByVal QTY_7 As String,  _
                    ByVal UOM7 As String,  _
                    ByVal EXTRA_NOTE7 As String,  _
                    ByVal INGREDIENT_8 As String,  _
                    ByVal QTY_8 As String,  _
                    ByVal UOM8 As String,  _
                    ByVal EXTRA_NOTE8 As String,  _
                    ByVal INGREDIENT_9 As String,  _
                    ByVal QTY_9 As String,  _
                    ByVal UOM9 As String,  _
                    ByVal EXTRA_NOTE9 As String,  _
                    ByVal INGREDIENT_10 As String,  _
                    ByVal QTY_10 As String,  _
                    ByVal UOM10 As String,  _
                    ByVal EXTRA_NOTE10 As String,  _
                    ByVal INGREDIENT_11 As String,  _
                    ByVal QTY_11 As String,  _
                    ByVal UOM11 As String,  _
                    ByVal EXTRA_NOTE11 As String,  _
                    ByVal INGREDIENT_12 As String,  _
                    ByVal QTY_12 As String,  _
                    ByVal UOM12 As String,  _
                    ByVal EXTRA_NOTE12 As String,  _
                    ByVal INGREDIENT_13 As String,  _
                    ByVal QTY_13 As String,  _
                    ByVal UOM13 As String,  _
                    ByVal EXTRA_NOTE13 As String,  _
                    ByVal INGREDIENT_14 As String,  _
                    ByVal QTY_14 As String,  _
                    ByVal UOM14 As String,  _
                    ByVal EXTRA_NOTE14 As String,  _
                    ByVal INGREDIENT_15 As String,  _
                    ByVal QTY_15 As String,  _
                    ByVal UOM15 As String,  _
                    ByVal EXTRA_NOTE15 As String,  _
                    ByVal INGREDIENT_16 As String,  _
                    ByVal QTY_16 As String,  _
                    ByVal UOM16 As String,  _
                    ByVal EXTRA_NOTE16 As String,  _
                    ByVal INGREDIENT_17 As String,  _
                    ByVal QTY_17 As String,  _
                    ByVal UOM17 As String,  _
                    ByVal EXTRA_NOTE17 As String,  _
                    ByVal INGREDIENT_18 As String,  _
                    ByVal QTY_18 As String,  _
                    ByVal UOM18 As String,  _
                    ByVal EXTRA_NOTE18 As String,  _
                    ByVal INGREDIENT_19 As String,  _
                    ByVal QTY_19 As String,  _
                    ByVal UOM19 As String,  _
                    ByVal EXTRA_NOTE19 As String,  _
                    ByVal INGREDIENT_20 As String,  _
                    ByVal QTY_20 As String,  _
                    ByVal UOM20 As String,  _
                    ByVal EXTRA_NOTE20 As String,  _
                    ByVal INGREDIENT_21 As String,  _
                    ByVal QTY_21 As String,  _
                    ByVal UOM21 As String,  _
                    ByVal EXTRA_NOTE21 As String,  _
                    ByVal INGREDIENT_22 As String,  _
                    ByVal QTY_22 As String,  _
                    ByVal UOM22 As String,  _
                    ByVal EXTRA_NOTE22 As String,  _
                    ByVal DIRECTION_STEPS As String,  _
                    ByVal NOTE As String,  _
                    ByVal EST_TIME As String,  _
                    ByVal FAVOURITE As Boolean,  _
                    ByVal REFERENCE As String,  _
                    ByVal RECIPE_PIC As Byte()) As tblRTG_RECIPE_MAINRow
            Dim rowtblRTG_RECIPE_MAINRow As tblRTG_RECIPE_MAINRow = CType(Me.NewRow,tblRTG_RECIPE_MAINRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RECIPE_TITLE, CATEGORY, RECIPE_TYPE, SERVES, INGREDIENT_1, QTY_1, UOM1, EXTRA_NOTE1, INGREDIENT_2, QTY_2, UOM2, EXTRA_NOTE2, INGREDIENT_3, QTY_3, UOM3, EXTRA_NOTE3, INGREDIENT_4, QTY_4, UOM4, EXTRA_NOTE4, INGREDIENT_5, QTY_5, UOM5, EXTRA_NOTE5, INGREDIENT_6, QTY_6, UOM6, EXTRA_NOTE6, INGREDIENT_7, QTY_7, UOM7, EXTRA_NOTE7, INGREDIENT_8, QTY_8, UOM8, EXTRA_NOTE8, INGREDIENT_9, QTY_9, UOM9, EXTRA_NOTE9, INGREDIENT_10, QTY_10, UOM10, EXTRA_NOTE10, INGREDIENT_11, QTY_11, UOM11, EXTRA_NOTE11, INGREDIENT_12, QTY_12, UOM12, EXTRA_NOTE12, INGREDIENT_13, QTY_13, UOM13, EXTRA_NOTE13, INGREDIENT_14, QTY_14, UOM14, EXTRA_NOTE14, INGREDIENT_15, QTY_15, UOM15, EXTRA_NOTE15, INGREDIENT_16, QTY_16, UOM16, EXTRA_NOTE16, INGREDIENT_17, QTY_17, UOM17, EXTRA_NOTE17, INGREDIENT_18, QTY_18, UOM18, EXTRA_NOTE18, INGREDIENT_19, QTY_19, UOM19, EXTRA_NOTE19, INGREDIENT_20, QTY_20, UOM20, EXTRA_NOTE20, INGREDIENT_21, QTY_21, UOM21, EXTRA_NOTE21, INGREDIENT_22, QTY_22, UOM22, EXTRA_NOTE22, DIRECTION_STEPS, NOTE, EST_TIME, FAVOURITE, REFERENCE, RECIPE_PIC}
            rowtblRTG_RECIPE_MAINRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblRTG_RECIPE_MAINRow)
            Return rowtblRTG_RECIPE_MAINRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRECIPE_ID(ByVal RECIPE_ID As Integer) As tblRTG_RECIPE_MAINRow
            Return CType(Me.Rows.Find(New Object() {RECIPE_ID}),tblRTG_RECIPE_MAINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblRTG_RECIPE_MAINDataTable = CType(MyBase.Clone,tblRTG_RECIPE_MAINDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblRTG_RECIPE_MAINDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRECIPE_ID = MyBase.Columns("RECIPE_ID")
            Me.columnRECIPE_TITLE = MyBase.Columns("RECIPE_TITLE")
            Me.columnCATEGORY = MyBase.Columns("CATEGORY")
            Me.columnRECIPE_TYPE = MyBase.Columns("RECIPE_TYPE")
            Me.columnSERVES = MyBase.Columns("SERVES")
            Me.columnINGREDIENT_1 = MyBase.Columns("INGREDIENT_1")
            Me.columnQTY_1 = MyBase.Columns("QTY_1")
            Me.columnUOM1 = MyBase.Columns("UOM1")
            Me.columnEXTRA_NOTE1 = MyBase.Columns("EXTRA_NOTE1")
            Me.columnINGREDIENT_2 = MyBase.Columns("INGREDIENT_2")
            Me.columnQTY_2 = MyBase.Columns("QTY_2")
            Me.columnUOM2 = MyBase.Columns("UOM2")
            Me.columnEXTRA_NOTE2 = MyBase.Columns("EXTRA_NOTE2")
            Me.columnINGREDIENT_3 = MyBase.Columns("INGREDIENT_3")
            Me.columnQTY_3 = MyBase.Columns("QTY_3")
            Me.columnUOM3 = MyBase.Columns("UOM3")
            Me.columnEXTRA_NOTE3 = MyBase.Columns("EXTRA_NOTE3")
            Me.columnINGREDIENT_4 = MyBase.Columns("INGREDIENT_4")
            Me.columnQTY_4 = MyBase.Columns("QTY_4")
            Me.columnUOM4 = MyBase.Columns("UOM4")
            Me.columnEXTRA_NOTE4 = MyBase.Columns("EXTRA_NOTE4")
            Me.columnINGREDIENT_5 = MyBase.Columns("INGREDIENT_5")
            Me.columnQTY_5 = MyBase.Columns("QTY_5")
            Me.columnUOM5 = MyBase.Columns("UOM5")
            Me.columnEXTRA_NOTE5 = MyBase.Columns("EXTRA_NOTE5")
            Me.columnINGREDIENT_6 = MyBase.Columns("INGREDIENT_6")
            Me.columnQTY_6 = MyBase.Columns("QTY_6")
            Me.columnUOM6 = MyBase.Columns("UOM6")
            Me.columnEXTRA_NOTE6 = MyBase.Columns("EXTRA_NOTE6")
            Me.columnINGREDIENT_7 = MyBase.Columns("INGREDIENT_7")
            Me.columnQTY_7 = MyBase.Columns("QTY_7")
            Me.columnUOM7 = MyBase.Columns("UOM7")
            Me.columnEXTRA_NOTE7 = MyBase.Columns("EXTRA_NOTE7")
            Me.columnINGREDIENT_8 = MyBase.Columns("INGREDIENT_8")
            Me.columnQTY_8 = MyBase.Columns("QTY_8")
            Me.columnUOM8 = MyBase.Columns("UOM8")
            Me.columnEXTRA_NOTE8 = MyBase.Columns("EXTRA_NOTE8")
            Me.columnINGREDIENT_9 = MyBase.Columns("INGREDIENT_9")
            Me.columnQTY_9 = MyBase.Columns("QTY_9")
            Me.columnUOM9 = MyBase.Columns("UOM9")
            Me.columnEXTRA_NOTE9 = MyBase.Columns("EXTRA_NOTE9")
            Me.columnINGREDIENT_10 = MyBase.Columns("INGREDIENT_10")
            Me.columnQTY_10 = MyBase.Columns("QTY_10")
            Me.columnUOM10 = MyBase.Columns("UOM10")
            Me.columnEXTRA_NOTE10 = MyBase.Columns("EXTRA_NOTE10")
            Me.columnINGREDIENT_11 = MyBase.Columns("INGREDIENT_11")
            Me.columnQTY_11 = MyBase.Columns("QTY_11")
            Me.columnUOM11 = MyBase.Columns("UOM11")
            Me.columnEXTRA_NOTE11 = MyBase.Columns("EXTRA_NOTE11")
            Me.columnINGREDIENT_12 = MyBase.Columns("INGREDIENT_12")
            Me.columnQTY_12 = MyBase.Columns("QTY_12")
            Me.columnUOM12 = MyBase.Columns("UOM12")
            Me.columnEXTRA_NOTE12 = MyBase.Columns("EXTRA_NOTE12")
            Me.columnINGREDIENT_13 = MyBase.Columns("INGREDIENT_13")
            Me.columnQTY_13 = MyBase.Columns("QTY_13")
            Me.columnUOM13 = MyBase.Columns("UOM13")
            Me.columnEXTRA_NOTE13 = MyBase.Columns("EXTRA_NOTE13")
            Me.columnINGREDIENT_14 = MyBase.Columns("INGREDIENT_14")
            Me.columnQTY_14 = MyBase.Columns("QTY_14")
            Me.columnUOM14 = MyBase.Columns("UOM14")
            Me.columnEXTRA_NOTE14 = MyBase.Columns("EXTRA_NOTE14")
            Me.columnINGREDIENT_15 = MyBase.Columns("INGREDIENT_15")
            Me.columnQTY_15 = MyBase.Columns("QTY_15")
            Me.columnUOM15 = MyBase.Columns("UOM15")
            Me.columnEXTRA_NOTE15 = MyBase.Columns("EXTRA_NOTE15")
            Me.columnINGREDIENT_16 = MyBase.Columns("INGREDIENT_16")
            Me.columnQTY_16 = MyBase.Columns("QTY_16")
            Me.columnUOM16 = MyBase.Columns("UOM16")
            Me.columnEXTRA_NOTE16 = MyBase.Columns("EXTRA_NOTE16")
            Me.columnINGREDIENT_17 = MyBase.Columns("INGREDIENT_17")
            Me.columnQTY_17 = MyBase.Columns("QTY_17")
            Me.columnUOM17 = MyBase.Columns("UOM17")
            Me.columnEXTRA_NOTE17 = MyBase.Columns("EXTRA_NOTE17")
            Me.columnINGREDIENT_18 = MyBase.Columns("INGREDIENT_18")
            Me.columnQTY_18 = MyBase.Columns("QTY_18")
            Me.columnUOM18 = MyBase.Columns("UOM18")
            Me.columnEXTRA_NOTE18 = MyBase.Columns("EXTRA_NOTE18")
            Me.columnINGREDIENT_19 = MyBase.Columns("INGREDIENT_19")
            Me.columnQTY_19 = MyBase.Columns("QTY_19")
            Me.columnUOM19 = MyBase.Columns("UOM19")
            Me.columnEXTRA_NOTE19 = MyBase.Columns("EXTRA_NOTE19")
            Me.columnINGREDIENT_20 = MyBase.Columns("INGREDIENT_20")
            Me.columnQTY_20 = MyBase.Columns("QTY_20")
            Me.columnUOM20 = MyBase.Columns("UOM20")
            Me.columnEXTRA_NOTE20 = MyBase.Columns("EXTRA_NOTE20")
            Me.columnINGREDIENT_21 = MyBase.Columns("INGREDIENT_21")
            Me.columnQTY_21 = MyBase.Columns("QTY_21")
            Me.columnUOM21 = MyBase.Columns("UOM21")
            Me.columnEXTRA_NOTE21 = MyBase.Columns("EXTRA_NOTE21")
            Me.columnINGREDIENT_22 = MyBase.Columns("INGREDIENT_22")
            Me.columnQTY_22 = MyBase.Columns("QTY_22")
            Me.columnUOM22 = MyBase.Columns("UOM22")
            Me.columnEXTRA_NOTE22 = MyBase.Columns("EXTRA_NOTE22")
            Me.columnDIRECTION_STEPS = MyBase.Columns("DIRECTION_STEPS")
            Me.columnNOTE = MyBase.Columns("NOTE")
            Me.columnEST_TIME = MyBase.Columns("EST_TIME")
            Me.columnFAVOURITE = MyBase.Columns("FAVOURITE")
            Me.columnREFERENCE = MyBase.Columns("REFERENCE")
            Me.columnRECIPE_PIC = MyBase.Columns("RECIPE_PIC")
        End Sub
        
    End Class
    
End Class
