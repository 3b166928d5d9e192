Imports System.ServiceModel
Imports DataAccess
Imports EntitiesLayer

''' <summary>
''' Does each operation of IUserServices through DataAccessDataManager. basicHttpBinding has no
''' sessions, so one instance serves every call: the account id that authenticateUser or
''' setAccountID records in the data manager is still there for getAccountId on the next call.
''' A SqlException in the data manager reaches the client as a fault.
''' </summary>
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, IncludeExceptionDetailInFaults:=True)>
Public Class UserServices
    Implements IUserServices

    ''' <summary>
    ''' This field is created once with the single service instance. All clients share it, including
    ''' its current account id. WCF's default ConcurrencyMode.Single lets only one call at a time
    ''' reach it.
    ''' </summary>
    Private ReadOnly dataManager As New DataAccessDataManager

    Public Sub setAccountID(ByVal accountId As Integer) Implements IUserServices.setAccountID
        ' The id is recorded without any credentials. Because dataManager is shared, the next
        ' getAccountId from any client returns it.
        dataManager.setAccountID(accountId)
    End Sub

    Public Function authenticateUser(ByVal userName As String, ByVal password As String) As Boolean Implements IUserServices.authenticateUser
        ' Passes the data manager's answer through. After a successful check, getAccountId returns
        ' the authenticated account, as the tests rely on.
        Return dataManager.authenticateUser(userName, password)
    End Function

    Public Function saveRecipe(ByRef recipes As RecipeHolderDatabaseDataSet) As Boolean Implements IUserServices.saveRecipe
        ' Whatever the data manager changes in recipes while saving goes back to the client,
        ' because the parameter is ByRef.
        Return dataManager.saveRecipe(recipes)
    End Function

    Public Function saveAccount(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal password As String, ByVal email As String, ByVal isProtected As Boolean) As Integer Implements IUserServices.saveAccount
        ' Returns the id the data manager assigns. The tests expect each new id to be larger than
        ' the one before.
        Return dataManager.saveAccount(firstName, lastName, userName, password, email, isProtected)
    End Function

    Public Function updateAccount(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal newPassword As String, ByVal isProtected As Boolean, ByVal email As String, ByVal accountId As Integer) As Boolean Implements IUserServices.updateAccount
        ' The parameters are forwarded in the contract's order, with isProtected before email.
        ' Passing them in saveAccount's order would swap fields.
        Return dataManager.updateAccount(firstName, lastName, userName, newPassword, isProtected, email, accountId)
    End Function

    Public Function getAccountProfiles(ByVal isProtected As Boolean) As RecipeHolderDatabaseDataSet.AccountsDataTable Implements IUserServices.getAccountProfiles
        ' Typed DataTables are returned as they come and serialized as data tables in the reply.
        Return dataManager.getAccountProfiles(isProtected)
    End Function

    Public Function searchAccountProfile(ByVal accountId As Integer, ByVal firstName As String, ByVal lastName As String, ByVal eMail As String, ByVal dateCreated As Nullable(Of Date), ByVal isProtected As Nullable(Of Boolean)) As RecipeHolderDatabaseDataSet.AccountsDataTable Implements IUserServices.searchAccountProfile
        ' Nullable filters reach the data manager unchanged, so Nothing stays distinct from a
        ' value.
        Return dataManager.searchAccountProfile(accountId, firstName, lastName, eMail, dateCreated, isProtected)
    End Function

    Public Function getAccountId() As Integer Implements IUserServices.getAccountId
        ' Reads the id that the last setAccountID or successful authenticateUser stored, no matter
        ' which client made that call.
        Return dataManager.getAccountID()
    End Function

    Public Function retrieveCourses() As RecipeHolderDatabaseDataSet.CoursesDataTable Implements IUserServices.retrieveCourses
        Return dataManager.retrieveCourses()
    End Function

    Public Function retrieveIngredients() As RecipeHolderDatabaseDataSet.IngredientsDataTable Implements IUserServices.retrieveIngredients
        Return dataManager.retrieveIngredients()
    End Function

    Public Function retrieveFoodTypes() As RecipeHolderDatabaseDataSet.FoodTypesDataTable Implements IUserServices.retrieveFoodTypes
        Return dataManager.retrieveFoodTypes()
    End Function

    Public Function retrieveUnitMeasurements() As RecipeHolderDatabaseDataSet.UnitMeasurementsDataTable Implements IUserServices.retrieveUnitMeasurements
        Return dataManager.retrieveUnitMeasurements()
    End Function

    Public Function retrieveCuisines() As RecipeHolderDatabaseDataSet.CuisineTypesDataTable Implements IUserServices.retrieveCuisines
        Return dataManager.retrieveCuisines()
    End Function

    Public Sub searchRecipes(ByRef recipeData As RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal prepTimeMin As Integer, ByVal prepTimeMax As Integer, ByVal courseTypeId As Integer, ByVal cuisinetypeId As Integer, ByVal accountId As Integer) Implements IUserServices.searchRecipes
        ' Nothing is returned. The filled recipeData goes back to the caller through ByRef.
        dataManager.searchRecipes(recipeData, recipeName, prepTimeMin, prepTimeMax, courseTypeId, cuisinetypeId, accountId)
    End Sub

    Public Sub searchRecipeIngredientTable(ByRef recipedata As RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal ingredientName As String, ByVal courseName As String, ByVal cuisineName As String, ByVal prepMin As Nullable(Of Integer), ByVal prepMax As Nullable(Of Integer)) Implements IUserServices.searchRecipeIngredientTable
        dataManager.searchRecipeIngredientTable(recipedata, recipeName, ingredientName, courseName, cuisineName, prepMin, prepMax)
    End Sub

    Public Sub retrieveRecipeIngredientTableByAccount(ByRef recipeData As RecipeHolderDatabaseDataSet, ByVal accountID As Integer) Implements IUserServices.retrieveRecipeIngredientTableByAccount
        ' The account's recipes, ingredient rows and nutrition rows all go into the one data set
        ' returned by reference.
        dataManager.retrieveRecipeIngredientTableByAccount(recipeData, accountID)
    End Sub

    Public Function checkIngredientExist(ByVal ingredientName As String) As Boolean Implements IUserServices.checkIngredientExist
        Return dataManager.checkIngredientExist(ingredientName)
    End Function

    Public Function insertIngredient(ByVal ingredientName As String, ByVal foodTypeId As Integer) As Integer Implements IUserServices.insertIngredient
        ' Returns the new ingredient's id. When the insert fails, for example with an unknown food
        ' type, the exception crosses to the client as FaultException(Of ExceptionDetail).
        Return dataManager.insertIngredient(ingredientName, foodTypeId)
    End Function

    Public Function viewIngredientsFoodTypes() As RecipeHolderDatabaseDataSet.ViewIngredientsFoodTypesDataTable Implements IUserServices.viewIngredientsFoodTypes
        Return dataManager.viewIngredientsFoodTypes()
    End Function

    Public Function updateIngredients(ByVal ingredientsTable As RecipeHolderDatabaseDataSet) As Boolean Implements IUserServices.updateIngredients
        ' The whole data set is forwarded, and only its changed ingredient rows are expected to be
        ' written.
        Return dataManager.updateIngredients(ingredientsTable)
    End Function

    Public Function updateCourses(ByVal recipData As RecipeHolderDatabaseDataSet) As Boolean Implements IUserServices.updateCourses
        ' The tests send the same data set, with new rows in all four lookup tables, to this
        ' method and the three below. Each is expected to use only its own table.
        Return dataManager.updateCourses(recipData)
    End Function

    Public Function updateCuisines(ByVal cuisinesTable As RecipeHolderDatabaseDataSet) As Boolean Implements IUserServices.updateCuisines
        Return dataManager.updateCuisines(cuisinesTable)
    End Function

    Public Function updateFoodTypes(ByVal foodTypesTable As RecipeHolderDatabaseDataSet) As Boolean Implements IUserServices.updateFoodTypes
        Return dataManager.updateFoodTypes(foodTypesTable)
    End Function

    Public Function updateUnitMeasurements(ByVal unitMeasurementsTable As RecipeHolderDatabaseDataSet) As Boolean Implements IUserServices.updateUnitMeasurements
        Return dataManager.updateUnitMeasurements(unitMeasurementsTable)
    End Function

End Class
