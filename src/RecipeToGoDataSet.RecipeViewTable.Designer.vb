Option Strict Off
Option Explicit On

Partial Public Class RecipeToGoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryRecipeViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryRecipeViewRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRECIPE_ID = New Global.System.Data.DataColumn("RECIPE_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECIPE_ID)
            Me.columnRECIPE_TITLE = New Global.System.Data.DataColumn("RECIPE_TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECIPE_TITLE)
            Me.columnCATEGORY = New Global.System.Data.DataColumn("CATEGORY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORY)
            Me.columnRECIPE_TYPE = New Global.System.Data.DataColumn("RECIPE_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECIPE_TYPE)
            Me.columnSERVES = New Global.System.Data.DataColumn("SERVES", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERVES)
            Me.columnINGREDIENT_1 = New Global.System.Data.DataColumn("INGREDIENT_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_1)
            Me.columnQTY_1 = New Global.System.Data.DataColumn("QTY_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_1)
            Me.columnUOM1 = New Global.System.Data.DataColumn("UOM1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM1)
            Me.columnEXTRA_NOTE1 = New Global.System.Data.DataColumn("EXTRA_NOTE1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE1)
            Me.columnINGREDIENT_2 = New Global.System.Data.DataColumn("INGREDIENT_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_2)
            Me.columnQTY_2 = New Global.System.Data.DataColumn("QTY_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_2)
            Me.columnUOM2 = New Global.System.Data.DataColumn("UOM2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM2)
            Me.columnEXTRA_NOTE2 = New Global.System.Data.DataColumn("EXTRA_NOTE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE2)
            Me.columnINGREDIENT_3 = New Global.System.Data.DataColumn("INGREDIENT_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_3)
            Me.columnQTY_3 = New Global.System.Data.DataColumn("QTY_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_3)
            Me.columnUOM3 = New Global.System.Data.DataColumn("UOM3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM3)
            Me.columnEXTRA_NOTE3 = New Global.System.Data.DataColumn("EXTRA_NOTE3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE3)
            Me.columnINGREDIENT_4 = New Global.System.Data.DataColumn("INGREDIENT_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_4)
            Me.columnQTY_4 = New Global.System.Data.DataColumn("QTY_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_4)
            Me.columnUOM4 = New Global.System.Data.DataColumn("UOM4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM4)
            Me.columnEXTRA_NOTE4 = New Global.System.Data.DataColumn("EXTRA_NOTE4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE4)
            Me.columnINGREDIENT_5 = New Global.System.Data.DataColumn("INGREDIENT_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_5)
            Me.columnQTY_5 = New Global.System.Data.DataColumn("QTY_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_5)
            Me.columnUOM5 = New Global.System.Data.DataColumn("UOM5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM5)
            Me.columnEXTRA_NOTE5 = New Global.System.Data.DataColumn("EXTRA_NOTE5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE5)
            Me.columnINGREDIENT_6 = New Global.System.Data.DataColumn("INGREDIENT_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_6)
            Me.columnQTY_6 = New Global.System.Data.DataColumn("QTY_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_6)
            Me.columnUOM6 = New Global.System.Data.DataColumn("UOM6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM6)
            Me.columnEXTRA_NOTE6 = New Global.System.Data.DataColumn("EXTRA_NOTE6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE6)
            Me.columnINGREDIENT_7 = New Global.System.Data.DataColumn("INGREDIENT_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_7)
            Me.columnQTY_7 = New Global.System.Data.DataColumn("QTY_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_7)
            Me.columnUOM7 = New Global.System.Data.DataColumn("UOM7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM7)
            Me.columnEXTRA_NOTE7 = New Global.System.Data.DataColumn("EXTRA_NOTE7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE7)
            Me.columnINGREDIENT_8 = New Global.System.Data.DataColumn("INGREDIENT_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_8)
            Me.columnQTY_8 = New Global.System.Data.DataColumn("QTY_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_8)
            Me.columnUOM8 = New Global.System.Data.DataColumn("UOM8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM8)
            Me.columnEXTRA_NOTE8 = New Global.System.Data.DataColumn("EXTRA_NOTE8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE8)
            Me.columnINGREDIENT_9 = New Global.System.Data.DataColumn("INGREDIENT_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_9)
            Me.columnQTY_9 = New Global.System.Data.DataColumn("QTY_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_9)
            Me.columnUOM9 = New Global.System.Data.DataColumn("UOM9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM9)
            Me.columnEXTRA_NOTE9 = New Global.System.Data.DataColumn("EXTRA_NOTE9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE9)
            Me.columnINGREDIENT_10 = New Global.System.Data.DataColumn("INGREDIENT_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_10)
            Me.columnQTY_10 = New Global.System.Data.DataColumn("QTY_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_10)
            Me.columnUOM10 = New Global.System.Data.DataColumn("UOM10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM10)
            Me.columnEXTRA_NOTE10 = New Global.System.Data.DataColumn("EXTRA_NOTE10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE10)
            Me.columnINGREDIENT_11 = New Global.System.Data.DataColumn("INGREDIENT_11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_11)
            Me.columnQTY_11 = New Global.System.Data.DataColumn("QTY_11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_11)
            Me.columnUOM11 = New Global.System.Data.DataColumn("UOM11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM11)
            Me.columnEXTRA_NOTE11 = New Global.System.Data.DataColumn("EXTRA_NOTE11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE11)
            Me.columnINGREDIENT_12 = New Global.System.Data.DataColumn("INGREDIENT_12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_12)
            Me.columnQTY_12 = New Global.System.Data.DataColumn("QTY_12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_12)
            Me.columnUOM12 = New Global.System.Data.DataColumn("UOM12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM12)
            Me.columnEXTRA_NOTE12 = New Global.System.Data.DataColumn("EXTRA_NOTE12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE12)
            Me.columnINGREDIENT_13 = New Global.System.Data.DataColumn("INGREDIENT_13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_13)
            Me.columnQTY_13 = New Global.System.Data.DataColumn("QTY_13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_13)
            Me.columnUOM13 = New Global.System.Data.DataColumn("UOM13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM13)
            Me.columnEXTRA_NOTE13 = New Global.System.Data.DataColumn("EXTRA_NOTE13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE13)
            Me.columnINGREDIENT_14 = New Global.System.Data.DataColumn("INGREDIENT_14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_14)
            Me.columnQTY_14 = New Global.System.Data.DataColumn("QTY_14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_14)
            Me.columnUOM14 = New Global.System.Data.DataColumn("UOM14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM14)
            Me.columnEXTRA_NOTE14 = New Global.System.Data.DataColumn("EXTRA_NOTE14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE14)
            Me.columnINGREDIENT_15 = New Global.System.Data.DataColumn("INGREDIENT_15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_15)
            Me.columnQTY_15 = New Global.System.Data.DataColumn("QTY_15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_15)
            Me.columnUOM15 = New Global.System.Data.DataColumn("UOM15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM15)
            Me.columnEXTRA_NOTE15 = New Global.System.Data.DataColumn("EXTRA_NOTE15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE15)
            Me.columnINGREDIENT_16 = New Global.System.Data.DataColumn("INGREDIENT_16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_16)
            Me.columnQTY_16 = New Global.System.Data.DataColumn("QTY_16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_16)
            Me.columnUOM16 = New Global.System.Data.DataColumn("UOM16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM16)
            Me.columnEXTRA_NOTE16 = New Global.System.Data.DataColumn("EXTRA_NOTE16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE16)
            Me.columnINGREDIENT_17 = New Global.System.Data.DataColumn("INGREDIENT_17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_17)
            Me.columnQTY_17 = New Global.System.Data.DataColumn("QTY_17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_17)
            Me.columnUOM17 = New Global.System.Data.DataColumn("UOM17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM17)
            Me.columnEXTRA_NOTE17 = New Global.System.Data.DataColumn("EXTRA_NOTE17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE17)
            Me.columnINGREDIENT_18 = New Global.System.Data.DataColumn("INGREDIENT_18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_18)
            Me.columnQTY_18 = New Global.System.Data.DataColumn("QTY_18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_18)
            Me.columnUOM18 = New Global.System.Data.DataColumn("UOM18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM18)
            Me.columnEXTRA_NOTE18 = New Global.System.Data.DataColumn("EXTRA_NOTE18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE18)
            Me.columnINGREDIENT_19 = New Global.System.Data.DataColumn("INGREDIENT_19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_19)
            Me.columnQTY_19 = New Global.System.Data.DataColumn("QTY_19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_19)
            Me.columnUOM19 = New Global.System.Data.DataColumn("UOM19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM19)
            Me.columnEXTRA_NOTE19 = New Global.System.Data.DataColumn("EXTRA_NOTE19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE19)
            Me.columnINGREDIENT_20 = New Global.System.Data.DataColumn("INGREDIENT_20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_20)
            Me.columnQTY_20 = New Global.System.Data.DataColumn("QTY_20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_20)
            Me.columnUOM20 = New Global.System.Data.DataColumn("UOM20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM20)
            Me.columnEXTRA_NOTE20 = New Global.System.Data.DataColumn("EXTRA_NOTE20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE20)
            Me.columnINGREDIENT_21 = New Global.System.Data.DataColumn("INGREDIENT_21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_21)
            Me.columnQTY_21 = New Global.System.Data.DataColumn("QTY_21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_21)
            Me.columnUOM21 = New Global.System.Data.DataColumn("UOM21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM21)
            Me.columnEXTRA_NOTE21 = New Global.System.Data.DataColumn("EXTRA_NOTE21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE21)
            Me.columnINGREDIENT_22 = New Global.System.Data.DataColumn("INGREDIENT_22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_22)
            Me.columnQTY_22 = New Global.System.Data.DataColumn("QTY_22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQTY_22)
            Me.columnUOM22 = New Global.System.Data.DataColumn("UOM22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUOM22)
            Me.columnEXTRA_NOTE22 = New Global.System.Data.DataColumn("EXTRA_NOTE22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXTRA_NOTE22)
            Me.columnDIRECTION_STEPS = New Global.System.Data.DataColumn("DIRECTION_STEPS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIRECTION_STEPS)
            Me.columnNOTE = New Global.System.Data.DataColumn("NOTE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOTE)
            Me.columnEST_TIME = New Global.System.Data.DataColumn("EST_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEST_TIME)
            Me.columnFAVOURITE = New Global.System.Data.DataColumn("FAVOURITE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAVOURITE)
            Me.columnREFERENCE = New Global.System.Data.DataColumn("REFERENCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREFERENCE)
            Me.columnRECIPE_PIC = New Global.System.Data.DataColumn("RECIPE_PIC", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECIPE_PIC)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRECIPE_ID}, true))
            Me.columnRECIPE_ID.AutoIncrement = true
            Me.columnRECIPE_ID.AutoIncrementSeed = -1
            Me.columnRECIPE_ID.AutoIncrementStep = -1
            Me.columnRECIPE_ID.AllowDBNull = false
            Me.columnRECIPE_ID.ReadOnly = true
            Me.columnRECIPE_ID.Unique = true
            Me.columnRECIPE_TITLE.MaxLength = 100
            Me.columnCATEGORY.MaxLength = 40
            Me.columnRECIPE_TYPE.MaxLength = 16
            Me.columnINGREDIENT_1.MaxLength = 50
            Me.columnQTY_1.MaxLength = 50
            Me.columnUOM1.MaxLength = 20
            Me.columnEXTRA_NOTE1.MaxLength = 50
            Me.columnINGREDIENT_2.MaxLength = 50
            Me.columnQTY_2.MaxLength = 50
            Me.columnUOM2.MaxLength = 20
            Me.columnEXTRA_NOTE2.MaxLength = 50
            Me.columnINGREDIENT_3.MaxLength = 50
            Me.columnQTY_3.MaxLength = 50
            Me.columnUOM3.MaxLength = 20
            Me.columnEXTRA_NOTE3.MaxLength = 50
            Me.columnINGREDIENT_4.MaxLength = 50
            Me.columnQTY_4.MaxLength = 50
            Me.columnUOM4.MaxLength = 20
            Me.columnEXTRA_NOTE4.MaxLength = 50
            Me.columnINGREDIENT_5.MaxLength = 50
            Me.columnQTY_5.MaxLength = 50
            Me.columnUOM5.MaxLength = 20
            Me.columnEXTRA_NOTE5.MaxLength = 50
            Me.columnINGREDIENT_6.MaxLength = 50
            Me.columnQTY_6.MaxLength = 50
            Me.columnUOM6.MaxLength = 20
            Me.columnEXTRA_NOTE6.MaxLength = 50
            Me.columnINGREDIENT_7.MaxLength = 50
            Me.columnQTY_7.MaxLength = 50
            Me.columnUOM7.MaxLength = 20
            Me.columnEXTRA_NOTE7.MaxLength = 50
            Me.columnINGREDIENT_8.MaxLength = 50
            Me.columnQTY_8.MaxLength = 50
            Me.columnUOM8.MaxLength = 20
            Me.columnEXTRA_NOTE8.MaxLength = 50
            Me.columnINGREDIENT_9.MaxLength = 50
            Me.columnQTY_9.MaxLength = 50
            Me.columnUOM9.MaxLength = 20
            Me.columnEXTRA_NOTE9.MaxLength = 50
            Me.columnINGREDIENT_10.MaxLength = 50
            Me.columnQTY_10.MaxLength = 50
            Me.columnUOM10.MaxLength = 20
            Me.columnEXTRA_NOTE10.MaxLength = 50
            Me.columnINGREDIENT_11.MaxLength = 50
            Me.columnQTY_11.MaxLength = 50
            Me.columnUOM11.MaxLength = 20
            Me.columnEXTRA_NOTE11.MaxLength = 50
            Me.columnINGREDIENT_12.MaxLength = 50
            Me.columnQTY_12.MaxLength = 50
            Me.columnUOM12.MaxLength = 20
            Me.columnEXTRA_NOTE12.MaxLength = 50
            Me.columnINGREDIENT_13.MaxLength = 50
            Me.columnQTY_13.MaxLength = 50
            Me.columnUOM13.MaxLength = 20
            Me.columnEXTRA_NOTE13.MaxLength = 50
            Me.columnINGREDIENT_14.MaxLength = 50
            Me.columnQTY_14.MaxLength = 50
            Me.columnUOM14.MaxLength = 20
            Me.columnEXTRA_NOTE14.MaxLength = 50
            Me.columnINGREDIENT_15.MaxLength = 30
            Me.columnQTY_15.MaxLength = 50
            Me.columnUOM15.MaxLength = 20
            Me.columnEXTRA_NOTE15.MaxLength = 50
            Me.columnINGREDIENT_16.MaxLength = 30
            Me.columnQTY_16.MaxLength = 50
            Me.columnUOM16.MaxLength = 20
            Me.columnEXTRA_NOTE16.MaxLength = 50
            Me.columnINGREDIENT_17.MaxLength = 30
            Me.columnQTY_17.MaxLength = 50
            Me.columnUOM17.MaxLength = 20
            Me.columnEXTRA_NOTE17.MaxLength = 50
            Me.columnINGREDIENT_18.MaxLength = 30
            Me.columnQTY_18.MaxLength = 50
            Me.columnUOM18.MaxLength = 20
            Me.columnEXTRA_NOTE18.MaxLength = 50
            Me.columnINGREDIENT_19.MaxLength = 30
            Me.columnQTY_19.MaxLength = 50
            Me.columnUOM19.MaxLength = 20
            Me.columnEXTRA_NOTE19.MaxLength = 50
            Me.columnINGREDIENT_20.MaxLength = 30
            Me.columnQTY_20.MaxLength = 50
            Me.columnUOM20.MaxLength = 20
            Me.columnEXTRA_NOTE20.MaxLength = 50
            Me.columnINGREDIENT_21.MaxLength = 30
            Me.columnQTY_21.MaxLength = 50
            Me.columnUOM21.MaxLength = 20
            Me.columnEXTRA_NOTE21.MaxLength = 50
            Me.columnINGREDIENT_22.MaxLength = 30
            Me.columnQTY_22.MaxLength = 50
            Me.columnUOM22.MaxLength = 20
            Me.columnEXTRA_NOTE22.MaxLength = 50
            Me.columnDIRECTION_STEPS.MaxLength = 2147483647
            Me.columnNOTE.MaxLength = 2147483647
            Me.columnEST_TIME.MaxLength = 20
            Me.columnREFERENCE.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqryRecipeViewRow() As qryRecipeViewRow
            Return CType(Me.NewRow,qryRecipeViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryRecipeViewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryRecipeViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qryRecipeViewRowChangedEvent) Is Nothing) Then
                RaiseEvent qryRecipeViewRowChanged(Me, New qryRecipeViewRowChangeEvent(CType(e.Row,qryRecipeViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qryRecipeViewRowChangingEvent) Is Nothing) Then
                RaiseEvent qryRecipeViewRowChanging(Me, New qryRecipeViewRowChangeEvent(CType(e.Row,qryRecipeViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qryRecipeViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent qryRecipeViewRowDeleted(Me, New qryRecipeViewRowChangeEvent(CType(e.Row,qryRecipeViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qryRecipeViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent qryRecipeViewRowDeleting(Me, New qryRecipeViewRowChangeEvent(CType(e.Row,qryRecipeViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqryRecipeViewRow(ByVal row As qryRecipeViewRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
