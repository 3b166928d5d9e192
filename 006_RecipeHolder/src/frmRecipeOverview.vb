Imports EntitiesLayer

''' <summary>
''' Search Recipe: the signed-in account's recipes, searched by name, ingredient, course, cuisine
''' and preparation time, with the ingredients and nutrition of the selected one.
''' </summary>
Public Class frmRecipeOverview

    Dim recipeService As New PresentationServiceReference.UserServicesClient
    ''' <summary>
    ''' Used only for the digit-only key filter on the two preparation-time boxes.
    ''' </summary>
    Private validator As PresentationValidation = New PresentationValidation
    ' the account's recipes with every ingredient and nutrition row
    Private recipeData As New RecipeHolderDatabaseDataSet

    Private Sub frmRecipeOverview_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Close is called only on an opened channel; calling Close on a faulted channel throws.
        If recipeService.State = ServiceModel.CommunicationState.Opened Then
            recipeService.Close()
        End If
    End Sub

    Private Sub frmRecipeOverview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            With cboCourse
                ' The combo boxes are cleared with SelectedIndex -1 after binding, so no course is
                ' preselected and the Text starts empty. btnSearch_Click reads empty Text as no
                ' filter.
                .DataSource = recipeService.retrieveCourses()
                .DisplayMember = "Name"
                .SelectedIndex = -1
            End With

            With cboCuisine
                .DataSource = recipeService.retrieveCuisines()
                .DisplayMember = "Name"
                .SelectedIndex = -1
            End With

            ' loadAccountRecipes points the detail sources at their tables before bsRecipes gets
            ' the recipe table, so every filter set later has a list to act on.
            loadAccountRecipes()
            bsRecipes.DataSource = recipeData.RetrieveRecipeTable
            ' bound once the sources hold their tables: Mono's grid makes no columns for a source
            ' that gets its list later
            dgvRecipes.DataSource = bsRecipes
            dgvIngredients.DataSource = bsIngredients
            dgvNutrition.DataSource = bsNutrition
            ' Applies the first detail filter for whichever recipe bsRecipes made current on
            ' binding.
            showRecipeDetails()

        Catch ex As ServiceModel.FaultException
            MessageBox.Show(ex.Message)
        Catch ex As ServiceModel.CommunicationException
            MessageBox.Show(ex.Message)
        Catch exc As Exception
            MessageBox.Show(exc.Message)
        End Try
    End Sub

    Private Sub loadAccountRecipes()
        ' A new dataset on each call keeps rows from an earlier load from piling up. The two
        ' detail sources are then re-pointed at its tables. The recipe list source is set by the
        ' caller.
        recipeData = New RecipeHolderDatabaseDataSet
        recipeService.retrieveRecipeIngredientTableByAccount(recipeData, modGlobals.CurrentAccountID)
        bsIngredients.DataSource = recipeData.RetrieveRecipeIngredientTable
        bsNutrition.DataSource = recipeData.NutritionDetails
    End Sub

    ''' <summary>
    ''' Empty boxes search for anything. The service's result holds every account's recipes and
    ''' only the ingredients that match, so the list keeps this account's recipes that have one.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim found As New RecipeHolderDatabaseDataSet
        Dim courseName As String = Nothing
        Dim cuisineName As String = Nothing
        Dim prepMin As Nullable(Of Integer) = Nothing
        Dim prepMax As Nullable(Of Integer) = Nothing

        ' An empty combo box or prep box leaves its value as Nothing, which the service call
        ' receives as no filter for that field.
        If cboCourse.Text <> "" Then courseName = cboCourse.Text
        If cboCuisine.Text <> "" Then cuisineName = cboCuisine.Text
        ' The KeyPress filter lets only digits and backspace into these boxes, so typed text such
        ' as "25" converts to 25.
        If txtPrepMin.Text <> "" Then prepMin = CInt(txtPrepMin.Text)
        If txtPrepMax.Text <> "" Then prepMax = CInt(txtPrepMax.Text)

        Try
            ' The account's data is reloaded so that the detail panes show every ingredient of
            ' each found recipe. The result in found holds only the matching ingredients.
            loadAccountRecipes()
            recipeService.searchRecipeIngredientTable(found, txtRecipeName.Text, txtIngredientName.Text, courseName, cuisineName, prepMin, prepMax)

            ' Select() returns an array, so deleting rows inside the loop does not disturb the
            ' loop. Deleted rows are left out of the table's default view that the grid binds to.
            For Each recipe As RecipeHolderDatabaseDataSet.RetrieveRecipeTableRow In found.RetrieveRecipeTable.Select()
                ' Example: with "Turnip" typed, a recipe of this account with no Turnip row in
                ' found's ingredient table is dropped. Another account's recipe is dropped
                ' whatever it matched.
                If recipe.AccountId <> modGlobals.CurrentAccountID OrElse _
                    (txtIngredientName.Text <> "" AndAlso found.RetrieveRecipeIngredientTable.Select("RecipeID = " & recipe.RecipeID).Length = 0) Then
                    recipe.Delete()
                End If
            Next
            ' Replacing the source makes bsRecipes pick a new current row, and the explicit call
            ' also refreshes the details when the list comes back empty.
            bsRecipes.DataSource = found.RetrieveRecipeTable
            showRecipeDetails()

        Catch ex As ServiceModel.FaultException
            MessageBox.Show(ex.Message)
        Catch ex As ServiceModel.CommunicationException
            MessageBox.Show(ex.Message)
        Catch exc As Exception
            MessageBox.Show(exc.Message)
        End Try
    End Sub

    Private Sub bsRecipes_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bsRecipes.CurrentChanged
        showRecipeDetails()
    End Sub

    ''' <summary>
    ''' Shows the ingredients and nutrition of the selected recipe, none when nothing is selected.
    ''' </summary>
    Private Sub showRecipeDetails()
        ' With no current recipe, the filters use -1.
        Dim recipeId As Integer = -1
        If bsRecipes.Current IsNot Nothing Then
            ' bsRecipes is bound to a DataTable, so Current is a DataRowView. A current recipe 12
            ' gives the filter "RecipeID = 12" on both detail sources.
            recipeId = CInt(CType(bsRecipes.Current, DataRowView)("RecipeID"))
        End If
        bsIngredients.Filter = "RecipeID = " & recipeId
        bsNutrition.Filter = "RecipeID = " & recipeId
    End Sub

    Private Sub allowOnlyDigits_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrepMin.KeyPress, txtPrepMax.KeyPress
        ' The shared filter marks every key other than a digit or backspace as handled, so '.',
        ' '-' and '/' never reach the box.
        validator.ValidateAddRecipeFormInstance.textboxOnlyDigits(sender, e)
    End Sub

    Private Sub dgvRecipes_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgvRecipes.DataBindingComplete
        ' ids and the photo are not for reading in a list
        For Each name As String In New String() {"RecipeID", "AccountId", "Photo", "Directions"}
            ' Contains guards against columns the bound table does not have, so a missing column
            ' is skipped and nothing throws.
            If dgvRecipes.Columns.Contains(name) Then dgvRecipes.Columns(name).Visible = False
        Next
    End Sub

    Private Sub dgvDetails_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgvIngredients.DataBindingComplete, dgvNutrition.DataBindingComplete
        Dim grid As DataGridView = CType(sender, DataGridView)
        ' The two detail grids share one list of names. Each grid has only some of these columns,
        ' and the Contains check skips the others.
        For Each name As String In New String() {"RecipeIngredientID", "NutritionID", "RecipeID"}
            If grid.Columns.Contains(name) Then grid.Columns(name).Visible = False
        Next
    End Sub

    Private Sub btnExitForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitForm.Click
        Me.Close()
    End Sub
End Class
