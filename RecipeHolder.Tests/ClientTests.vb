Imports System.Windows.Forms
Imports RecipeHolder.PresentationServiceReference

''' <summary>
''' The client's jobs through its real windows and proxy, as frmStartupOverview joins them: menu
''' items are clicked, child windows filled in, and their message boxes answered by a timer. The
''' service must be running at the client endpoint of this assembly's config; WinForms needs a
''' display (Xvfb).
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class ClientTests

    ''' <summary>
    ''' The real startup window, built fresh for every test. Its menu items are clicked just as a
    ''' user would click them.
    ''' </summary>
    Private main As frmStartupOverview
    ''' <summary>
    ''' A separate proxy the tests use to create and read back data directly, without going through
    ''' the windows.
    ''' </summary>
    Private service As UserServicesClient
    ' every message box text shown since the test's start, in order
    Private messages As New List(Of String)
    ''' <summary>
    ''' A WinForms timer ticks on the UI thread even while a modal message box runs its own message
    ''' loop. That is how a PerformClick blocked on a box gets it answered and returns.
    ''' </summary>
    Private WithEvents answerTimer As Timer

    <SetUp>
    Public Sub StartProgram()
        messages.Clear()
        ' Every test starts with Yes and no recorded texts, because a test may switch the answer
        ' to No partway through.
        answer = DialogResult.Yes
        ' At a 100 ms interval, a message box stays open for at most about one interval before it
        ' is answered.
        answerTimer = New Timer With {.Interval = 100}
        answerTimer.Start()
        service = New UserServicesClient
        main = New frmStartupOverview
        main.Show()
        ' The pump lets the main window finish loading and drawing before a test reaches for its
        ' menus.
        Pump(200)
    End Sub

    <TearDown>
    Public Sub StopProgram()
        ' main can already be disposed, as after ExitClosesTheProgram, and closing a disposed form
        ' would throw.
        If Not main.IsDisposed Then main.Close()
        Pump(100)
        answerTimer.Stop()
        ' Abort ends the channel without a closing exchange and does not throw, even if a failed
        ' call faulted it.
        service.Abort()
    End Sub

    ' the button a Yes/No message box is answered with
    Private answer As DialogResult = DialogResult.Yes

    ''' <summary>
    ''' Answers each modal message box, recording its text: the answer button (found by its text,
    ''' as Mono's Yes button has no DialogResult) where it has one, else it is closed.
    ''' </summary>
    Private Sub answerTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles answerTimer.Tick
        ' ToList copies OpenForms first, because clicking or closing a box removes it from that
        ' collection during the loop.
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            ' The message box is recognised by its type's name because its form class is not
            ' public. Invisible instances are skipped so that a box already being dismissed is not
            ' answered twice.
            If box.GetType().Name = "MessageBoxForm" AndAlso box.Visible Then
                ' When the private text field is found, the message text is recorded; otherwise
                ' the window caption is recorded instead.
                Dim textField = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                messages.Add(If(textField Is Nothing, box.Text, CStr(textField.GetValue(box))))
                ' The search runs through nested controls. With answer = DialogResult.No, the
                ' button whose text is "No" is the one clicked.
                Dim answerButton = AllControls(box).OfType(Of Button)().FirstOrDefault(Function(b) b.Text = answer.ToString())
                If answerButton IsNot Nothing Then
                    answerButton.PerformClick()
                Else
                    ' A box without the answer's button, such as an OK-only one, is simply closed.
                    box.Close()
                End If
            End If
        Next
    End Sub

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        ' Depth-first: each control is followed by all of its descendants, so buttons inside
        ' panels are found too.
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>
    ''' Processes window messages, including timer ticks and form loads, for at least the given
    ''' time. The short sleep keeps the loop from spinning.
    ''' </summary>
    Private Shared Sub Pump(ByVal milliseconds As Integer)
        Dim watch = Stopwatch.StartNew()
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While watch.ElapsedMilliseconds < milliseconds
    End Sub

    ' the window of that type opened last: it is the active one
    Private Function Child(Of T As Form)() As T
        ' Returns Nothing when no window of that type is open, which the tests use to assert that
        ' a window has closed.
        Return If(TryCast(main.ActiveMdiChild, T), main.MdiChildren.OfType(Of T)().LastOrDefault())
    End Function

    Private Shared Function Unique(ByVal name As String) As String
        ' The tick count written out is longer than ten digits, and its later digits change
        ' fastest. Names therefore differ between runs against the same database, for example
        ' "Ann" followed by eight digits.
        Return name & DateTime.Now.Ticks.ToString().Substring(10)
    End Function

    Private Sub AssertSignedIn(ByVal accountId As Integer)
        Assert.IsTrue(modGlobals.IsLoggedIn)
        Assert.AreEqual(accountId, modGlobals.CurrentAccountID)
        ' Uses And rather than AndAlso, so every menu item is read, and the assertion fails if any
        ' one of them is disabled.
        Assert.IsTrue(main.mnuLogOff.Enabled And main.mnuNewRecipe.Enabled And main.mnuSearchRecipe.Enabled _
                      And main.mnuNewIngredientTypes.Enabled And main.mnuEditAccount.Enabled)
        Assert.IsFalse(main.mnuProfileLogIn.Enabled)
        ' Both sign-in windows lead to Search Recipe for the account, so its presence is part of
        ' being signed in.
        Assert.IsNotNull(Child(Of frmRecipeOverview)(), "Search Recipe opens after the sign-in")
    End Sub

    Private Function SelectProfile(ByVal profiles As frmProfileOverview, ByVal accountId As Integer) As Boolean
        For Each row As DataGridViewRow In profiles.dgvProfiles.Rows
            If CInt(CType(row.DataBoundItem, DataRowView)("AccountID")) = accountId Then
                ' Setting CurrentCell makes the row the grid's CurrentRow, which raises
                ' SelectionChanged, the handler that enables the password box for a protected
                ' profile. If the id is not found, False is returned.
                profiles.dgvProfiles.CurrentCell = row.Cells(0)
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Signs in to a new unprotected account through Profile Log In.
    ''' </summary>
    Private Function SignInNewProfile(ByVal firstName As String) As Integer
        ' The account is created directly through the service with no user name, password or
        ' e-mail and with protection off. The new id comes back as the result.
        Dim accountId As Integer = service.saveAccount(firstName, "Tester", "", "", "", False)
        main.mnuProfileLogIn.PerformClick()
        ' Each click is followed by a pump so that the window opens and loads its profiles from
        ' the service.
        Pump(300)
        Dim profiles = Child(Of frmProfileOverview)()
        Assert.IsTrue(SelectProfile(profiles, accountId), "the new profile is listed")
        ' No password is typed: an unprotected profile signs in from its row alone.
        profiles.btnLogIn.PerformClick()
        Pump(300)
        Return accountId
    End Function

#Region "Jobs"

    <Test>
    Public Sub StartsSignedOutWithOnlyAccountItemsAndAbout()
        Assert.IsFalse(modGlobals.IsLoggedIn)
        ' -1 is the account id while signed out, as LogOffSignsOutAndClosesTheWindows also checks.
        Assert.AreEqual(-1, modGlobals.CurrentAccountID)
        Assert.IsTrue(main.mnuNewAccount.Enabled And main.mnuProfileLogIn.Enabled And main.mnuProgramInfo.Enabled)
        Assert.IsFalse(main.mnuLogIn.Enabled Or main.mnuLogOff.Enabled Or main.mnuEditAccount.Enabled _
                       Or main.mnuNewRecipe.Enabled Or main.mnuSearchRecipe.Enabled Or main.mnuNewIngredientTypes.Enabled)
    End Sub

    <Test>
    Public Sub NewAccountIsSavedAndSignsIn()
        main.mnuNewAccount.PerformClick()
        Pump(200)
        Dim createForm = Child(Of frmCreateAccount)()
        createForm.txtFirstName.Text = Unique("Ann")
        createForm.txtLastName.Text = "Cook"
        ' protection checked with no user name, then unchecked again
        createForm.cbProtect.Checked = True
        createForm.ValidateChildren()
        createForm.cbProtect.Checked = False
        createForm.btnCreateAccount.PerformClick()
        Pump(300)

        ' The texts are recorded by answerTimer_Tick when it answers each box.
        CollectionAssert.Contains(messages, "Account Created.")
        Assert.IsTrue(createForm.IsDisposed)
        Assert.Greater(modGlobals.CurrentAccountID, 0)
        AssertSignedIn(modGlobals.CurrentAccountID)
        ' The saved name is read back through the test's own proxy, not through the window.
        Dim saved = service.searchAccountProfile(modGlobals.CurrentAccountID, "", "", "", Nothing, Nothing)
        Assert.AreEqual(createForm.txtFirstName.Text, saved(0).FirstName)
    End Sub

    <Test>
    Public Sub NewAccountWithAnEmptyNameIsRefused()
        main.mnuNewAccount.PerformClick()
        Pump(200)
        Dim createForm = Child(Of frmCreateAccount)()
        ' the first name is typed, the last name field is never visited
        createForm.txtFirstName.Text = "Ann"
        ' Only the Validating pass that the create button runs can flag the empty last name field.
        createForm.btnCreateAccount.PerformClick()
        Pump(200)

        StringAssert.StartsWith("Last name field is required", createForm.ErrorProvider1.GetError(createForm.txtLastName))
        CollectionAssert.Contains(messages, "Account was not saved, there are errors")
        ' The main window shows the text the form reports through its status event.
        Assert.AreEqual("Account Error", main.toolStripStatus.Text)
        Assert.IsFalse(modGlobals.IsLoggedIn)
        Assert.IsFalse(createForm.IsDisposed)
    End Sub

    <Test>
    Public Sub ProfileLogInSignsInTheChosenProfile()
        Dim accountId As Integer = SignInNewProfile(Unique("Pat"))
        AssertSignedIn(accountId)
        Assert.IsNull(Child(Of frmProfileOverview)())
        Dim search = Child(Of frmRecipeOverview)()
        ' A new account has no recipes. Because the detail grids are filtered to no recipe, all
        ' three grids must be empty.
        Assert.AreEqual(0, search.dgvRecipes.RowCount + search.dgvIngredients.RowCount + search.dgvNutrition.RowCount, "no recipes, and no other account's details")
    End Sub

    <Test>
    Public Sub ProfileLogInOfAProtectedProfileTakesItsPassword()
        Dim userName As String = Unique("chef")
        Dim accountId As Integer = service.saveAccount("Sam", "Tester", userName, "secret", "sam@example.com", True)
        main.mnuProfileLogIn.PerformClick()
        Pump(300)
        Dim profiles = Child(Of frmProfileOverview)()
        Assert.IsTrue(SelectProfile(profiles, accountId), "the protected profile is listed")
        ' Selecting a protected profile must enable its password box.
        Assert.IsTrue(profiles.txtPassword.Enabled)

        ' First a wrong password: the error box is recorded, and the window stays open with
        ' nothing signed in.
        profiles.txtPassword.Text = "wrong"
        profiles.btnLogIn.PerformClick()
        Pump(200)
        CollectionAssert.Contains(messages, "Password is not correct.")
        Assert.IsFalse(modGlobals.IsLoggedIn)

        profiles.txtPassword.Text = "secret"
        profiles.btnLogIn.PerformClick()
        Pump(300)
        AssertSignedIn(accountId)
    End Sub

    <Test>
    Public Sub LogInWindowSignsInByUserNameAndPassword()
        Dim userName As String = Unique("baker")
        Dim accountId As Integer = service.saveAccount("Lee", "Tester", userName, "flour", "lee@example.com", True)
        ' Its menu item is disabled by design; the window's own code is what is tested here.
        main.mnuLogIn.Enabled = True
        main.mnuLogIn.PerformClick()
        Pump(200)
        Dim loginForm = Child(Of frmLogin)()
        loginForm.txtUserName.Text = userName
        loginForm.txtPassword.Text = "water"
        ' With the wrong password, frmLogin leaves IsLoggedIn False, so the main window's own
        ' btnOK handler opens no Search Recipe.
        loginForm.btnOK.PerformClick()
        Pump(200)
        CollectionAssert.Contains(messages, "User name or password is not correct.")
        Assert.IsFalse(modGlobals.IsLoggedIn)
        Assert.IsNull(Child(Of frmRecipeOverview)())

        loginForm.txtPassword.Text = "flour"
        loginForm.btnOK.PerformClick()
        Pump(300)
        AssertSignedIn(accountId)
        ' After a successful sign-in, the log-in window has closed itself.
        Assert.IsTrue(loginForm.IsDisposed)
    End Sub

    <Test>
    Public Sub LogInWindowHandsOverToProfilesAndNewAccount()
        main.mnuLogIn.Enabled = True
        main.mnuLogIn.PerformClick()
        Pump(200)
        ' Each hand-over button makes the main window open the other window. The profiles
        ' hand-over also closes the log-in window.
        Child(Of frmLogin)().btnCreateAccount.PerformClick()
        Pump(200)
        Assert.IsNotNull(Child(Of frmCreateAccount)())
        Child(Of frmLogin)().btnProfiles.PerformClick()
        Pump(300)
        Assert.IsNotNull(Child(Of frmProfileOverview)())
        Assert.IsNull(Child(Of frmLogin)(), "the log-in window closes when the profiles open")
    End Sub

    <Test>
    Public Sub EditAccountSavesTheChanges()
        Dim firstName As String = Unique("Kim")
        Dim accountId As Integer = SignInNewProfile(firstName)
        main.mnuEditAccount.PerformClick()
        Pump(300)
        Dim editForm = Child(Of frmEditAccount)()
        ' Load has filled the fields from the service with the values SignInNewProfile saved.
        Assert.AreEqual(firstName, editForm.txtFirstName.Text)
        Assert.AreEqual("Tester", editForm.txtLastName.Text)

        editForm.txtLastName.Text = "Edited"
        ' The account is unprotected, so the user name and password checks are skipped and only
        ' the two names are validated.
        editForm.btnSaveAccount.PerformClick()
        Pump(300)

        CollectionAssert.Contains(messages, "Account Updated.")
        Assert.AreEqual("Account Updated", main.toolStripStatus.Text)
        ' The change is read back from the service, not from the form.
        Assert.AreEqual("Edited", service.searchAccountProfile(accountId, "", "", "", Nothing, Nothing)(0).LastName)
    End Sub

    <Test>
    Public Sub LogOffSignsOutAndClosesTheWindows()
        SignInNewProfile(Unique("Max"))
        main.mnuLogOff.PerformClick()
        Pump(200)
        Assert.IsFalse(modGlobals.IsLoggedIn)
        Assert.AreEqual(-1, modGlobals.CurrentAccountID)
        ' Logging off closes every child window of the main window.
        Assert.AreEqual(0, main.MdiChildren.Length)
        Assert.AreEqual("Logged Off", main.toolStripStatus.Text)
        Assert.IsTrue(main.mnuProfileLogIn.Enabled)
        Assert.IsFalse(main.mnuLogOff.Enabled Or main.mnuNewRecipe.Enabled Or main.mnuSearchRecipe.Enabled Or main.mnuEditAccount.Enabled)
    End Sub

    <Test>
    Public Sub ExitClosesTheProgram()
        main.mnuProgramInfo.PerformClick()
        Pump(100)
        ' Exit still works while the program information window is open.
        main.mnuExit.PerformClick()
        Pump(100)
        Assert.IsTrue(main.IsDisposed)
    End Sub

    <Test>
    Public Sub ProgramInformationShowsTitleVersionCopyrightAndHides()
        main.mnuProgramInfo.PerformClick()
        Pump(300)
        Dim splash = Child(Of RecipeSplashScreen)()
        Assert.IsTrue(splash.Visible)
        Assert.AreEqual("Recipe Holder", splash.ApplicationTitle.Text)
        Assert.AreEqual("Version 1.00", splash.Version.Text)
        StringAssert.StartsWith("Copyright", splash.Copyright.Text)
        ' Waits more than five seconds, after which the splash window must have hidden itself.
        Pump(5500)
        Assert.IsFalse(splash.Visible)
    End Sub

    <Test>
    Public Sub SearchRecipeShowsAndSearchesTheAccountsRecipes()
        Dim accountId As Integer = SignInNewProfile(Unique("Ida"))
        Dim recipeName As String = Unique("Stew")
        Dim ingredientName As String = Unique("Turnip")
        ' The same ingredient is used in a recipe of a second account, so searching by it would
        ' find both recipes if the account check failed.
        SaveRecipe(accountId, recipeName, ingredientName, 25)
        ' an account's Search Recipe shows none of another account's recipes
        SaveRecipe(service.saveAccount(Unique("Other"), "Tester", "", "", "", False), Unique("Pie"), ingredientName, 25)

        main.mnuSearchRecipe.PerformClick()
        ' A longer pump, because Search Recipe loads courses, cuisines and the account's recipes
        ' on opening.
        Pump(500)
        Dim search = Child(Of frmRecipeOverview)()
        Assert.AreEqual(New String() {recipeName}, ShownRecipes(search))
        Assert.AreEqual(ingredientName, search.dgvIngredients.Rows(0).Cells("IngredientName").Value)
        Assert.AreEqual(1, search.dgvIngredients.RowCount)
        Assert.AreEqual(1, search.dgvNutrition.RowCount)
        ' 310 calories and the "Simmer." directions are the values SaveRecipe stores.
        Assert.AreEqual(310.0, search.dgvNutrition.Rows(0).Cells("Calories").Value)
        Assert.AreEqual("Simmer.", search.txtDirections.Text)

        ' A matching name finds the recipe, and a unique unmatched name finds nothing.
        search.txtRecipeName.Text = recipeName
        Assert.AreEqual(New String() {recipeName}, Searched(search))
        search.txtRecipeName.Text = Unique("Nothing")
        Assert.IsEmpty(Searched(search))

        search.txtRecipeName.Text = ""
        search.txtIngredientName.Text = ingredientName
        ' The other account's recipe also has this ingredient and must not be listed. The
        ' ingredient grid shows the found recipe's single row.
        Assert.AreEqual(New String() {recipeName}, Searched(search))
        Assert.AreEqual(1, search.dgvIngredients.RowCount)
        search.txtIngredientName.Text = Unique("Nothing")
        Assert.IsEmpty(Searched(search))

        search.txtIngredientName.Text = ""
        ' SaveRecipe used the first course and cuisine. Preparation time 25 lies within 20 to 30
        ' and outside 26 to 40, so the first range finds the recipe and the second does not.
        search.cboCourse.Text = CourseName(recipeName)
        search.cboCuisine.Text = CuisineName(recipeName)
        search.txtPrepMin.Text = "20"
        search.txtPrepMax.Text = "30"
        Assert.AreEqual(New String() {recipeName}, Searched(search))
        search.txtPrepMin.Text = "26"
        search.txtPrepMax.Text = "40"
        Assert.IsEmpty(Searched(search))
    End Sub

#End Region

#Region "Recipe jobs"

    Private Function OpenNewRecipe() As frmAddRecipe
        main.mnuNewRecipe.PerformClick()
        ' A longer pump lets New Recipe load its course, ingredient and other lists.
        Pump(500)
        Return Child(Of frmAddRecipe)()
    End Function

    ''' <summary>
    ''' These values are checked again after saving: preparation 15, calories 420, sugar 12.5, iron
    ''' 8.
    ''' </summary>
    Private Sub FillRecipe(ByVal addRecipe As frmAddRecipe, ByVal recipeName As String)
        With addRecipe
            .txtRecipeName.Text = recipeName
            .txtCookTime.Text = "45"
            .txtPreparationTime.Text = "15"
            .txtTemperature.Text = "200"
            .txtDirections.Text = "Bake until golden."
            .txtCalories.Text = "420"
            .txtSugar.Text = "12.5"
            .txtIron.Text = "8"
        End With
    End Sub

    Private Function AccountRecipes(ByVal accountId As Integer) As RecipeHolderDatabaseDataSet
        Dim data As New RecipeHolderDatabaseDataSet
        ' Fills a new dataset with the account's saved recipes, ingredients and nutrition.
        service.retrieveRecipeIngredientTableByAccount(data, accountId)
        Return data
    End Function

    <Test>
    Public Sub NewRecipeIsSavedWithItsIngredientsAndNutritionAndFound()
        Dim accountId As Integer = SignInNewProfile(Unique("Eve"))
        Dim recipeName As String = Unique("Tart")
        Dim newIngredient As String = Unique("Quince")
        Dim addRecipe = OpenNewRecipe()
        ' Both lists must have loaded from the service before the form is filled.
        Assert.Greater(addRecipe.cbCourseType.Items.Count, 0)
        Assert.Greater(addRecipe.cboIngredientName.Items.Count, 0)
        FillRecipe(addRecipe, recipeName)

        ' an ingredient from the list, with a mixed fraction
        addRecipe.cboIngredientName.SelectedIndex = 0
        Dim listedIngredient As String = addRecipe.cboIngredientName.Text
        ' A mixed fraction; it must be saved as 1.5.
        addRecipe.txtIngredientAmount.Text = "1 1/2"
        addRecipe.btnAdd.PerformClick()
        Pump(300)
        ' a new ingredient, offered for insertion and then listed
        addRecipe.cboIngredientName.Text = newIngredient
        addRecipe.txtIngredientAmount.Text = "1/2"
        addRecipe.btnAdd.PerformClick()
        Pump(300)
        CollectionAssert.Contains(messages, "Would you like to add this ingredient to the ingredient database?")
        Assert.AreEqual("Ingredient Inserted Sucessfully", main.toolStripStatus.Text)
        Assert.IsTrue(service.checkIngredientExist(newIngredient))
        Assert.IsTrue(addRecipe.cboIngredientName.Items.Cast(Of DataRowView)().Any(Function(r) CStr(r("Name")) = newIngredient))
        Assert.AreEqual(2, addRecipe.dgvIngredients.RowCount)
        ' a photo, as Browse fills its path, is viewed
        Dim photoPath As String = IO.Path.Combine(IO.Path.GetTempPath(), recipeName & ".png")
        ' A 40 by 30 PNG is written to the temp folder. Its path is typed in as Browse would fill
        ' it, and View loads it into the picture box.
        Using photo As New Drawing.Bitmap(40, 30)
            photo.Save(photoPath, Drawing.Imaging.ImageFormat.Png)
        End Using
        addRecipe.txtFilePathPhoto.Text = photoPath
        addRecipe.btnView.PerformClick()
        Assert.IsNotNull(addRecipe.pbRecipePhoto.Image)

        addRecipe.btnSave.PerformClick()
        Pump(500)

        Dim saved = AccountRecipes(accountId)
        ' Single fails unless exactly one recipe of this account has the name.
        Dim recipe = saved.RetrieveRecipeTable.Single(Function(r) r.Name = recipeName)
        Assert.AreEqual(accountId, recipe.AccountId)
        Assert.AreEqual(15, recipe.PreparationTime)
        ' The stored photo must be the file's exact bytes.
        CollectionAssert.AreEqual(IO.File.ReadAllBytes(photoPath), recipe.Photo)
        Dim amounts = saved.RetrieveRecipeIngredientTable.Where(Function(r) r.RecipeID = recipe.RecipeID) _
            .ToDictionary(Function(r) r.IngredientName, Function(r) r.IngredientAmount)
        ' "1 1/2" was stored as 1.5 and "1/2" as 0.5.
        Assert.AreEqual(1.5D, amounts(listedIngredient))
        Assert.AreEqual(0.5D, amounts(newIngredient))
        Dim nutrition = saved.NutritionDetails.Single(Function(r) r.RecipeID = recipe.RecipeID)
        Assert.AreEqual(420.0, nutrition.Calories)
        Assert.AreEqual(12.5, nutrition.Sugar)
        Assert.AreEqual(8, nutrition.Iron)

        main.mnuSearchRecipe.PerformClick()
        Pump(500)
        Dim search = Child(Of frmRecipeOverview)()
        search.txtIngredientName.Text = newIngredient
        Assert.AreEqual(New String() {recipeName}, Searched(search))
        ' The search matched only one ingredient, but the grid must show both rows of the recipe.
        Assert.AreEqual(2, search.dgvIngredients.RowCount, "the found recipe with both its ingredients")

        ' Save again in the same window: a second copy, with its own two ingredients
        addRecipe.btnSave.PerformClick()
        Pump(500)
        saved = AccountRecipes(accountId)
        Dim copy = saved.RetrieveRecipeTable.Single(Function(r) r.Name = recipeName AndAlso r.RecipeID <> recipe.RecipeID)
        Assert.AreEqual(2, saved.RetrieveRecipeIngredientTable.Count(Function(r) r.RecipeID = copy.RecipeID))
    End Sub

    <Test>
    Public Sub NewRecipeRefusesBadAmountsAndUnlistedIngredients()
        SignInNewProfile(Unique("Ray"))
        Dim addRecipe = OpenNewRecipe()
        addRecipe.cboIngredientName.SelectedIndex = 0
        ' A decimal, a word and an empty amount are each refused with the same message. The amount
        ' is passed as the assertion's label so a failure shows which input it was.
        For Each amount As String In New String() {"1.5", "half", ""}
            addRecipe.txtIngredientAmount.Text = amount
            addRecipe.btnAdd.PerformClick()
            Pump(100)
            Assert.AreEqual("Must enter a numeric value or a fraction value, no decimals.", addRecipe.ErrorProviderAddRecipe.GetError(addRecipe.txtIngredientAmount), amount)
        Next
        ' fractions that the expression takes but that are no proper fraction
        For Each amount As String In New String() {"3/2", "0/0"}
            addRecipe.txtIngredientAmount.Text = amount
            addRecipe.btnAdd.PerformClick()
            Pump(100)
            Assert.AreEqual("Ingredient amount must be in fractional form or just numeric. Example 1/2", addRecipe.ErrorProviderAddRecipe.GetError(addRecipe.txtIngredientAmount), amount)
        Next
        ' a typed name that is not to be added to the database adds no row
        answer = DialogResult.No
        addRecipe.cboIngredientName.Text = Unique("Medlar")
        addRecipe.txtIngredientAmount.Text = "3"
        addRecipe.btnAdd.PerformClick()
        Pump(300)
        CollectionAssert.Contains(messages, "The ingredient is not in the ingredient list.")
        Assert.AreEqual(0, addRecipe.dgvIngredients.RowCount)
        ' The answer is restored, and a listed ingredient with amount 3 clears the earlier error
        ' and adds one row.
        answer = DialogResult.Yes
        addRecipe.cboIngredientName.SelectedIndex = 0
        addRecipe.txtIngredientAmount.Text = "3"
        addRecipe.btnAdd.PerformClick()
        Pump(300)
        Assert.AreEqual("", addRecipe.ErrorProviderAddRecipe.GetError(addRecipe.txtIngredientAmount))
        Assert.AreEqual(1, addRecipe.dgvIngredients.RowCount)
    End Sub

    <Test>
    Public Sub NewRecipeSavesNothingWhenInvalidOrWithoutIngredients()
        Dim accountId As Integer = SignInNewProfile(Unique("Zoe"))
        Dim addRecipe = OpenNewRecipe()
        ' no ingredient rows: nothing is sent
        FillRecipe(addRecipe, Unique("Empty"))
        addRecipe.btnSave.PerformClick()
        Pump(300)
        ' an ingredient, but no recipe name: the name's error shows and nothing is sent
        addRecipe.cboIngredientName.SelectedIndex = 0
        addRecipe.txtIngredientAmount.Text = "2"
        addRecipe.btnAdd.PerformClick()
        Pump(300)
        ' An ingredient now exists, so the blank name alone must stop the save.
        addRecipe.txtRecipeName.Text = ""
        addRecipe.btnSave.PerformClick()
        Pump(300)
        Assert.AreNotEqual("", addRecipe.ErrorProviderAddRecipe.GetError(addRecipe.txtRecipeName))
        ' a cook time that is not a number
        FillRecipe(addRecipe, Unique("Bad"))
        addRecipe.txtCookTime.Text = "soon"
        addRecipe.btnSave.PerformClick()
        Pump(300)
        Assert.AreNotEqual("", addRecipe.ErrorProviderAddRecipe.GetError(addRecipe.txtCookTime))
        ' None of the three attempts may have saved a recipe.
        Assert.AreEqual(0, AccountRecipes(accountId).RetrieveRecipeTable.Count)
    End Sub

    <Test>
    Public Sub FractionsAndTheAmountExpression()
        ' The form is created but never shown, so only its methods are exercised, and it is
        ' disposed at the end.
        Dim addRecipe As New frmAddRecipe
        ' The expected decimals go through ToString so that the decimal separator follows the same
        ' culture as the method's result.
        Assert.AreEqual((1.5D).ToString(), addRecipe.FractionToDecimal("1 1/2"))
        Assert.AreEqual((0.75D).ToString(), addRecipe.FractionToDecimal("3/4"))
        Assert.AreEqual("1", addRecipe.FractionToDecimal("2/2"))
        ' "3/2" matches the amount expression below but is rejected here, because the numerator
        ' exceeds the denominator.
        Assert.AreEqual("Error Please Check Fraction", addRecipe.FractionToDecimal("3/2"))
        Assert.AreEqual("3/4", addRecipe.decimalToFractionc(0.75))
        Assert.AreEqual("1/2", addRecipe.decimalToFractionc(0.5))
        ' Whole numbers come back over 1: 0 gives "0/1" and 2 gives "2/1".
        Assert.AreEqual("0/1", addRecipe.decimalToFractionc(0))
        Assert.AreEqual("2/1", addRecipe.decimalToFractionc(2))

        ' The pattern the form checks amounts with is read from its private field by reflection.
        Dim pattern As String = CStr(GetType(frmAddRecipe).GetField("fractionsRegExpression", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(addRecipe))
        For Each amount As String In New String() {"3", "1/2", "1 1/2", "12 3/4"}
            Assert.IsTrue(Text.RegularExpressions.Regex.IsMatch(amount, pattern), amount)
        Next
        ' A double space, a trailing slash, a negative sign or a second whole number all fail the
        ' pattern.
        For Each amount As String In New String() {"1.5", "-1", "1  1/2", "1/", "a", "", "1 1"}
            Assert.IsFalse(Text.RegularExpressions.Regex.IsMatch(amount, pattern), amount)
        Next
        addRecipe.Dispose()
    End Sub

    Private Function OpenIngredientTypes() As frmAddIngredientTypes
        main.mnuNewIngredientTypes.PerformClick()
        Pump(500)
        Return Child(Of frmAddIngredientTypes)()
    End Function

    Private Shared Function GridNames(ByVal grid As DataGridView, ByVal column As String) As List(Of String)
        ' Returns one column's values as strings, one per row, in grid order.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(column).Value)).ToList()
    End Function

    <Test>
    Public Sub NewIngredientTypesAddsAndKeepsEachList()
        SignInNewProfile(Unique("Ned"))
        Dim types = OpenIngredientTypes()
        Assert.Greater(types.ViewIngredientsFoodTypesDataGridView.RowCount, 0)
        For Each grid As DataGridView In New DataGridView() {types.dgvAddCourseType, types.dgvAddFoodType, types.dgvCuisineType, types.dgvUnitMeasurement}
            ' In each grid that has a "None" row, that row must be painted light blue.
            Dim noneRow = grid.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) CStr(r.Cells(0).Value) = "None")
            If noneRow IsNot Nothing Then Assert.AreEqual(Drawing.Color.LightBlue, noneRow.DefaultCellStyle.BackColor, grid.Name)
        Next

        Dim course = Unique("Brunch"), foodType = Unique("Tuber"), cuisine = Unique("Alpine"), unit = Unique("Pinch"), ingredient = Unique("Yam")
        ' Each list gets a new name with Add and is saved with its Update button. The ingredient's
        ' Update button is enabled only after an ingredient has been added.
        types.txtCourseName.Text = course
        types.btnCourseTypeAdd.PerformClick()
        types.btnCourseTypeUpdate.PerformClick()
        types.txtFoodType.Text = foodType
        types.btnFoodTypeAdd.PerformClick()
        types.btnFoodTypeUpdate.PerformClick()
        types.txtCuisineType.Text = cuisine
        types.btnCuisineTypeAdd.PerformClick()
        types.btnCuisineTypeUpdate.PerformClick()
        types.txtUnitMeasurement.Text = unit
        types.btnUnitMeasurementAdd.PerformClick()
        types.btnUnitMeasurementUpdate.PerformClick()
        types.txtIngredientName.Text = ingredient
        ' The ingredient is given the first food type the service returns.
        types.cboFoodType.SelectedValue = service.retrieveFoodTypes()(0).FoodTypeID
        types.btnIngredientAdd.PerformClick()
        Assert.IsTrue(types.btnIngredientUpdate.Enabled)
        types.btnIngredientUpdate.PerformClick()
        Pump(300)
        ' IsSubsetOf ignores order, so the five confirmations may arrive in any order among the
        ' other texts.
        CollectionAssert.IsSubsetOf(New String() {"Courses updated", "Food Type updated", "Cuisine Type updated", "Unit Measurement updated", "Ingredients updated"}, messages)

        ' a name already listed is refused
        types.txtCourseName.Text = course
        types.btnCourseTypeAdd.PerformClick()
        types.txtFoodType.Text = foodType
        types.btnFoodTypeAdd.PerformClick()
        types.txtCuisineType.Text = cuisine
        types.btnCuisineTypeAdd.PerformClick()
        types.txtUnitMeasurement.Text = unit
        types.btnUnitMeasurementAdd.PerformClick()
        Pump(200)
        CollectionAssert.IsSubsetOf(New String() {"Course already exist in the table", "Food Type already exist in the table", "Cuisine Type already exist", "Unit Measurement Type already exist"}, messages)
        types.Close()
        Pump(100)

        ' A reopened window reloads from the service, so the new names must have been stored.
        types = OpenIngredientTypes()
        CollectionAssert.Contains(GridNames(types.dgvAddCourseType, "colName"), course)
        CollectionAssert.Contains(GridNames(types.dgvAddFoodType, "colFoodType"), foodType)
        CollectionAssert.Contains(GridNames(types.dgvCuisineType, "colCuisineName"), cuisine)
        CollectionAssert.Contains(GridNames(types.dgvUnitMeasurement, "colUnitName"), unit)
        CollectionAssert.Contains(GridNames(types.ViewIngredientsFoodTypesDataGridView, "colIngredientName"), ingredient)
        ' The repeated add must not have stored the course a second time.
        Assert.AreEqual(1, service.retrieveCourses().AsEnumerable().Count(Function(c) c.Name = course))
    End Sub

#End Region

#Region "Search Recipe helpers"

    ''' <summary>
    ''' These map a recipe name to the course and cuisine that SaveRecipe gave it, so a search can
    ''' be typed with the same names.
    ''' </summary>
    Private courseNames As New Dictionary(Of String, String)
    Private cuisineNames As New Dictionary(Of String, String)

    Private Function CourseName(ByVal recipeName As String) As String
        Return courseNames(recipeName)
    End Function

    Private Function CuisineName(ByVal recipeName As String) As String
        Return cuisineNames(recipeName)
    End Function

    ''' <summary>
    ''' Saves a recipe with one ingredient and its nutrition through the service, as New Recipe does.
    ''' </summary>
    Private Sub SaveRecipe(ByVal accountId As Integer, ByVal recipeName As String, ByVal ingredientName As String, ByVal preparationTime As Integer)
        Dim course = service.retrieveCourses()(0)
        Dim cuisine = service.retrieveCuisines()(0)
        courseNames(recipeName) = course.Name
        cuisineNames(recipeName) = cuisine.Name
        Dim ingredientId As Integer
        ' An existing ingredient is reused by its id. Otherwise it is inserted under the first
        ' food type, and the new id is returned.
        If service.checkIngredientExist(ingredientName) Then
            ingredientId = service.retrieveIngredients().First(Function(i) i.Name = ingredientName).IngredientID
        Else
            ingredientId = service.insertIngredient(ingredientName, service.retrieveFoodTypes()(0).FoodTypeID)
        End If

        ' The recipe, nutrition and ingredient rows go in one dataset. The two child rows use the
        ' recipe row's RecipeID within that dataset, and saveRecipe receives all three tables
        ' together.
        Dim data As New RecipeHolderDatabaseDataSet
        Dim recipe = data.Recipes.NewRecipesRow()
        recipe.Name = recipeName
        recipe.CookTime = 40
        recipe.PreparationTime = preparationTime
        recipe.Directions = "Simmer."
        recipe.Temperature = 180
        recipe.CourseTypeID = course.CourseTypeID
        recipe.CuisineTypeID = cuisine.CuisineTypeID
        recipe.AccountId = accountId
        data.Recipes.AddRecipesRow(recipe)
        Dim nutrition = data.NutritionDetails.NewNutritionDetailsRow()
        nutrition.RecipeID = recipe.RecipeID
        nutrition.Calories = 310
        data.NutritionDetails.AddNutritionDetailsRow(nutrition)
        Dim ingredient = data.RecipeIngredient.NewRecipeIngredientRow()
        ingredient.RecipeID = recipe.RecipeID
        ingredient.IngredientID = ingredientId
        ' The first unit of measurement, with amount 2.
        ingredient.UnitMeasurementID = service.retrieveUnitMeasurements()(0).UnitMeasurementID
        ingredient.IngredientAmount = 2
        data.RecipeIngredient.AddRecipeIngredientRow(ingredient)
        Assert.IsTrue(service.saveRecipe(data), "the recipe is saved")
    End Sub

    Private Function Searched(ByVal search As frmRecipeOverview) As String()
        ' Clicks Search, waits, and returns the recipe names the grid then shows.
        search.btnSearch.PerformClick()
        Pump(300)
        Return ShownRecipes(search)
    End Function

    Private Shared Function ShownRecipes(ByVal search As frmRecipeOverview) As String()
        Return search.dgvRecipes.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Name").Value)).ToArray()
    End Function

