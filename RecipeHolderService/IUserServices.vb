Imports System.ServiceModel
Imports EntitiesLayer

''' <summary>
''' The service side of the contract that the client's proxy calls. The names of the operations
''' and of their parameters are the ones on the wire (Action http://tempuri.org/IUserServices/name),
''' so they must stay the same as in the client's IUserServices.
''' </summary>
<ServiceContract(Namespace:="http://tempuri.org/")>
Public Interface IUserServices

    ''' <summary>
    ''' Sets the service's current account directly, without a password.
    ''' </summary>
    <OperationContract()>
    Sub setAccountID(ByVal accountId As Integer)

    ''' <summary>
    ''' On success, the authenticated account becomes the current one returned by getAccountId.
    ''' </summary>
    <OperationContract()>
    Function authenticateUser(ByVal userName As String, ByVal password As String) As Boolean

    ''' <summary>
    ''' The parameter is ByRef, so the reply carries the data set back in whatever state saving left
    ''' it.
    ''' </summary>
    <OperationContract()>
    Function saveRecipe(ByRef recipes As RecipeHolderDatabaseDataSet) As Boolean

    ''' <summary>
    ''' Returns the new account's id. The tests expect it to be positive.
    ''' </summary>
    <OperationContract()>
    Function saveAccount(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal password As String, ByVal email As String, ByVal isProtected As Boolean) As Integer

    ''' <summary>
    ''' The order differs from saveAccount: isProtected comes before email, and accountId is last.
    ''' </summary>
    <OperationContract()>
    Function updateAccount(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal newPassword As String, ByVal isProtected As Boolean, ByVal email As String, ByVal accountId As Integer) As Boolean

    ''' <summary>
    ''' True includes protected accounts. False leaves them out.
    ''' </summary>
    <OperationContract()>
    Function getAccountProfiles(ByVal isProtected As Boolean) As RecipeHolderDatabaseDataSet.AccountsDataTable

    <OperationContract()>
    Function searchAccountProfile(ByVal accountId As Integer, ByVal firstName As String, ByVal lastName As String, ByVal eMail As String, ByVal dateCreated As Nullable(Of Date), ByVal isProtected As Nullable(Of Boolean)) As RecipeHolderDatabaseDataSet.AccountsDataTable

    <OperationContract()>
    Function getAccountId() As Integer

    <OperationContract()>
    Function retrieveCourses() As RecipeHolderDatabaseDataSet.CoursesDataTable

    <OperationContract()>
    Function retrieveIngredients() As RecipeHolderDatabaseDataSet.IngredientsDataTable

    <OperationContract()>
    Function retrieveFoodTypes() As RecipeHolderDatabaseDataSet.FoodTypesDataTable

    <OperationContract()>
    Function retrieveUnitMeasurements() As RecipeHolderDatabaseDataSet.UnitMeasurementsDataTable

    <OperationContract()>
    Function retrieveCuisines() As RecipeHolderDatabaseDataSet.CuisineTypesDataTable

    ''' <summary>
    ''' The result is returned only through the ByRef data set. The tests pass -1 for the numeric
    ''' filters they do not use.
    ''' </summary>
    <OperationContract()>
    Sub searchRecipes(ByRef recipeData As RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal prepTimeMin As Integer, ByVal prepTimeMax As Integer, ByVal courseTypeId As Integer, ByVal cuisinetypeId As Integer, ByVal accountId As Integer)

    ''' <summary>
    ''' Fills the RetrieveRecipeTable and RetrieveRecipeIngredientTable tables. Nothing or an empty
    ''' string means the filter is not used.
    ''' </summary>
    <OperationContract()>
    Sub searchRecipeIngredientTable(ByRef recipedata As RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal ingredientName As String, ByVal courseName As String, ByVal cuisineName As String, ByVal prepMin As Nullable(Of Integer), ByVal prepMax As Nullable(Of Integer))

    <OperationContract()>
    Sub retrieveRecipeIngredientTableByAccount(ByRef recipeData As RecipeHolderDatabaseDataSet, ByVal accountID As Integer)

    <OperationContract()>
    Function checkIngredientExist(ByVal ingredientName As String) As Boolean

    <OperationContract()>
    Function insertIngredient(ByVal ingredientName As String, ByVal foodTypeId As Integer) As Integer

    <OperationContract()>
    Function viewIngredientsFoodTypes() As RecipeHolderDatabaseDataSet.ViewIngredientsFoodTypesDataTable

    ''' <summary>
    ''' Each update receives a whole data set and uses the rows of its own lookup table.
    ''' </summary>
    <OperationContract()>
    Function updateIngredients(ByVal ingredientsTable As RecipeHolderDatabaseDataSet) As Boolean

    <OperationContract()>
    Function updateCourses(ByVal recipData As RecipeHolderDatabaseDataSet) As Boolean

    <OperationContract()>
    Function updateCuisines(ByVal cuisinesTable As RecipeHolderDatabaseDataSet) As Boolean

    <OperationContract()>
    Function updateFoodTypes(ByVal foodTypesTable As RecipeHolderDatabaseDataSet) As Boolean

    <OperationContract()>
    Function updateUnitMeasurements(ByVal unitMeasurementsTable As RecipeHolderDatabaseDataSet) As Boolean

End Interface
