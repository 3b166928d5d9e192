Imports System.ServiceModel
Imports RecipeHolder.PresentationServiceReference

''' <summary>
''' Every IUserServices operation, over HTTP through the client's own proxy, against the running
''' service and the installed database.
''' </summary>
<TestFixture>
Public Class ServiceTests

    ''' <summary>
    ''' A new proxy is made before each test and dropped after it, so no test inherits a channel
    ''' that an earlier test left open or faulted.
    ''' </summary>
    Private service As UserServicesClient

    <SetUp>
    Public Sub Connect()
        ' The constructor takes no arguments, so the proxy takes its binding and address from the
        ' client's configuration file.
        service = New UserServicesClient
    End Sub

    <TearDown>
    Public Sub Disconnect()
        ' Abort tears the channel down at once instead of closing it gracefully. Unlike Close, it
        ' does not throw when the channel is faulted, which it is after the fault test.
        service.Abort()
    End Sub

    Private Shared Function Unique(ByVal name As String) As String
        ' Appends the first 8 hex digits of a fresh GUID in "N" format, which has 32 digits and no
        ' hyphens. For example, "svc" becomes something like "svc3f2a9c01". This keeps reruns
        ' against the same installed database from colliding with rows left by earlier runs.
        Return name & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    <Test>
    Public Sub AccountOperations()
        Dim userName = Unique("svc")
        ' Ann is saved as protected with a login. Bob is saved unprotected with an empty user name
        ' and password. The next asserts expect positive ids that grow in the order the accounts
        ' are saved.
        Dim accountId = service.saveAccount("Ann", "Cook", userName, "secret", "ann@example.com", True)
        Dim otherId = service.saveAccount("Bob", "Baker", "", "", "bob@example.com", False)
        Assert.Greater(accountId, 0)
        Assert.Greater(otherId, accountId)

        ' The wrong password is tried first, so the id checked below can only have come from the
        ' successful call.
        Assert.IsFalse(service.authenticateUser(userName, "wrong"))
        Assert.IsTrue(service.authenticateUser(userName, "secret"))
        ' A successful authenticateUser leaves that account as the current one, and the next
        ' separate call still sees it.
        Assert.AreEqual(accountId, service.getAccountId())
        ' setAccountID replaces the current account with any id, and no password is involved.
        service.setAccountID(otherId)
        Assert.AreEqual(otherId, service.getAccountId())

        ' With True, both the protected and the unprotected account must be listed. With False,
        ' the protected Ann must be left out.
        Dim everyone = service.getAccountProfiles(True)
        Assert.IsNotNull(everyone.FindByAccountID(accountId))
        Assert.IsNotNull(everyone.FindByAccountID(otherId))
        Assert.IsNull(service.getAccountProfiles(False).FindByAccountID(accountId))

        ' Unlike saveAccount, updateAccount takes isProtected before the e-mail address and the
        ' account id last, so the arguments must be kept in this order.
        Assert.IsTrue(service.updateAccount("Anna", "Cook", userName, "newer", True, "anna@example.com", accountId))
        ' Empty strings and Nothing are passed for the other filters, and the test expects the id
        ' alone to narrow the result to one row.
        Dim found = service.searchAccountProfile(accountId, "", "", "", Nothing, Nothing)
        Assert.AreEqual(1, found.Count)
        Assert.AreEqual("Anna", found(0).FirstName)
        Assert.IsTrue(service.authenticateUser(userName, "newer"))
    End Sub

    <Test>
    Public Sub LookupListsAndIngredients()
        ' Each list must have at least two rows because the tests below take item (1), the second
        ' row.
        Assert.Greater(service.retrieveCourses().Count, 1)
        Assert.Greater(service.retrieveCuisines().Count, 1)
        Assert.Greater(service.retrieveFoodTypes().Count, 1)
        Assert.Greater(service.retrieveUnitMeasurements().Count, 1)

        Dim name = Unique("Herb")
        Dim foodTypeId = service.retrieveFoodTypes()(1).FoodTypeID
        ' The name is checked to be absent first, so the later True proves that insertIngredient
        ' created it.
        Assert.IsFalse(service.checkIngredientExist(name))
        Dim ingredientId = service.insertIngredient(name, foodTypeId)
        Assert.Greater(ingredientId, 0)
        Assert.IsTrue(service.checkIngredientExist(name))
        Assert.IsTrue(service.retrieveIngredients().Any(Function(i) i.IngredientID = ingredientId AndAlso i.Name = name))
        Dim view = service.viewIngredientsFoodTypes().First(Function(v) v.IngredientID = ingredientId)
        Assert.AreEqual(foodTypeId, view.FoodTypeID)

        ' The fetched table is merged into a fresh typed data set. Merge keeps each row's state,
        ' so only the renamed row becomes Modified for updateIngredients to apply.
        Dim data As New RecipeHolderDatabaseDataSet
        data.Ingredients.Merge(service.retrieveIngredients())
        data.Ingredients.First(Function(i) i.Name = name).Name = name & "s"
        Assert.IsTrue(service.updateIngredients(data))
        Assert.IsTrue(service.checkIngredientExist(name & "s"))

        ' One data set, holding a new row in each of the four lookup tables, is sent to all four
        ' update operations. Only the course is read back afterwards.
        Dim lookups = LookupData()
        Assert.IsTrue(service.updateCourses(lookups))
        Assert.IsTrue(service.updateCuisines(lookups))
        Assert.IsTrue(service.updateFoodTypes(lookups))
        Assert.IsTrue(service.updateUnitMeasurements(lookups))
        Assert.IsTrue(service.retrieveCourses().Any(Function(c) c.Name = lastLookup))
    End Sub

    ''' <summary>
    ''' Written by LookupData and read by the check at the end of LookupListsAndIngredients, so
    ''' LookupData must run before that check.
    ''' </summary>
    Private lastLookup As String

    ' a data set with one new row in each lookup table, all under the same new name
    Private Function LookupData() As RecipeHolderDatabaseDataSet
        Dim data As New RecipeHolderDatabaseDataSet
        lastLookup = Unique("Kind")
        data.Courses.AddCoursesRow(lastLookup)
        data.CuisineTypes.AddCuisineTypesRow(lastLookup)
        data.FoodTypes.AddFoodTypesRow(lastLookup)
        data.UnitMeasurements.AddUnitMeasurementsRow(lastLookup)
        Return data
    End Function

    <Test>
    Public Sub RecipesAreSavedAndFound()
        ' A fresh account owns only this test's recipes, so the by-account queries below should
        ' return exactly these two.
        Dim accountId = service.saveAccount("Cy", "Chef", "", "", "cy@example.com", False)
        Dim recipes As New RecipeHolderDatabaseDataSet
        ' Item (1) again needs at least two courses, cuisines and units. Item (0) needs at least
        ' one ingredient.
        Dim courseId = service.retrieveCourses()(1).CourseTypeID
        Dim cuisineId = service.retrieveCuisines()(1).CuisineTypeID
        Dim ingredient = service.retrieveIngredients()(0)
        Dim unitId = service.retrieveUnitMeasurements()(1).UnitMeasurementID
        Dim names = {Unique("Stew"), Unique("Pie")}
        For Each name In names
            Dim recipe = recipes.Recipes.NewRecipesRow()
            recipe.Name = name
            recipe.CourseTypeID = courseId
            recipe.CuisineTypeID = cuisineId
            recipe.AccountId = accountId
            recipe.PreparationTime = 30
            recipe.CookTime = 60
            recipe.Temperature = 180
            recipe.Directions = "Cook it."
            recipes.Recipes.AddRecipesRow(recipe)
            Dim nutrition = recipes.NutritionDetails.NewNutritionDetailsRow()
            ' The child rows take the RecipeID that the recipe row holds in this local data set.
            ' All three tables go to saveRecipe together, so the recipe and its child rows are
            ' sent in one call.
            nutrition.RecipeID = recipe.RecipeID
            nutrition.Calories = 250
            recipes.NutritionDetails.AddNutritionDetailsRow(nutrition)
            Dim part = recipes.RecipeIngredient.NewRecipeIngredientRow()
            part.RecipeID = recipe.RecipeID
            part.IngredientID = ingredient.IngredientID
            part.UnitMeasurementID = unitId
            part.IngredientAmount = 1.5D
            recipes.RecipeIngredient.AddRecipeIngredientRow(part)
        Next
        ' One call saves both recipes with their nutrition and ingredient rows.
        Assert.IsTrue(service.saveRecipe(recipes))

        Dim mine As New RecipeHolderDatabaseDataSet
        ' The data set is passed ByRef, so the proxy puts the filled copy from the reply back into
        ' mine.
        service.retrieveRecipeIngredientTableByAccount(mine, accountId)
        ' AreEquivalent ignores order, because the service may return the two recipes in either
        ' order.
        CollectionAssert.AreEquivalent(names, mine.RetrieveRecipeTable.Select(Function(r) r.Name).ToArray())
        Dim ids = mine.RetrieveRecipeTable.Select(Function(r) r.RecipeID).ToList()
        ' Each recipe got exactly one ingredient row and one nutrition row, so two of each are
        ' expected.
        Assert.AreEqual(2, mine.RetrieveRecipeIngredientTable.Where(Function(i) ids.Contains(i.RecipeID)).Count())
        Assert.AreEqual(2, mine.NutritionDetails.Where(Function(n) ids.Contains(n.RecipeID)).Count())

        Dim searched As New RecipeHolderDatabaseDataSet
        ' The names are unique, so only the first recipe should match its own name when the other
        ' filters are empty or Nothing.
        service.searchRecipeIngredientTable(searched, names(0), "", Nothing, Nothing, Nothing, Nothing)
        Assert.AreEqual({names(0)}, searched.RetrieveRecipeTable.Select(Function(r) r.Name).ToArray())

        Dim byAccount As New RecipeHolderDatabaseDataSet
        ' The test passes -1 for the preparation bounds, course and cuisine, and expects only the
        ' account to filter. The results are expected in the Recipes and RecipeIngredient tables,
        ' not in the Retrieve tables.
        service.searchRecipes(byAccount, "", -1, -1, -1, -1, accountId)
        Assert.AreEqual(2, byAccount.Recipes.Count)
        Assert.AreEqual(2, byAccount.RecipeIngredient.Count)
    End Sub

    <Test>
    Public Sub ADatabaseErrorReachesTheClientAsAFault()
        ' A food type id of -5 makes the insert fail in the database. Because exception details
        ' are included in faults, the proxy throws FaultException(Of ExceptionDetail). TearDown's
        ' Abort then copes with the faulted channel.
        Assert.Throws(Of FaultException(Of ExceptionDetail))(Sub() service.insertIngredient(Unique("Ghost"), -5))
    End Sub

End Class
