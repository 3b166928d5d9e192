Option Strict Off
Option Explicit On
Namespace Global.EntitiesLayer

Partial Public Class RecipeHolderDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class NutritionDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of NutritionDetailsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNutritionDetailsRow(ByVal parentRecipesRowByFK_NutritionDetails_Recipes As RecipesRow, ByVal Calories As Double, ByVal CaloriesFromFat As Double, ByVal TotalFat As Double, ByVal SaturatedFat As Double, ByVal TransFat As Double, ByVal Cholesteral As Double, ByVal Sodium As Double, ByVal TotalCarbohydrates As Double, ByVal DietaryFiber As Double, ByVal Sugar As Double, ByVal Protein As Double, ByVal VitaminA As Integer, ByVal VitaminC As Integer, ByVal Calcium As Integer, ByVal Iron As Integer) As NutritionDetailsRow
            Dim rowNutritionDetailsRow As NutritionDetailsRow = CType(Me.NewRow,NutritionDetailsRow)
            Dim columnValuesArray(16) As Object
            columnValuesArray(0) = Nothing
            If (Not (parentRecipesRowByFK_NutritionDetails_Recipes) Is Nothing) Then
                columnValuesArray(1) = parentRecipesRowByFK_NutritionDetails_Recipes(0)
            Else
                columnValuesArray(1) = Nothing
            End If
            columnValuesArray(2) = Calories
            columnValuesArray(3) = CaloriesFromFat
            columnValuesArray(4) = TotalFat
            columnValuesArray(5) = SaturatedFat
            columnValuesArray(6) = TransFat
            columnValuesArray(7) = Cholesteral
            columnValuesArray(8) = Sodium
            columnValuesArray(9) = TotalCarbohydrates
            columnValuesArray(10) = DietaryFiber
            columnValuesArray(11) = Sugar
            columnValuesArray(12) = Protein
            columnValuesArray(13) = VitaminA
            columnValuesArray(14) = VitaminC
            columnValuesArray(15) = Calcium
            columnValuesArray(16) = Iron
            rowNutritionDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNutritionDetailsRow)
            Return rowNutritionDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByNutritionID(ByVal NutritionID As Integer) As NutritionDetailsRow
            Return CType(Me.Rows.Find(New Object() {NutritionID}),NutritionDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NutritionDetailsDataTable = CType(MyBase.Clone,NutritionDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NutritionDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNutritionID = MyBase.Columns("NutritionID")
            Me.columnRecipeID = MyBase.Columns("RecipeID")
            Me.columnCalories = MyBase.Columns("Calories")
            Me.columnCaloriesFromFat = MyBase.Columns("CaloriesFromFat")
            Me.columnTotalFat = MyBase.Columns("TotalFat")
            Me.columnSaturatedFat = MyBase.Columns("SaturatedFat")
            Me.columnTransFat = MyBase.Columns("TransFat")
            Me.columnCholesteral = MyBase.Columns("Cholesteral")
            Me.columnSodium = MyBase.Columns("Sodium")
            Me.columnTotalCarbohydrates = MyBase.Columns("TotalCarbohydrates")
            Me.columnDietaryFiber = MyBase.Columns("DietaryFiber")
            Me.columnSugar = MyBase.Columns("Sugar")
            Me.columnProtein = MyBase.Columns("Protein")
            Me.columnVitaminA = MyBase.Columns("VitaminA")
            Me.columnVitaminC = MyBase.Columns("VitaminC")
            Me.columnCalcium = MyBase.Columns("Calcium")
            Me.columnIron = MyBase.Columns("Iron")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNutritionID = New Global.System.Data.DataColumn("NutritionID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNutritionID)
            Me.columnRecipeID = New Global.System.Data.DataColumn("RecipeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecipeID)
            Me.columnCalories = New Global.System.Data.DataColumn("Calories", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalories)
            Me.columnCaloriesFromFat = New Global.System.Data.DataColumn("CaloriesFromFat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaloriesFromFat)
            Me.columnTotalFat = New Global.System.Data.DataColumn("TotalFat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalFat)
            Me.columnSaturatedFat = New Global.System.Data.DataColumn("SaturatedFat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaturatedFat)
            Me.columnTransFat = New Global.System.Data.DataColumn("TransFat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransFat)
            Me.columnCholesteral = New Global.System.Data.DataColumn("Cholesteral", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCholesteral)
            Me.columnSodium = New Global.System.Data.DataColumn("Sodium", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSodium)
            Me.columnTotalCarbohydrates = New Global.System.Data.DataColumn("TotalCarbohydrates", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCarbohydrates)
            Me.columnDietaryFiber = New Global.System.Data.DataColumn("DietaryFiber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDietaryFiber)
            Me.columnSugar = New Global.System.Data.DataColumn("Sugar", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSugar)
            Me.columnProtein = New Global.System.Data.DataColumn("Protein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtein)
            Me.columnVitaminA = New Global.System.Data.DataColumn("VitaminA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVitaminA)
            Me.columnVitaminC = New Global.System.Data.DataColumn("VitaminC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVitaminC)
            Me.columnCalcium = New Global.System.Data.DataColumn("Calcium", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcium)
            Me.columnIron = New Global.System.Data.DataColumn("Iron", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIron)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNutritionID}, true))
            Me.columnNutritionID.AutoIncrement = true
            Me.columnNutritionID.AutoIncrementSeed = -1
            Me.columnNutritionID.AutoIncrementStep = -1
            Me.columnNutritionID.AllowDBNull = false
            Me.columnNutritionID.ReadOnly = true
            Me.columnNutritionID.Unique = true
            Me.columnRecipeID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNutritionDetailsRow() As NutritionDetailsRow
            Return CType(Me.NewRow,NutritionDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NutritionDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NutritionDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NutritionDetailsRowChangedEvent) Is Nothing) Then
                RaiseEvent NutritionDetailsRowChanged(Me, New NutritionDetailsRowChangeEvent(CType(e.Row,NutritionDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NutritionDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent NutritionDetailsRowChanging(Me, New NutritionDetailsRowChangeEvent(CType(e.Row,NutritionDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NutritionDetailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent NutritionDetailsRowDeleted(Me, New NutritionDetailsRowChangeEvent(CType(e.Row,NutritionDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NutritionDetailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent NutritionDetailsRowDeleting(Me, New NutritionDetailsRowChangeEvent(CType(e.Row,NutritionDetailsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveNutritionDetailsRow(ByVal row As NutritionDetailsRow)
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
            attribute2.FixedValue = "NutritionDetailsDataTable"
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
    Partial Public Class RecipeIngredientDataTable
        Inherits Global.System.Data.TypedTableBase(Of RecipeIngredientRow)
        
        Private columnRecipeIngredientID As Global.System.Data.DataColumn
        
        Private columnRecipeID As Global.System.Data.DataColumn
        
        Private columnIngredientID As Global.System.Data.DataColumn
        
        Private columnUnitMeasurementID As Global.System.Data.DataColumn
        
        Private columnIngredientAmount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RecipeIngredient"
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
        Public ReadOnly Property RecipeIngredientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecipeIngredientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecipeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecipeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IngredientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngredientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitMeasurementIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitMeasurementID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IngredientAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIngredientAmount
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RecipeIngredientRow
            Get
                Return CType(Me.Rows(index),RecipeIngredientRow)
            End Get
        End Property
        
        Public Event RecipeIngredientRowChanging As RecipeIngredientRowChangeEventHandler
        
        Public Event RecipeIngredientRowChanged As RecipeIngredientRowChangeEventHandler
        
        Public Event RecipeIngredientRowDeleting As RecipeIngredientRowChangeEventHandler
        
        Public Event RecipeIngredientRowDeleted As RecipeIngredientRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRecipeIngredientRow(ByVal row As RecipeIngredientRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRecipeIngredientRow(ByVal parentRecipesRowByFK_RecipeIngredient_Recipes As RecipesRow, ByVal parentIngredientsRowByFK_RecipeIngredient_Ingredients As IngredientsRow, ByVal parentUnitMeasurementsRowByFK_RecipeIngredient_UnitMeasurements As UnitMeasurementsRow, ByVal IngredientAmount As Decimal) As RecipeIngredientRow
            Dim rowRecipeIngredientRow As RecipeIngredientRow = CType(Me.NewRow,RecipeIngredientRow)
            Dim columnValuesArray(4) As Object
            columnValuesArray(0) = Nothing
            If (Not (parentRecipesRowByFK_RecipeIngredient_Recipes) Is Nothing) Then
                columnValuesArray(1) = parentRecipesRowByFK_RecipeIngredient_Recipes(0)
            Else
                columnValuesArray(1) = Nothing
            End If
            If (Not (parentIngredientsRowByFK_RecipeIngredient_Ingredients) Is Nothing) Then
                columnValuesArray(2) = parentIngredientsRowByFK_RecipeIngredient_Ingredients(0)
            Else
                columnValuesArray(2) = Nothing
            End If
            If (Not (parentUnitMeasurementsRowByFK_RecipeIngredient_UnitMeasurements) Is Nothing) Then
                columnValuesArray(3) = parentUnitMeasurementsRowByFK_RecipeIngredient_UnitMeasurements(0)
            Else
                columnValuesArray(3) = Nothing
            End If
            columnValuesArray(4) = IngredientAmount
            rowRecipeIngredientRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRecipeIngredientRow)
            Return rowRecipeIngredientRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRecipeIngredientID(ByVal RecipeIngredientID As Integer) As RecipeIngredientRow
            Return CType(Me.Rows.Find(New Object() {RecipeIngredientID}),RecipeIngredientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RecipeIngredientDataTable = CType(MyBase.Clone,RecipeIngredientDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RecipeIngredientDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRecipeIngredientID = MyBase.Columns("RecipeIngredientID")
            Me.columnRecipeID = MyBase.Columns("RecipeID")
            Me.columnIngredientID = MyBase.Columns("IngredientID")
            Me.columnUnitMeasurementID = MyBase.Columns("UnitMeasurementID")
            Me.columnIngredientAmount = MyBase.Columns("IngredientAmount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRecipeIngredientID = New Global.System.Data.DataColumn("RecipeIngredientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecipeIngredientID)
            Me.columnRecipeID = New Global.System.Data.DataColumn("RecipeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecipeID)
            Me.columnIngredientID = New Global.System.Data.DataColumn("IngredientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngredientID)
            Me.columnUnitMeasurementID = New Global.System.Data.DataColumn("UnitMeasurementID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitMeasurementID)
            Me.columnIngredientAmount = New Global.System.Data.DataColumn("IngredientAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIngredientAmount)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRecipeIngredientID}, true))
            Me.columnRecipeIngredientID.AutoIncrement = true
            Me.columnRecipeIngredientID.AutoIncrementSeed = -1
            Me.columnRecipeIngredientID.AutoIncrementStep = -1
            Me.columnRecipeIngredientID.AllowDBNull = false
            Me.columnRecipeIngredientID.ReadOnly = true
            Me.columnRecipeIngredientID.Unique = true
            Me.columnRecipeID.AllowDBNull = false
            Me.columnIngredientID.AllowDBNull = false
            Me.columnUnitMeasurementID.AllowDBNull = false
            Me.columnIngredientAmount.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRecipeIngredientRow() As RecipeIngredientRow
            Return CType(Me.NewRow,RecipeIngredientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RecipeIngredientRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RecipeIngredientRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RecipeIngredientRowChangedEvent) Is Nothing) Then
                RaiseEvent RecipeIngredientRowChanged(Me, New RecipeIngredientRowChangeEvent(CType(e.Row,RecipeIngredientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RecipeIngredientRowChangingEvent) Is Nothing) Then
                RaiseEvent RecipeIngredientRowChanging(Me, New RecipeIngredientRowChangeEvent(CType(e.Row,RecipeIngredientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RecipeIngredientRowDeletedEvent) Is Nothing) Then
                RaiseEvent RecipeIngredientRowDeleted(Me, New RecipeIngredientRowChangeEvent(CType(e.Row,RecipeIngredientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RecipeIngredientRowDeletingEvent) Is Nothing) Then
                RaiseEvent RecipeIngredientRowDeleting(Me, New RecipeIngredientRowChangeEvent(CType(e.Row,RecipeIngredientRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRecipeIngredientRow(ByVal row As RecipeIngredientRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
