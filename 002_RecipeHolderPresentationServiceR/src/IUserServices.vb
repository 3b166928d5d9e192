
''' <summary>
''' Declares the client-side contract for a remote service that handles user accounts, recipes and
''' the lookup tables behind them. Each operation appears three times: a blocking method and a
''' Begin/End pair. The pair uses the same Action and ReplyAction, so both forms send the identical
''' request message and differ only in how the caller waits. Data travels as typed DataSet and
''' DataTable classes from EntitiesLayer, so any client using this contract must reference that
''' assembly. ConfigurationName is the contract name a client endpoint in configuration must give to
''' bind to this interface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="PresentationServiceReference.IUserServices")>  _
Public Interface IUserServices
    
    ''' <summary>
    ''' This call is request-reply rather than one-way because IsOneWay is not set. Even with no
    ''' return value, the caller waits for the reply and sees any service fault as an exception.
    ''' Completing without an exception is the only sign of success.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/setAccountID", ReplyAction:="http://tempuri.org/IUserServices/setAccountIDResponse")>  _
    Sub setAccountID(ByVal accountId As Integer)
    
    ''' <summary>
    ''' AsyncPattern:=True marks this as the start half of the asynchronous pair. WCF finds the end
    ''' half by its name, EndsetAccountID, so renaming either method breaks the pairing. The
    ''' callback runs when the reply arrives, and asyncState comes back on the IAsyncResult for the
    ''' caller's own bookkeeping.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/setAccountID", ReplyAction:="http://tempuri.org/IUserServices/setAccountIDResponse")>  _
    Function BeginsetAccountID(ByVal accountId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Call this once with the IAsyncResult returned by BeginsetAccountID. It blocks until the
    ''' reply arrives, and it rethrows any fault or communication error from the call.
    ''' </summary>
    Sub EndsetAccountID(ByVal result As System.IAsyncResult)
    
    ''' <summary>
    ''' The Boolean is the service's answer. A transport failure surfaces as an exception, not as
    ''' False, so callers must handle both outcomes. The credentials are positional strings in the
    ''' order userName, password.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/authenticateUser", ReplyAction:="http://tempuri.org/IUserServices/authenticateUserResponse")>  _
    Function authenticateUser(ByVal userName As String, ByVal password As String) As Boolean
    
    ''' <summary>
    ''' Sends the same request as authenticateUser. The Boolean answer reaches the caller only
    ''' through EndauthenticateUser.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/authenticateUser", ReplyAction:="http://tempuri.org/IUserServices/authenticateUserResponse")>  _
    Function BeginauthenticateUser(ByVal userName As String, ByVal password As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Returns the Boolean for the matching BeginauthenticateUser. Under the asynchronous pattern,
    ''' passing an IAsyncResult from a different operation is not valid.
    ''' </summary>
    Function EndauthenticateUser(ByVal result As System.IAsyncResult) As Boolean
    
    ''' <summary>
    ''' Because recipes is ByRef, WCF treats it as an in/out parameter: the dataset goes to the
    ''' service, and the dataset in the reply is assigned back to the caller's variable. Other
    ''' references to the old dataset object still see the pre-call version, so anything bound to it
    ''' must be rebound after the call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/saveRecipe", ReplyAction:="http://tempuri.org/IUserServices/saveRecipeResponse")>  _
    Function saveRecipe(ByRef recipes As EntitiesLayer.RecipeHolderDatabaseDataSet) As Boolean
    
    ''' <summary>
    ''' The ByRef recipes here only supplies the request value. The updated dataset is not available
    ''' until EndsaveRecipe, which also takes it ByRef to hand it back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/saveRecipe", ReplyAction:="http://tempuri.org/IUserServices/saveRecipeResponse")>  _
    Function BeginsaveRecipe(ByRef recipes As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Assigns the dataset from the reply to the recipes variable passed in, then returns the
    ''' Boolean. The caller must therefore pass the variable it wants updated, not a temporary copy.
    ''' </summary>
    Function EndsaveRecipe(ByRef recipes As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal result As System.IAsyncResult) As Boolean
    
    ''' <summary>
    ''' The arguments are positional. firstName, lastName, userName, password and email are all
    ''' strings, so swapping two of them still compiles and silently sends the wrong fields. The
    ''' Integer comes from the service's reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/saveAccount", ReplyAction:="http://tempuri.org/IUserServices/saveAccountResponse")>  _
    Function saveAccount(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal password As String, ByVal email As String, ByVal isProtected As Boolean) As Integer
    
    ''' <summary>
    ''' Same parameters in the same order as saveAccount, with callback and asyncState appended
    ''' last, as in every Begin method here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/saveAccount", ReplyAction:="http://tempuri.org/IUserServices/saveAccountResponse")>  _
    Function BeginsaveAccount(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal password As String, ByVal email As String, ByVal isProtected As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Returns the same Integer the blocking saveAccount would, once the reply to the matching
    ''' Begin call is in.
    ''' </summary>
    Function EndsaveAccount(ByVal result As System.IAsyncResult) As Integer
    
    ''' <summary>
    ''' The argument order differs from saveAccount: isProtected comes before email, and accountId
    ''' is last. Its String parameters can be interchanged without a compiler error, so named
    ''' arguments make call sites easier to check.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/updateAccount", ReplyAction:="http://tempuri.org/IUserServices/updateAccountResponse")>  _
    Function updateAccount(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal newPassword As String, ByVal isProtected As Boolean, ByVal email As String, ByVal accountId As Integer) As Boolean
    
    ''' <summary>
    ''' Mirrors updateAccount's parameter order exactly, including isProtected before email.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/updateAccount", ReplyAction:="http://tempuri.org/IUserServices/updateAccountResponse")>  _
    Function BeginupdateAccount(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal newPassword As String, ByVal isProtected As Boolean, ByVal email As String, ByVal accountId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Delivers updateAccount's Boolean. Faults from the service are raised here, not in
    ''' BeginupdateAccount.
    ''' </summary>
    Function EndupdateAccount(ByVal result As System.IAsyncResult) As Boolean
    
    ''' <summary>
    ''' Returns one typed AccountsDataTable, not the whole dataset. The rows come back in their own
    ''' table, and adding them to a RecipeHolderDatabaseDataSet the client holds is left to the
    ''' caller.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/getAccountProfiles", ReplyAction:="http://tempuri.org/IUserServices/getAccountProfilesResponse")>  _
    Function getAccountProfiles(ByVal isProtected As Boolean) As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable
    
    ''' <summary>
    ''' The isProtected flag is the only request data. The table arrives through
    ''' EndgetAccountProfiles.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/getAccountProfiles", ReplyAction:="http://tempuri.org/IUserServices/getAccountProfilesResponse")>  _
    Function BegingetAccountProfiles(ByVal isProtected As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Returns the AccountsDataTable read from the reply to the matching BegingetAccountProfiles.
    ''' </summary>
    Function EndgetAccountProfiles(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable
    
    ''' <summary>
    ''' accountId is a plain Integer, so it always has a value, even if zero. dateCreated and
    ''' isProtected are Nullable, so a caller may pass Nothing for either. The three strings are
    ''' reference types and may also be Nothing.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/searchAccountProfile", ReplyAction:="http://tempuri.org/IUserServices/searchAccountProfileResponse")>  _
    Function searchAccountProfile(ByVal accountId As Integer, ByVal firstName As String, ByVal lastName As String, ByVal eMail As String, ByVal dateCreated As System.Nullable(Of Date), ByVal isProtected As System.Nullable(Of Boolean)) As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable
    
    ''' <summary>
    ''' Takes the same filters as searchAccountProfile. Nothing in the Nullable parameters is sent
    ''' as given.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/searchAccountProfile", ReplyAction:="http://tempuri.org/IUserServices/searchAccountProfileResponse")>  _
    Function BeginsearchAccountProfile(ByVal accountId As Integer, ByVal firstName As String, ByVal lastName As String, ByVal eMail As String, ByVal dateCreated As System.Nullable(Of Date), ByVal isProtected As System.Nullable(Of Boolean), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Returns the AccountsDataTable from the reply to BeginsearchAccountProfile.
    ''' </summary>
    Function EndsearchAccountProfile(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable
    
    ''' <summary>
    ''' The request carries no data, so the Integer returned depends only on what the service holds,
    ''' not on anything this call sends.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/getAccountId", ReplyAction:="http://tempuri.org/IUserServices/getAccountIdResponse")>  _
    Function getAccountId() As Integer
    
    ''' <summary>
    ''' Only callback and asyncState are needed, because the operation itself takes no arguments.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/getAccountId", ReplyAction:="http://tempuri.org/IUserServices/getAccountIdResponse")>  _
    Function BegingetAccountId(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Returns the Integer from the reply to BegingetAccountId.
    ''' </summary>
    Function EndgetAccountId(ByVal result As System.IAsyncResult) As Integer
    
    ''' <summary>
    ''' This and the next four retrieve operations take no arguments and each return one typed table
    ''' from EntitiesLayer, here CoursesDataTable.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/retrieveCourses", ReplyAction:="http://tempuri.org/IUserServices/retrieveCoursesResponse")>  _
    Function retrieveCourses() As EntitiesLayer.RecipeHolderDatabaseDataSet.CoursesDataTable
    
    ''' <summary>
    ''' Each Begin call returns at once, so several lookup tables can be requested together. Their
    ''' replies may complete in any order.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/retrieveCourses", ReplyAction:="http://tempuri.org/IUserServices/retrieveCoursesResponse")>  _
    Function BeginretrieveCourses(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Returns the CoursesDataTable for the matching BeginretrieveCourses.
    ''' </summary>
    Function EndretrieveCourses(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.CoursesDataTable
    
    ''' <summary>
    ''' Returns IngredientsDataTable. This is a different type from the
    ''' ViewIngredientsFoodTypesDataTable returned by viewIngredientsFoodTypes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/retrieveIngredients", ReplyAction:="http://tempuri.org/IUserServices/retrieveIngredientsResponse")>  _
    Function retrieveIngredients() As EntitiesLayer.RecipeHolderDatabaseDataSet.IngredientsDataTable
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/retrieveIngredients", ReplyAction:="http://tempuri.org/IUserServices/retrieveIngredientsResponse")>  _
    Function BeginretrieveIngredients(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Returns the IngredientsDataTable from the reply to BeginretrieveIngredients.
    ''' </summary>
    Function EndretrieveIngredients(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.IngredientsDataTable
    
    ''' <summary>
    ''' Returns the FoodTypesDataTable, using the same no-argument request and single-table reply as
    ''' the other retrieve operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/retrieveFoodTypes", ReplyAction:="http://tempuri.org/IUserServices/retrieveFoodTypesResponse")>  _
    Function retrieveFoodTypes() As EntitiesLayer.RecipeHolderDatabaseDataSet.FoodTypesDataTable
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/retrieveFoodTypes", ReplyAction:="http://tempuri.org/IUserServices/retrieveFoodTypesResponse")>  _
    Function BeginretrieveFoodTypes(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndretrieveFoodTypes(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.FoodTypesDataTable
    
    ''' <summary>
    ''' Returns UnitMeasurementsDataTable, again with no request arguments.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/retrieveUnitMeasurements", ReplyAction:="http://tempuri.org/IUserServices/retrieveUnitMeasurementsResponse")>  _
    Function retrieveUnitMeasurements() As EntitiesLayer.RecipeHolderDatabaseDataSet.UnitMeasurementsDataTable
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/retrieveUnitMeasurements", ReplyAction:="http://tempuri.org/IUserServices/retrieveUnitMeasurementsResponse")>  _
    Function BeginretrieveUnitMeasurements(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndretrieveUnitMeasurements(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.UnitMeasurementsDataTable
    
    ''' <summary>
    ''' The operation name says cuisines, but the table type returned is CuisineTypesDataTable.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/retrieveCuisines", ReplyAction:="http://tempuri.org/IUserServices/retrieveCuisinesResponse")>  _
    Function retrieveCuisines() As EntitiesLayer.RecipeHolderDatabaseDataSet.CuisineTypesDataTable
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/retrieveCuisines", ReplyAction:="http://tempuri.org/IUserServices/retrieveCuisinesResponse")>  _
    Function BeginretrieveCuisines(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Returns the CuisineTypesDataTable from the reply to BeginretrieveCuisines.
    ''' </summary>
    Function EndretrieveCuisines(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.CuisineTypesDataTable
    
    ''' <summary>
    ''' As a Sub, this returns results only through the ByRef recipeData, which the reply overwrites
    ''' in the caller's variable. The prep-time bounds and the three ids are plain Integers, so they
    ''' cannot be passed as Nothing; only recipeName can.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/searchRecipes", ReplyAction:="http://tempuri.org/IUserServices/searchRecipesResponse")>  _
    Sub searchRecipes(ByRef recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal prepTimeMin As Integer, ByVal prepTimeMax As Integer, ByVal courseTypeId As Integer, ByVal cuisinetypeId As Integer, ByVal accountId As Integer)
    
    ''' <summary>
    ''' recipeData goes out in the request. The search result reaches the caller only through
    ''' EndsearchRecipes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/searchRecipes", ReplyAction:="http://tempuri.org/IUserServices/searchRecipesResponse")>  _
    Function BeginsearchRecipes(ByRef recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal prepTimeMin As Integer, ByVal prepTimeMax As Integer, ByVal courseTypeId As Integer, ByVal cuisinetypeId As Integer, ByVal accountId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Assigns the dataset from the reply to the recipeData variable passed here. With no return
    ''' value, this is the only place the results appear.
    ''' </summary>
    Sub EndsearchRecipes(ByRef recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal result As System.IAsyncResult)
    
    ''' <summary>
    ''' Unlike searchRecipes, this search takes names for recipe, ingredient, course and cuisine
    ''' instead of ids. The prep bounds are Nullable(Of Integer), so either one may be passed as
    ''' Nothing. Results come back through the ByRef recipedata.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/searchRecipeIngredientTable", ReplyAction:="http://tempuri.org/IUserServices/searchRecipeIngredientTableResponse")>  _
    Sub searchRecipeIngredientTable(ByRef recipedata As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal ingredientName As String, ByVal courseName As String, ByVal cuisineName As String, ByVal prepMin As System.Nullable(Of Integer), ByVal prepMax As System.Nullable(Of Integer))
    
    ''' <summary>
    ''' Takes the same filters, in the same order, as searchRecipeIngredientTable.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/searchRecipeIngredientTable", ReplyAction:="http://tempuri.org/IUserServices/searchRecipeIngredientTableResponse")>  _
    Function BeginsearchRecipeIngredientTable(ByRef recipedata As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal ingredientName As String, ByVal courseName As String, ByVal cuisineName As String, ByVal prepMin As System.Nullable(Of Integer), ByVal prepMax As System.Nullable(Of Integer), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Writes the reply's dataset into recipedata. Callers must pass the same variable they want
    ''' filled.
    ''' </summary>
    Sub EndsearchRecipeIngredientTable(ByRef recipedata As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal result As System.IAsyncResult)
    
    ''' <summary>
    ''' accountID is the only filter. Results come back solely through the ByRef recipeData, as with
    ''' the other Sub operations that fill a dataset.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/retrieveRecipeIngredientTableByAccount", ReplyAction:="http://tempuri.org/IUserServices/retrieveRecipeIngredientTableByAccountResponse")>  _
    Sub retrieveRecipeIngredientTableByAccount(ByRef recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal accountID As Integer)
    
    ''' <summary>
    ''' Starts the account-based retrieval. The dataset is returned by
    ''' EndretrieveRecipeIngredientTableByAccount.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/retrieveRecipeIngredientTableByAccount", ReplyAction:="http://tempuri.org/IUserServices/retrieveRecipeIngredientTableByAccountResponse")>  _
    Function BeginretrieveRecipeIngredientTableByAccount(ByRef recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal accountID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Assigns the returned dataset to recipeData.
    ''' </summary>
    Sub EndretrieveRecipeIngredientTableByAccount(ByRef recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal result As System.IAsyncResult)
    
    ''' <summary>
    ''' Only the ingredient name is sent. The Boolean comes from the service's reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/checkIngredientExist", ReplyAction:="http://tempuri.org/IUserServices/checkIngredientExistResponse")>  _
    Function checkIngredientExist(ByVal ingredientName As String) As Boolean
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/checkIngredientExist", ReplyAction:="http://tempuri.org/IUserServices/checkIngredientExistResponse")>  _
    Function BegincheckIngredientExist(ByVal ingredientName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndcheckIngredientExist(ByVal result As System.IAsyncResult) As Boolean
    
    ''' <summary>
    ''' Sends a name and a foodTypeId. The Integer is the service's reply, obtainable asynchronously
    ''' through EndinsertIngredient.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/insertIngredient", ReplyAction:="http://tempuri.org/IUserServices/insertIngredientResponse")>  _
    Function insertIngredient(ByVal ingredientName As String, ByVal foodTypeId As Integer) As Integer
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/insertIngredient", ReplyAction:="http://tempuri.org/IUserServices/insertIngredientResponse")>  _
    Function BegininsertIngredient(ByVal ingredientName As String, ByVal foodTypeId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Returns the Integer from the reply to BegininsertIngredient.
    ''' </summary>
    Function EndinsertIngredient(ByVal result As System.IAsyncResult) As Integer
    
    ''' <summary>
    ''' Returns the typed ViewIngredientsFoodTypesDataTable. Its rows are distinct from the
    ''' IngredientsDataTable that retrieveIngredients returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/viewIngredientsFoodTypes", ReplyAction:="http://tempuri.org/IUserServices/viewIngredientsFoodTypesResponse")>  _
    Function viewIngredientsFoodTypes() As EntitiesLayer.RecipeHolderDatabaseDataSet.ViewIngredientsFoodTypesDataTable
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/viewIngredientsFoodTypes", ReplyAction:="http://tempuri.org/IUserServices/viewIngredientsFoodTypesResponse")>  _
    Function BeginviewIngredientsFoodTypes(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndviewIngredientsFoodTypes(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.ViewIngredientsFoodTypesDataTable
    
    ''' <summary>
    ''' The whole dataset is passed ByVal, despite the parameter name ingredientsTable. Unlike
    ''' saveRecipe, changes the service makes to it never come back; only the Boolean does.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/updateIngredients", ReplyAction:="http://tempuri.org/IUserServices/updateIngredientsResponse")>  _
    Function updateIngredients(ByVal ingredientsTable As EntitiesLayer.RecipeHolderDatabaseDataSet) As Boolean
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/updateIngredients", ReplyAction:="http://tempuri.org/IUserServices/updateIngredientsResponse")>  _
    Function BeginupdateIngredients(ByVal ingredientsTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndupdateIngredients(ByVal result As System.IAsyncResult) As Boolean
    
    ''' <summary>
    ''' Same shape as updateIngredients: the full dataset goes in by value, and only a Boolean
    ''' returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/updateCourses", ReplyAction:="http://tempuri.org/IUserServices/updateCoursesResponse")>  _
    Function updateCourses(ByVal recipData As EntitiesLayer.RecipeHolderDatabaseDataSet) As Boolean
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/updateCourses", ReplyAction:="http://tempuri.org/IUserServices/updateCoursesResponse")>  _
    Function BeginupdateCourses(ByVal recipData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndupdateCourses(ByVal result As System.IAsyncResult) As Boolean
    
    ''' <summary>
    ''' Same shape again: any edits the service makes to the dataset stay on the service side.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/updateCuisines", ReplyAction:="http://tempuri.org/IUserServices/updateCuisinesResponse")>  _
    Function updateCuisines(ByVal cuisinesTable As EntitiesLayer.RecipeHolderDatabaseDataSet) As Boolean
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/updateCuisines", ReplyAction:="http://tempuri.org/IUserServices/updateCuisinesResponse")>  _
    Function BeginupdateCuisines(ByVal cuisinesTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndupdateCuisines(ByVal result As System.IAsyncResult) As Boolean
    
    ''' <summary>
    ''' Like the other update operations, it sends the full dataset and returns only a Boolean.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/updateFoodTypes", ReplyAction:="http://tempuri.org/IUserServices/updateFoodTypesResponse")>  _
    Function updateFoodTypes(ByVal foodTypesTable As EntitiesLayer.RecipeHolderDatabaseDataSet) As Boolean
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/updateFoodTypes", ReplyAction:="http://tempuri.org/IUserServices/updateFoodTypesResponse")>  _
    Function BeginupdateFoodTypes(ByVal foodTypesTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndupdateFoodTypes(ByVal result As System.IAsyncResult) As Boolean
    
    ''' <summary>
    ''' The last update operation, with the same by-value dataset and Boolean result.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IUserServices/updateUnitMeasurements", ReplyAction:="http://tempuri.org/IUserServices/updateUnitMeasurementsResponse")>  _
    Function updateUnitMeasurements(ByVal unitMeasurementsTable As EntitiesLayer.RecipeHolderDatabaseDataSet) As Boolean
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IUserServices/updateUnitMeasurements", ReplyAction:="http://tempuri.org/IUserServices/updateUnitMeasurementsResponse")>  _
    Function BeginupdateUnitMeasurements(ByVal unitMeasurementsTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Returns the Boolean for the matching BeginupdateUnitMeasurements and raises any fault from
    ''' that call.
    ''' </summary>
    Function EndupdateUnitMeasurements(ByVal result As System.IAsyncResult) As Boolean
    
End Interface
