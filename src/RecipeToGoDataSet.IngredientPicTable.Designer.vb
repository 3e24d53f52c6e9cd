Option Strict Off
Option Explicit On

Partial Public Class RecipeToGoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblIngredient_PicDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblIngredient_PicRow)
        
        Public Event tblIngredient_PicRowChanged As tblIngredient_PicRowChangeEventHandler
        
        Public Event tblIngredient_PicRowDeleting As tblIngredient_PicRowChangeEventHandler
        
        Public Event tblIngredient_PicRowDeleted As tblIngredient_PicRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblIngredient_PicRow(ByVal row As tblIngredient_PicRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblIngredient_PicRow(ByVal Ingredient As String, ByVal Ingredient_Pic() As Byte) As tblIngredient_PicRow
            Dim rowtblIngredient_PicRow As tblIngredient_PicRow = CType(Me.NewRow,tblIngredient_PicRow)
            Dim columnValuesArray() As Object = New Object() {Ingredient, Ingredient_Pic}
            rowtblIngredient_PicRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblIngredient_PicRow)
            Return rowtblIngredient_PicRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIngredient(ByVal Ingredient As String) As tblIngredient_PicRow
            Return CType(Me.Rows.Find(New Object() {Ingredient}),tblIngredient_PicRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblIngredient_PicDataTable = CType(MyBase.Clone,tblIngredient_PicDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblIngredient_PicDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIngredient = MyBase.Columns("Ingredient")
            Me.columnIngredient_Pic = MyBase.Columns("Ingredient_Pic")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIngredient = New Global.System.Data.DataColumn("Ingredient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngredient)
            Me.columnIngredient_Pic = New Global.System.Data.DataColumn("Ingredient_Pic", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngredient_Pic)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIngredient}, true))
            Me.columnIngredient.AllowDBNull = false
            Me.columnIngredient.Unique = true
            Me.columnIngredient.MaxLength = 75
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblIngredient_PicRow() As tblIngredient_PicRow
            Return CType(Me.NewRow,tblIngredient_PicRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblIngredient_PicRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblIngredient_PicRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblIngredient_PicRowChangedEvent) Is Nothing) Then
                RaiseEvent tblIngredient_PicRowChanged(Me, New tblIngredient_PicRowChangeEvent(CType(e.Row,tblIngredient_PicRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblIngredient_PicRowChangingEvent) Is Nothing) Then
                RaiseEvent tblIngredient_PicRowChanging(Me, New tblIngredient_PicRowChangeEvent(CType(e.Row,tblIngredient_PicRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblIngredient_PicRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblIngredient_PicRowDeleted(Me, New tblIngredient_PicRowChangeEvent(CType(e.Row,tblIngredient_PicRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblIngredient_PicRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblIngredient_PicRowDeleting(Me, New tblIngredient_PicRowChangeEvent(CType(e.Row,tblIngredient_PicRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblIngredient_PicRow(ByVal row As tblIngredient_PicRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As RecipeToGoDataSet = New RecipeToGoDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblIngredient_PicDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblRTG_RECIPE_MAINDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblRTG_RECIPE_MAINRow)
        
        Private columnRECIPE_ID As Global.System.Data.DataColumn
        
        Private columnRECIPE_TITLE As Global.System.Data.DataColumn
        
        Private columnCATEGORY As Global.System.Data.DataColumn
        
        Private columnRECIPE_TYPE As Global.System.Data.DataColumn
        
        Private columnSERVES As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_1 As Global.System.Data.DataColumn
        
        Private columnQTY_1 As Global.System.Data.DataColumn
        
        Private columnUOM1 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE1 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_2 As Global.System.Data.DataColumn
        
        Private columnQTY_2 As Global.System.Data.DataColumn
        
        Private columnUOM2 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE2 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_3 As Global.System.Data.DataColumn
        
        Private columnQTY_3 As Global.System.Data.DataColumn
        
        Private columnUOM3 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE3 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_4 As Global.System.Data.DataColumn
        
        Private columnQTY_4 As Global.System.Data.DataColumn
        
        Private columnUOM4 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE4 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_5 As Global.System.Data.DataColumn
        
        Private columnQTY_5 As Global.System.Data.DataColumn
        
        Private columnUOM5 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE5 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_6 As Global.System.Data.DataColumn
        
        Private columnQTY_6 As Global.System.Data.DataColumn
        
        Private columnUOM6 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE6 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_7 As Global.System.Data.DataColumn
        
        Private columnQTY_7 As Global.System.Data.DataColumn
        
        Private columnUOM7 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE7 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_8 As Global.System.Data.DataColumn
        
        Private columnQTY_8 As Global.System.Data.DataColumn
        
        Private columnUOM8 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE8 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_9 As Global.System.Data.DataColumn
        
        Private columnQTY_9 As Global.System.Data.DataColumn
        
        Private columnUOM9 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE9 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_10 As Global.System.Data.DataColumn
        
        Private columnQTY_10 As Global.System.Data.DataColumn
        
        Private columnUOM10 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE10 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_11 As Global.System.Data.DataColumn
        
        Private columnQTY_11 As Global.System.Data.DataColumn
        
        Private columnUOM11 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE11 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_12 As Global.System.Data.DataColumn
        
        Private columnQTY_12 As Global.System.Data.DataColumn
        
        Private columnUOM12 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE12 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_13 As Global.System.Data.DataColumn
        
        Private columnQTY_13 As Global.System.Data.DataColumn
        
        Private columnUOM13 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE13 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_14 As Global.System.Data.DataColumn
        
        Private columnQTY_14 As Global.System.Data.DataColumn
        
        Private columnUOM14 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE14 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_15 As Global.System.Data.DataColumn
        
        Private columnQTY_15 As Global.System.Data.DataColumn
        
        Private columnUOM15 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE15 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_16 As Global.System.Data.DataColumn
        
        Private columnQTY_16 As Global.System.Data.DataColumn
        
        Private columnUOM16 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE16 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_17 As Global.System.Data.DataColumn
        
        Private columnQTY_17 As Global.System.Data.DataColumn
        
        Private columnUOM17 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE17 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_18 As Global.System.Data.DataColumn
        
        Private columnQTY_18 As Global.System.Data.DataColumn
        
        Private columnUOM18 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE18 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_19 As Global.System.Data.DataColumn
        
        Private columnQTY_19 As Global.System.Data.DataColumn
        
        Private columnUOM19 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE19 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_20 As Global.System.Data.DataColumn
        
        Private columnQTY_20 As Global.System.Data.DataColumn
        
        Private columnUOM20 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE20 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_21 As Global.System.Data.DataColumn
        
        Private columnQTY_21 As Global.System.Data.DataColumn
        
        Private columnUOM21 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE21 As Global.System.Data.DataColumn
        
        Private columnINGREDIENT_22 As Global.System.Data.DataColumn
        
        Private columnQTY_22 As Global.System.Data.DataColumn
        
        Private columnUOM22 As Global.System.Data.DataColumn
        
        Private columnEXTRA_NOTE22 As Global.System.Data.DataColumn
        
        Private columnDIRECTION_STEPS As Global.System.Data.DataColumn
        
        Private columnNOTE As Global.System.Data.DataColumn
        
        Private columnEST_TIME As Global.System.Data.DataColumn
        
        Private columnFAVOURITE As Global.System.Data.DataColumn
        
        Private columnREFERENCE As Global.System.Data.DataColumn
        
        Private columnRECIPE_PIC As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblRTG_RECIPE_MAIN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
    End Class
    
End Class
