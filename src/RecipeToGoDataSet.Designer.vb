'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("RecipeToGoDataSet"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Partial Public Class RecipeToGoDataSet
	Inherits Global.System.Data.DataSet
	
	Private tableRTG_FromEmails As RTG_FromEmailsDataTable
	
	Private tableRTG_ToEmails As RTG_ToEmailsDataTable
	
	Private tabletblIngredient_Pic As tblIngredient_PicDataTable
	
	Private tabletblRTG_RECIPE_MAIN As tblRTG_RECIPE_MAINDataTable
	
	Private tableqryAllAppetizers As qryAllAppetizersDataTable
	
	Private tableqryAllIngredientsByRecipes As qryAllIngredientsByRecipesDataTable
	
	Private tableqryIngredientPic As qryIngredientPicDataTable
	
	Private tableqryJoinIngredients As qryJoinIngredientsDataTable
	
	Private tableqryMyFavouriteRecipes As qryMyFavouriteRecipesDataTable
	
	Private tableqryRecipeView As qryRecipeViewDataTable
	
	Private tableqrySpecAllRecipeTypes As qrySpecAllRecipeTypesDataTable
	
	Private tableqryRecipeCategoryType As qryRecipeCategoryTypeDataTable
	
	Private tableqryGroceryList As qryGroceryListDataTable
	
	Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Public Sub New()
		MyBase.New
		Me.BeginInit
		Me.InitClass
		Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
		AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
		AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
		Me.EndInit
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
		MyBase.New(info, context, false)
		If (Me.IsBinarySerialized(info, context) = true) Then
			Me.InitVars(false)
			Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
			AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
			AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
			Return
		End If
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
		If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
			Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
			ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
			If (Not (ds.Tables("RTG_FromEmails")) Is Nothing) Then
				MyBase.Tables.Add(New RTG_FromEmailsDataTable(ds.Tables("RTG_FromEmails")))
			End If
			If (Not (ds.Tables("RTG_ToEmails")) Is Nothing) Then
				MyBase.Tables.Add(New RTG_ToEmailsDataTable(ds.Tables("RTG_ToEmails")))
			End If
			If (Not (ds.Tables("tblIngredient_Pic")) Is Nothing) Then
				MyBase.Tables.Add(New tblIngredient_PicDataTable(ds.Tables("tblIngredient_Pic")))
			End If
			If (Not (ds.Tables("tblRTG_RECIPE_MAIN")) Is Nothing) Then
				MyBase.Tables.Add(New tblRTG_RECIPE_MAINDataTable(ds.Tables("tblRTG_RECIPE_MAIN")))
			End If
			If (Not (ds.Tables("qryAllAppetizers")) Is Nothing) Then
				MyBase.Tables.Add(New qryAllAppetizersDataTable(ds.Tables("qryAllAppetizers")))
			End If
			If (Not (ds.Tables("qryAllIngredientsByRecipes")) Is Nothing) Then
				MyBase.Tables.Add(New qryAllIngredientsByRecipesDataTable(ds.Tables("qryAllIngredientsByRecipes")))
			End If
			If (Not (ds.Tables("qryIngredientPic")) Is Nothing) Then
				MyBase.Tables.Add(New qryIngredientPicDataTable(ds.Tables("qryIngredientPic")))
			End If
			If (Not (ds.Tables("qryJoinIngredients")) Is Nothing) Then
				MyBase.Tables.Add(New qryJoinIngredientsDataTable(ds.Tables("qryJoinIngredients")))
			End If
			If (Not (ds.Tables("qryMyFavouriteRecipes")) Is Nothing) Then
				MyBase.Tables.Add(New qryMyFavouriteRecipesDataTable(ds.Tables("qryMyFavouriteRecipes")))
			End If
			If (Not (ds.Tables("qryRecipeView")) Is Nothing) Then
				MyBase.Tables.Add(New qryRecipeViewDataTable(ds.Tables("qryRecipeView")))
			End If
			If (Not (ds.Tables("qrySpecAllRecipeTypes")) Is Nothing) Then
				MyBase.Tables.Add(New qrySpecAllRecipeTypesDataTable(ds.Tables("qrySpecAllRecipeTypes")))
			End If
			If (Not (ds.Tables("qryRecipeCategoryType")) Is Nothing) Then
				MyBase.Tables.Add(New qryRecipeCategoryTypeDataTable(ds.Tables("qryRecipeCategoryType")))
			End If
			If (Not (ds.Tables("qryGroceryList")) Is Nothing) Then
				MyBase.Tables.Add(New qryGroceryListDataTable(ds.Tables("qryGroceryList")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.Prefix = ds.Prefix
			Me.Namespace = ds.Namespace
			Me.Locale = ds.Locale
			Me.CaseSensitive = ds.CaseSensitive
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
			Me.InitVars
		Else
			Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
		End If
		Me.GetSerializationData(info, context)
		Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
		AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
		AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property RTG_FromEmails() As RTG_FromEmailsDataTable
		Get
			Return Me.tableRTG_FromEmails
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property RTG_ToEmails() As RTG_ToEmailsDataTable
		Get
			Return Me.tableRTG_ToEmails
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property tblIngredient_Pic() As tblIngredient_PicDataTable
		Get
			Return Me.tabletblIngredient_Pic
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property tblRTG_RECIPE_MAIN() As tblRTG_RECIPE_MAINDataTable
		Get
			Return Me.tabletblRTG_RECIPE_MAIN
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property qryAllAppetizers() As qryAllAppetizersDataTable
		Get
			Return Me.tableqryAllAppetizers
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property qryAllIngredientsByRecipes() As qryAllIngredientsByRecipesDataTable
		Get
			Return Me.tableqryAllIngredientsByRecipes
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property qryIngredientPic() As qryIngredientPicDataTable
		Get
			Return Me.tableqryIngredientPic
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property qryJoinIngredients() As qryJoinIngredientsDataTable
		Get
			Return Me.tableqryJoinIngredients
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property qryMyFavouriteRecipes() As qryMyFavouriteRecipesDataTable
		Get
			Return Me.tableqryMyFavouriteRecipes
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property qryRecipeView() As qryRecipeViewDataTable
		Get
			Return Me.tableqryRecipeView
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property qrySpecAllRecipeTypes() As qrySpecAllRecipeTypesDataTable
		Get
			Return Me.tableqrySpecAllRecipeTypes
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property qryRecipeCategoryType() As qryRecipeCategoryTypeDataTable
		Get
			Return Me.tableqryRecipeCategoryType
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.ComponentModel.Browsable(false),  _
	 Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property qryGroceryList() As qryGroceryListDataTable
		Get
			Return Me.tableqryGroceryList
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.ComponentModel.BrowsableAttribute(true),  _
	 Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
	Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
		Get
			Return Me._schemaSerializationMode
		End Get
		Set
			Me._schemaSerializationMode = value
		End Set
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
		Get
			Return MyBase.Tables
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
	Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
		Get
			Return MyBase.Relations
		End Get
	End Property
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Protected Overrides Sub InitializeDerivedDataSet()
		Me.BeginInit
		Me.InitClass
		Me.EndInit
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Public Overrides Function Clone() As Global.System.Data.DataSet
		Dim cln As RecipeToGoDataSet = CType(MyBase.Clone,RecipeToGoDataSet)
		cln.InitVars
		cln.SchemaSerializationMode = Me.SchemaSerializationMode
		Return cln
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Protected Overrides Function ShouldSerializeTables() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
		If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
			Me.Reset
			Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
			ds.ReadXml(reader)
			If (Not (ds.Tables("RTG_FromEmails")) Is Nothing) Then
				MyBase.Tables.Add(New RTG_FromEmailsDataTable(ds.Tables("RTG_FromEmails")))
			End If
			If (Not (ds.Tables("RTG_ToEmails")) Is Nothing) Then
				MyBase.Tables.Add(New RTG_ToEmailsDataTable(ds.Tables("RTG_ToEmails")))
			End If
			If (Not (ds.Tables("tblIngredient_Pic")) Is Nothing) Then
				MyBase.Tables.Add(New tblIngredient_PicDataTable(ds.Tables("tblIngredient_Pic")))
			End If
			If (Not (ds.Tables("tblRTG_RECIPE_MAIN")) Is Nothing) Then
				MyBase.Tables.Add(New tblRTG_RECIPE_MAINDataTable(ds.Tables("tblRTG_RECIPE_MAIN")))
			End If
			If (Not (ds.Tables("qryAllAppetizers")) Is Nothing) Then
				MyBase.Tables.Add(New qryAllAppetizersDataTable(ds.Tables("qryAllAppetizers")))
			End If
			If (Not (ds.Tables("qryAllIngredientsByRecipes")) Is Nothing) Then
				MyBase.Tables.Add(New qryAllIngredientsByRecipesDataTable(ds.Tables("qryAllIngredientsByRecipes")))
			End If
			If (Not (ds.Tables("qryIngredientPic")) Is Nothing) Then
				MyBase.Tables.Add(New qryIngredientPicDataTable(ds.Tables("qryIngredientPic")))
			End If
			If (Not (ds.Tables("qryJoinIngredients")) Is Nothing) Then
				MyBase.Tables.Add(New qryJoinIngredientsDataTable(ds.Tables("qryJoinIngredients")))
			End If
			If (Not (ds.Tables("qryMyFavouriteRecipes")) Is Nothing) Then
				MyBase.Tables.Add(New qryMyFavouriteRecipesDataTable(ds.Tables("qryMyFavouriteRecipes")))
			End If
			If (Not (ds.Tables("qryRecipeView")) Is Nothing) Then
				MyBase.Tables.Add(New qryRecipeViewDataTable(ds.Tables("qryRecipeView")))
			End If
			If (Not (ds.Tables("qrySpecAllRecipeTypes")) Is Nothing) Then
				MyBase.Tables.Add(New qrySpecAllRecipeTypesDataTable(ds.Tables("qrySpecAllRecipeTypes")))
			End If
			If (Not (ds.Tables("qryRecipeCategoryType")) Is Nothing) Then
				MyBase.Tables.Add(New qryRecipeCategoryTypeDataTable(ds.Tables("qryRecipeCategoryType")))
			End If
			If (Not (ds.Tables("qryGroceryList")) Is Nothing) Then
				MyBase.Tables.Add(New qryGroceryListDataTable(ds.Tables("qryGroceryList")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.Prefix = ds.Prefix
			Me.Namespace = ds.Namespace
			Me.Locale = ds.Locale
			Me.CaseSensitive = ds.CaseSensitive
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
			Me.InitVars
		Else
			Me.ReadXml(reader)
			Me.InitVars
		End If
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
		Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
		Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
		stream.Position = 0
		Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Friend Overloads Sub InitVars()
		Me.InitVars(true)
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Friend Overloads Sub InitVars(ByVal initTable As Boolean)
		Me.tableRTG_FromEmails = CType(MyBase.Tables("RTG_FromEmails"),RTG_FromEmailsDataTable)
		If (initTable = true) Then
			If (Not (Me.tableRTG_FromEmails) Is Nothing) Then
				Me.tableRTG_FromEmails.InitVars
			End If
		End If
		Me.tableRTG_ToEmails = CType(MyBase.Tables("RTG_ToEmails"),RTG_ToEmailsDataTable)
		If (initTable = true) Then
			If (Not (Me.tableRTG_ToEmails) Is Nothing) Then
				Me.tableRTG_ToEmails.InitVars
			End If
		End If
		Me.tabletblIngredient_Pic = CType(MyBase.Tables("tblIngredient_Pic"),tblIngredient_PicDataTable)
		If (initTable = true) Then
			If (Not (Me.tabletblIngredient_Pic) Is Nothing) Then
				Me.tabletblIngredient_Pic.InitVars
			End If
		End If
		Me.tabletblRTG_RECIPE_MAIN = CType(MyBase.Tables("tblRTG_RECIPE_MAIN"),tblRTG_RECIPE_MAINDataTable)
		If (initTable = true) Then
			If (Not (Me.tabletblRTG_RECIPE_MAIN) Is Nothing) Then
				Me.tabletblRTG_RECIPE_MAIN.InitVars
			End If
		End If
		Me.tableqryAllAppetizers = CType(MyBase.Tables("qryAllAppetizers"),qryAllAppetizersDataTable)
		If (initTable = true) Then
			If (Not (Me.tableqryAllAppetizers) Is Nothing) Then
				Me.tableqryAllAppetizers.InitVars
			End If
		End If
		Me.tableqryAllIngredientsByRecipes = CType(MyBase.Tables("qryAllIngredientsByRecipes"),qryAllIngredientsByRecipesDataTable)
		If (initTable = true) Then
			If (Not (Me.tableqryAllIngredientsByRecipes) Is Nothing) Then
				Me.tableqryAllIngredientsByRecipes.InitVars
			End If
		End If
		Me.tableqryIngredientPic = CType(MyBase.Tables("qryIngredientPic"),qryIngredientPicDataTable)
		If (initTable = true) Then
			If (Not (Me.tableqryIngredientPic) Is Nothing) Then
				Me.tableqryIngredientPic.InitVars
			End If
		End If
		Me.tableqryJoinIngredients = CType(MyBase.Tables("qryJoinIngredients"),qryJoinIngredientsDataTable)
		If (initTable = true) Then
			If (Not (Me.tableqryJoinIngredients) Is Nothing) Then
				Me.tableqryJoinIngredients.InitVars
			End If
		End If
		Me.tableqryMyFavouriteRecipes = CType(MyBase.Tables("qryMyFavouriteRecipes"),qryMyFavouriteRecipesDataTable)
		If (initTable = true) Then
			If (Not (Me.tableqryMyFavouriteRecipes) Is Nothing) Then
				Me.tableqryMyFavouriteRecipes.InitVars
			End If
		End If
		Me.tableqryRecipeView = CType(MyBase.Tables("qryRecipeView"),qryRecipeViewDataTable)
		If (initTable = true) Then
			If (Not (Me.tableqryRecipeView) Is Nothing) Then
				Me.tableqryRecipeView.InitVars
			End If
		End If
		Me.tableqrySpecAllRecipeTypes = CType(MyBase.Tables("qrySpecAllRecipeTypes"),qrySpecAllRecipeTypesDataTable)
		If (initTable = true) Then
			If (Not (Me.tableqrySpecAllRecipeTypes) Is Nothing) Then
				Me.tableqrySpecAllRecipeTypes.InitVars
			End If
		End If
		Me.tableqryRecipeCategoryType = CType(MyBase.Tables("qryRecipeCategoryType"),qryRecipeCategoryTypeDataTable)
		If (initTable = true) Then
			If (Not (Me.tableqryRecipeCategoryType) Is Nothing) Then
				Me.tableqryRecipeCategoryType.InitVars
			End If
		End If
		Me.tableqryGroceryList = CType(MyBase.Tables("qryGroceryList"),qryGroceryListDataTable)
		If (initTable = true) Then
			If (Not (Me.tableqryGroceryList) Is Nothing) Then
				Me.tableqryGroceryList.InitVars
			End If
		End If
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Sub InitClass()
		Me.DataSetName = "RecipeToGoDataSet"
		Me.Prefix = ""
		Me.Namespace = "http://tempuri.org/RecipeToGoDataSet.xsd"
		Me.EnforceConstraints = true
		Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
		Me.tableRTG_FromEmails = New RTG_FromEmailsDataTable()
		MyBase.Tables.Add(Me.tableRTG_FromEmails)
		Me.tableRTG_ToEmails = New RTG_ToEmailsDataTable()
		MyBase.Tables.Add(Me.tableRTG_ToEmails)
		Me.tabletblIngredient_Pic = New tblIngredient_PicDataTable()
		MyBase.Tables.Add(Me.tabletblIngredient_Pic)
		Me.tabletblRTG_RECIPE_MAIN = New tblRTG_RECIPE_MAINDataTable()
		MyBase.Tables.Add(Me.tabletblRTG_RECIPE_MAIN)
		Me.tableqryAllAppetizers = New qryAllAppetizersDataTable()
		MyBase.Tables.Add(Me.tableqryAllAppetizers)
		Me.tableqryAllIngredientsByRecipes = New qryAllIngredientsByRecipesDataTable()
		MyBase.Tables.Add(Me.tableqryAllIngredientsByRecipes)
		Me.tableqryIngredientPic = New qryIngredientPicDataTable()
		MyBase.Tables.Add(Me.tableqryIngredientPic)
		Me.tableqryJoinIngredients = New qryJoinIngredientsDataTable()
		MyBase.Tables.Add(Me.tableqryJoinIngredients)
		Me.tableqryMyFavouriteRecipes = New qryMyFavouriteRecipesDataTable()
		MyBase.Tables.Add(Me.tableqryMyFavouriteRecipes)
		Me.tableqryRecipeView = New qryRecipeViewDataTable()
		MyBase.Tables.Add(Me.tableqryRecipeView)
		Me.tableqrySpecAllRecipeTypes = New qrySpecAllRecipeTypesDataTable()
		MyBase.Tables.Add(Me.tableqrySpecAllRecipeTypes)
		Me.tableqryRecipeCategoryType = New qryRecipeCategoryTypeDataTable()
		MyBase.Tables.Add(Me.tableqryRecipeCategoryType)
		Me.tableqryGroceryList = New qryGroceryListDataTable()
		MyBase.Tables.Add(Me.tableqryGroceryList)
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Function ShouldSerializeRTG_FromEmails() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Function ShouldSerializeRTG_ToEmails() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Function ShouldSerializetblIngredient_Pic() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Function ShouldSerializetblRTG_RECIPE_MAIN() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Function ShouldSerializeqryAllAppetizers() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Function ShouldSerializeqryAllIngredientsByRecipes() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Function ShouldSerializeqryIngredientPic() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Function ShouldSerializeqryJoinIngredients() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Function ShouldSerializeqryMyFavouriteRecipes() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Function ShouldSerializeqryRecipeView() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Function ShouldSerializeqrySpecAllRecipeTypes() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Function ShouldSerializeqryRecipeCategoryType() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Function ShouldSerializeqryGroceryList() As Boolean
		Return false
	End Function
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
		If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
			Me.InitVars
		End If
	End Sub
	
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
		Dim ds As RecipeToGoDataSet = New RecipeToGoDataSet()
		Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
		Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
		Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
		any.Namespace = ds.Namespace
		sequence.Items.Add(any)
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
	
	'''<summary>
	'''Represents the strongly named DataTable class.
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
	 Global.System.Serializable(),  _
	 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
	Partial Public Class RTG_FromEmailsDataTable
		Inherits Global.System.Data.TypedTableBase(Of RTG_FromEmailsRow)
		
		Private columnFromEmails As Global.System.Data.DataColumn
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public Sub New()
			MyBase.New
			Me.TableName = "RTG_FromEmails"
			Me.BeginInit
			Me.InitClass
			Me.EndInit
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
			MyBase.New(info, context)
			Me.InitVars
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
		Public ReadOnly Property FromEmailsColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnFromEmails
			End Get
		End Property
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
		Public Event RTG_FromEmailsRowChanging As RTG_FromEmailsRowChangeEventHandler
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
		Public Event RTG_FromEmailsRowChanged As RTG_FromEmailsRowChangeEventHandler
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
		Public Event RTG_FromEmailsRowDeleting As RTG_FromEmailsRowChangeEventHandler
		
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
		Public Event RTG_FromEmailsRowDeleted As RTG_FromEmailsRowChangeEventHandler
		
	End Class
	
End Class
