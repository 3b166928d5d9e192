Imports EntitiesLayer

Public Class frmAddIngredientTypes

#Region "Constant and Variables"
    ''' <summary>
    ''' One service client is created with the form and used for every load and update call on this
    ''' screen.
    ''' </summary>
    Dim recipeService As New PresentationServiceReference.UserServicesClient
    ''' <summary>
    ''' Each table has its own flag, and each Update button calls the service only when its own flag
    ''' is set. A flag is cleared only after the service reports success.
    ''' </summary>
    Dim ingredientChange As Boolean = False
    Dim courseChange As Boolean = False
    Dim cuisineChange As Boolean = False
    Dim unitMeasurementChange As Boolean = False
    Dim foodTypeChange As Boolean = False
    Private formLoaded As Boolean = False
#End Region

    Private Sub frmAddIngredientTypes_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' This method will get a copy of the database and retrieve information.
        ' Calling the retrieve functions from the webservice to get a copy of the database to bind to the application
        RecipeHolderDatabaseDataSet.FoodTypes.Merge(recipeService.retrieveFoodTypes)
        ' Ingredients is loaded alongside the view because edits and deletions made in the view
        ' grid are applied to these rows by IngredientID.
        RecipeHolderDatabaseDataSet.Ingredients.Merge(recipeService.retrieveIngredients)
        RecipeHolderDatabaseDataSet.ViewIngredientsFoodTypes.Merge(recipeService.viewIngredientsFoodTypes)
        RecipeHolderDatabaseDataSet.Courses.Merge(recipeService.retrieveCourses)
        RecipeHolderDatabaseDataSet.UnitMeasurements.Merge(recipeService.retrieveUnitMeasurements)
        RecipeHolderDatabaseDataSet.CuisineTypes.Merge(recipeService.retrieveCuisines)

        ' Set only after the merges, because binding the merged rows can raise CellValueChanged on
        ' the ingredient grid. That handler checks this flag so that loading is not copied into
        ' the Ingredients table as user edits. Only the ingredient grid reads this flag.
        formLoaded = True
        ' Prevent the update from happening unless the table changes.
        btnUnitMeasurementUpdate.Enabled = False
        btnCourseTypeUpdate.Enabled = False
        btnIngredientUpdate.Enabled = False
        btnCuisineTypeUpdate.Enabled = False
        btnFoodTypeUpdate.Enabled = False

        ' The grids are filled by this point, so the "None" rows can be shaded. The match is exact
        ' and case-sensitive, the same test the edit and delete handlers use to protect these
        ' rows.
        For Each row As DataGridViewRow In dgvAddCourseType.Rows
            If CType(row.Cells("colName").Value, String) = "None" Then
                row.DefaultCellStyle.BackColor = Color.LightBlue
            End If
        Next
        
        For Each row As DataGridViewRow In dgvAddFoodType.Rows
            If CType(row.Cells("colFoodType").Value, String) = "None" Then
                row.DefaultCellStyle.BackColor = Color.LightBlue
            End If
        Next
        
        For Each row As DataGridViewRow In dgvCuisineType.Rows
            If CType(row.Cells("colCuisineName").Value, String) = "None" Then
                row.DefaultCellStyle.BackColor = Color.LightBlue
            End If
        Next

        For Each row As DataGridViewRow In dgvUnitMeasurement.Rows
            If CType(row.Cells("colUnitName").Value, String) = "None" Then
                row.DefaultCellStyle.BackColor = Color.LightBlue
            End If
        Next

    End Sub

