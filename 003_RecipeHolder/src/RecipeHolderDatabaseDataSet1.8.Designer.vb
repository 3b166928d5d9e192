Option Strict Off
Option Explicit On
Namespace Global.EntitiesLayer

Partial Public Class RecipeHolderDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NutritionDetailsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DietaryFiber() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNutritionDetails.DietaryFiberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DietaryFiber' in table 'NutritionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutritionDetails.DietaryFiberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sugar() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNutritionDetails.SugarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sugar' in table 'NutritionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutritionDetails.SugarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Protein() As Double
            Get
                Try 
                    Return CType(Me(Me.tableNutritionDetails.ProteinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Protein' in table 'NutritionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutritionDetails.ProteinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VitaminA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNutritionDetails.VitaminAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VitaminA' in table 'NutritionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutritionDetails.VitaminAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VitaminC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNutritionDetails.VitaminCColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VitaminC' in table 'NutritionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutritionDetails.VitaminCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Calcium() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNutritionDetails.CalciumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Calcium' in table 'NutritionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutritionDetails.CalciumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Iron() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNutritionDetails.IronColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iron' in table 'NutritionDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNutritionDetails.IronColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecipesRow() As RecipesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_NutritionDetails_Recipes")),RecipesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_NutritionDetails_Recipes"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaloriesNull() As Boolean
            Return Me.IsNull(Me.tableNutritionDetails.CaloriesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaloriesNull()
            Me(Me.tableNutritionDetails.CaloriesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaloriesFromFatNull() As Boolean
            Return Me.IsNull(Me.tableNutritionDetails.CaloriesFromFatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaloriesFromFatNull()
            Me(Me.tableNutritionDetails.CaloriesFromFatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalFatNull() As Boolean
            Return Me.IsNull(Me.tableNutritionDetails.TotalFatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalFatNull()
            Me(Me.tableNutritionDetails.TotalFatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaturatedFatNull() As Boolean
            Return Me.IsNull(Me.tableNutritionDetails.SaturatedFatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaturatedFatNull()
            Me(Me.tableNutritionDetails.SaturatedFatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransFatNull() As Boolean
            Return Me.IsNull(Me.tableNutritionDetails.TransFatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransFatNull()
            Me(Me.tableNutritionDetails.TransFatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesteralNull() As Boolean
            Return Me.IsNull(Me.tableNutritionDetails.CholesteralColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesteralNull()
            Me(Me.tableNutritionDetails.CholesteralColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSodiumNull() As Boolean
            Return Me.IsNull(Me.tableNutritionDetails.SodiumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSodiumNull()
            Me(Me.tableNutritionDetails.SodiumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalCarbohydratesNull() As Boolean
            Return Me.IsNull(Me.tableNutritionDetails.TotalCarbohydratesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalCarbohydratesNull()
            Me(Me.tableNutritionDetails.TotalCarbohydratesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDietaryFiberNull() As Boolean
            Return Me.IsNull(Me.tableNutritionDetails.DietaryFiberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDietaryFiberNull()
            Me(Me.tableNutritionDetails.DietaryFiberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSugarNull() As Boolean
            Return Me.IsNull(Me.tableNutritionDetails.SugarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSugarNull()
            Me(Me.tableNutritionDetails.SugarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProteinNull() As Boolean
            Return Me.IsNull(Me.tableNutritionDetails.ProteinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProteinNull()
            Me(Me.tableNutritionDetails.ProteinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVitaminANull() As Boolean
            Return Me.IsNull(Me.tableNutritionDetails.VitaminAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVitaminANull()
            Me(Me.tableNutritionDetails.VitaminAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVitaminCNull() As Boolean
            Return Me.IsNull(Me.tableNutritionDetails.VitaminCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVitaminCNull()
            Me(Me.tableNutritionDetails.VitaminCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalciumNull() As Boolean
            Return Me.IsNull(Me.tableNutritionDetails.CalciumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalciumNull()
            Me(Me.tableNutritionDetails.CalciumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIronNull() As Boolean
            Return Me.IsNull(Me.tableNutritionDetails.IronColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIronNull()
            Me(Me.tableNutritionDetails.IronColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RecipeIngredientRow
        Inherits Global.System.Data.DataRow
        
        Private tableRecipeIngredient As RecipeIngredientDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRecipeIngredient = CType(Me.Table,RecipeIngredientDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecipeIngredientID() As Integer
            Get
                Return CType(Me(Me.tableRecipeIngredient.RecipeIngredientIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRecipeIngredient.RecipeIngredientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecipeID() As Integer
            Get
                Return CType(Me(Me.tableRecipeIngredient.RecipeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRecipeIngredient.RecipeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IngredientID() As Integer
            Get
                Return CType(Me(Me.tableRecipeIngredient.IngredientIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRecipeIngredient.IngredientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitMeasurementID() As Integer
            Get
                Return CType(Me(Me.tableRecipeIngredient.UnitMeasurementIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRecipeIngredient.UnitMeasurementIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IngredientAmount() As Decimal
            Get
                Return CType(Me(Me.tableRecipeIngredient.IngredientAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tableRecipeIngredient.IngredientAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IngredientsRow() As IngredientsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_RecipeIngredient_Ingredients")),IngredientsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_RecipeIngredient_Ingredients"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecipesRow() As RecipesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_RecipeIngredient_Recipes")),RecipesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_RecipeIngredient_Recipes"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitMeasurementsRow() As UnitMeasurementsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_RecipeIngredient_UnitMeasurements")),UnitMeasurementsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_RecipeIngredient_UnitMeasurements"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RecipesRow
        Inherits Global.System.Data.DataRow
        
        Private tableRecipes As RecipesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRecipes = CType(Me.Table,RecipesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecipeID() As Integer
            Get
                Return CType(Me(Me.tableRecipes.RecipeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRecipes.RecipeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CourseTypeID() As Integer
            Get
                Return CType(Me(Me.tableRecipes.CourseTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRecipes.CourseTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CuisineTypeID() As Integer
            Get
                Return CType(Me(Me.tableRecipes.CuisineTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRecipes.CuisineTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccountId() As Integer
            Get
                Return CType(Me(Me.tableRecipes.AccountIdColumn),Integer)
            End Get
            Set
                Me(Me.tableRecipes.AccountIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableRecipes.NameColumn),String)
            End Get
            Set
                Me(Me.tableRecipes.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PreparationTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRecipes.PreparationTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreparationTime' in table 'Recipes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecipes.PreparationTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Directions() As String
            Get
                Return CType(Me(Me.tableRecipes.DirectionsColumn),String)
            End Get
            Set
                Me(Me.tableRecipes.DirectionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CookTime() As Integer
            Get
                Return CType(Me(Me.tableRecipes.CookTimeColumn),Integer)
            End Get
            Set
                Me(Me.tableRecipes.CookTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Photo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableRecipes.PhotoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Photo' in table 'Recipes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRecipes.PhotoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temperature() As Integer
            Get
                Return CType(Me(Me.tableRecipes.TemperatureColumn),Integer)
            End Get
            Set
                Me(Me.tableRecipes.TemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AccountsRow() As AccountsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Recipes_Accounts")),AccountsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Recipes_Accounts"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoursesRow() As CoursesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Recipes_Courses")),CoursesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Recipes_Courses"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CuisineTypesRow() As CuisineTypesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Recipes_CuisineTypes")),CuisineTypesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Recipes_CuisineTypes"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPreparationTimeNull() As Boolean
            Return Me.IsNull(Me.tableRecipes.PreparationTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPreparationTimeNull()
            Me(Me.tableRecipes.PreparationTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhotoNull() As Boolean
            Return Me.IsNull(Me.tableRecipes.PhotoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhotoNull()
            Me(Me.tableRecipes.PhotoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetNutritionDetailsRows() As NutritionDetailsRow()
            If (Me.Table.ChildRelations("FK_NutritionDetails_Recipes") Is Nothing) Then
                Return New NutritionDetailsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_NutritionDetails_Recipes")),NutritionDetailsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRecipeIngredientRows() As RecipeIngredientRow()
            If (Me.Table.ChildRelations("FK_RecipeIngredient_Recipes") Is Nothing) Then
                Return New RecipeIngredientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_RecipeIngredient_Recipes")),RecipeIngredientRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UnitMeasurementsRow
        Inherits Global.System.Data.DataRow
        
        Private tableUnitMeasurements As UnitMeasurementsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUnitMeasurements = CType(Me.Table,UnitMeasurementsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitMeasurementID() As Integer
            Get
                Return CType(Me(Me.tableUnitMeasurements.UnitMeasurementIDColumn),Integer)
            End Get
            Set
                Me(Me.tableUnitMeasurements.UnitMeasurementIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableUnitMeasurements.NameColumn),String)
            End Get
            Set
                Me(Me.tableUnitMeasurements.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRecipeIngredientRows() As RecipeIngredientRow()
            If (Me.Table.ChildRelations("FK_RecipeIngredient_UnitMeasurements") Is Nothing) Then
                Return New RecipeIngredientRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_RecipeIngredient_UnitMeasurements")),RecipeIngredientRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AccountsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AccountsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AccountsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AccountsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CoursesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CoursesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CoursesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CoursesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CuisineTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CuisineTypesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CuisineTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CuisineTypesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FoodTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FoodTypesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FoodTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FoodTypesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
End Namespace
