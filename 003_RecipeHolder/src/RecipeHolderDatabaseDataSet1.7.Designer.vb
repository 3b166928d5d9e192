Option Strict Off
Option Explicit On
Namespace Global.EntitiesLayer

Partial Public Class RecipeHolderDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UnitMeasurementsDataTable
        Inherits Global.System.Data.TypedTableBase(Of UnitMeasurementsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UnitMeasurementsDataTable = CType(MyBase.Clone,UnitMeasurementsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UnitMeasurementsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUnitMeasurementID = MyBase.Columns("UnitMeasurementID")
            Me.columnName = MyBase.Columns("Name")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUnitMeasurementID = New Global.System.Data.DataColumn("UnitMeasurementID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitMeasurementID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUnitMeasurementID}, true))
            Me.columnUnitMeasurementID.AutoIncrement = true
            Me.columnUnitMeasurementID.AutoIncrementSeed = -1
            Me.columnUnitMeasurementID.AutoIncrementStep = -1
            Me.columnUnitMeasurementID.AllowDBNull = false
            Me.columnUnitMeasurementID.ReadOnly = true
            Me.columnUnitMeasurementID.Unique = true
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUnitMeasurementsRow() As UnitMeasurementsRow
            Return CType(Me.NewRow,UnitMeasurementsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UnitMeasurementsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UnitMeasurementsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UnitMeasurementsRowChangedEvent) Is Nothing) Then
                RaiseEvent UnitMeasurementsRowChanged(Me, New UnitMeasurementsRowChangeEvent(CType(e.Row,UnitMeasurementsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UnitMeasurementsRowChangingEvent) Is Nothing) Then
                RaiseEvent UnitMeasurementsRowChanging(Me, New UnitMeasurementsRowChangeEvent(CType(e.Row,UnitMeasurementsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UnitMeasurementsRowDeletedEvent) Is Nothing) Then
                RaiseEvent UnitMeasurementsRowDeleted(Me, New UnitMeasurementsRowChangeEvent(CType(e.Row,UnitMeasurementsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UnitMeasurementsRowDeletingEvent) Is Nothing) Then
                RaiseEvent UnitMeasurementsRowDeleting(Me, New UnitMeasurementsRowChangeEvent(CType(e.Row,UnitMeasurementsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUnitMeasurementsRow(ByVal row As UnitMeasurementsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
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
            attribute2.FixedValue = "UnitMeasurementsDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AccountsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAccounts As AccountsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAccounts = CType(Me.Table,AccountsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccountID() As Integer
            Get
                Return CType(Me(Me.tableAccounts.AccountIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAccounts.AccountIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstName() As String
            Get
                Return CType(Me(Me.tableAccounts.FirstNameColumn),String)
            End Get
            Set
                Me(Me.tableAccounts.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastName() As String
            Get
                Return CType(Me(Me.tableAccounts.LastNameColumn),String)
            End Get
            Set
                Me(Me.tableAccounts.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccounts.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'Accounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccounts.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableAccounts.PasswordColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'Accounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccounts.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property isProtected() As Boolean
            Get
                Return CType(Me(Me.tableAccounts.isProtectedColumn),Boolean)
            End Get
            Set
                Me(Me.tableAccounts.isProtectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableAccounts.EMailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMail' in table 'Accounts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAccounts.EMailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tableAccounts.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tableAccounts.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tableAccounts.UserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserNameNull()
            Me(Me.tableAccounts.UserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.tableAccounts.PasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPasswordNull()
            Me(Me.tableAccounts.PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMailNull() As Boolean
            Return Me.IsNull(Me.tableAccounts.EMailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMailNull()
            Me(Me.tableAccounts.EMailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRecipesRows() As RecipesRow()
            If (Me.Table.ChildRelations("FK_Recipes_Accounts") Is Nothing) Then
                Return New RecipesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Recipes_Accounts")),RecipesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CoursesRow
        Inherits Global.System.Data.DataRow
        
        Private tableCourses As CoursesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCourses = CType(Me.Table,CoursesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CourseTypeID() As Integer
            Get
                Return CType(Me(Me.tableCourses.CourseTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCourses.CourseTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableCourses.NameColumn),String)
            End Get
            Set
                Me(Me.tableCourses.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRecipesRows() As RecipesRow()
            If (Me.Table.ChildRelations("FK_Recipes_Courses") Is Nothing) Then
                Return New RecipesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Recipes_Courses")),RecipesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CuisineTypesRow
        Inherits Global.System.Data.DataRow
        
        Private tableCuisineTypes As CuisineTypesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCuisineTypes = CType(Me.Table,CuisineTypesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CuisineTypeID() As Integer
            Get
                Return CType(Me(Me.tableCuisineTypes.CuisineTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCuisineTypes.CuisineTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableCuisineTypes.NameColumn),String)
            End Get
            Set
                Me(Me.tableCuisineTypes.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRecipesRows() As RecipesRow()
            If (Me.Table.ChildRelations("FK_Recipes_CuisineTypes") Is Nothing) Then
                Return New RecipesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Recipes_CuisineTypes")),RecipesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FoodTypesRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoodTypes As FoodTypesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoodTypes = CType(Me.Table,FoodTypesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoodTypeID() As Integer
            Get
                Return CType(Me(Me.tableFoodTypes.FoodTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableFoodTypes.FoodTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableFoodTypes.NameColumn),String)
            End Get
            Set
                Me(Me.tableFoodTypes.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetIngredientsRows() As IngredientsRow()
            If (Me.Table.ChildRelations("FK_Ingredients_FoodTypes") Is Nothing) Then
                Return New IngredientsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Ingredients_FoodTypes")),IngredientsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class IngredientsRow
        Inherits Global.System.Data.DataRow
        
        Private tableIngredients As IngredientsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIngredients = CType(Me.Table,IngredientsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IngredientID() As Integer
            Get
                Return CType(Me(Me.tableIngredients.IngredientIDColumn),Integer)
            End Get
            Set
                Me(Me.tableIngredients.IngredientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoodTypeID() As Integer
            Get
                Return CType(Me(Me.tableIngredients.FoodTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableIngredients.FoodTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableIngredients.NameColumn),String)
            End Get
            Set
                Me(Me.tableIngredients.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FoodTypesRow() As FoodTypesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Ingredients_FoodTypes")),FoodTypesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Ingredients_FoodTypes"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRecipeIngredientRows() As RecipeIngredientRow()
            If (Me.Table.ChildRelations("FK_RecipeIngredient_Ingredients") Is Nothing) Then
                Return New RecipeIngredientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_RecipeIngredient_Ingredients")),RecipeIngredientRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class NutritionDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableNutritionDetails As NutritionDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNutritionDetails = CType(Me.Table,NutritionDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NutritionID() As Integer
            Get
                Return CType(Me(Me.tableNutritionDetails.NutritionIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNutritionDetails.NutritionIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecipeID() As Integer
            Get
                Return CType(Me(Me.tableNutritionDetails.RecipeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableNutritionDetails.RecipeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Calories() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNutritionDetails.CaloriesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Calories' in table 'NutritionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutritionDetails.CaloriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CaloriesFromFat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNutritionDetails.CaloriesFromFatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CaloriesFromFat' in table 'NutritionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutritionDetails.CaloriesFromFatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalFat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNutritionDetails.TotalFatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalFat' in table 'NutritionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutritionDetails.TotalFatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaturatedFat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNutritionDetails.SaturatedFatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaturatedFat' in table 'NutritionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutritionDetails.SaturatedFatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransFat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNutritionDetails.TransFatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransFat' in table 'NutritionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutritionDetails.TransFatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cholesteral() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNutritionDetails.CholesteralColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cholesteral' in table 'NutritionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutritionDetails.CholesteralColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sodium() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNutritionDetails.SodiumColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sodium' in table 'NutritionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutritionDetails.SodiumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalCarbohydrates() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNutritionDetails.TotalCarbohydratesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCarbohydrates' in table 'NutritionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutritionDetails.TotalCarbohydratesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