#Region "Ingredient Events"

    Private Sub btnIngredientAdd_Click(sender As Object, e As EventArgs) Handles btnIngredientAdd.Click
        ' This method will add an ingredient to the system to be used by the user.
        Try
            Dim newIngredientsRow As RecipeHolderDatabaseDataSet.IngredientsRow
            newIngredientsRow = Me.RecipeHolderDatabaseDataSet.Ingredients.NewIngredientsRow
            ' SelectedValue comes from FoodTypeID, the ValueMember of the combo bound to the
            ' FoodTypes table.
            newIngredientsRow.FoodTypeID = CType(cboFoodType.SelectedValue, Integer)
            newIngredientsRow.Name = txtIngredientName.Text
            Me.RecipeHolderDatabaseDataSet.Ingredients.AddIngredientsRow(newIngredientsRow)

            ' A matching view row is added so the new ingredient appears in the grid with its food
            ' type name. The Ingredients row added above is the one that carries the new data.
            Dim newIngredientsFoodTypesRow As RecipeHolderDatabaseDataSet.ViewIngredientsFoodTypesRow
            newIngredientsFoodTypesRow = Me.RecipeHolderDatabaseDataSet.ViewIngredientsFoodTypes.NewViewIngredientsFoodTypesRow
            newIngredientsFoodTypesRow.FoodTypeID = CType(cboFoodType.SelectedValue, Integer)
            newIngredientsFoodTypesRow.FoodTypeName = cboFoodType.Text
            newIngredientsFoodTypesRow.IngredientName = txtIngredientName.Text
            Me.RecipeHolderDatabaseDataSet.ViewIngredientsFoodTypes.AddViewIngredientsFoodTypesRow(newIngredientsFoodTypesRow)
            ingredientChange = True
            ' Allow user to press update
            btnIngredientUpdate.Enabled = True
        Catch ex As Exception
            ' Any failure while building either row is shown to the user. A row already added
            ' before the failure stays in its table.
            MessageBox.Show(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' The grid shows ViewIngredientsFoodTypes, but the Ingredients table is what holds the
    ''' changes. An edit here is copied onto the Ingredients row with the same IngredientID, so both
    ''' tables must already be loaded.
    ''' </summary>
    Private Sub ViewIngredientsFoodTypesDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles ViewIngredientsFoodTypesDataGridView.CellValueChanged
        ' This method will allow the accessibility of the dgv starts altering the data.
        If formLoaded = True And ViewIngredientsFoodTypesDataGridView.IsCurrentCellDirty = True Then
            ' Create a new row to find the current ingredientID from the database
            Dim testIngredientsDataRow As RecipeHolderDatabaseDataSet.IngredientsRow = RecipeHolderDatabaseDataSet.Ingredients.FindByIngredientID(CType(ViewIngredientsFoodTypesDataGridView.CurrentRow.Cells("colIngredientID").Value, Integer))
            ' Make the updates to the db
            testIngredientsDataRow.Name = CType(ViewIngredientsFoodTypesDataGridView.CurrentRow.Cells("colIngredientName").Value, String)
            ' The food type column is hidden, so this normally writes back the row's existing
            ' FoodTypeID. Only the name is open to editing, because colFoodTypeName is read-only.
            testIngredientsDataRow.FoodTypeID = CType(ViewIngredientsFoodTypesDataGridView.CurrentRow.Cells("colFoodTypeID").Value, Integer)
            ingredientChange = True
            btnIngredientUpdate.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Removing the grid row only removes the view row. Marking the matching Ingredients row as
    ''' Deleted is what makes the deletion reach the service on Update.
    ''' </summary>
    Private Sub ViewIngredientsFoodTypesDataGridView_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles ViewIngredientsFoodTypesDataGridView.UserDeletingRow

        Dim testIngredientsDataRow As RecipeHolderDatabaseDataSet.IngredientsRow
        testIngredientsDataRow = RecipeHolderDatabaseDataSet.Ingredients.NewIngredientsRow
        ' Only set the testIngredientDataRow to the current row

        testIngredientsDataRow = RecipeHolderDatabaseDataSet.Ingredients.FindByIngredientID(CType(e.Row.Cells("colIngredientID").Value, Integer))

        ' Mark an existing row as deleted; a newly added row is simply removed from the table
        If testIngredientsDataRow.RowState <> DataRowState.Added Then
            ' Delete the row.
            testIngredientsDataRow.Delete()
            btnIngredientUpdate.Enabled = True
            ingredientChange = True
        Else
            testIngredientsDataRow.Delete()
        End If

    End Sub

    Private Sub btnIngredientUpdate_Click(sender As Object, e As EventArgs) Handles btnIngredientUpdate.Click
        ' This method will be used to the send changes to the service so that they can be replicated at the database level.

        Try
            If RecipeHolderDatabaseDataSet.Ingredients.HasErrors Or RecipeHolderDatabaseDataSet.HasChanges Then
            End If

            ' If there is changes then we want to update part of the database. This exists to preventing over calling the service, reducing
            ' the amount of times the server would have to make a connection.
            ' In the instance that the user click on update if a change has not occurred then there will not be a need to update.
            If ingredientChange = True Then
                ' The service returns whether the update was successful.
                ' If the value Is true it will display the message box to notify success, otherwise it will display that the table was not update.
                If recipeService.updateIngredients(RecipeHolderDatabaseDataSet) = True Then
                    ' If successful accepts the changes to the table.
                    RecipeHolderDatabaseDataSet.Ingredients.AcceptChanges()
                    ' Only the Ingredients table is accepted, even though the whole dataset went
                    ' to the service. Pending changes in the other tables stay marked for their
                    ' own Update buttons.
                    MessageBox.Show("Ingredients updated")
                    ' Set the ingredientChange back to false.
                    ingredientChange = False
                Else
                    ' On a false result the flag and the table's pending changes are kept, so
                    ' pressing Update again resends them.
                    MessageBox.Show("Ingredients Not Updated")
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

#End Region

#Region "Course Type Events"

    Private Sub btnCourseTypeAdd_Click(sender As Object, e As EventArgs) Handles btnCourseTypeAdd.Click
        ' This method will add a course type for the user to have access to.

        Dim newCourseDataRow As RecipeHolderDatabaseDataSet.CoursesRow
        newCourseDataRow = RecipeHolderDatabaseDataSet.Courses.NewCoursesRow
        ' The duplicate test compares against the names shown in the grid, exactly and
        ' case-sensitively, so "Soup" and "soup" are both allowed. Empty text is not rejected
        ' here, because CellValidating only covers edits made in the grid.
        For Each row As DataGridViewRow In dgvAddCourseType.Rows
            If CType(row.Cells("colName").Value, String) = txtCourseName.Text Then
                MessageBox.Show("Course already exist in the table", "Course Already Exists", MessageBoxButtons.OK)
                Exit Sub
            End If
        Next

        newCourseDataRow.Name = txtCourseName.Text
        ' The new row shows in the grid through the binding source, sorted by Name. It stays in
        ' the Added state until a successful update accepts it.
        RecipeHolderDatabaseDataSet.Courses.AddCoursesRow(newCourseDataRow)
        courseChange = True
        ' Allow user to press update
        btnCourseTypeUpdate.Enabled = True
        ' Clear the textbox after the course type is added
        txtCourseName.Text = ""
    End Sub

    Private Sub btnCourseTypeUpdate_Click(sender As Object, e As EventArgs) Handles btnCourseTypeUpdate.Click
        Try
            ' If there is changes then we want to update part of the database. This exists to preventing over calling the service, reducing
            ' the amount of times the server would have to make a connection.
            ' In the instance that the user click on update if a change has not occurred then there will not be a need to update.
            If courseChange = True Then
                ' The service returns whether the update was successful.
                ' If the value Is true it will display the message box to notify success, otherwise it will display that the table was not update.
                If recipeService.updateCourses(RecipeHolderDatabaseDataSet) = True Then
                    ' If successful accepts the changes to the table.
                    RecipeHolderDatabaseDataSet.Courses.AcceptChanges()
                    ' The button is disabled again only on success. After a failure it stays
                    ' enabled for a retry.
                    MessageBox.Show("Courses updated")
                    ' Set the courseChange back to false.
                    courseChange = False
                    ' Reset the button to be not available if the update happened
                    btnCourseTypeUpdate.Enabled = False
                Else
                    MessageBox.Show("Courses Not Updated")
                End If
            End If
        Catch ex As SqlClient.SqlException
            ' SQL errors are shown the same way as any other error, with the message text only.
            MessageBox.Show(ex.Message)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Edits to the "None" row are cancelled before they start. The grid has a single column, so
    ''' the whole row is locked.
    ''' </summary>
    Private Sub dgvAddCourseType_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles dgvAddCourseType.CellBeginEdit
        ' This method holds the constant value to not allow the change of none.
        If CType(dgvAddCourseType.CurrentRow.Cells("colName").Value, String) = "None" Then
            e.Cancel = True
        End If

    End Sub

    Private Sub dgvAddCourseType_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgvAddCourseType.CellValueChanged
        ' This method will allow the accessibility of the dgv starts altering the data.
        If dgvAddCourseType.IsCurrentCellDirty = True Then
            courseChange = True
            btnCourseTypeUpdate.Enabled = True
        End If
    End Sub

    Private Sub dgvAddCourseType_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles dgvAddCourseType.UserDeletingRow
        ' The current row is the one being deleted because the grid allows a single full-row
        ' selection. Deleting a bound row marks its Courses row as Deleted, which the next update
        ' sends.
        If CType(dgvAddCourseType.CurrentRow.Cells("colName").Value, String) = "None" Then
            e.Cancel = True
        Else
            courseChange = True
            btnCourseTypeUpdate.Enabled = True
        End If
    End Sub
#End Region

#Region "Food Type Events"

    Private Sub btnFoodTypeAdd_Click(sender As Object, e As EventArgs) Handles btnFoodTypeAdd.Click
        ' This method will add a food type for the user to have access to.

        Dim newFoodTypeDataRow As RecipeHolderDatabaseDataSet.FoodTypesRow
        newFoodTypeDataRow = RecipeHolderDatabaseDataSet.FoodTypes.NewFoodTypesRow
        For Each row As DataGridViewRow In dgvAddFoodType.Rows
            ' The same exact, case-sensitive name test as for courses. A new food type also
            ' appears at once in the ingredient food type combo, since both use the same binding
            ' source.
            If CType(row.Cells("colFoodType").Value, String) = txtFoodType.Text Then
                MessageBox.Show("Food Type already exist in the table", "Food Type Already Exists", MessageBoxButtons.OK)
                Exit Sub
            End If
        Next

        newFoodTypeDataRow.Name = txtFoodType.Text
        RecipeHolderDatabaseDataSet.FoodTypes.AddFoodTypesRow(newFoodTypeDataRow)
        foodTypeChange = True
        ' Allow user to press update
        btnFoodTypeUpdate.Enabled = True
        ' Clear the textbox after the food type is added
        txtFoodType.Text = ""
    End Sub

    Private Sub btnFoodTypeUpdate_Click(sender As Object, e As EventArgs) Handles btnFoodTypeUpdate.Click
        Try
            ' If there is changes then we want to update part of the database. This exists to preventing over calling the service, reducing
            ' the amount of times the server would have to make a connection.
            ' In the instance that the user click on update if a change has not occurred then there will not be a need to update.
            If foodTypeChange = True Then
                ' The service returns whether the update was successful.
                ' If the value Is true it will display the message box to notify success, otherwise it will display that the table was not update.
                If recipeService.updateFoodTypes(RecipeHolderDatabaseDataSet) = True Then
                    ' If successful accepts the changes to the table.
                    RecipeHolderDatabaseDataSet.FoodTypes.AcceptChanges()
                    MessageBox.Show("Food Type updated")
                    ' Set the foodTypeChange back to false.
                    foodTypeChange = False
                    ' Reset the button to be not available if the update happened
                    btnFoodTypeUpdate.Enabled = False
                Else
                    MessageBox.Show("Food Type Not Updated")
                End If
            End If
        Catch ex As SqlClient.SqlException
            MessageBox.Show(ex.Message)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub dgvAddFoodType_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles dgvAddFoodType.CellBeginEdit
        ' This method holds the constant value to not allow the change of none.
        If CType(dgvAddFoodType.CurrentRow.Cells("colFoodType").Value, String) = "None" Then
            e.Cancel = True
        End If
    End Sub

    Private Sub dgvAddFoodType_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgvAddFoodType.CellValueChanged
        ' This method will allow the accessibility of the dgv starts altering the data.
        If dgvAddFoodType.IsCurrentCellDirty = True Then
            foodTypeChange = True
            btnFoodTypeUpdate.Enabled = True
        End If
    End Sub

    Private Sub dgvAddFoodType_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles dgvAddFoodType.UserDeletingRow
        If CType(dgvAddFoodType.CurrentRow.Cells("colFoodType").Value, String) = "None" Then
            e.Cancel = True
        Else
            foodTypeChange = True
            btnFoodTypeUpdate.Enabled = True
        End If
    End Sub
#End Region

#Region "Cuisine Type Events"

    Private Sub btnCuisineTypeAdd_Click(sender As Object, e As EventArgs) Handles btnCuisineTypeAdd.Click
        ' This method will add a cuisine type for the user to have access to.
        Dim newCuisineDataRow As RecipeHolderDatabaseDataSet.CuisineTypesRow
        newCuisineDataRow = RecipeHolderDatabaseDataSet.CuisineTypes.NewCuisineTypesRow
        For Each row As DataGridViewRow In dgvCuisineType.Rows
            ' Unlike the course and food type checks, this calls ToString on the cell value, so
            ' every row must hold a non-null name. This handler has no Try block around it.
            If txtCuisineType.Text = row.Cells("colCuisineName").Value.ToString Then
                MessageBox.Show("Cuisine Type already exist", "Cuisine Type Already Exists", MessageBoxButtons.OK)
                Exit Sub
            End If
        Next

        newCuisineDataRow.Name = txtCuisineType.Text
        RecipeHolderDatabaseDataSet.CuisineTypes.AddCuisineTypesRow(newCuisineDataRow)
        cuisineChange = True
        ' Allow user to press update
        btnCuisineTypeUpdate.Enabled = True
        ' Clear the textbox after the cuisine type is added
        txtCuisineType.Text = ""
    End Sub

    Private Sub dgvCuisineType_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles dgvCuisineType.CellBeginEdit
        ' This method holds the constant value to not allow the change of none.
        If CType(dgvCuisineType.CurrentRow.Cells("colCuisineName").Value, String) = "None" Then
            e.Cancel = True
        End If
    End Sub

    Private Sub dgvCuisineType_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgvCuisineType.CellValueChanged
        ' This method will allow the accessibility of the dgv starts altering the data.
        If dgvCuisineType.IsCurrentCellDirty = True Then
            cuisineChange = True
            btnCuisineTypeUpdate.Enabled = True
        End If
    End Sub

    Private Sub dgvCuisineType_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles dgvCuisineType.UserDeletingRow
        ' The "None" cuisine row cannot be deleted. Any other deletion marks the table as changed
        ' and enables its Update button.
        If CType(dgvCuisineType.CurrentRow.Cells("colCuisineName").Value, String) = "None" Then
            e.Cancel = True
        Else
            cuisineChange = True
            btnCuisineTypeUpdate.Enabled = True
        End If
    End Sub
    Private Sub btnCuisineTypeUpdate_Click(sender As Object, e As EventArgs) Handles btnCuisineTypeUpdate.Click
        Try
            ' If there is changes then we want to update part of the database. This exists to preventing over calling the service, reducing
            ' the amount of times the server would have to make a connection.
            ' In the instance that the user click on update if a change has not occurred then there will not be a need to update.
            If cuisineChange = True Then
                ' The service returns whether the update was successful.
                ' If the value Is true it will display the message box to notify success, otherwise it will display that the table was not update.
                If recipeService.updateCuisines(RecipeHolderDatabaseDataSet) = True Then
                    ' If successful accepts the changes to the table.
                    RecipeHolderDatabaseDataSet.CuisineTypes.AcceptChanges()
                    MessageBox.Show("Cuisine Type updated")
                    ' Set the cuisineChange back to false.
                    cuisineChange = False
                    ' Reset the button to be not available if the update happened
                    btnCuisineTypeUpdate.Enabled = False
                Else
                    MessageBox.Show("Cuisine Type Not Updated")
                End If
            End If
        Catch ex As SqlClient.SqlException
            MessageBox.Show(ex.Message)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

#End Region

#Region "Unit Measurement Events"

    Private Sub btnUnitMeasurementAdd_Click(sender As Object, e As EventArgs) Handles btnUnitMeasurementAdd.Click
        ' This method will add a unit measurement for the user to have access to.
        Dim newUnitDataRow As RecipeHolderDatabaseDataSet.UnitMeasurementsRow
        newUnitDataRow = RecipeHolderDatabaseDataSet.UnitMeasurements.NewUnitMeasurementsRow
        For Each row As DataGridViewRow In dgvUnitMeasurement.Rows
            ' Every row must hold a non-null name here, for the same reason as the cuisine check.
            ' The comparison is exact and case-sensitive.
            If txtUnitMeasurement.Text = row.Cells("colUnitName").Value.ToString Then
                MessageBox.Show("Unit Measurement Type already exist")
                Exit Sub
            End If
        Next

        newUnitDataRow.Name = txtUnitMeasurement.Text
        RecipeHolderDatabaseDataSet.UnitMeasurements.AddUnitMeasurementsRow(newUnitDataRow)
        unitMeasurementChange = True
        ' Allow user to press update
        btnUnitMeasurementUpdate.Enabled = True
        ' Clear the textbox after the unit measurement is added
        txtUnitMeasurement.Text = ""
    End Sub

    Private Sub btnUnitMeasurementUpdate_Click(sender As Object, e As EventArgs) Handles btnUnitMeasurementUpdate.Click
        Try
            ' If there is changes then we want to update part of the database. This exists to preventing over calling the service, reducing
            ' the amount of times the server would have to make a connection.
            ' In the instance that the user click on update if a change has not occurred then there will not be a need to update.
            If unitMeasurementChange = True Then
                ' The service returns whether the update was successful.
                ' If the value Is true it will display the message box to notify success, otherwise it will display that the table was not update.
                If recipeService.updateUnitMeasurements(RecipeHolderDatabaseDataSet) = True Then
                    ' If successful accepts the changes to the table.
                    RecipeHolderDatabaseDataSet.UnitMeasurements.AcceptChanges()
                    MessageBox.Show("Unit Measurement updated")
                    ' Set the unitMeasurementChange back to false.
                    unitMeasurementChange = False
                    ' Reset the button to be not available if the update happened
                    btnUnitMeasurementUpdate.Enabled = False
                Else
                    MessageBox.Show("Unit Measurement Not Updated")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub dgvUnitMeasurement_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles dgvUnitMeasurement.CellBeginEdit
        ' This method holds the constant value to not allow the change of none.
        If CType(dgvUnitMeasurement.CurrentRow.Cells("colUnitName").Value, String) = "None" Then
            e.Cancel = True
        End If
    End Sub

    Private Sub dgvUnitMeasurement_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgvUnitMeasurement.CellValueChanged
        ' This method will allow the accessibility of the dgv starts altering the data.
        If dgvUnitMeasurement.IsCurrentCellDirty = True Then
            unitMeasurementChange = True
            btnUnitMeasurementUpdate.Enabled = True
        End If
    End Sub

    Private Sub dgvUnitMeasurement_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles dgvUnitMeasurement.UserDeletingRow
        ' The "None" unit row cannot be deleted. Other deletions are sent with the next unit
        ' update.
        If CType(dgvUnitMeasurement.CurrentRow.Cells("colUnitName").Value, String) = "None" Then
            e.Cancel = True
        Else
            unitMeasurementChange = True
            btnUnitMeasurementUpdate.Enabled = True
        End If
    End Sub
#End Region

    ''' <summary>
    ''' One handler serves all five grids. A committed cell may not be left empty, so Cancel keeps
    ''' the user in the cell. A value made only of spaces is not empty and still passes.
    ''' </summary>
    Public Sub dataGridView_CellValidating(sender As Object, _
       e As DataGridViewCellValidatingEventArgs) _
   Handles dgvCuisineType.CellValidating, _
           ViewIngredientsFoodTypesDataGridView.CellValidating, _
           dgvAddFoodType.CellValidating, _
           dgvAddCourseType.CellValidating, _
           dgvUnitMeasurement.CellValidating
        If String.IsNullOrEmpty(CStr(e.FormattedValue)) Then
            e.Cancel = True
        End If

    End Sub

End Class
