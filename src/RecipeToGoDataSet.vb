' Defines a typed DataSet whose nested tables hold query results: ingredients listed per recipe,
' ingredient names with picture bytes, and a single-column ingredient list. Each table builds its
' columns in InitClass and keeps references to them in fields. After cloning or deserialization,
' InitVars points those fields back at the columns by name. The base row events are re-raised as
' typed events, and row creation is routed through NewRowFromBuilder so that casts to the typed
' rows succeed. GetTypedTableSchema describes a table to XML serialization and registers the
' DataSet's schema in the caller's schema set, skipping the add when a matching copy is already
' there.
Partial Public Class RecipeToGoDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class qryAllIngredientsByRecipesDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryAllIngredientsByRecipesRow)
        
        ''' <summary>
        ''' Adds the seven columns in a fixed order, which becomes their position in Columns and in
        ''' any ItemArray. Limits are set only after every column exists; of these columns, only
        ''' RECIPE_ID is required to be non-null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' MappingType.Element means the column is written as a child element, not an
            ' attribute, when the table is saved as XML.
            Me.columnINGREDIENT_1 = New Global.System.Data.DataColumn("INGREDIENT_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINGREDIENT_1)
            Me.columnRECIPE_ID = New Global.System.Data.DataColumn("RECIPE_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECIPE_ID)
            Me.columnRECIPE_TITLE = New Global.System.Data.DataColumn("RECIPE_TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECIPE_TITLE)
            Me.columnCATEGORY = New Global.System.Data.DataColumn("CATEGORY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORY)
            Me.columnRECIPE_TYPE = New Global.System.Data.DataColumn("RECIPE_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECIPE_TYPE)
            ' SERVES is stored as Byte, so it holds 0 through 255; a value of 300 cannot be
            ' converted and is rejected.
            Me.columnSERVES = New Global.System.Data.DataColumn("SERVES", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERVES)
            Me.columnEST_TIME = New Global.System.Data.DataColumn("EST_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEST_TIME)
            ' MaxLength applies to the string columns. For example, a 51-character INGREDIENT_1
            ' exceeds the 50 limit and is refused when it is assigned.
            Me.columnINGREDIENT_1.MaxLength = 50
            ' RECIPE_ID must always have a value; the other columns here accept DBNull.
            Me.columnRECIPE_ID.AllowDBNull = false
            Me.columnRECIPE_TITLE.MaxLength = 100
            Me.columnCATEGORY.MaxLength = 40
            Me.columnRECIPE_TYPE.MaxLength = 16
            Me.columnEST_TIME.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast always succeeds. The row is detached
        ''' and must still be added to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqryAllIngredientsByRecipesRow() As qryAllIngredientsByRecipesRow
            Return CType(Me.NewRow,qryAllIngredientsByRecipesRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it creates a row, whether from NewRow, loading or
        ''' cloning; returning the typed row is what makes every cast to
        ''' qryAllIngredientsByRecipesRow valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryAllIngredientsByRecipesRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, so it can create arrays and perform
        ''' checks for that type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryAllIngredientsByRecipesRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first so that untyped RowChanged subscribers are notified. The
        ''' typed event is raised only when its hidden backing field has handlers, which avoids
        ''' building an event-args object that nobody would receive. e.Action carries the kind of
        ''' change, such as Add, Change or Commit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qryAllIngredientsByRecipesRowChangedEvent) Is Nothing) Then
                RaiseEvent qryAllIngredientsByRecipesRowChanged(Me, New qryAllIngredientsByRecipesRowChangeEvent(CType(e.Row,qryAllIngredientsByRecipesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied; a handler that throws here stops the change, because
        ''' the exception propagates back through the base call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qryAllIngredientsByRecipesRowChangingEvent) Is Nothing) Then
                RaiseEvent qryAllIngredientsByRecipesRowChanging(Me, New qryAllIngredientsByRecipesRowChangeEvent(CType(e.Row,qryAllIngredientsByRecipesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row has been marked deleted, so its current values can no longer be read,
        ''' only its original ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qryAllIngredientsByRecipesRowDeletedEvent) Is Nothing) Then
                RaiseEvent qryAllIngredientsByRecipesRowDeleted(Me, New qryAllIngredientsByRecipesRowChangeEvent(CType(e.Row,qryAllIngredientsByRecipesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's current values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qryAllIngredientsByRecipesRowDeletingEvent) Is Nothing) Then
                RaiseEvent qryAllIngredientsByRecipesRowDeleting(Me, New qryAllIngredientsByRecipesRowChangeEvent(CType(e.Row,qryAllIngredientsByRecipesRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely, unlike Delete, which would
        ''' leave a Deleted row behind for a later update to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqryAllIngredientsByRecipesRow(ByVal row As qryAllIngredientsByRecipesRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table to XML serialization. The type allows any
        ''' number of XSD-namespace elements, which carry an inline schema, followed by one required
        ''' diffgram element. Its fixed attributes name the DataSet namespace and this table's type.
        ''' Before returning, it makes sure the DataSet's own schema is present in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A fresh DataSet instance is used only to read its Namespace and its serializable
            ' schema.
            Dim ds As RecipeToGoDataSet = New RecipeToGoDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema elements be
            ' absent or repeat without limit. Lax processing validates them only where a
            ' definition is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' MinOccurs is 1 and MaxOccurs keeps its default of 1, so exactly one diffgram element
            ' is expected.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' FixedValue pins the attribute to the DataSet's namespace, so a document that carries
            ' a different value will not validate.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qryAllIngredientsByRecipesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Lookup is by target namespace only. Schemas already filed under that namespace are
            ' then compared byte by byte to decide whether adding another copy is needed.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once and then compared against each
                    ' candidate in turn.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate; truncating it to zero length clears
                        ' the previous candidate's bytes before the next one is written.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte loop runs only
                        ' when the lengths agree.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass and stops at the end of s1
                            ' or at the first unequal pair. For example, with two 4-byte streams
                            ' that first differ at byte 2, the loop stops with s1.Position at 2,
                            ' which is not the length, so the candidate is not treated as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The type is returned
                            ' without adding dsSchema, leaving xs unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early return, after the loop and on any exception, so both
                    ' memory streams are closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema has this namespace or no candidate matched; xs then gains the
            ' DataSet schema.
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
    Public Class qryIngredientPicDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryIngredientPicRow)
        
        ''' <summary>
        ''' Cached reference to the Ingredient column, set by InitClass and reset by InitVars;
        ''' accessors return Nothing until one of them has run.
        ''' </summary>
        Private columnIngredient As Global.System.Data.DataColumn
        
        Private columnIngredient_Pic As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name before building the columns. BeginInit and EndInit bracket InitClass
        ''' so that the columns and the key constraint are set up as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryIngredientPic"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without copying its columns.
        ''' CaseSensitive, Locale and Namespace are set only when they differ from the owning
        ''' DataSet's values, so otherwise this table keeps following the DataSet. table.DataSet
        ''' must not be Nothing, because it is dereferenced.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base constructor restores the columns from serialized data, and InitVars then
        ''' reconnects the cached column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IngredientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngredient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ingredient_PicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngredient_Pic
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count; Browsable(false) keeps it out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside 0 to Count-1 raises the Rows collection's out-of-range error. The cast
        ''' is valid because every row comes from NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryIngredientPicRow
            Get
                Return CType(Me.Rows(index),qryIngredientPicRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events fire after the matching base DataTable event, from the OnRow
        ''' overrides below.
        ''' </summary>
        Public Event qryIngredientPicRowChanging As qryIngredientPicRowChangeEventHandler
        
        Public Event qryIngredientPicRowChanged As qryIngredientPicRowChangeEventHandler
        
        Public Event qryIngredientPicRowDeleting As qryIngredientPicRowChangeEventHandler
        
        Public Event qryIngredientPicRowDeleted As qryIngredientPicRowChangeEventHandler
        
        ''' <summary>
        ''' The row must be detached and should come from NewqryIngredientPicRow. If its Ingredient
        ''' duplicates an existing row, the unique key rejects the add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqryIngredientPicRow(ByVal row As qryIngredientPicRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values are positional and follow the column order from InitClass: Ingredient first,
        ''' then Ingredient_Pic. For example, ("Basil", bytes) becomes ItemArray {"Basil", bytes}.
        ''' The row is attached and returned, so a duplicate name fails at Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqryIngredientPicRow(ByVal Ingredient As String, ByVal Ingredient_Pic() As Byte) As qryIngredientPicRow
            Dim rowqryIngredientPicRow As qryIngredientPicRow = CType(Me.NewRow,qryIngredientPicRow)
            Dim columnValuesArray() As Object = New Object() {Ingredient, Ingredient_Pic}
            rowqryIngredientPicRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryIngredientPicRow)
            Return rowqryIngredientPicRow
        End Function
        
        ''' <summary>
        ''' Rows.Find works only because InitClass made Ingredient the primary key. It returns
        ''' Nothing when no row has that name, and the comparison follows the table's CaseSensitive
        ''' setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIngredient(ByVal Ingredient As String) As qryIngredientPicRow
            Return CType(Me.Rows.Find(New Object() {Ingredient}),qryIngredientPicRow)
        End Function
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance and copies the schema but not the
        ''' rows. InitVars then points the clone's cached fields at its own columns rather than
        ''' leaving them unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryIngredientPicDataTable = CType(MyBase.Clone,qryIngredientPicDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Ensures that Clone, Copy and similar base operations produce this typed table instead of
        ''' a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryIngredientPicDataTable
        End Function
        
        ''' <summary>
        ''' Looks the columns up by name, so renaming a column in InitClass without changing it here
        ''' would leave the field set to Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIngredient = MyBase.Columns("Ingredient")
            Me.columnIngredient_Pic = MyBase.Columns("Ingredient_Pic")
        End Sub
        
        ''' <summary>
        ''' Builds two columns: Ingredient, a required, unique string of up to 75 characters that
        ''' serves as the primary key, and Ingredient_Pic, a nullable byte array with no limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIngredient = New Global.System.Data.DataColumn("Ingredient", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngredient)
            Me.columnIngredient_Pic = New Global.System.Data.DataColumn("Ingredient_Pic", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngredient_Pic)
            ' The final True marks Constraint1 as the primary key, which sets PrimaryKey and
            ' enables FindByIngredient.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIngredient}, true))
            Me.columnIngredient.AllowDBNull = false
            ' Unique is already implied by Constraint1; the assignment keeps the column flag
            ' consistent with that constraint.
            Me.columnIngredient.Unique = true
            Me.columnIngredient.MaxLength = 75
        End Sub
        
        ''' <summary>
        ''' Creates a detached typed row with no values yet. Ingredient must be filled in before the
        ''' row is added, because it cannot be null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqryIngredientPicRow() As qryIngredientPicRow
            Return CType(Me.NewRow,qryIngredientPicRow)
        End Function
        
        ''' <summary>
        ''' Returning the typed row here is what lets Item and FindByIngredient cast rows safely.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryIngredientPicRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryIngredientPicRow)
        End Function
        
        ''' <summary>
        ''' Calls the base handler first, then raises the typed event only when it has handlers, so
        ''' no args object is built otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qryIngredientPicRowChangedEvent) Is Nothing) Then
                RaiseEvent qryIngredientPicRowChanged(Me, New qryIngredientPicRowChangeEvent(CType(e.Row,qryIngredientPicRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' A handler that throws during this pre-change notification cancels the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qryIngredientPicRowChangingEvent) Is Nothing) Then
                RaiseEvent qryIngredientPicRowChanging(Me, New qryIngredientPicRowChangeEvent(CType(e.Row,qryIngredientPicRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after deletion, when only the row's original values can be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qryIngredientPicRowDeletedEvent) Is Nothing) Then
                RaiseEvent qryIngredientPicRowDeleted(Me, New qryIngredientPicRowChangeEvent(CType(e.Row,qryIngredientPicRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's current values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qryIngredientPicRowDeletingEvent) Is Nothing) Then
                RaiseEvent qryIngredientPicRowDeleting(Me, New qryIngredientPicRowChangeEvent(CType(e.Row,qryIngredientPicRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqryIngredientPicRow(ByVal row As qryIngredientPicRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Works the same way as the other table's schema provider. Only tableTypeName differs, so
        ''' both tables register the same DataSet schema in xs.
        ''' </summary>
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
            attribute2.FixedValue = "qryIngredientPicDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Any schema already filed under this namespace is compared by its serialized bytes
            ' before deciding whether to add another copy.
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
                            
                            ' The loop stops at the first unequal byte pair or at the end of s1;
                            ' reaching the end is what returns early without changing xs.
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
            ' Adds the DataSet schema only when no stored schema was treated as a match.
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
    Partial Public Class qryJoinIngredientsDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryJoinIngredientsRow)
        
        ''' <summary>
        ''' Names the table and builds its columns inside BeginInit and EndInit, matching the other
        ''' tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryJoinIngredients"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings, keeping the DataSet's values unless the source table
        ''' differs. table.DataSet must not be Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' After the base constructor restores the columns, InitVars sets the cached INGREDIENT_1
        ''' field again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column, which stays Nothing until InitClass or InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INGREDIENT_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnINGREDIENT_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows directly, so an invalid index raises the collection's out-of-range error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryJoinIngredientsRow
            Get
                Return CType(Me.Rows(index),qryJoinIngredientsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row must be detached; adding a row that is already in a table is rejected by
        ''' Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqryJoinIngredientsRow(ByVal row As qryJoinIngredientsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Takes a single value that maps to INGREDIENT_1; for example, "Salt" becomes ItemArray
        ''' {"Salt"}. The row is added and returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqryJoinIngredientsRow(ByVal INGREDIENT_1 As String) As qryJoinIngredientsRow
            Dim rowqryJoinIngredientsRow As qryJoinIngredientsRow = CType(Me.NewRow,qryJoinIngredientsRow)
            Dim columnValuesArray() As Object = New Object() {INGREDIENT_1}
            rowqryJoinIngredientsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryJoinIngredientsRow)
            Return rowqryJoinIngredientsRow
        End Function
        
        ''' <summary>
        ''' Clones the schema through CreateInstance, then rebinds the cached column field to the
        ''' clone's own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryJoinIngredientsDataTable = CType(MyBase.Clone,qryJoinIngredientsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryJoinIngredientsDataTable
        End Function
        
        ''' <summary>
        ''' Only one column is looked up. A name mismatch would leave INGREDIENT_1Column returning
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnINGREDIENT_1 = MyBase.Columns("INGREDIENT_1")
        End Sub
        
    End Class
    
End Class
