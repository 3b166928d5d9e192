Option Strict Off
Option Explicit On
Namespace Global.EntitiesLayer

'''<summary>
'''The read-only views of the data set: ingredients with their food types, and the recipes and
'''recipe ingredients with the names of their course, cuisine, ingredient and unit, as the
'''search and overview screens show them. InitClass, InitVars and the two deserialization paths
'''of the data set call the subs below.
'''</summary>
Partial Public Class RecipeHolderDatabaseDataSet

    Private tableViewIngredientsFoodTypes As ViewIngredientsFoodTypesDataTable

    Private tableRetrieveRecipeTable As RetrieveRecipeTableDataTable

    Private tableRetrieveRecipeIngredientTable As RetrieveRecipeIngredientTableDataTable

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ViewIngredientsFoodTypes() As ViewIngredientsFoodTypesDataTable
        Get
            Return Me.tableViewIngredientsFoodTypes
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RetrieveRecipeTable() As RetrieveRecipeTableDataTable
        Get
            Return Me.tableRetrieveRecipeTable
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RetrieveRecipeIngredientTable() As RetrieveRecipeIngredientTableDataTable
        Get
            Return Me.tableRetrieveRecipeIngredientTable
        End Get
    End Property

    Private Sub InitViewTables()
        Me.tableViewIngredientsFoodTypes = New ViewIngredientsFoodTypesDataTable()
        MyBase.Tables.Add(Me.tableViewIngredientsFoodTypes)
        Me.tableRetrieveRecipeTable = New RetrieveRecipeTableDataTable()
        MyBase.Tables.Add(Me.tableRetrieveRecipeTable)
        Me.tableRetrieveRecipeIngredientTable = New RetrieveRecipeIngredientTableDataTable()
        MyBase.Tables.Add(Me.tableRetrieveRecipeIngredientTable)
    End Sub

    Private Sub InitViewVars(ByVal initTable As Boolean)
        Me.tableViewIngredientsFoodTypes = CType(MyBase.Tables("ViewIngredientsFoodTypes"),ViewIngredientsFoodTypesDataTable)
        If (initTable = true) AndAlso (Not (Me.tableViewIngredientsFoodTypes) Is Nothing) Then
            Me.tableViewIngredientsFoodTypes.InitVars
        End If
        Me.tableRetrieveRecipeTable = CType(MyBase.Tables("RetrieveRecipeTable"),RetrieveRecipeTableDataTable)
        If (initTable = true) AndAlso (Not (Me.tableRetrieveRecipeTable) Is Nothing) Then
            Me.tableRetrieveRecipeTable.InitVars
        End If
        Me.tableRetrieveRecipeIngredientTable = CType(MyBase.Tables("RetrieveRecipeIngredientTable"),RetrieveRecipeIngredientTableDataTable)
        If (initTable = true) AndAlso (Not (Me.tableRetrieveRecipeIngredientTable) Is Nothing) Then
            Me.tableRetrieveRecipeIngredientTable.InitVars
        End If
    End Sub

    Private Sub AddViewTables(ByVal ds As Global.System.Data.DataSet)
        If (Not (ds.Tables("ViewIngredientsFoodTypes")) Is Nothing) Then
            MyBase.Tables.Add(New ViewIngredientsFoodTypesDataTable(ds.Tables("ViewIngredientsFoodTypes")))
        End If
        If (Not (ds.Tables("RetrieveRecipeTable")) Is Nothing) Then
            MyBase.Tables.Add(New RetrieveRecipeTableDataTable(ds.Tables("RetrieveRecipeTable")))
        End If
        If (Not (ds.Tables("RetrieveRecipeIngredientTable")) Is Nothing) Then
            MyBase.Tables.Add(New RetrieveRecipeIngredientTableDataTable(ds.Tables("RetrieveRecipeIngredientTable")))
        End If
    End Sub

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ViewIngredientsFoodTypesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ViewIngredientsFoodTypesRow)

        Private columnIngredientID As Global.System.Data.DataColumn
        Private columnIngredientName As Global.System.Data.DataColumn
        Private columnFoodTypeID As Global.System.Data.DataColumn
        Private columnFoodTypeName As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ViewIngredientsFoodTypes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property IngredientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngredientID
            End Get
        End Property

        Public ReadOnly Property IngredientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngredientName
            End Get
        End Property

        Public ReadOnly Property FoodTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodTypeID
            End Get
        End Property

        Public ReadOnly Property FoodTypeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoodTypeName
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ViewIngredientsFoodTypesRow
            Get
                Return CType(Me.Rows(index),ViewIngredientsFoodTypesRow)
            End Get
        End Property

        Public Overloads Sub AddViewIngredientsFoodTypesRow(ByVal row As ViewIngredientsFoodTypesRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewViewIngredientsFoodTypesRow() As ViewIngredientsFoodTypesRow
            Return CType(Me.NewRow,ViewIngredientsFoodTypesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ViewIngredientsFoodTypesDataTable = CType(MyBase.Clone,ViewIngredientsFoodTypesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ViewIngredientsFoodTypesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnIngredientID = MyBase.Columns("IngredientID")
            Me.columnIngredientName = MyBase.Columns("IngredientName")
            Me.columnFoodTypeID = MyBase.Columns("FoodTypeID")
            Me.columnFoodTypeName = MyBase.Columns("FoodTypeName")
        End Sub

        Private Sub InitClass()
            Me.columnIngredientID = New Global.System.Data.DataColumn("IngredientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngredientID)
            Me.columnIngredientName = New Global.System.Data.DataColumn("IngredientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngredientName)
            Me.columnFoodTypeID = New Global.System.Data.DataColumn("FoodTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoodTypeID)
            Me.columnFoodTypeName = New Global.System.Data.DataColumn("FoodTypeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoodTypeName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIngredientID}, true))
            Me.columnIngredientID.AutoIncrement = true
            Me.columnIngredientID.AutoIncrementSeed = -1
            Me.columnIngredientID.AutoIncrementStep = -1
            Me.columnIngredientID.AllowDBNull = false
            Me.columnIngredientID.ReadOnly = true
            Me.columnIngredientID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ViewIngredientsFoodTypesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ViewIngredientsFoodTypesRow)
        End Function

        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Return RecipeHolderDatabaseDataSet.GetViewTableSchema(xs, "ViewIngredientsFoodTypesDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RetrieveRecipeTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of RetrieveRecipeTableRow)

        Private columnRecipeID As Global.System.Data.DataColumn
        Private columnAccountId As Global.System.Data.DataColumn
        Private columnName As Global.System.Data.DataColumn
        Private columnCourseName As Global.System.Data.DataColumn
        Private columnCuisineName As Global.System.Data.DataColumn
        Private columnPreparationTime As Global.System.Data.DataColumn
        Private columnCookTime As Global.System.Data.DataColumn
        Private columnTemperature As Global.System.Data.DataColumn
        Private columnDirections As Global.System.Data.DataColumn
        Private columnPhoto As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "RetrieveRecipeTable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property RecipeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecipeID
            End Get
        End Property

        Public ReadOnly Property AccountIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountId
            End Get
        End Property

        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        Public ReadOnly Property CourseNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCourseName
            End Get
        End Property

        Public ReadOnly Property CuisineNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuisineName
            End Get
        End Property

        Public ReadOnly Property PreparationTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreparationTime
            End Get
        End Property

        Public ReadOnly Property CookTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCookTime
            End Get
        End Property

        Public ReadOnly Property TemperatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperature
            End Get
        End Property

        Public ReadOnly Property DirectionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirections
            End Get
        End Property

        Public ReadOnly Property PhotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhoto
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As RetrieveRecipeTableRow
            Get
                Return CType(Me.Rows(index),RetrieveRecipeTableRow)
            End Get
        End Property

        Public Overloads Sub AddRetrieveRecipeTableRow(ByVal row As RetrieveRecipeTableRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewRetrieveRecipeTableRow() As RetrieveRecipeTableRow
            Return CType(Me.NewRow,RetrieveRecipeTableRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RetrieveRecipeTableDataTable = CType(MyBase.Clone,RetrieveRecipeTableDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RetrieveRecipeTableDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnRecipeID = MyBase.Columns("RecipeID")
            Me.columnAccountId = MyBase.Columns("AccountId")
            Me.columnName = MyBase.Columns("Name")
            Me.columnCourseName = MyBase.Columns("CourseName")
            Me.columnCuisineName = MyBase.Columns("CuisineName")
            Me.columnPreparationTime = MyBase.Columns("PreparationTime")
            Me.columnCookTime = MyBase.Columns("CookTime")
            Me.columnTemperature = MyBase.Columns("Temperature")
            Me.columnDirections = MyBase.Columns("Directions")
            Me.columnPhoto = MyBase.Columns("Photo")
        End Sub

        Private Sub InitClass()
            Me.columnRecipeID = New Global.System.Data.DataColumn("RecipeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecipeID)
            Me.columnAccountId = New Global.System.Data.DataColumn("AccountId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountId)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnCourseName = New Global.System.Data.DataColumn("CourseName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCourseName)
            Me.columnCuisineName = New Global.System.Data.DataColumn("CuisineName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuisineName)
            Me.columnPreparationTime = New Global.System.Data.DataColumn("PreparationTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreparationTime)
            Me.columnCookTime = New Global.System.Data.DataColumn("CookTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCookTime)
            Me.columnTemperature = New Global.System.Data.DataColumn("Temperature", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperature)
            Me.columnDirections = New Global.System.Data.DataColumn("Directions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirections)
            Me.columnPhoto = New Global.System.Data.DataColumn("Photo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRecipeID}, true))
            Me.columnRecipeID.AllowDBNull = false
            Me.columnRecipeID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RetrieveRecipeTableRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RetrieveRecipeTableRow)
        End Function

        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Return RecipeHolderDatabaseDataSet.GetViewTableSchema(xs, "RetrieveRecipeTableDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RetrieveRecipeIngredientTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of RetrieveRecipeIngredientTableRow)

        Private columnRecipeIngredientID As Global.System.Data.DataColumn
        Private columnRecipeID As Global.System.Data.DataColumn
        Private columnIngredientName As Global.System.Data.DataColumn
        Private columnIngredientAmount As Global.System.Data.DataColumn
        Private columnUnitMeasurementName As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "RetrieveRecipeIngredientTable"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property RecipeIngredientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecipeIngredientID
            End Get
        End Property

        Public ReadOnly Property RecipeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecipeID
            End Get
        End Property

        Public ReadOnly Property IngredientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngredientName
            End Get
        End Property

        Public ReadOnly Property IngredientAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngredientAmount
            End Get
        End Property

        Public ReadOnly Property UnitMeasurementNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitMeasurementName
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As RetrieveRecipeIngredientTableRow
            Get
                Return CType(Me.Rows(index),RetrieveRecipeIngredientTableRow)
            End Get
        End Property

        Public Overloads Sub AddRetrieveRecipeIngredientTableRow(ByVal row As RetrieveRecipeIngredientTableRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewRetrieveRecipeIngredientTableRow() As RetrieveRecipeIngredientTableRow
            Return CType(Me.NewRow,RetrieveRecipeIngredientTableRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RetrieveRecipeIngredientTableDataTable = CType(MyBase.Clone,RetrieveRecipeIngredientTableDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RetrieveRecipeIngredientTableDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnRecipeIngredientID = MyBase.Columns("RecipeIngredientID")
            Me.columnRecipeID = MyBase.Columns("RecipeID")
            Me.columnIngredientName = MyBase.Columns("IngredientName")
            Me.columnIngredientAmount = MyBase.Columns("IngredientAmount")
            Me.columnUnitMeasurementName = MyBase.Columns("UnitMeasurementName")
        End Sub

        Private Sub InitClass()
            Me.columnRecipeIngredientID = New Global.System.Data.DataColumn("RecipeIngredientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecipeIngredientID)
            Me.columnRecipeID = New Global.System.Data.DataColumn("RecipeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecipeID)
            Me.columnIngredientName = New Global.System.Data.DataColumn("IngredientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngredientName)
            Me.columnIngredientAmount = New Global.System.Data.DataColumn("IngredientAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngredientAmount)
            Me.columnUnitMeasurementName = New Global.System.Data.DataColumn("UnitMeasurementName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitMeasurementName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRecipeIngredientID}, true))
            Me.columnRecipeIngredientID.AllowDBNull = false
            Me.columnRecipeIngredientID.Unique = true
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RetrieveRecipeIngredientTableRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RetrieveRecipeIngredientTableRow)
        End Function

        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Return RecipeHolderDatabaseDataSet.GetViewTableSchema(xs, "RetrieveRecipeIngredientTableDataTable")
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ViewIngredientsFoodTypesRow
        Inherits Global.System.Data.DataRow

        Private tableViewIngredientsFoodTypes As ViewIngredientsFoodTypesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableViewIngredientsFoodTypes = CType(Me.Table,ViewIngredientsFoodTypesDataTable)
        End Sub

        Public Property IngredientID() As Integer
            Get
                Return CType(Me(Me.tableViewIngredientsFoodTypes.IngredientIDColumn),Integer)
            End Get
            Set
                Me(Me.tableViewIngredientsFoodTypes.IngredientIDColumn) = value
            End Set
        End Property

        Public Property IngredientName() As String
            Get
                Return CType(Me(Me.tableViewIngredientsFoodTypes.IngredientNameColumn),String)
            End Get
            Set
                Me(Me.tableViewIngredientsFoodTypes.IngredientNameColumn) = value
            End Set
        End Property

        Public Function IsIngredientNameNull() As Boolean
            Return Me.IsNull(Me.tableViewIngredientsFoodTypes.IngredientNameColumn)
        End Function

        Public Property FoodTypeID() As Integer
            Get
                Return CType(Me(Me.tableViewIngredientsFoodTypes.FoodTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableViewIngredientsFoodTypes.FoodTypeIDColumn) = value
            End Set
        End Property

        Public Function IsFoodTypeIDNull() As Boolean
            Return Me.IsNull(Me.tableViewIngredientsFoodTypes.FoodTypeIDColumn)
        End Function

        Public Property FoodTypeName() As String
            Get
                Return CType(Me(Me.tableViewIngredientsFoodTypes.FoodTypeNameColumn),String)
            End Get
            Set
                Me(Me.tableViewIngredientsFoodTypes.FoodTypeNameColumn) = value
            End Set
        End Property

        Public Function IsFoodTypeNameNull() As Boolean
            Return Me.IsNull(Me.tableViewIngredientsFoodTypes.FoodTypeNameColumn)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RetrieveRecipeTableRow
        Inherits Global.System.Data.DataRow

        Private tableRetrieveRecipeTable As RetrieveRecipeTableDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRetrieveRecipeTable = CType(Me.Table,RetrieveRecipeTableDataTable)
        End Sub

        Public Property RecipeID() As Integer
            Get
                Return CType(Me(Me.tableRetrieveRecipeTable.RecipeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRetrieveRecipeTable.RecipeIDColumn) = value
            End Set
        End Property

        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tableRetrieveRecipeTable.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tableRetrieveRecipeTable.AccountIdColumn) = value
            End Set
        End Property

        Public Function IsAccountIdNull() As Boolean
            Return Me.IsNull(Me.tableRetrieveRecipeTable.AccountIdColumn)
        End Function

        Public Property Name() As String
            Get
                Return CType(Me(Me.tableRetrieveRecipeTable.NameColumn),String)
            End Get
            Set
                Me(Me.tableRetrieveRecipeTable.NameColumn) = value
            End Set
        End Property

        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableRetrieveRecipeTable.NameColumn)
        End Function

        Public Property CourseName() As String
            Get
                Return CType(Me(Me.tableRetrieveRecipeTable.CourseNameColumn),String)
            End Get
            Set
                Me(Me.tableRetrieveRecipeTable.CourseNameColumn) = value
            End Set
        End Property

        Public Function IsCourseNameNull() As Boolean
            Return Me.IsNull(Me.tableRetrieveRecipeTable.CourseNameColumn)
        End Function

        Public Property CuisineName() As String
            Get
                Return CType(Me(Me.tableRetrieveRecipeTable.CuisineNameColumn),String)
            End Get
            Set
                Me(Me.tableRetrieveRecipeTable.CuisineNameColumn) = value
            End Set
        End Property

        Public Function IsCuisineNameNull() As Boolean
            Return Me.IsNull(Me.tableRetrieveRecipeTable.CuisineNameColumn)
        End Function

        Public Property PreparationTime() As Integer
            Get
                Return CType(Me(Me.tableRetrieveRecipeTable.PreparationTimeColumn),Integer)
            End Get
            Set
                Me(Me.tableRetrieveRecipeTable.PreparationTimeColumn) = value
            End Set
        End Property

        Public Function IsPreparationTimeNull() As Boolean
            Return Me.IsNull(Me.tableRetrieveRecipeTable.PreparationTimeColumn)
        End Function

        Public Property CookTime() As Integer
            Get
                Return CType(Me(Me.tableRetrieveRecipeTable.CookTimeColumn),Integer)
            End Get
            Set
                Me(Me.tableRetrieveRecipeTable.CookTimeColumn) = value
            End Set
        End Property

        Public Function IsCookTimeNull() As Boolean
            Return Me.IsNull(Me.tableRetrieveRecipeTable.CookTimeColumn)
        End Function

        Public Property Temperature() As Integer
            Get
                Return CType(Me(Me.tableRetrieveRecipeTable.TemperatureColumn),Integer)
            End Get
            Set
                Me(Me.tableRetrieveRecipeTable.TemperatureColumn) = value
            End Set
        End Property

        Public Function IsTemperatureNull() As Boolean
            Return Me.IsNull(Me.tableRetrieveRecipeTable.TemperatureColumn)
        End Function

        Public Property Directions() As String
            Get
                Return CType(Me(Me.tableRetrieveRecipeTable.DirectionsColumn),String)
            End Get
            Set
                Me(Me.tableRetrieveRecipeTable.DirectionsColumn) = value
            End Set
        End Property

        Public Function IsDirectionsNull() As Boolean
            Return Me.IsNull(Me.tableRetrieveRecipeTable.DirectionsColumn)
        End Function

        Public Property Photo() As Byte()
            Get
                Return CType(Me(Me.tableRetrieveRecipeTable.PhotoColumn),Byte())
            End Get
            Set
                Me(Me.tableRetrieveRecipeTable.PhotoColumn) = value
            End Set
        End Property

        Public Function IsPhotoNull() As Boolean
            Return Me.IsNull(Me.tableRetrieveRecipeTable.PhotoColumn)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RetrieveRecipeIngredientTableRow
        Inherits Global.System.Data.DataRow

        Private tableRetrieveRecipeIngredientTable As RetrieveRecipeIngredientTableDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRetrieveRecipeIngredientTable = CType(Me.Table,RetrieveRecipeIngredientTableDataTable)
        End Sub

        Public Property RecipeIngredientID() As Integer
            Get
                Return CType(Me(Me.tableRetrieveRecipeIngredientTable.RecipeIngredientIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRetrieveRecipeIngredientTable.RecipeIngredientIDColumn) = value
            End Set
        End Property

        Public Property RecipeID() As Integer
            Get
                Return CType(Me(Me.tableRetrieveRecipeIngredientTable.RecipeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRetrieveRecipeIngredientTable.RecipeIDColumn) = value
            End Set
        End Property

        Public Function IsRecipeIDNull() As Boolean
            Return Me.IsNull(Me.tableRetrieveRecipeIngredientTable.RecipeIDColumn)
        End Function

        Public Property IngredientName() As String
            Get
                Return CType(Me(Me.tableRetrieveRecipeIngredientTable.IngredientNameColumn),String)
            End Get
            Set
                Me(Me.tableRetrieveRecipeIngredientTable.IngredientNameColumn) = value
            End Set
        End Property

        Public Function IsIngredientNameNull() As Boolean
            Return Me.IsNull(Me.tableRetrieveRecipeIngredientTable.IngredientNameColumn)
        End Function

        Public Property IngredientAmount() As Decimal
            Get
                Return CType(Me(Me.tableRetrieveRecipeIngredientTable.IngredientAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableRetrieveRecipeIngredientTable.IngredientAmountColumn) = value
            End Set
        End Property

        Public Function IsIngredientAmountNull() As Boolean
            Return Me.IsNull(Me.tableRetrieveRecipeIngredientTable.IngredientAmountColumn)
        End Function

        Public Property UnitMeasurementName() As String
            Get
                Return CType(Me(Me.tableRetrieveRecipeIngredientTable.UnitMeasurementNameColumn),String)
            End Get
            Set
                Me(Me.tableRetrieveRecipeIngredientTable.UnitMeasurementNameColumn) = value
            End Set
        End Property

        Public Function IsUnitMeasurementNameNull() As Boolean
            Return Me.IsNull(Me.tableRetrieveRecipeIngredientTable.UnitMeasurementNameColumn)
        End Function

    End Class

    Private Shared Function GetViewTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet, ByVal tableTypeName As String) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim ds As RecipeHolderDatabaseDataSet = New RecipeHolderDatabaseDataSet()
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
        attribute2.FixedValue = tableTypeName
        type.Attributes.Add(attribute2)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If Not xs.Contains(dsSchema.TargetNamespace) Then
            xs.Add(dsSchema)
        End If
        Return type
    End Function
End Class
End Namespace
