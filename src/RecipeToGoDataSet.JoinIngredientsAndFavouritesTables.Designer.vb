Option Strict Off
Option Explicit On

Partial Public Class RecipeToGoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryJoinIngredientsDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryJoinIngredientsRow)
        
        Private columnINGREDIENT_1 As Global.System.Data.DataColumn
        
        Public Event qryJoinIngredientsRowChanging As qryJoinIngredientsRowChangeEventHandler
        
        Public Event qryJoinIngredientsRowChanged As qryJoinIngredientsRowChangeEventHandler
        
        Public Event qryJoinIngredientsRowDeleting As qryJoinIngredientsRowChangeEventHandler
        
        Public Event qryJoinIngredientsRowDeleted As qryJoinIngredientsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnINGREDIENT_1 = New Global.System.Data.DataColumn("INGREDIENT_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_1)
            Me.columnINGREDIENT_1.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqryJoinIngredientsRow() As qryJoinIngredientsRow
            Return CType(Me.NewRow,qryJoinIngredientsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryJoinIngredientsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryJoinIngredientsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qryJoinIngredientsRowChangedEvent) Is Nothing) Then
                RaiseEvent qryJoinIngredientsRowChanged(Me, New qryJoinIngredientsRowChangeEvent(CType(e.Row,qryJoinIngredientsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qryJoinIngredientsRowChangingEvent) Is Nothing) Then
                RaiseEvent qryJoinIngredientsRowChanging(Me, New qryJoinIngredientsRowChangeEvent(CType(e.Row,qryJoinIngredientsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qryJoinIngredientsRowDeletedEvent) Is Nothing) Then
                RaiseEvent qryJoinIngredientsRowDeleted(Me, New qryJoinIngredientsRowChangeEvent(CType(e.Row,qryJoinIngredientsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qryJoinIngredientsRowDeletingEvent) Is Nothing) Then
                RaiseEvent qryJoinIngredientsRowDeleting(Me, New qryJoinIngredientsRowChangeEvent(CType(e.Row,qryJoinIngredientsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqryJoinIngredientsRow(ByVal row As qryJoinIngredientsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As RecipeToGoDataSet = New RecipeToGoDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qryJoinIngredientsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    Public Class qryMyFavouriteRecipesDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryMyFavouriteRecipesRow)
        
        Private columnRECIPE_ID As Global.System.Data.DataColumn
        
        Private columnRECIPE_TITLE As Global.System.Data.DataColumn
        
        Private columnFAVOURITE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryMyFavouriteRecipes"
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
        Public ReadOnly Property FAVOURITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAVOURITE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryMyFavouriteRecipesRow
            Get
                Return CType(Me.Rows(index),qryMyFavouriteRecipesRow)
            End Get
        End Property
        
        Public Event qryMyFavouriteRecipesRowChanging As qryMyFavouriteRecipesRowChangeEventHandler
        
        Public Event qryMyFavouriteRecipesRowChanged As qryMyFavouriteRecipesRowChangeEventHandler
        
        Public Event qryMyFavouriteRecipesRowDeleting As qryMyFavouriteRecipesRowChangeEventHandler
        
        Public Event qryMyFavouriteRecipesRowDeleted As qryMyFavouriteRecipesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqryMyFavouriteRecipesRow(ByVal row As qryMyFavouriteRecipesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqryMyFavouriteRecipesRow(ByVal RECIPE_TITLE As String, ByVal FAVOURITE As Boolean) As qryMyFavouriteRecipesRow
            Dim rowqryMyFavouriteRecipesRow As qryMyFavouriteRecipesRow = CType(Me.NewRow,qryMyFavouriteRecipesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RECIPE_TITLE, FAVOURITE}
            rowqryMyFavouriteRecipesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryMyFavouriteRecipesRow)
            Return rowqryMyFavouriteRecipesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRECIPE_ID(ByVal RECIPE_ID As Integer) As qryMyFavouriteRecipesRow
            Return CType(Me.Rows.Find(New Object() {RECIPE_ID}),qryMyFavouriteRecipesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryMyFavouriteRecipesDataTable = CType(MyBase.Clone,qryMyFavouriteRecipesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryMyFavouriteRecipesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRECIPE_ID = MyBase.Columns("RECIPE_ID")
            Me.columnRECIPE_TITLE = MyBase.Columns("RECIPE_TITLE")
            Me.columnFAVOURITE = MyBase.Columns("FAVOURITE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRECIPE_ID = New Global.System.Data.DataColumn("RECIPE_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECIPE_ID)
            Me.columnRECIPE_TITLE = New Global.System.Data.DataColumn("RECIPE_TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECIPE_TITLE)
            Me.columnFAVOURITE = New Global.System.Data.DataColumn("FAVOURITE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAVOURITE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRECIPE_ID}, true))
            Me.columnRECIPE_ID.AutoIncrement = true
            Me.columnRECIPE_ID.AutoIncrementSeed = -1
            Me.columnRECIPE_ID.AutoIncrementStep = -1
            Me.columnRECIPE_ID.AllowDBNull = false
            Me.columnRECIPE_ID.ReadOnly = true
            Me.columnRECIPE_ID.Unique = true
            Me.columnRECIPE_TITLE.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqryMyFavouriteRecipesRow() As qryMyFavouriteRecipesRow
            Return CType(Me.NewRow,qryMyFavouriteRecipesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryMyFavouriteRecipesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryMyFavouriteRecipesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qryMyFavouriteRecipesRowChangedEvent) Is Nothing) Then
                RaiseEvent qryMyFavouriteRecipesRowChanged(Me, New qryMyFavouriteRecipesRowChangeEvent(CType(e.Row,qryMyFavouriteRecipesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qryMyFavouriteRecipesRowChangingEvent) Is Nothing) Then
                RaiseEvent qryMyFavouriteRecipesRowChanging(Me, New qryMyFavouriteRecipesRowChangeEvent(CType(e.Row,qryMyFavouriteRecipesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qryMyFavouriteRecipesRowDeletedEvent) Is Nothing) Then
                RaiseEvent qryMyFavouriteRecipesRowDeleted(Me, New qryMyFavouriteRecipesRowChangeEvent(CType(e.Row,qryMyFavouriteRecipesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qryMyFavouriteRecipesRowDeletingEvent) Is Nothing) Then
                RaiseEvent qryMyFavouriteRecipesRowDeleting(Me, New qryMyFavouriteRecipesRowChangeEvent(CType(e.Row,qryMyFavouriteRecipesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqryMyFavouriteRecipesRow(ByVal row As qryMyFavouriteRecipesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As RecipeToGoDataSet = New RecipeToGoDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qryMyFavouriteRecipesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    Partial Public Class qryRecipeViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryRecipeViewRow)
        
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
        
        Public Event qryRecipeViewRowChanging As qryRecipeViewRowChangeEventHandler
        
        Public Event qryRecipeViewRowChanged As qryRecipeViewRowChangeEventHandler
        
        Public Event qryRecipeViewRowDeleting As qryRecipeViewRowChangeEventHandler
        
        Public Event qryRecipeViewRowDeleted As qryRecipeViewRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryRecipeView"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
    End Class
    
End Class
