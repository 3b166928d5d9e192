' Wraps the recipe program's database work: logins and account records, recipe searches and saves,
' and the lookup lists for courses, cuisines, units, ingredients and food types. Most methods call
' a named stored procedure through a new SqlConnection and SqlCommand, or use a generated typed
' TableAdapter, and fill or read tables of a RecipeHolderDatabaseDataSet supplied by the caller.
' Passwords go in through getPassword, which salts and hashes them into a Base64 string saved as
' UTF-32 bytes. They come back through authenticateUser, which decodes those bytes and hands them
' to verifyPassword. The only state kept between calls is the account id that authenticateUser
' records for getAccountID.
Imports System.Text
Imports EntitiesLayer
Imports System.Data.SqlClient

Imports System.Security.Cryptography

Imports System.Transactions
Imports DataAccess.RecipeHolderDatabaseDataSetTableAdapters


''' <summary>
''' Keeps no connection between calls: each database method builds its own command, connection or
''' adapter and disposes or closes it in a Finally block. Only _accountId lasts from one call to the
''' next.
''' </summary>
Public Class DataAccessDataManager
    

    'Connects to the RecipeeHolderDatabase Connection string
    Dim recipeDatabaseConnection As String = My.Settings.RecipeHolderDatabaseConnectionString

    'Private accountId
    Private _accountId As Integer

    ''' <summary>
    ''' authenticateUser calls this with the id that dbo.VerifyUser returns; the value stays on this
    ''' instance until it is replaced.
    ''' </summary>
    Public Sub setAccountID(ByVal accountId As Integer)

        Me._accountId = accountId
    End Sub

    ''' <summary>
    ''' Returns 0, the Integer default, until setAccountID or a login has stored an id.
    ''' </summary>
    Public Function getAccountID() As Integer
        Return _accountId
    End Function

    'Constructor Code
    Sub New()

    End Sub


    'Returns true if the verification is valid. False if verification is invalid or error happened.
    'Parameters required are Username and password
    'verifies user in order to access the database. 
    Public Function authenticateUser(ByVal userName As String, ByVal password As String) As Boolean
        'Declares a new connection
        Dim dbUpdateConnection As SqlConnection = New SqlConnection(recipeDatabaseConnection)

        'Declare new command
        Dim dbUpdateCommand As New SqlCommand
        Dim outputPassword As SqlParameter

        ' The UTF-32 decoding mirrors saveAccount and updateAccount, which store the Base64 hash
        ' string as UTF-32 bytes, so every four stored bytes become one character again.
        Dim dbEncoder As New UTF32Encoding
        Dim unHashedPass As String

        Try

            ' Input that EntitiesValidation rejects never reaches the database, and the method
            ' returns False.
            If EntitiesValidation.validUser(userName, password) Then
                outputPassword = New SqlParameter("@password", SqlDbType.VarBinary)
                outputPassword.Direction = Data.ParameterDirection.Output
                ' A Size of -1 makes the VarBinary output unbounded (varbinary(max)), so a stored
                ' hash of any length comes back whole. An 81-byte hash becomes 108 Base64
                ' characters, which take 432 bytes as UTF-32.
                outputPassword.Size = -1

                dbUpdateCommand.CommandType = CommandType.StoredProcedure
                dbUpdateCommand.CommandText = "dbo.VerifyUser"
                dbUpdateCommand.Parameters.AddWithValue("@userName", userName)
                dbUpdateCommand.Parameters.Add(outputPassword)
                dbUpdateCommand.Connection = dbUpdateConnection
                Dim outputId As SqlParameter = New SqlParameter("@AccountId", SqlDbType.Int)
                outputId.Direction = System.Data.ParameterDirection.Output
                dbUpdateCommand.Parameters.Add(outputId)

                ' The connection was just constructed, so it is Closed here and gets opened; the
                ' check keeps a second Open, which would throw, from happening.
                If dbUpdateConnection.State = ConnectionState.Closed Then
                    dbUpdateConnection.Open()
                End If

                ' Output parameter values can be read once ExecuteNonQuery returns, so the
                ' connection may close before they are used.
                dbUpdateCommand.ExecuteNonQuery()
                ' If the procedure leaves @password as DBNull, the DirectCast below throws
                ' InvalidCastException, the Catch logs it and the function returns False.
                dbUpdateConnection.Close()
                'Checks if the output length is greater than 0. If true moves on, else return false
                If DirectCast(dbUpdateCommand.Parameters.Item("@password").Value, Byte()).Length > 0 Then
                    'Get output password from the db

                    unHashedPass = dbEncoder.GetString(DirectCast(dbUpdateCommand.Parameters.Item("@password").Value, Byte()))

                    ' The id is recorded before the password comparison, so after a failed
                    ' password check getAccountID still returns the id that was looked up.
                    setAccountID(CInt(dbUpdateCommand.Parameters.Item("@AccountId").Value))

                    ' verifyPassword reads the salt length and salt from the stored value,
                    ' rehashes the typed password with that salt and compares the two byte arrays;
                    ' see encrypt for the layout.
                    Return verifyPassword(password, unHashedPass)

                Else
                    ' An empty stored hash counts as a failed login.
                    Return False
                End If

            Else
                Return False
            End If
        Catch ex As ArgumentNullException
            ' Each Catch only logs and no Return follows, so for any error the function ends with
            ' its default Boolean value, False.
            Console.WriteLine(ex.ToString)
        Catch ex As ArgumentException
            Console.WriteLine(ex.ToString)
        Catch ex As System.RankException
            Console.WriteLine(ex.ToString)
        Catch ex As InvalidCastException
            Console.WriteLine(ex.ToString)
        Catch ex As SqlException
            Console.WriteLine(ex.ToString)
        Catch ex As Exception
            Console.WriteLine(ex.ToString)
        Finally
            ' Both objects are created before the Try, so these checks never see Nothing;
            ' disposing the connection also closes it if an error left it open.
            If Not dbUpdateConnection Is Nothing Then
                dbUpdateConnection.Dispose()
            End If
            If Not dbUpdateCommand Is Nothing Then
                dbUpdateCommand.Dispose()
            End If
        End Try
    End Function

    'Saves a recipe in the Database.
    Public Function saveRecipe(ByRef recipes As RecipeHolderDatabaseDataSet) As Boolean
        ' Stays False when the DataSet has no changes, has row errors, or when none of the three
        ' adapters affects a row.
        Dim updateSuccess As Boolean = False


        ' Used as a holder for the three adapters assigned below; their Update methods are called
        ' one by one, and the Finally disposes the manager.
        Dim dbTableManager As New RecipeHolderDatabaseDataSetTableAdapters.TableAdapterManager

        Try
            ' One connection serves the three adapters, opened inside the scope and still open when
            ' the scope ends: Mono's TransactionScope throws at Dispose when an enlisted connection
            ' has already been closed.
            Using recipeConnection As New SqlConnection(recipeDatabaseConnection)
            'Creates a new Transaction scope.
            Using recipeTransaction As Transactions.TransactionScope = New TransactionScope

                ' With no changes or with row errors nothing is written, but the scope is still
                ' completed and the method returns False.
                If (recipes.HasChanges() AndAlso Not (recipes.HasErrors)) Then
                    ' The DataSet's relations carry no constraints. These cascade the ids that
                    ' InsertRecipe hands back to the nutrition and ingredient rows of each new recipe.
                    ' A DataSet saved before already holds them.
                    If Not recipes.NutritionDetails.Constraints.OfType(Of ForeignKeyConstraint)().Any() Then recipes.NutritionDetails.Constraints.Add(New ForeignKeyConstraint(recipes.Recipes.RecipeIDColumn, recipes.NutritionDetails.RecipeIDColumn))
                    If Not recipes.RecipeIngredient.Constraints.OfType(Of ForeignKeyConstraint)().Any() Then recipes.RecipeIngredient.Constraints.Add(New ForeignKeyConstraint(recipes.Recipes.RecipeIDColumn, recipes.RecipeIngredient.RecipeIDColumn))
                    ' Opening inside the scope enlists the connection in the ambient transaction,
                    ' so the writes of all three adapters commit or roll back together.
                    recipeConnection.Open()
                    dbTableManager.RecipesTableAdapter = New RecipeHolderDatabaseDataSetTableAdapters.RecipesTableAdapter
                    ' Each adapter gets the already-open connection, so its Update reuses it
                    ' instead of opening and closing one of its own, and all three run on the one
                    ' enlisted connection.
                    dbTableManager.RecipesTableAdapter.Connection = recipeConnection
                    dbTableManager.BackupDataSetBeforeUpdate = True


                    ' Recipes are written first because the ids the database gives new recipe rows
                    ' must pass through the constraints into the child rows before those rows are
                    ' inserted. Example: a new recipe whose local RecipeID is -1 and whose saved
                    ' id comes back as 42 moves its nutrition and ingredient rows to 42 before the
                    ' next two Updates run.
                    updateSuccess = dbTableManager.RecipesTableAdapter.Update(recipes) > 0


                    dbTableManager.NutritionDetailsTableAdapter = New RecipeHolderDatabaseDataSetTableAdapters.NutritionDetailsTableAdapter
                    dbTableManager.NutritionDetailsTableAdapter.Connection = recipeConnection
                    dbTableManager.BackupDataSetBeforeUpdate = True


                    ' The Update call sits on the left of OrElse, so it always runs; the right
                    ' side only keeps updateSuccess True when an earlier table already wrote a
                    ' row. With the operands swapped, a True result would skip this table's write.
                    updateSuccess = dbTableManager.NutritionDetailsTableAdapter.Update(recipes) > 0 OrElse updateSuccess

                    dbTableManager.RecipeIngredientTableAdapter = New RecipeHolderDatabaseDataSetTableAdapters.RecipeIngredientTableAdapter
                    dbTableManager.RecipeIngredientTableAdapter.Connection = recipeConnection
                    dbTableManager.BackupDataSetBeforeUpdate = True

                    updateSuccess = dbTableManager.RecipeIngredientTableAdapter.Update(recipes) > 0 OrElse updateSuccess

                Else
                End If

                ' Complete is reached only when nothing has thrown; if any Update throws, the
                ' Using blocks end without it and the writes to all three tables roll back.
                recipeTransaction.Complete()
            End Using
            End Using

        Catch ex As System.Transactions.TransactionAbortedException
            ' Every Catch rethrows, so callers get the exception after the transaction has rolled
            ' back and the Finally has disposed the manager.
            Throw ex
        Catch ex As System.Transactions.TransactionException
            Throw ex
        Catch ex As System.InvalidOperationException
            Throw ex
        Catch ex As SqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If Not dbTableManager Is Nothing Then
                dbTableManager.Dispose()
            End If
        End Try

        ' Reached only after the transaction has completed.
        Return updateSuccess
    End Function


    'Returns the Account ID created
    'Parameters Required : firstName, lastName,userName,Password, Email address, isProtected setting.
    'Inserting a new account into the database if the user is successfully registered.
    Public Function saveAccount(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal password As String, ByVal email As String, ByVal isProtected As Boolean) As Integer
        Dim dbUpdateCommand As New SqlCommand 'A new instance of sqlCommand , representing the sql command to be executed.
        Dim dbUpdateConnection As New SqlConnection(My.Settings.RecipeHolderDatabaseConnectionString) 'A new instance of sqlConnection , representsng the dbconnection.
        Dim dbEncoder As New UTF32Encoding() 'An utf32encoder used to encode the password into a series of bytes.

        Try
            dbUpdateCommand.CommandType = CommandType.StoredProcedure
            dbUpdateCommand.CommandText = "InsertAccount"
            dbUpdateCommand.Connection = dbUpdateConnection


            'Add a new sqlParameter "@FirstName", and its value is set to firstName
            Dim paramFirstName As New SqlParameter("@FirstName", SqlDbType.VarChar)
            ' Only the two names are trimmed; userName and email are sent exactly as given.
            paramFirstName.Value = Trim(firstName)
            paramFirstName.Direction = ParameterDirection.Input

            'Add a new sqlParameter "@LastName", and its value is set to lastName
            Dim paramLastName As New SqlParameter("@LastName", SqlDbType.VarChar)
            paramLastName.Value = Trim(lastName)
            paramLastName.Direction = ParameterDirection.Input

            'Add a new sqlParameter "@UserName", and its value is set to userName
            Dim paramUserName As New SqlParameter("@UserName", SqlDbType.VarChar)
            paramUserName.Value = userName
            paramUserName.Direction = ParameterDirection.Input

            'Add a new sqlParameter "@Password", and its value is set as a byte.
            'The set of bytes is the hashed salt.
            Dim paramPassword As New SqlParameter("@Password", SqlDbType.VarBinary)
            ' getPassword picks a fresh random salt on each call, so registering the same password
            ' twice stores two different values.
            Dim encPassword As String = getPassword(password)
            ' Stored as UTF-32, four bytes per Base64 character. authenticateUser decodes with the
            ' same encoding, so the two must stay in step.
            paramPassword.Value = dbEncoder.GetBytes(encPassword)
            paramPassword.Direction = ParameterDirection.Input

            'Add a new sqlParameter "@Email", and its value is set to EmailAddress
            Dim paramEmail As New SqlParameter("@Email", SqlDbType.VarChar)
            paramEmail.Value = email
            paramEmail.Direction = ParameterDirection.Input

            'Add a new sqlParameter "@isProtected", and its value is set to isProtected
            Dim paramProtected As New SqlParameter("@isProtected", SqlDbType.Bit)
            paramProtected.Value = isProtected
            paramProtected.Direction = ParameterDirection.Input

            'New SqlParameter as output.
            Dim paramId = New SqlParameter("@AccountId", SqlDbType.Int)
            ' Output only; InsertAccount fills it in, and its value can be read once
            ' ExecuteNonQuery returns.
            paramId.Direction = ParameterDirection.Output

            'Add the parameters to the dbCommand
            dbUpdateCommand.Parameters.Add(paramFirstName)
            ' With CommandType.StoredProcedure, SqlClient binds parameters by name, so these Add
            ' calls do not have to follow the order in which the procedure declares them.
            dbUpdateCommand.Parameters.Add(paramLastName)
            dbUpdateCommand.Parameters.Add(paramUserName)
            dbUpdateCommand.Parameters.Add(paramPassword)
            dbUpdateCommand.Parameters.Add(paramProtected)
            dbUpdateCommand.Parameters.Add(paramEmail)
            dbUpdateCommand.Parameters.Add(paramId)

            dbUpdateConnection.Open()
            dbUpdateCommand.ExecuteNonQuery()


            'Return the new Id
            Return CType(dbUpdateCommand.Parameters.Item("@AccountId").Value, Integer)

        Catch ex As System.InvalidOperationException
            ' Only InvalidOperationException reaches the caller. A SqlException or any other error
            ' is logged, and with no Return after it the function returns 0.
            Throw ex
        Catch ex As SqlException
            Console.WriteLine(ex.ToString)
        Catch ex As Exception
            Console.WriteLine(ex.ToString)
        Finally
            If Not dbUpdateConnection Is Nothing Then
                dbUpdateConnection.Dispose()
            End If
            If Not dbUpdateCommand Is Nothing Then
                dbUpdateCommand.Dispose()
            End If
        End Try
    End Function

    'Return true if successless, false otherwise
    'Required Parameters firs Name/Last Name, Username, Password, Boolean for IsProtected for account,email,accountId
    'Updating an account in the db
    Public Function updateAccount(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal newPassword As String, ByVal isProtected As Boolean, ByVal eMail As String, ByVal accountId As Integer) As Boolean
        ' A typed adapter that opens and closes its own connection for the single Update call.
        Dim accountAdapter = New AccountsTableAdapter
        Dim updatedRow As Integer = 0
        Dim dbEncoder As New UTF32Encoding
        ' The hash is made before the Try with a new salt, so the stored password is replaced on
        ' every call, even when newPassword equals the current one; an error while hashing
        ' propagates without going through the Catch blocks.
        Dim pw As String = getPassword(newPassword)

        Try
            ' The arguments are positional and must follow the adapter's Update signature, where
            ' the id comes after isProtected and before eMail. The hash bytes use UTF-32 to match
            ' what authenticateUser decodes.
            updatedRow = accountAdapter.Update(firstName, lastName, userName, dbEncoder.GetBytes(pw), isProtected, accountId, eMail)
            ' True when the adapter reports at least one changed row, False when it reports zero.
            If updatedRow > 0 Then
                Return True
            Else
                Return False
            End If

        Catch ex As System.InvalidOperationException
            Throw ex
        Catch ex As SqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If Not accountAdapter Is Nothing Then
                accountAdapter.Dispose()
            End If
        End Try
    End Function
   

    ''' <summary>
    ''' Returns a new AccountsDataTable filled by the accounts adapter's Fill query, with
    ''' isProtected as its only argument.
    ''' </summary>
    Public Function getAccountProfiles(ByVal isProtected As Boolean) As RecipeHolderDatabaseDataSet.AccountsDataTable

        Dim accountsTable As RecipeHolderDatabaseDataSet.AccountsDataTable = New RecipeHolderDatabaseDataSet.AccountsDataTable()

        Dim dbConnection As SqlConnection = New SqlConnection(recipeDatabaseConnection)
        Dim dbCommand As New SqlCommand
        Dim dbAdapter As New AccountsTableAdapter

        Try
            If dbConnection.State = ConnectionState.Closed Then
                dbConnection.Open()
            End If
            dbAdapter.Fill(accountsTable, isProtected)

            ' The returned table holds its own rows, so the disposals in the Finally leave it
            ' intact.
            Return accountsTable

        Catch ex As InvalidOperationException
            Throw ex
        Catch ex As SqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If Not dbConnection Is Nothing Then
                dbConnection.Dispose()
            End If
            If Not dbAdapter Is Nothing Then
                dbAdapter.Dispose()
            End If
            If Not dbCommand Is Nothing Then
                dbCommand.Dispose()
            End If
        End Try

    End Function

    'Returns a specific account profile
    'Parameters Required: AccountId , firstName, lastName, Email,  DateCreated, isProtected
    'Return : If success : DT
    Public Function searchAccountProfile(ByVal accountId As Integer, ByVal firstName As String, ByVal lastName As String, ByVal eMail As String, ByVal dateCreated As Nullable(Of Date), ByVal isProtected As Nullable(Of Boolean)) As RecipeHolderDatabaseDataSet.AccountsDataTable

        ' Instantiating the command, connection and a DataTable.
        Dim cmd As New SqlCommand
        Dim conn = New SqlConnection(recipeDatabaseConnection)
        Dim accountsDT = New RecipeHolderDatabaseDataSet.AccountsDataTable

        Try
            ' Creating a new parameter object for each parameter. These have to match the parameters of the stored
            ' procedure that we are using.
            Dim accountIdParam As SqlParameter
            Dim dateCreatedParam As SqlParameter
            Dim firstNameParam As SqlParameter
            Dim lastNameParam As SqlParameter
            Dim EmailParam As SqlParameter
            Dim isProtectedParam As SqlParameter

            ' Setting the values to the respective parameter objects and then adding them to the command
            ' parameter list (cmd.Parameters).
            If accountId = -1 Then
                ' -1 marks an account id the caller did not supply, and it is sent as DBNull so
                ' the procedure gets NULL for that criterion. Example: accountId -1, firstName
                ' "Ann" and all other criteria empty or Nothing send only @firstName with a value.
                accountIdParam = New SqlParameter("@accountId", DBNull.Value)
            Else
                accountIdParam = New SqlParameter("@accountId", accountId)
            End If

            ' Empty strings become DBNull the same way. The string arguments must not be Nothing,
            ' because .Length on Nothing throws NullReferenceException, which the Catch below
            ' rethrows.
            If firstName.Length <= 0 Then
                firstNameParam = New SqlParameter("@firstName", DBNull.Value)
            Else
                firstNameParam = New SqlParameter("@firstName", firstName)
            End If

            If lastName.Length <= 0 Then
                lastNameParam = New SqlParameter("@lastName", DBNull.Value)
            Else
                lastNameParam = New SqlParameter("@lastName", lastName)
            End If

            If eMail.Length <= 0 Then
                EmailParam = New SqlParameter("@eMail", DBNull.Value)
            Else
                EmailParam = New SqlParameter("@eMail", eMail)
            End If

            ' For a Nullable(Of Date), Is Nothing is true when it holds no value; otherwise the
            ' date itself is sent.
            If dateCreated Is Nothing Then
                dateCreatedParam = New SqlParameter("@dateCreated", DBNull.Value)
            Else
                dateCreatedParam = New SqlParameter("@dateCreated", dateCreated)
            End If
            If isProtected Is Nothing Then
                isProtectedParam = New SqlParameter("@isProtected", DBNull.Value)
            Else
                isProtectedParam = New SqlParameter("@isProtected", isProtected)
            End If

            ' The procedure binds these by their @names, not by the order of the Add calls.
            cmd.Parameters.Add(accountIdParam)
            cmd.Parameters.Add(firstNameParam)
            cmd.Parameters.Add(lastNameParam)
            cmd.Parameters.Add(EmailParam)
            cmd.Parameters.Add(dateCreatedParam)
            cmd.Parameters.Add(isProtectedParam)

            ' Setting the commandType, connection, the command text to run at the command execution. In this case
            ' it is our stored procedure name to run.
            With cmd
                .Connection = conn
                .CommandType = CommandType.StoredProcedure
                .CommandText = "dbo.SearchForProfile"

            End With

            ' Opening the connection, executing the reader object to retrieve the list.
            If conn.State = ConnectionState.Closed Then
                ' The connection was just constructed, so it is Closed here and is always opened.
                conn.Open()
            End If

            ' Load copies the reader's rows into the typed table, and the table keeps them after
            ' the Finally disposes the command and the connection.
            accountsDT.Load(cmd.ExecuteReader())
            Return accountsDT

        Catch ex As InvalidOperationException
            Throw ex
        Catch ex As SqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If Not cmd Is Nothing Then
                cmd.Dispose()
            End If

            If Not conn Is Nothing Then
                conn.Dispose()
            End If
        End Try

    End Function
    'Return All Search for recipes in the Main Database
    'Parameters Required: RecipeName, PrepTimeMin,PrepTimeMax, Course Type ID, Cuisine Type Id, Account Id
    Public Sub searchRecipes(ByRef recipeData As RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal prepTimeMin As Integer, ByVal prepTimeMax As Integer, ByVal courseTypeId As Integer, ByVal cuisinetypeId As Integer, ByVal accountId As Integer)

        Dim dbConnection As SqlConnection = New SqlConnection(recipeDatabaseConnection)
        Dim cmdSearchRecipes As SqlCommand = New SqlCommand()

        'Search Recipe Ingredient
        Dim cmdSearchRecipeIngredient As SqlCommand = New SqlCommand()

        Dim recipesHolder As RecipeHolderDatabaseDataSet.RecipesDataTable = New RecipeHolderDatabaseDataSet.RecipesDataTable()

        Try
            ' Creating a new parameter object for the required accountId.
            Dim accountIdParam As SqlParameter = New SqlParameter("@accountId", accountId)

            ' Retrieve search by Recipes
            With cmdSearchRecipes
                .CommandType = CommandType.StoredProcedure
                .Connection = dbConnection
                .CommandText = "dbo.SearchForRecipes"
            End With

            ' Creating and setting parameter objects for search criteria selected.
            Dim recipeNameParam As SqlParameter
            Dim prepTimeMinParam As SqlParameter
            Dim prepTimeMaxParam As SqlParameter

            Dim courseTypeIDParam As SqlParameter
            Dim cuisineTypeIDParam As SqlParameter
            ' An empty recipeName and any argument equal to -1 below are sent as DBNull, while
            ' accountId is always sent with its value; recipeName must not be Nothing. Example:
            ' prepTimeMin 10 and prepTimeMax -1 send @preparationTimeMin = 10 and a NULL
            ' @preparationTimeMax.
            If recipeName.Length <= 0 Then
                recipeNameParam = New SqlParameter("@recipeName", DBNull.Value)
            Else
                recipeNameParam = New SqlParameter("@recipeName", recipeName)
            End If

            If prepTimeMin = -1 Then
                prepTimeMinParam = New SqlParameter("@preparationTimeMin", DBNull.Value)
            Else
                prepTimeMinParam = New SqlParameter("@preparationTimeMin", prepTimeMin)
            End If

            If prepTimeMax = -1 Then
                prepTimeMaxParam = New SqlParameter("@preparationTimeMax", DBNull.Value)
            Else
                prepTimeMaxParam = New SqlParameter("@preparationTimeMax", prepTimeMax)
            End If

            If courseTypeId = -1 Then
                courseTypeIDParam = New SqlParameter("@courseTypeID", DBNull.Value)
            Else
                courseTypeIDParam = New SqlParameter("@courseTypeID", courseTypeId)
            End If

            If cuisinetypeId = -1 Then
                cuisineTypeIDParam = New SqlParameter("@cuisineTypeID", DBNull.Value)
            Else
                cuisineTypeIDParam = New SqlParameter("@cuisineTypeID", cuisinetypeId)
            End If

            ' Adding parameters to command object.
            cmdSearchRecipes.Parameters.Add(accountIdParam)
            cmdSearchRecipes.Parameters.Add(recipeNameParam)
            cmdSearchRecipes.Parameters.Add(prepTimeMinParam)
            cmdSearchRecipes.Parameters.Add(prepTimeMaxParam)

            cmdSearchRecipes.Parameters.Add(courseTypeIDParam)
            cmdSearchRecipes.Parameters.Add(cuisineTypeIDParam)

            ' Open connection and load retrieved tables into dataset.
            If Not (dbConnection.State = ConnectionState.Open) Then
                dbConnection.Open()
            End If

            ' Rows are loaded into the caller's Recipes table without clearing it first, and the
            ' loop below walks every row in that table, including any that were already there
            ' before the call.
            recipeData.Recipes.Load(cmdSearchRecipes.ExecuteReader())

            'Search Nutrition Details.sql
            cmdSearchRecipes = New SqlCommand(Me.recipeDatabaseConnection)

            ' This variable is reused for the nutrition lookup; its text, connection and type are
            ' set here once, and its @recipeId parameter is added for each recipe in the loop.
            With cmdSearchRecipes
                .CommandText = "dbo.RetrieveNutritionDetailsById" 'Holds the Recipe ID on new function
                .Connection = dbConnection
                .CommandType = CommandType.StoredProcedure
            End With

            'Search Recipe Ingredient.sql
            cmdSearchRecipeIngredient = New SqlCommand(Me.recipeDatabaseConnection)

            With cmdSearchRecipeIngredient
                .CommandText = "dbo.RetrieveRecipeIngredientById" 'Holds the Recipe ID on new function
                .Connection = dbConnection
                .CommandType = CommandType.StoredProcedure
            End With


            'For each recipe retrieved(searched) load its nutrition details and ingredients
            For Each resultRecipe In recipeData.Recipes

                ' Both commands are reused on every pass, so the last recipe's @recipeId has to be
                ' removed before the next one is added; otherwise the second pass would carry two
                ' @recipeId parameters.
                cmdSearchRecipes.Parameters.Clear()
                cmdSearchRecipeIngredient.Parameters.Clear()

                ' RecipeID is read through the untyped Item accessor, and CType throws
                ' InvalidCastException if it holds DBNull.
                Dim recID As Integer = CType(resultRecipe.Item("RecipeID"), Integer)

                cmdSearchRecipes.Parameters.AddWithValue("@recipeId", recID)
                cmdSearchRecipeIngredient.Parameters.AddWithValue("@recipeId", recID)

                ' Example: the search returns recipes 5 and 9; the loop runs twice, each time
                ' running both procedures with that id, and adds the rows to NutritionDetails and
                ' RecipeIngredient.
                recipeData.NutritionDetails.Load((cmdSearchRecipes.ExecuteReader()))
                recipeData.RecipeIngredient.Load((cmdSearchRecipeIngredient.ExecuteReader()))


            Next

        Catch ex As InvalidOperationException
            Throw ex
        Catch ex As SqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            ' Disposing the connection also closes it, which ends any reader still bound to it.
            If Not cmdSearchRecipes Is Nothing Then
                cmdSearchRecipes.Dispose()
            End If
            If Not dbConnection Is Nothing Then
                dbConnection.Dispose()
            End If
            If Not cmdSearchRecipeIngredient Is Nothing Then
                cmdSearchRecipeIngredient.Dispose()
            End If

        End Try

    End Sub

    'Returns a course type to populate dropdown list
    'Parameters Required: None
    'Returns success = DT
    Public Function retrieveCourses() As RecipeHolderDatabaseDataSet.CoursesDataTable
        ' The generated adapter supplies its own connection for Fill.
        Dim adapter As New CoursesTableAdapter
        Dim courses As New RecipeHolderDatabaseDataSet.CoursesDataTable

        Try
            adapter.Fill(courses)
            ' A Return inside the Try still runs the Finally, so the adapter is disposed before
            ' the caller receives the table.
            Return courses

        Catch ex As InvalidOperationException
            Throw ex
        Catch ex As SqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If Not adapter Is Nothing Then
                adapter.Dispose()
            End If
        End Try
    End Function

    'Return a cuisine to oppulate dropdown list
    'Parameters required: None
    'Returns success = DT
    Public Function retrieveCuisines() As RecipeHolderDatabaseDataSet.CuisineTypesDataTable
        ' Same pattern as retrieveCourses, for the cuisine list.
        Dim adapter As New CuisineTypesTableAdapter
        Dim cuisines As New RecipeHolderDatabaseDataSet.CuisineTypesDataTable

        Try
            adapter.Fill(cuisines)
            Return cuisines

        Catch ex As InvalidOperationException
            Throw ex
        Catch ex As SqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If Not adapter Is Nothing Then
                adapter.Dispose()
            End If

        End Try
    End Function

    'Return a unit measurement dataset when searched.
    'Parameters Required: NONE
    'Returns -> success = DT
    Public Function retrieveUnitMeasurements() As RecipeHolderDatabaseDataSet.UnitMeasurementsDataTable

        Dim dbConnection As New SqlConnection(Me.recipeDatabaseConnection)
        Dim cmdSearch As New SqlCommand
        Dim daRetrieve As New SqlDataAdapter
        Dim units As New RecipeHolderDatabaseDataSet.UnitMeasurementsDataTable

        Try

            With cmdSearch
                .CommandText = "dbo.RetrieveAllUnitMeasurements"
                .CommandType = CommandType.StoredProcedure
                .Connection = dbConnection
            End With

            ' The adapter runs cmdSearch, a stored procedure that takes no parameters, as its
            ' select command.
            daRetrieve.SelectCommand = cmdSearch

            ' Because the connection is opened first, Fill finds it open and leaves it open, since
            ' a data adapter only closes connections it opened itself; the Finally closes it.
            If Not (dbConnection.State = ConnectionState.Open) Then
                dbConnection.Open()
            End If

            daRetrieve.Fill(units)
        Catch ex As InvalidOperationException
            Throw ex
        Catch ex As SqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If Not dbConnection Is Nothing Then
                dbConnection.Close()
            End If
            If Not cmdSearch Is Nothing Then
                cmdSearch.Dispose()
            End If
            If Not daRetrieve Is Nothing Then
                daRetrieve.Dispose()
            End If
        End Try

        ' Reached after the Finally; on an error the Catch rethrows and this line is not run.
        Return units
    End Function

    'Return a list of ingredients
    'Parameters Required : NONE,
    'Returns: Success: DT
    Public Function retrieveIngredients() As RecipeHolderDatabaseDataSet.IngredientsDataTable

        Dim dbConnection As New SqlConnection(Me.recipeDatabaseConnection)
        Dim command As New SqlCommand
        Dim dataAdapter As New SqlDataAdapter
        Dim ingredients As New RecipeHolderDatabaseDataSet.IngredientsDataTable

        Try

            With command
                .CommandText = "dbo.RetrieveAllIngredients"
                .CommandType = CommandType.StoredProcedure
                .Connection = dbConnection
            End With

            ' Same open-then-Fill pattern as retrieveUnitMeasurements, over
            ' dbo.RetrieveAllIngredients.
            dataAdapter.SelectCommand = command

            If Not (dbConnection.State = ConnectionState.Open) Then
                dbConnection.Open()
            End If

            dataAdapter.Fill(ingredients)

        Catch ex As InvalidOperationException
            Throw ex
        Catch ex As SqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If Not dbConnection Is Nothing Then
                dbConnection.Close()
            End If
            If Not command Is Nothing Then
                command.Dispose()
            End If
            If Not dataAdapter Is Nothing Then
                dataAdapter.Dispose()
            End If
        End Try

        Return ingredients

    End Function


    'Return a list of food types
    Public Function retrieveFoodTypes() As RecipeHolderDatabaseDataSet.FoodTypesDataTable

        Dim dbConnection As New SqlConnection(Me.recipeDatabaseConnection)
        Dim command As New SqlCommand
        Dim dataAdapter As New SqlDataAdapter
        Dim foodTypes As New RecipeHolderDatabaseDataSet.FoodTypesDataTable

        Try

            With command
                .CommandText = "dbo.RetrieveAllFoodTypes"
                .CommandType = CommandType.StoredProcedure
                .Connection = dbConnection
            End With

            ' Same open-then-Fill pattern again, over dbo.RetrieveAllFoodTypes; the Finally closes
            ' the connection afterwards.
            dataAdapter.SelectCommand = command

            If Not (dbConnection.State = ConnectionState.Open) Then
                dbConnection.Open()
            End If

            dataAdapter.Fill(foodTypes)

        Catch ex As InvalidOperationException
            Throw ex
        Catch ex As SqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If Not dbConnection Is Nothing Then
                dbConnection.Close()
            End If
            If Not command Is Nothing Then
                command.Dispose()
            End If
            If Not dataAdapter Is Nothing Then
                dataAdapter.Dispose()
            End If
            dataAdapter.Dispose()

        End Try

        Return foodTypes

    End Function


    ''' <summary>
    ''' Fills three tables of the caller's DataSet: the recipe table for accountId, then the
    ''' recipe-ingredient table and the nutrition details through queries that take no account
    ''' argument. Each typed adapter manages its own connection, and any error is rethrown after all
    ''' three adapters are disposed.
    ''' </summary>
    Public Sub retrieveRecipeIngredientTableByAccount(ByRef recipeData As RecipeHolderDatabaseDataSet, ByVal accountId As Integer)
        Dim RetrieveRecipeAdapter As New RecipeHolderDatabaseDataSetTableAdapters.RetrieveRecipeTableTableAdapter
        Dim RetrieveRecipeIngredientAdapter As New RecipeHolderDatabaseDataSetTableAdapters.RetrieveRecipeIngredientTableTableAdapter

        Dim NutritionDetailAdapter As New RecipeHolderDatabaseDataSetTableAdapters.NutritionDetailsTableAdapter

        Try
            RetrieveRecipeAdapter.Fill(recipeData.RetrieveRecipeTable, accountId)
            RetrieveRecipeIngredientAdapter.Fill(recipeData.RetrieveRecipeIngredientTable)
            NutritionDetailAdapter.FillBy(recipeData.NutritionDetails)

        Catch ex As InvalidOperationException
            Throw ex
        Catch ex As SqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If Not RetrieveRecipeAdapter Is Nothing Then

                RetrieveRecipeAdapter.Dispose()
            End If

            If Not RetrieveRecipeIngredientAdapter Is Nothing Then

                RetrieveRecipeIngredientAdapter.Dispose()
            End If

            If Not NutritionDetailAdapter Is Nothing Then

                NutritionDetailAdapter.Dispose()
            End If

        End Try


    End Sub

    Public Sub searchRecipeIngredientTable(ByRef recipedata As RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal ingredientName As String, ByVal courseName As String, ByVal cuisineName As String, ByVal prepMin As Nullable(Of Integer), ByVal prepMax As Nullable(Of Integer))
        Dim RetrieveRecipeAdapter As New RecipeHolderDatabaseDataSetTableAdapters.RetrieveRecipeTableTableAdapter
        Dim riAdapter As New RecipeHolderDatabaseDataSetTableAdapters.RetrieveRecipeIngredientTableTableAdapter

        Dim NutritionDetailAdapter As New RecipeHolderDatabaseDataSetTableAdapters.NutritionDetailsTableAdapter

        Try
            ' In Visual Basic, comparing with "" is also true for Nothing, so both empty and
            ' missing names end up as Nothing; courseName and cuisineName are passed on unchanged.
            If ingredientName = "" Then ingredientName = Nothing
            If recipeName = "" Then recipeName = Nothing
            ' prepMax is passed before prepMin, and these positions must match FillBySearch's
            ' parameter order.
            RetrieveRecipeAdapter.FillBySearch(recipedata.RetrieveRecipeTable, recipeName, courseName, cuisineName, prepMax, prepMin)
            ' The ingredient filter applies only to this second table; the recipe table above is
            ' filtered by its own criteria.
            riAdapter.FillBySearch(recipedata.RetrieveRecipeIngredientTable, ingredientName)
            ' The nutrition details come from a query that takes no argument here.
            NutritionDetailAdapter.FillByRetrieveRecipeTable(recipedata.NutritionDetails)


        Catch ex As InvalidOperationException
            Throw ex
        Catch ex As SqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If Not RetrieveRecipeAdapter Is Nothing Then

                RetrieveRecipeAdapter.Dispose()
            End If

            If Not riAdapter Is Nothing Then

                riAdapter.Dispose()
            End If

            If Not NutritionDetailAdapter Is Nothing Then

                NutritionDetailAdapter.Dispose()
            End If

        End Try
    End Sub

    'Check if the ingredient currently exist in the DB
    Public Function checkIngredientExist(ByVal ingredientName As String) As Boolean
        Dim dbConnection As New SqlConnection(Me.recipeDatabaseConnection)
        Dim dbCommand As New SqlCommand

        Dim resultParameter As SqlParameter
        Dim searchParameter As SqlParameter

        Try
            With dbCommand

                .CommandType = CommandType.StoredProcedure
                .CommandText = "dbo.CheckIngredientExists"
                .Connection = dbConnection
            End With

            ' An output bit that the procedure sets; it is read after ExecuteNonQuery.
            resultParameter = New SqlParameter("@Exists", SqlDbType.Bit)
            resultParameter.Direction = Data.ParameterDirection.Output

            searchParameter = New SqlParameter("@Name", SqlDbType.VarChar)
            searchParameter.Direction = Data.ParameterDirection.Input
            searchParameter.Value = ingredientName

            dbCommand.Parameters.Add(searchParameter)
            dbCommand.Parameters.Add(resultParameter)

            If Not (dbConnection.State = System.Data.ConnectionState.Open) Then
                dbConnection.Open()
            End If

            dbCommand.ExecuteNonQuery()

            ' CBool turns the bit into a Boolean. If the procedure leaves @Exists as DBNull, CBool
            ' throws InvalidCastException, which the Catch below rethrows.
            Return CBool(dbCommand.Parameters("@Exists").Value)

        Catch ex As InvalidOperationException
            Throw ex
        Catch ex As SqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If Not dbConnection Is Nothing Then
                dbConnection.Close()
            End If
            If Not dbCommand Is Nothing Then
                dbCommand.Dispose()
            End If
        End Try
    End Function

    'Insert an Ingredient into a database
    Public Function insertIngredient(ByVal ingredientName As String, ByVal foodTypeId As Integer) As Integer
        ' The typed adapter opens its own connection for the insert; every error is rethrown after
        ' the adapter is disposed.
        Dim IngredientsTableAdapter As New IngredientsTableAdapter
        Dim RowsAffected As Integer

        Try
            'No need to check for exists beforehand - done in store procedure
            RowsAffected = IngredientsTableAdapter.Insert(ingredientName, foodTypeId)
            ' Returns the id of the new ingredient (the adapter's Insert gives it back), 0 when
            ' the name was already there; callers add it to the recipe's ingredient rows.
            Return RowsAffected
        Catch ex As InvalidOperationException
            Throw ex
        Catch ex As SqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If Not IngredientsTableAdapter Is Nothing Then
                IngredientsTableAdapter.Dispose()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Returns the view's rows in a new table; the Finally disposes the adapter before the caller
    ''' receives the table.
    ''' </summary>
    Public Function viewIngredientsFoodTypes() As RecipeHolderDatabaseDataSet.ViewIngredientsFoodTypesDataTable
        Dim ViewIngredientsFoodTypesAdapter As New ViewIngredientsFoodTypesTableAdapter

        Dim ViewIngredientsResults As New RecipeHolderDatabaseDataSet.ViewIngredientsFoodTypesDataTable
        Try
            ViewIngredientsFoodTypesAdapter.Fill(ViewIngredientsResults)
            Return ViewIngredientsResults

        Catch ex As InvalidOperationException
            Throw ex
        Catch ex As SqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If Not ViewIngredientsFoodTypesAdapter Is Nothing Then
                ViewIngredientsFoodTypesAdapter.Dispose()
            End If
        End Try
    End Function


    'Return true if updated successless, false otherwise.
    'Parameters required: Dataset -> Ingredients to update
    'Update Ingredients data
    Public Function updateIngredients(ByVal recipData As RecipeHolderDatabaseDataSet) As Boolean

        Dim ingredientDataAdapter = New IngredientsTableAdapter

        Dim RowsAffected As Integer = 0
        Try
            ' Each pass selects the rows in one state, with no filter and no sort, so each row is
            ' sent once: deletions first, then edited rows with their current values, then new
            ' rows. Example: one deleted, two edited and no new rows add up to 3, so the result is
            ' True; with no pending changes all three passes give 0 and the result is False.
            RowsAffected = RowsAffected + ingredientDataAdapter.Update(recipData.Ingredients.Select("", "", DataViewRowState.Deleted))
            RowsAffected = RowsAffected + ingredientDataAdapter.Update(recipData.Ingredients.Select("", "", DataViewRowState.ModifiedCurrent))
            RowsAffected = RowsAffected + ingredientDataAdapter.Update(recipData.Ingredients.Select("", "", DataViewRowState.Added))

            ' Update accepts the changes on each row it writes, so calling again with the same
            ' DataSet finds nothing left and returns False.
            Return RowsAffected > 0

        Catch ex As SqlException
            Throw ex
           
        Catch ex As Exception
            Throw ex

        Finally
            If Not ingredientDataAdapter Is Nothing Then
                ingredientDataAdapter.Dispose()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Same three-pass write as updateIngredients (deleted, modified, added), for the Courses
    ''' table.
    ''' </summary>
    Public Function updateCourses(ByVal recipData As RecipeHolderDatabaseDataSet) As Boolean

        Dim coursesDataAdapter = New CoursesTableAdapter

        Dim RowsAffected As Integer = 0
        Try
            RowsAffected = RowsAffected + coursesDataAdapter.Update(recipData.Courses.Select("", "", DataViewRowState.Deleted))
            RowsAffected = RowsAffected + coursesDataAdapter.Update(recipData.Courses.Select("", "", DataViewRowState.ModifiedCurrent))
            RowsAffected = RowsAffected + coursesDataAdapter.Update(recipData.Courses.Select("", "", DataViewRowState.Added))

            Return RowsAffected > 0

        Catch ex As SqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If Not coursesDataAdapter Is Nothing Then
                coursesDataAdapter.Dispose()
            End If
        End Try
    End Function

    ''' <summary>
    ''' The same three passes for the CuisineTypes table, adding up the affected rows.
    ''' </summary>
    Public Function updateCuisines(ByVal recipData As RecipeHolderDatabaseDataSet) As Boolean

        Dim cuisineDataAdapter = New CuisineTypesTableAdapter

        Dim RowsAffected As Integer = 0
        Try
            RowsAffected = RowsAffected + cuisineDataAdapter.Update(recipData.CuisineTypes.Select("", "", DataViewRowState.Deleted))
            RowsAffected = RowsAffected + cuisineDataAdapter.Update(recipData.CuisineTypes.Select("", "", DataViewRowState.ModifiedCurrent))
            RowsAffected = RowsAffected + cuisineDataAdapter.Update(recipData.CuisineTypes.Select("", "", DataViewRowState.Added))

            Return RowsAffected > 0

        Catch ex As SqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If Not cuisineDataAdapter Is Nothing Then
                cuisineDataAdapter.Dispose()
            End If
        End Try
    End Function

    ''' <summary>
    ''' The same three passes for the FoodTypes table; True only when at least one row was written.
    ''' </summary>
    Public Function updateFoodTypes(ByVal recipData As RecipeHolderDatabaseDataSet) As Boolean

        Dim foodTypeDataAdapter = New FoodTypesTableAdapter

        Dim RowsAffected As Integer = 0
        Try
            RowsAffected = RowsAffected + foodTypeDataAdapter.Update(recipData.FoodTypes.Select("", "", DataViewRowState.Deleted))
            RowsAffected = RowsAffected + foodTypeDataAdapter.Update(recipData.FoodTypes.Select("", "", DataViewRowState.ModifiedCurrent))
            RowsAffected = RowsAffected + foodTypeDataAdapter.Update(recipData.FoodTypes.Select("", "", DataViewRowState.Added))

            Return RowsAffected > 0

        Catch ex As SqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If Not foodTypeDataAdapter Is Nothing Then
                foodTypeDataAdapter.Dispose()
            End If
        End Try
    End Function

    ''' <summary>
    ''' The same three passes for the UnitMeasurements table.
    ''' </summary>
    Public Function updateUnitMeasurements(ByVal recipData As RecipeHolderDatabaseDataSet) As Boolean
        Dim unitMeasuremementAdapter = New RecipeHolderDatabaseDataSetTableAdapters.UnitMeasurementsTableAdapter

        Dim RowsAffected As Integer = 0
        Try
            RowsAffected = RowsAffected + unitMeasuremementAdapter.Update(recipData.UnitMeasurements.Select("", "", DataViewRowState.Deleted))
            RowsAffected = RowsAffected + unitMeasuremementAdapter.Update(recipData.UnitMeasurements.Select("", "", DataViewRowState.ModifiedCurrent))
            RowsAffected = RowsAffected + unitMeasuremementAdapter.Update(recipData.UnitMeasurements.Select("", "", DataViewRowState.Added))

            Return RowsAffected > 0

        Catch ex As SqlException
            Throw ex
        Catch ex As Exception
            Throw ex
        Finally
            If Not unitMeasuremementAdapter Is Nothing Then
                unitMeasuremementAdapter.Dispose()
            End If
        End Try
    End Function

#Region "Password Entity Functions"

    'Randomly creates a number
    Private Function createRandomNumber() As Integer

        ' New Byte(4) allocates indexes 0 through 4, so five bytes are filled; the expression
        ' below reads only the first four.
        Dim seedBytes() As Byte = New Byte(4) {}
        Dim seed As Integer = 0
        ' Cryptographic random bytes seed an ordinary Random, so each call starts from a fresh
        ' seed.
        Dim crpRng As New RNGCryptoServiceProvider
        crpRng.GetBytes(seedBytes)

        ' Masking the first byte with &H7F before shifting it into the top byte keeps the sign bit
        ' clear, so the seed is never negative.
        seed = (seedBytes(0) And &H7F) << 24 Or seedBytes(1) << 0 Or seedBytes(2) << 0 Or seedBytes(3)
        Dim rnd As Random = New Random(seed)
        ' The upper bound of Next is exclusive, so the result is 8 through 23, which stays at or
        ' above the 8-byte minimum salt that Rfc2898DeriveBytes accepts.
        Return rnd.Next(8, 24)

    End Function

    'Gets the salt bytes as 8 - 24 characters 
    Private Shared Function getSaltBytes(ByVal input As String, ByVal saltSize As Integer) As Byte()
        ' Only the random Salt of the requested size is taken. No key is derived, so neither input
        ' nor the 1000 iteration count changes the returned bytes, and a size below 8 makes the
        ' constructor throw ArgumentException.
        Dim saltBytes() As Byte = Nothing
        Dim ds As Rfc2898DeriveBytes = Nothing
        Try
            ds = New Rfc2898DeriveBytes(input, saltSize, 1000)
            saltBytes = ds.Salt
        Catch ex As Exception
            ' A bare Throw rethrows with the original stack trace.
            Throw
        Finally
            ds = Nothing
        End Try
        Return saltBytes
    End Function

    'Encrypts the password using the salt/number
    Private Shared Function encrypt(ByVal input As String, ByVal saltBytes() As Byte) As String
        ' The password text is hashed as UTF-8, separately from the UTF-32 that is used later to
        ' store the Base64 result.
        Dim ip() As Byte = Encoding.UTF8.GetBytes(input)
        ' Visual Basic array bounds are inclusive, so the -1 gives exactly salt length plus input
        ' length bytes, with the salt first.
        Dim saltedIP(saltBytes.Length + ip.Length - 1) As Byte
        Buffer.BlockCopy(saltBytes, 0, saltedIP, 0, saltBytes.Length)
        Buffer.BlockCopy(ip, 0, saltedIP, saltBytes.Length, ip.Length)
        Dim hashedIp() As Byte = getHashInternal(saltedIP)
        ' The salt length is stored in a single byte; Convert.ToByte throws OverflowException
        ' above 255, which salts of 8 to 23 bytes never reach.
        Dim saltLength As Byte = Convert.ToByte(saltBytes.Length)
        ' Result layout: one length byte, then the salt, then the 64-byte SHA-512 digest. Example:
        ' a 16-byte salt gives 1 + 16 + 64 = 81 bytes, which Base64 turns into 108 characters.
        Dim saltdSaltedHashedIp(0 To 1 + saltBytes.Length + hashedIp.Length - 1) As Byte
        saltdSaltedHashedIp(0) = saltLength
        Buffer.BlockCopy(saltBytes, 0, saltdSaltedHashedIp, 1, saltBytes.Length)
        Buffer.BlockCopy(hashedIp, 0, saltdSaltedHashedIp, saltBytes.Length + 1, hashedIp.Length)
        ' verifyPassword parses this exact layout, so a change here must be matched there and no
        ' longer matches hashes already stored.
        Dim result As String = Convert.ToBase64String(saltdSaltedHashedIp)
        Return result
    End Function

    'Hashes the salted input
    Friend Shared Function getHashInternal(ByVal input() As Byte) As Byte()
        Using hashAlgorithm As HashAlgorithm = New SHA512CryptoServiceProvider
            ' The method works on a copy, so the caller's array is left unchanged.
            Dim saltedHash() As Byte = New Byte(input.Length - 1) {}
            Array.Copy(input, saltedHash, input.Length)
            Dim it As Integer = 0
            ' Do...Loop Until tests after the body, so the hash runs exactly 1000 times: the first
            ' round digests the full salted input, and each later round rehashes the previous
            ' 64-byte digest.
            Do
                saltedHash = hashAlgorithm.ComputeHash(saltedHash)
                it += 1
            Loop Until (it >= 1000)
            ' A Return inside Using still disposes the hash object.
            Return saltedHash
        End Using
    End Function

    'Salts and hashes the password
    Private Function getPassword(ByVal input As String) As String
        ' A new salt size and a new salt on every call mean the same password gives a different
        ' string each time; the salt can only be recovered from the stored string itself.
        Dim saltSize As Integer = createRandomNumber()
        Dim saltBytes() As Byte = getSaltBytes(input, saltSize)

        'encrypt the password and store it in the value of the function getPassword
        Dim encPassword As String = encrypt(input, saltBytes)

        'return the encrypted password
        Return encPassword

    End Function

    'Verifies password. 
    'Must return false if the password is not verified (does not match)
    'Must return true if the password matches
    'Provides a way for the user to see if the passwords match
    Private Function verifyPassword(ByVal input As String, ByVal encPassword As String) As Boolean
        ' These two steps run before the Try. A string that is not valid Base64 throws
        ' FormatException, and an empty result throws IndexOutOfRangeException; both go out to the
        ' caller, where authenticateUser's Catch turns them into False.
        Dim decPassword As Byte() = Convert.FromBase64String(encPassword)
        Dim saltLength As Integer = Convert.ToInt32(decPassword(0))
        Try
            Dim saltBytes As Byte() = New Byte(saltLength - 1) {}
            ' A length byte larger than the remaining data makes Array.Copy throw; the Catch logs
            ' it and the method returns False.
            Array.Copy(decPassword, 1, saltBytes, 0, saltLength)
            ' Rehashing the candidate with the stored salt reproduces the stored bytes exactly
            ' when the password is right, including the length byte and the salt, so the whole
            ' arrays can be compared.
            Dim encInput As String = encrypt(input, saltBytes)
            ' fixedTimeEquals checks every byte instead of stopping at the first difference.
            Return fixedTimeEquals(decPassword, Convert.FromBase64String(encInput))
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
        Return False
    End Function

    'Compares two byte arrays in time independent of where they differ
    Private Shared Function fixedTimeEquals(ByVal a() As Byte, ByVal b() As Byte) As Boolean
        ' Starting from the XOR of the two lengths makes any length difference nonzero: 81 Xor 80
        ' = 1, so an 80-byte value never matches an 81-byte one.
        Dim diff As Integer = a.Length Xor b.Length
        ' The loop runs over the shorter length with no early exit and ORs in each pair's XOR, so
        ' diff stays 0 only if every pair is equal. Example: arrays that differ only in their last
        ' bytes, 7 and 5, give 7 Xor 5 = 2, so the result is False.
        For i As Integer = 0 To Math.Min(a.Length, b.Length) - 1
            diff = diff Or (CInt(a(i)) Xor CInt(b(i)))
        Next
        Return diff = 0
    End Function

#End Region
End Class
