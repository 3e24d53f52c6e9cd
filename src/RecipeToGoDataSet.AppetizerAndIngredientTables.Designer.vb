Option Strict Off
Option Explicit On

Partial Public Class RecipeToGoDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblRTG_RECIPE_MAINDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblRTG_RECIPE_MAINRow)
        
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
            attribute2.FixedValue = "tblRTG_RECIPE_MAINDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class qryAllAppetizersDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryAllAppetizersRow)
        
        Private columnRECIPE_ID As Global.System.Data.DataColumn
        
        Private columnRECIPE_TITLE As Global.System.Data.DataColumn
        
        Private columnCATEGORY As Global.System.Data.DataColumn
        
        Private columnRECIPE_TYPE As Global.System.Data.DataColumn
        
        Private columnSERVES As Global.System.Data.DataColumn
        
        Private columnEST_TIME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryAllAppetizers"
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
        Public ReadOnly Property EST_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEST_TIME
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryAllAppetizersRow
            Get
                Return CType(Me.Rows(index),qryAllAppetizersRow)
            End Get
        End Property
        
        Public Event qryAllAppetizersRowChanging As qryAllAppetizersRowChangeEventHandler
        
        Public Event qryAllAppetizersRowChanged As qryAllAppetizersRowChangeEventHandler
        
        Public Event qryAllAppetizersRowDeleting As qryAllAppetizersRowChangeEventHandler
        
        Public Event qryAllAppetizersRowDeleted As qryAllAppetizersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqryAllAppetizersRow(ByVal row As qryAllAppetizersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqryAllAppetizersRow(ByVal RECIPE_TITLE As String, ByVal CATEGORY As String, ByVal RECIPE_TYPE As String, ByVal SERVES As Byte, ByVal EST_TIME As String) As qryAllAppetizersRow
            Dim rowqryAllAppetizersRow As qryAllAppetizersRow = CType(Me.NewRow,qryAllAppetizersRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RECIPE_TITLE, CATEGORY, RECIPE_TYPE, SERVES, EST_TIME}
            rowqryAllAppetizersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryAllAppetizersRow)
            Return rowqryAllAppetizersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRECIPE_ID(ByVal RECIPE_ID As Integer) As qryAllAppetizersRow
            Return CType(Me.Rows.Find(New Object() {RECIPE_ID}),qryAllAppetizersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryAllAppetizersDataTable = CType(MyBase.Clone,qryAllAppetizersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryAllAppetizersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRECIPE_ID = MyBase.Columns("RECIPE_ID")
            Me.columnRECIPE_TITLE = MyBase.Columns("RECIPE_TITLE")
            Me.columnCATEGORY = MyBase.Columns("CATEGORY")
            Me.columnRECIPE_TYPE = MyBase.Columns("RECIPE_TYPE")
            Me.columnSERVES = MyBase.Columns("SERVES")
            Me.columnEST_TIME = MyBase.Columns("EST_TIME")
        End Sub
        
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
            Me.columnEST_TIME = New Global.System.Data.DataColumn("EST_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEST_TIME)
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
            Me.columnEST_TIME.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqryAllAppetizersRow() As qryAllAppetizersRow
            Return CType(Me.NewRow,qryAllAppetizersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryAllAppetizersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryAllAppetizersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qryAllAppetizersRowChangedEvent) Is Nothing) Then
                RaiseEvent qryAllAppetizersRowChanged(Me, New qryAllAppetizersRowChangeEvent(CType(e.Row,qryAllAppetizersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qryAllAppetizersRowChangingEvent) Is Nothing) Then
                RaiseEvent qryAllAppetizersRowChanging(Me, New qryAllAppetizersRowChangeEvent(CType(e.Row,qryAllAppetizersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qryAllAppetizersRowDeletedEvent) Is Nothing) Then
                RaiseEvent qryAllAppetizersRowDeleted(Me, New qryAllAppetizersRowChangeEvent(CType(e.Row,qryAllAppetizersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qryAllAppetizersRowDeletingEvent) Is Nothing) Then
                RaiseEvent qryAllAppetizersRowDeleting(Me, New qryAllAppetizersRowChangeEvent(CType(e.Row,qryAllAppetizersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqryAllAppetizersRow(ByVal row As qryAllAppetizersRow)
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
            attribute2.FixedValue = "qryAllAppetizersDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class qryAllIngredientsByRecipesDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryAllIngredientsByRecipesRow)
        
        Private columnINGREDIENT_1 As Global.System.Data.DataColumn
        
        Private columnRECIPE_ID As Global.System.Data.DataColumn
        
        Private columnRECIPE_TITLE As Global.System.Data.DataColumn
        
        Private columnCATEGORY As Global.System.Data.DataColumn
        
        Private columnRECIPE_TYPE As Global.System.Data.DataColumn
        
        Private columnSERVES As Global.System.Data.DataColumn
        
        Private columnEST_TIME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryAllIngredientsByRecipes"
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
        Public ReadOnly Property INGREDIENT_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_1
            End Get
        End Property
        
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
        Public ReadOnly Property EST_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEST_TIME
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryAllIngredientsByRecipesRow
            Get
                Return CType(Me.Rows(index),qryAllIngredientsByRecipesRow)
            End Get
        End Property
        
        Public Event qryAllIngredientsByRecipesRowChanging As qryAllIngredientsByRecipesRowChangeEventHandler
        
        Public Event qryAllIngredientsByRecipesRowChanged As qryAllIngredientsByRecipesRowChangeEventHandler
        
        Public Event qryAllIngredientsByRecipesRowDeleting As qryAllIngredientsByRecipesRowChangeEventHandler
        
        Public Event qryAllIngredientsByRecipesRowDeleted As qryAllIngredientsByRecipesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqryAllIngredientsByRecipesRow(ByVal row As qryAllIngredientsByRecipesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqryAllIngredientsByRecipesRow(ByVal INGREDIENT_1 As String, ByVal RECIPE_ID As Integer, ByVal RECIPE_TITLE As String, ByVal CATEGORY As String, ByVal RECIPE_TYPE As String, ByVal SERVES As Byte, ByVal EST_TIME As String) As qryAllIngredientsByRecipesRow
            Dim rowqryAllIngredientsByRecipesRow As qryAllIngredientsByRecipesRow = CType(Me.NewRow,qryAllIngredientsByRecipesRow)
            Dim columnValuesArray() As Object = New Object() {INGREDIENT_1, RECIPE_ID, RECIPE_TITLE, CATEGORY, RECIPE_TYPE, SERVES, EST_TIME}
            rowqryAllIngredientsByRecipesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryAllIngredientsByRecipesRow)
            Return rowqryAllIngredientsByRecipesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryAllIngredientsByRecipesDataTable = CType(MyBase.Clone,qryAllIngredientsByRecipesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryAllIngredientsByRecipesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnINGREDIENT_1 = MyBase.Columns("INGREDIENT_1")
            Me.columnRECIPE_ID = MyBase.Columns("RECIPE_ID")
            Me.columnRECIPE_TITLE = MyBase.Columns("RECIPE_TITLE")
            Me.columnCATEGORY = MyBase.Columns("CATEGORY")
            Me.columnRECIPE_TYPE = MyBase.Columns("RECIPE_TYPE")
            Me.columnSERVES = MyBase.Columns("SERVES")
            Me.columnEST_TIME = MyBase.Columns("EST_TIME")
        End Sub
        
    End Class
    
End Class