#End Region

#Region "Validation rules"

    <Test>
    Public Sub CreateAccountValidatesEachField()
        main.mnuNewAccount.PerformClick()
        Pump(200)
        Dim createForm = Child(Of frmCreateAccount)()
        With createForm
            ' 51 characters and an empty last name are both flagged after one validation pass.
            .txtFirstName.Text = New String("a"c, 51)
            .txtLastName.Text = ""
            .ValidateChildren()
            StringAssert.StartsWith("First name field is required", .ErrorProvider1.GetError(.txtFirstName))
            StringAssert.StartsWith("Last name field is required", .ErrorProvider1.GetError(.txtLastName))

            ' At exactly 50 characters, and with a last name typed, both errors clear.
            .txtFirstName.Text = New String("a"c, 50)
            .txtLastName.Text = "Cook"
            .ValidateChildren()
            Assert.AreEqual("", .ErrorProvider1.GetError(.txtFirstName))
            Assert.AreEqual("", .ErrorProvider1.GetError(.txtLastName))

            ' user name and password count only for a protected account
            Assert.IsFalse(.txtUserName.Enabled)
            .cbProtect.Checked = True
            Assert.IsTrue(.txtUserName.Enabled And .txtPassword.Enabled And .txtEMail.Enabled)
            ' With protection on, an empty user name and a 33-character password are both flagged,
            ' and 32 characters clear the password error.
            .txtPassword.Text = New String("p"c, 33)
            .ValidateChildren()
            StringAssert.StartsWith("User name field is required", .ErrorProvider1.GetError(.txtUserName))
            StringAssert.StartsWith("Password field is required", .ErrorProvider1.GetError(.txtPassword))
            .txtUserName.Text = "cook"
            .txtPassword.Text = New String("p"c, 32)
            .ValidateChildren()
            Assert.AreEqual("", .ErrorProvider1.GetError(.txtUserName))
            Assert.AreEqual("", .ErrorProvider1.GetError(.txtPassword))

            ' The user name is flagged again, and then protection is turned off. The box must end
            ' up disabled with its error cleared.
            .txtUserName.Text = ""
            .ValidateChildren()
            .cbProtect.Checked = False
            Assert.IsFalse(.txtUserName.Enabled)
            Assert.AreEqual("", .ErrorProvider1.GetError(.txtUserName))
        End With
    End Sub

    <Test>
    Public Sub EMailUserNameAndPasswordRules()
        Assert.IsTrue(PresentationValidation.validEMailAddress("cook@example.com"))
        Assert.IsTrue(PresentationValidation.validEMailAddress("a.b-c@mail.example.org"))
        Assert.IsFalse(PresentationValidation.validEMailAddress("cook.example.com"))
        Assert.IsFalse(PresentationValidation.validEMailAddress("cook@example"))
        Assert.IsFalse(PresentationValidation.validEMailAddress("cook@example.c"))
        ' Nothing is not treated as invalid: it throws ArgumentNullException.
        Assert.Throws(Of ArgumentNullException)(Sub() PresentationValidation.validEMailAddress(Nothing))

        Assert.IsTrue(PresentationValidation.validUserName("c"))
        Assert.IsTrue(PresentationValidation.validUserName(New String("u"c, 50)))
        ' User names allow 1 to 50 characters and passwords 1 to 32. An empty string and Nothing
        ' fail both checks.
        Assert.IsFalse(PresentationValidation.validUserName(New String("u"c, 51)))
        Assert.IsFalse(PresentationValidation.validUserName(""))
        Assert.IsFalse(PresentationValidation.validUserName(Nothing))

        Assert.IsTrue(PresentationValidation.validPassword(New String("p"c, 32)))
        Assert.IsFalse(PresentationValidation.validPassword(New String("p"c, 33)))
        Assert.IsFalse(PresentationValidation.validPassword(""))
        Assert.IsFalse(PresentationValidation.validPassword(Nothing))
    End Sub

    <Test>
    Public Sub KeyFiltersLetThroughOnlyTheirKeys()
        Dim rules As New PresentationValidation.ValidateAddRecipeForm
        Dim box As New TextBox
        ' Runs a key handler with the key against box and returns True when the key was let
        ' through, that is, when Handled stayed False.
        Dim pressed = Function(key As Char, handler As Action(Of Object, KeyPressEventArgs)) As Boolean
                          Dim e As New KeyPressEventArgs(key)
                          handler(box, e)
                          Return Not e.Handled
                      End Function

        Assert.IsTrue(pressed("7"c, AddressOf rules.textboxOnlyDigits))
        Assert.IsTrue(pressed(ControlChars.Back, AddressOf rules.textboxOnlyDigits))
        Assert.IsFalse(pressed("."c, AddressOf rules.textboxOnlyDigits))
        Assert.IsFalse(pressed("-"c, AddressOf rules.textboxOnlyDigits))
        Assert.IsFalse(pressed("/"c, AddressOf rules.textboxOnlyDigits))

        ' The amount filter lets digits and '/' through but refuses '.' and letters.
        Assert.IsTrue(pressed("1"c, AddressOf rules.validateIngredientAmount))
        Assert.IsTrue(pressed("/"c, AddressOf rules.validateIngredientAmount))
        Assert.IsFalse(pressed("."c, AddressOf rules.validateIngredientAmount))
        Assert.IsFalse(pressed("a"c, AddressOf rules.validateIngredientAmount))
        box.Text = "1/"
        ' The box already holds "1/", so a second slash is refused; the handler judges a key by
        ' the sender's current text.
        Assert.IsFalse(pressed("/"c, AddressOf rules.validateIngredientAmount), "a second slash")
    End Sub

    <Test>
    Public Sub RecipeDataRules()
        Dim rules As New PresentationValidation.ValidateAddRecipeForm
        Dim fields = GetType(PresentationValidation.ValidateAddRecipeForm.FieldNames)
        ' A new instance starts with no error type and no error field.
        Assert.AreEqual(PresentationValidation.ValidateAddRecipeForm.ErrorTypes.NoErrors, rules.CurrentErrorType)
        Assert.AreEqual(PresentationValidation.ValidateAddRecipeForm.FieldNames.None, rules.CurrentErrorField)

        ' A failed check records both the error type and the field: an empty name gives Null, and
        ' a 51-character cuisine name gives Bounds.
        Assert.IsFalse(rules.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipeName, ""))
        Assert.AreEqual(PresentationValidation.ValidateAddRecipeForm.ErrorTypes.Null, rules.CurrentErrorType)
        Assert.AreEqual(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipeName, rules.CurrentErrorField)
        Assert.IsTrue(rules.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipeName, New String("n"c, 50)))
        Assert.AreEqual(PresentationValidation.ValidateAddRecipeForm.ErrorTypes.NoErrors, rules.CurrentErrorType)
        Assert.IsFalse(rules.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.CuisineTypesName, New String("n"c, 51)))
        Assert.AreEqual(PresentationValidation.ValidateAddRecipeForm.ErrorTypes.Bounds, rules.CurrentErrorType)

        Assert.IsTrue(rules.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipePreparation, "", False))
        ' Cook time accepts up to 100000 and temperature up to 2000. One more gives Bounds, and
        ' "hot" gives Type.
        Assert.IsTrue(rules.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipeCookTime, "100000"))
        Assert.IsFalse(rules.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipeCookTime, "100001"))
        Assert.AreEqual(PresentationValidation.ValidateAddRecipeForm.ErrorTypes.Bounds, rules.CurrentErrorType)
        Assert.IsFalse(rules.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipeTemperature, "hot"))
        Assert.AreEqual(PresentationValidation.ValidateAddRecipeForm.ErrorTypes.Type, rules.CurrentErrorType)
        Assert.IsTrue(rules.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipeTemperature, "2000"))
        Assert.IsFalse(rules.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipeTemperature, "2001"))
        Assert.IsFalse(rules.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipeDirections, New String("d"c, 3001)))
        ' With the same text "12.5", sugar passes but iron does not.
        Assert.IsTrue(rules.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.NutritionSugar, "12.5", False))
        Assert.IsFalse(rules.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.NutritionIron, "12.5", False))
        ' A photo path to no file gives FilePathError, while an empty path passes.
        Assert.IsFalse(rules.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipePhoto, "/no/such/photo.png", False))
        Assert.AreEqual(PresentationValidation.ValidateAddRecipeForm.ErrorTypes.FilePathError, rules.CurrentErrorType)
        Assert.IsTrue(rules.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipePhoto, "", False))
        ' A check with the None field fails with the WroungFieldName error type.
        Assert.IsFalse(rules.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.None, "x"))
        Assert.AreEqual(PresentationValidation.ValidateAddRecipeForm.ErrorTypes.WroungFieldName, rules.CurrentErrorType)
    End Sub

#End Region

End Class
