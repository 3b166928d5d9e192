Option Strict Off
Option Explicit On
Namespace Global.EntitiesLayer

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("RecipeHolderDatabaseDataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class RecipeHolderDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAccounts As AccountsDataTable
    
    Private tableCourses As CoursesDataTable
    
    Private tableCuisineTypes As CuisineTypesDataTable
    
    Private tableFoodTypes As FoodTypesDataTable
    
    Private tableIngredients As IngredientsDataTable
    
    Private tableNutritionDetails As NutritionDetailsDataTable
    
    Private tableRecipeIngredient As RecipeIngredientDataTable
    
    Private tableRecipes As RecipesDataTable
    
    Private tableUnitMeasurements As UnitMeasurementsDataTable
    
    Private relationFK_Ingredients_FoodTypes As Global.System.Data.DataRelation
    
    Private relationFK_NutritionDetails_Recipes As Global.System.Data.DataRelation
    
    Private relationFK_RecipeIngredient_Ingredients As Global.System.Data.DataRelation
    
    Private relationFK_RecipeIngredient_Recipes As Global.System.Data.DataRelation
    
    Private relationFK_RecipeIngredient_UnitMeasurements As Global.System.Data.DataRelation
    
    Private relationFK_Recipes_Accounts As Global.System.Data.DataRelation
    
    Private relationFK_Recipes_Courses As Global.System.Data.DataRelation
    
    Private relationFK_Recipes_CuisineTypes As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            If (Not (ds.Tables("Accounts")) Is Nothing) Then
                MyBase.Tables.Add(New AccountsDataTable(ds.Tables("Accounts")))
            End If
            If (Not (ds.Tables("Courses")) Is Nothing) Then
                MyBase.Tables.Add(New CoursesDataTable(ds.Tables("Courses")))
            End If
            If (Not (ds.Tables("CuisineTypes")) Is Nothing) Then
                MyBase.Tables.Add(New CuisineTypesDataTable(ds.Tables("CuisineTypes")))
            End If
            If (Not (ds.Tables("FoodTypes")) Is Nothing) Then
                MyBase.Tables.Add(New FoodTypesDataTable(ds.Tables("FoodTypes")))
            End If
            If (Not (ds.Tables("Ingredients")) Is Nothing) Then
                MyBase.Tables.Add(New IngredientsDataTable(ds.Tables("Ingredients")))
            End If
            If (Not (ds.Tables("NutritionDetails")) Is Nothing) Then
                MyBase.Tables.Add(New NutritionDetailsDataTable(ds.Tables("NutritionDetails")))
            End If
            If (Not (ds.Tables("RecipeIngredient")) Is Nothing) Then
                MyBase.Tables.Add(New RecipeIngredientDataTable(ds.Tables("RecipeIngredient")))
            End If
            If (Not (ds.Tables("Recipes")) Is Nothing) Then
                MyBase.Tables.Add(New RecipesDataTable(ds.Tables("Recipes")))
            End If
            If (Not (ds.Tables("UnitMeasurements")) Is Nothing) Then
                MyBase.Tables.Add(New UnitMeasurementsDataTable(ds.Tables("UnitMeasurements")))
            End If
            Me.AddViewTables(ds)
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
    Public ReadOnly Property Accounts() As AccountsDataTable
        Get
            Return Me.tableAccounts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Courses() As CoursesDataTable
        Get
            Return Me.tableCourses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CuisineTypes() As CuisineTypesDataTable
        Get
            Return Me.tableCuisineTypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FoodTypes() As FoodTypesDataTable
        Get
            Return Me.tableFoodTypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ingredients() As IngredientsDataTable
        Get
            Return Me.tableIngredients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NutritionDetails() As NutritionDetailsDataTable
        Get
            Return Me.tableNutritionDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RecipeIngredient() As RecipeIngredientDataTable
        Get
            Return Me.tableRecipeIngredient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Recipes() As RecipesDataTable
        Get
            Return Me.tableRecipes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UnitMeasurements() As UnitMeasurementsDataTable
        Get
            Return Me.tableUnitMeasurements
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As RecipeHolderDatabaseDataSet = CType(MyBase.Clone,RecipeHolderDatabaseDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Accounts")) Is Nothing) Then
                MyBase.Tables.Add(New AccountsDataTable(ds.Tables("Accounts")))
            End If
            If (Not (ds.Tables("Courses")) Is Nothing) Then
                MyBase.Tables.Add(New CoursesDataTable(ds.Tables("Courses")))
            End If
            If (Not (ds.Tables("CuisineTypes")) Is Nothing) Then
                MyBase.Tables.Add(New CuisineTypesDataTable(ds.Tables("CuisineTypes")))
            End If
            If (Not (ds.Tables("FoodTypes")) Is Nothing) Then
                MyBase.Tables.Add(New FoodTypesDataTable(ds.Tables("FoodTypes")))
            End If
            If (Not (ds.Tables("Ingredients")) Is Nothing) Then
                MyBase.Tables.Add(New IngredientsDataTable(ds.Tables("Ingredients")))
            End If
            If (Not (ds.Tables("NutritionDetails")) Is Nothing) Then
                MyBase.Tables.Add(New NutritionDetailsDataTable(ds.Tables("NutritionDetails")))
            End If
            If (Not (ds.Tables("RecipeIngredient")) Is Nothing) Then
                MyBase.Tables.Add(New RecipeIngredientDataTable(ds.Tables("RecipeIngredient")))
            End If
            If (Not (ds.Tables("Recipes")) Is Nothing) Then
                MyBase.Tables.Add(New RecipesDataTable(ds.Tables("Recipes")))
            End If
            If (Not (ds.Tables("UnitMeasurements")) Is Nothing) Then
                MyBase.Tables.Add(New UnitMeasurementsDataTable(ds.Tables("UnitMeasurements")))
            End If
            Me.AddViewTables(ds)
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAccounts = CType(MyBase.Tables("Accounts"),AccountsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccounts) Is Nothing) Then
                Me.tableAccounts.InitVars
            End If
        End If
        Me.tableCourses = CType(MyBase.Tables("Courses"),CoursesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCourses) Is Nothing) Then
                Me.tableCourses.InitVars
            End If
        End If
        Me.tableCuisineTypes = CType(MyBase.Tables("CuisineTypes"),CuisineTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCuisineTypes) Is Nothing) Then
                Me.tableCuisineTypes.InitVars
            End If
        End If
        Me.tableFoodTypes = CType(MyBase.Tables("FoodTypes"),FoodTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFoodTypes) Is Nothing) Then
                Me.tableFoodTypes.InitVars
            End If
        End If
        Me.tableIngredients = CType(MyBase.Tables("Ingredients"),IngredientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIngredients) Is Nothing) Then
                Me.tableIngredients.InitVars
            End If
        End If
        Me.tableNutritionDetails = CType(MyBase.Tables("NutritionDetails"),NutritionDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNutritionDetails) Is Nothing) Then
                Me.tableNutritionDetails.InitVars
            End If
        End If
        Me.tableRecipeIngredient = CType(MyBase.Tables("RecipeIngredient"),RecipeIngredientDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecipeIngredient) Is Nothing) Then
                Me.tableRecipeIngredient.InitVars
            End If
        End If
        Me.tableRecipes = CType(MyBase.Tables("Recipes"),RecipesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRecipes) Is Nothing) Then
                Me.tableRecipes.InitVars
            End If
        End If
        Me.tableUnitMeasurements = CType(MyBase.Tables("UnitMeasurements"),UnitMeasurementsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitMeasurements) Is Nothing) Then
                Me.tableUnitMeasurements.InitVars
            End If
        End If
        Me.InitViewVars(initTable)
        Me.relationFK_Ingredients_FoodTypes = Me.Relations("FK_Ingredients_FoodTypes")
        Me.relationFK_NutritionDetails_Recipes = Me.Relations("FK_NutritionDetails_Recipes")
        Me.relationFK_RecipeIngredient_Ingredients = Me.Relations("FK_RecipeIngredient_Ingredients")
        Me.relationFK_RecipeIngredient_Recipes = Me.Relations("FK_RecipeIngredient_Recipes")
        Me.relationFK_RecipeIngredient_UnitMeasurements = Me.Relations("FK_RecipeIngredient_UnitMeasurements")
        Me.relationFK_Recipes_Accounts = Me.Relations("FK_Recipes_Accounts")
        Me.relationFK_Recipes_Courses = Me.Relations("FK_Recipes_Courses")
        Me.relationFK_Recipes_CuisineTypes = Me.Relations("FK_Recipes_CuisineTypes")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "RecipeHolderDatabaseDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/RecipeHolderDatabaseDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAccounts = New AccountsDataTable()
        MyBase.Tables.Add(Me.tableAccounts)
        Me.tableCourses = New CoursesDataTable()
        MyBase.Tables.Add(Me.tableCourses)
        Me.tableCuisineTypes = New CuisineTypesDataTable()
        MyBase.Tables.Add(Me.tableCuisineTypes)
        Me.tableFoodTypes = New FoodTypesDataTable()
        MyBase.Tables.Add(Me.tableFoodTypes)
        Me.tableIngredients = New IngredientsDataTable()
        MyBase.Tables.Add(Me.tableIngredients)
        Me.tableNutritionDetails = New NutritionDetailsDataTable()
        MyBase.Tables.Add(Me.tableNutritionDetails)
        Me.tableRecipeIngredient = New RecipeIngredientDataTable()
        MyBase.Tables.Add(Me.tableRecipeIngredient)
        Me.tableRecipes = New RecipesDataTable()
        MyBase.Tables.Add(Me.tableRecipes)
        Me.tableUnitMeasurements = New UnitMeasurementsDataTable()
        MyBase.Tables.Add(Me.tableUnitMeasurements)
        Me.InitViewTables
        Me.relationFK_Ingredients_FoodTypes = New Global.System.Data.DataRelation("FK_Ingredients_FoodTypes", New Global.System.Data.DataColumn() {Me.tableFoodTypes.FoodTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableIngredients.FoodTypeIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Ingredients_FoodTypes)
        Me.relationFK_NutritionDetails_Recipes = New Global.System.Data.DataRelation("FK_NutritionDetails_Recipes", New Global.System.Data.DataColumn() {Me.tableRecipes.RecipeIDColumn}, New Global.System.Data.DataColumn() {Me.tableNutritionDetails.RecipeIDColumn}, false)
        Me.Relations.Add(Me.relationFK_NutritionDetails_Recipes)
        Me.relationFK_RecipeIngredient_Ingredients = New Global.System.Data.DataRelation("FK_RecipeIngredient_Ingredients", New Global.System.Data.DataColumn() {Me.tableIngredients.IngredientIDColumn}, New Global.System.Data.DataColumn() {Me.tableRecipeIngredient.IngredientIDColumn}, false)
        Me.Relations.Add(Me.relationFK_RecipeIngredient_Ingredients)
        Me.relationFK_RecipeIngredient_Recipes = New Global.System.Data.DataRelation("FK_RecipeIngredient_Recipes", New Global.System.Data.DataColumn() {Me.tableRecipes.RecipeIDColumn}, New Global.System.Data.DataColumn() {Me.tableRecipeIngredient.RecipeIDColumn}, false)
        Me.Relations.Add(Me.relationFK_RecipeIngredient_Recipes)
        Me.relationFK_RecipeIngredient_UnitMeasurements = New Global.System.Data.DataRelation("FK_RecipeIngredient_UnitMeasurements", New Global.System.Data.DataColumn() {Me.tableUnitMeasurements.UnitMeasurementIDColumn}, New Global.System.Data.DataColumn() {Me.tableRecipeIngredient.UnitMeasurementIDColumn}, false)
        Me.Relations.Add(Me.relationFK_RecipeIngredient_UnitMeasurements)
        Me.relationFK_Recipes_Accounts = New Global.System.Data.DataRelation("FK_Recipes_Accounts", New Global.System.Data.DataColumn() {Me.tableAccounts.AccountIDColumn}, New Global.System.Data.DataColumn() {Me.tableRecipes.AccountIdColumn}, false)
        Me.Relations.Add(Me.relationFK_Recipes_Accounts)
        Me.relationFK_Recipes_Courses = New Global.System.Data.DataRelation("FK_Recipes_Courses", New Global.System.Data.DataColumn() {Me.tableCourses.CourseTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableRecipes.CourseTypeIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Recipes_Courses)
        Me.relationFK_Recipes_CuisineTypes = New Global.System.Data.DataRelation("FK_Recipes_CuisineTypes", New Global.System.Data.DataColumn() {Me.tableCuisineTypes.CuisineTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tableRecipes.CuisineTypeIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Recipes_CuisineTypes)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAccounts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCourses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCuisineTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFoodTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIngredients() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNutritionDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRecipeIngredient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRecipes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUnitMeasurements() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As RecipeHolderDatabaseDataSet = New RecipeHolderDatabaseDataSet()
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
    Partial Public Class AccountsDataTable
        Inherits Global.System.Data.TypedTableBase(Of AccountsRow)
        
        Private columnAccountID As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnPassword As Global.System.Data.DataColumn
        
        Private columnisProtected As Global.System.Data.DataColumn
        
        Private columnEMail As Global.System.Data.DataColumn
        
        Private columnDateCreated As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Accounts"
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
        Public ReadOnly Property AccountIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountID
            End Get
        End Property
        
        '''<summary>
        '''Occurs when a row is being changed.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AccountsRowChanging As AccountsRowChangeEventHandler
        
        '''<summary>
        '''Occurs when a row has been changed.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AccountsRowChanged As AccountsRowChangeEventHandler
        
        '''<summary>
        '''Occurs when a row is being deleted.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AccountsRowDeleting As AccountsRowChangeEventHandler
        
        '''<summary>
        '''Occurs when a row has been deleted.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AccountsRowDeleted As AccountsRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
