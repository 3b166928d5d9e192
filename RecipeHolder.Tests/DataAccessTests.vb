Imports System.Data.SqlClient
Imports DataAccess

''' <summary>
''' DataAccessDataManager's jobs on the database that the installer (004) created on the SQL Server
''' stand-in, before the tests ran.
''' </summary>
<TestFixture>
Public Class DataAccessTests

    Private data As DataAccessDataManager

    <SetUp>
    Public Sub NewManager()
        data = New DataAccessDataManager
    End Sub

    Private Shared Function Unique(ByVal name As String) As String
        Return name & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    <Test>
    Public Sub InstallerCreatedTheDatabase()
        ' The database is found by server instance and name; a name that does not exist must
        ' report False rather than throw.
        Assert.IsTrue(InstallLayer.InstallerSource.CheckDatabaseExists(".\SQLEXPRESS", "RecipeHolderDatabase"))
        Assert.IsFalse(InstallLayer.InstallerSource.CheckDatabaseExists(".\SQLEXPRESS", "NoSuchDatabase"))
    End Sub

    <Test>
    Public Sub AccountsAreSavedSignedInAndUpdated()
        Dim userName = Unique("cook")
        Dim accountId = data.saveAccount(" Ann ", "Cook", userName, "secret", "ann@example.com", True)
        Dim openId = data.saveAccount("Bob", "Baker", Unique("baker"), "pw", "bob@example.com", False)
        Assert.Greater(accountId, 0)
        ' Account ids rise with each insert, so the account saved second gets the larger id.
        Assert.Greater(openId, accountId)
        ' A user name that is already taken makes saveAccount return 0 instead of throwing.
        Assert.AreEqual(0, data.saveAccount("Dup", "User", userName, "x", "d@example.com", False))

        Assert.IsFalse(data.authenticateUser(userName, "wrong"))
        Assert.IsFalse(data.authenticateUser(Unique("nobody"), "secret"))
        Assert.IsTrue(data.authenticateUser(userName, "secret"))
        Assert.AreEqual(accountId, data.getAccountID())

        ' The flag given to getAccountProfiles matches the last argument of saveAccount. The
        ' account saved with True is found only under True, and the one saved with False only
        ' under False.
        Assert.IsNotNull(data.getAccountProfiles(True).FindByAccountID(accountId))
        Assert.IsNull(data.getAccountProfiles(False).FindByAccountID(accountId))
        Assert.IsNotNull(data.getAccountProfiles(False).FindByAccountID(openId))
        ' The account id alone selects the row here, with empty strings and Nothing passed for the
        ' other filters.
        Assert.AreEqual("Ann", data.searchAccountProfile(accountId, "", "", "", Nothing, Nothing)(0).FirstName)

        Assert.IsTrue(data.updateAccount("Anna", "Cook", userName, "newer", True, "anna@example.com", accountId))
        ' An id that matches no account, such as -7, makes updateAccount return False.
        Assert.IsFalse(data.updateAccount("No", "One", Unique("none"), "pw", False, "n@example.com", -7))
        Assert.IsTrue(data.authenticateUser(userName, "newer"))
        ' With -1 as the id, the search runs by first name and flag, so other accounts may match.
        ' The row is therefore picked by its account id.
        Assert.AreEqual("anna@example.com", data.searchAccountProfile(-1, "Anna", "", "", Nothing, True).First(Function(a) a.AccountID = accountId).EMail)
    End Sub

    ''' <summary>
    ''' Builds a recipe with one nutrition row and one ingredient row per id, all in one DataSet, so
    ''' that saveRecipe can write them together. It reads the lookup rows at index 1, so courses,
    ''' cuisines and unit measurements must each hold at least two rows.
    ''' </summary>
    Private Function NewRecipe(ByVal recipes As RecipeHolderDatabaseDataSet, ByVal name As String, ByVal accountId As Integer, ByVal ingredientIds As Integer()) As RecipeHolderDatabaseDataSet.RecipesRow
        Dim recipe = recipes.Recipes.NewRecipesRow()
        recipe.Name = name
        recipe.CourseTypeID = data.retrieveCourses()(1).CourseTypeID
        recipe.CuisineTypeID = data.retrieveCuisines()(1).CuisineTypeID
        recipe.AccountId = accountId
        recipe.PreparationTime = 15
        recipe.CookTime = 40
        recipe.Temperature = 200
        recipe.Directions = "Bake."
        recipes.Recipes.AddRecipesRow(recipe)
        Dim nutrition = recipes.NutritionDetails.NewNutritionDetailsRow()
        ' RecipeID is read after AddRecipesRow, so the child rows carry the table's temporary key
        ' and stay linked to the new recipe.
        nutrition.RecipeID = recipe.RecipeID
        nutrition.Calories = 300
        recipes.NutritionDetails.AddNutritionDetailsRow(nutrition)
        For Each ingredientId In ingredientIds
            Dim part = recipes.RecipeIngredient.NewRecipeIngredientRow()
            part.RecipeID = recipe.RecipeID
            part.IngredientID = ingredientId
            part.UnitMeasurementID = data.retrieveUnitMeasurements()(1).UnitMeasurementID
            part.IngredientAmount = 0.5D
            recipes.RecipeIngredient.AddRecipeIngredientRow(part)
        Next
        Return recipe
    End Function

    <Test>
    Public Sub RecipesAreSavedTogetherAndFound()
        Dim accountId = data.saveAccount("Cy", "Chef", Unique("chef"), "pw", "cy@example.com", False)
        Dim ingredients = data.retrieveIngredients()
        Dim name = Unique("Bread")
        Dim recipes As New RecipeHolderDatabaseDataSet
        NewRecipe(recipes, name, accountId, {ingredients(0).IngredientID, ingredients(1).IngredientID})
        Assert.IsTrue(data.saveRecipe(recipes))

        Dim mine As New RecipeHolderDatabaseDataSet
        data.retrieveRecipeIngredientTableByAccount(mine, accountId)
        ' The account is new, so Single can count on exactly one recipe belonging to it.
        Dim saved = mine.RetrieveRecipeTable.Single()
        Assert.AreEqual(name, saved.Name)
        Assert.AreEqual(2, mine.RetrieveRecipeIngredientTable.Where(Function(i) i.RecipeID = saved.RecipeID).Count())
        Assert.AreEqual(1, mine.NutritionDetails.Where(Function(n) n.RecipeID = saved.RecipeID).Count())

        Dim found As New RecipeHolderDatabaseDataSet
        data.searchRecipeIngredientTable(found, name, ingredients(1).Name, Nothing, Nothing, Nothing, Nothing)
        Assert.AreEqual(saved.RecipeID, found.RetrieveRecipeTable.Single().RecipeID)
        Assert.IsTrue(found.RetrieveRecipeIngredientTable.Any(Function(i) i.RecipeID = saved.RecipeID))
        Dim searched As New RecipeHolderDatabaseDataSet
        ' An empty name and -1 for each id filter leave the account id as the only condition.
        data.searchRecipes(searched, "", -1, -1, -1, -1, accountId)
        Assert.AreEqual(1, searched.Recipes.Count)
        Assert.AreEqual(2, searched.RecipeIngredient.Count)

        ' a second save of the same DataSet, where only the recipe row changed
        recipes.Recipes(0).Directions = "Bake longer."
        ' The DataSet is saved again after the first save succeeded, with only the directions
        ' edited, and this second save must also report True.
        Assert.IsTrue(data.saveRecipe(recipes))
    End Sub

    <Test>
    Public Sub AFailingRecipeSaveRollsEverythingBack()
        Dim accountId = data.saveAccount("Di", "Chef", Unique("chef"), "pw", "di@example.com", False)
        Dim recipes As New RecipeHolderDatabaseDataSet
        NewRecipe(recipes, Unique("Broken"), accountId, {data.retrieveIngredients()(0).IngredientID, -99})
        Assert.Catch(Of Exception)(Sub() data.saveRecipe(recipes))
        Dim mine As New RecipeHolderDatabaseDataSet
        data.retrieveRecipeIngredientTableByAccount(mine, accountId)
        Assert.AreEqual(0, mine.RetrieveRecipeTable.Count)
    End Sub

    <Test>
    Public Sub LookupListsAndIngredientsAreKept()
        Assert.IsTrue(data.retrieveCourses().Any(Function(c) c.Name = "None"))
        Assert.IsTrue(data.retrieveCuisines().Any(Function(c) c.Name = "None"))
        Assert.IsTrue(data.retrieveUnitMeasurements().Any(Function(u) u.Name = "None"))
        ' A food type other than "None" is taken, so the new ingredient has a real food type.
        Dim foodTypeId = data.retrieveFoodTypes().First(Function(f) f.Name <> "None").FoodTypeID

        Dim name = Unique("Sage")
        Assert.IsFalse(data.checkIngredientExist(name))
        Dim ingredientId = data.insertIngredient(name, foodTypeId)
        Assert.IsTrue(data.checkIngredientExist(name))
        Assert.AreEqual(name, data.viewIngredientsFoodTypes().First(Function(v) v.IngredientID = ingredientId).IngredientName)

        Dim lists As New RecipeHolderDatabaseDataSet
        lists.Courses.Merge(data.retrieveCourses())
        ' AcceptChanges marks the merged courses as unchanged, so updateCourses has only the one
        ' added course to insert.
        lists.Courses.AcceptChanges()
        Dim course = Unique("Brunch")
        lists.Courses.AddCoursesRow(course)
        Assert.IsTrue(data.updateCourses(lists))
        Assert.IsTrue(data.retrieveCourses().Any(Function(c) c.Name = course))
        ' A DataSet with no changed courses makes updateCourses return False.
        Assert.IsFalse(data.updateCourses(New RecipeHolderDatabaseDataSet))

        ' an ingredient that a recipe uses can't be deleted
        lists.Ingredients.Merge(data.retrieveIngredients())
        lists.Ingredients.AcceptChanges()
        lists.Ingredients.FindByIngredientID(data.retrieveIngredients()(0).IngredientID).Delete()
        Dim accountId = data.saveAccount("Ed", "Chef", Unique("chef"), "pw", "ed@example.com", False)
        Dim recipes As New RecipeHolderDatabaseDataSet
        NewRecipe(recipes, Unique("Uses"), accountId, {data.retrieveIngredients()(0).IngredientID})
        data.saveRecipe(recipes)
        Assert.Throws(Of SqlException)(Sub() data.updateIngredients(lists))
    End Sub

End Class
