''' <summary>
''' The entity rules and the data set's keys and relations that the data access and the screens
''' rest on.
''' </summary>
<TestFixture>
Public Class EntitiesTests

    <Test>
    Public Sub ValidUserTakesNamesAndPasswordsWithinTheirLimits()
        Assert.IsTrue(EntitiesValidation.validUser("cook", "secret"))
        Assert.IsTrue(EntitiesValidation.validUser(New String("u"c, 50), New String("p"c, 32)))
        Assert.IsFalse(EntitiesValidation.validUser("", "secret"))
        Assert.IsFalse(EntitiesValidation.validUser(Nothing, "secret"))
        Assert.IsFalse(EntitiesValidation.validUser("cook", ""))
        Assert.IsFalse(EntitiesValidation.validUser(New String("u"c, 51), "secret"))
        Assert.IsFalse(EntitiesValidation.validUser("cook", New String("p"c, 33)))
    End Sub

    <Test>
    Public Sub NutritionDetailsFollowTheirRecipeThroughTheRelation()
        Dim ds As New RecipeHolderDatabaseDataSet
        Dim recipe = ds.Recipes.NewRecipesRow()
        recipe.Name = "Soup"
        recipe.CourseTypeID = 1
        recipe.CuisineTypeID = 1
        recipe.AccountId = 1
        recipe.Directions = "Boil."
        recipe.CookTime = 20
        recipe.Temperature = 100
        ds.Recipes.AddRecipesRow(recipe)
        Dim nutrition = ds.NutritionDetails.NewNutritionDetailsRow()
        nutrition.RecipeID = recipe.RecipeID
        ds.NutritionDetails.AddNutritionDetailsRow(nutrition)

        Dim relation = ds.Relations("FK_NutritionDetails_Recipes")
        Assert.AreSame(ds.Recipes, relation.ParentTable)
        Assert.AreSame(ds.NutritionDetails, relation.ChildTable)
        Assert.AreEqual(1, recipe.GetChildRows(relation).Length)
        ' A new recipe takes a negative temporary key, so it can't clash with a saved one.
        Assert.Less(recipe.RecipeID, 0)
        Assert.AreSame(recipe, ds.Recipes.FindByRecipeID(recipe.RecipeID))
    End Sub

End Class
