Imports System.IO
Imports System.Data.SqlClient
Imports EntitiesLayer
Imports System.Text.RegularExpressions

''' <summary>
''' Form for entering a recipe with its ingredients and optional nutrition facts. It sends
''' everything to the service in one DataSet.
''' </summary>
Public Class frmAddRecipe


    '                               *** CLASS SCOPE FIELDS ***

    Private comboIngredientChanged As Boolean = False           'User changed ingredient name box
    ''' <summary>
    ''' Accepts a whole number ("3"), a fraction ("1/2") or a whole number, one space and a fraction
    ''' ("1 1/2"). Decimals, signs and extra spaces fail. "1/0" and "0/0" also match, so the zero
    ''' cases are left to FractionToDecimal.
    ''' </summary>
    Private fractionsRegExpression As String = "^(\d+/\d+|\d+(\s\d+/\d+)?)$"
    Private validator As PresentationValidation = New PresentationValidation
    Private recipeService As New PresentationServiceReference.UserServicesClient
    ''' <summary>
    ''' Raised after an attempt to insert a new ingredient, with success or failure text.
    ''' </summary>
    Public Event UpdateStatus(ByVal statusString As String)

    ''' <summary>
    ''' The client is closed only if its channel is Opened. In any other state it is left as it is.
    ''' </summary>
    Private Sub frmAddRecipe_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        'closing the form will close the service on the presentation layer.

        If recipeService.State = ServiceModel.CommunicationState.Opened Then
            recipeService.Close()
        End If

    End Sub

    Private Sub frmAddRecipe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Disable Delete Button
        btnDelete.Enabled = False

        Try

            'Pupulate Ingredient type combo box with values from database
            With cbIngredientType
                .DataSource = recipeService.retrieveFoodTypes()
                .DisplayMember = "Name"
                .ValueMember = "FoodTypeID"
                ' Setting SelectedIndex to 0 throws if the service returns an empty list. Any
                ' failure in this Try skips the boxes and dialog settings that come after it.
                .SelectedIndex = 0
            End With

            'Pupulate Ingredientname combo box with values from database
            With cboIngredientName
                .DataSource = recipeService.retrieveIngredients()
                .DisplayMember = "Name"
                .ValueMember = "IngredientID"
                ' Binding and selecting fire the name box's change events, so
                ' comboIngredientChanged depends on the order in which those events run.
                .SelectedIndex = 0
            End With

            'Pupulate Cuisine Style combo box with values from database
            With cbCuisineStyle
                .DataSource = recipeService.retrieveCuisines()
                .DisplayMember = "Name"
                .ValueMember = "CuisineTypeID"
                .SelectedIndex = 0
            End With

            'Pupulate Course types combobox with database values
            With cbCourseType
                .DataSource = recipeService.retrieveCourses()
                .DisplayMember = "Name"
                .ValueMember = "CourseTypeID"
                .SelectedIndex = 0
            End With

            'Pupulate UnitMeasurement combo box with database values
            With cbUnitMeasurements
                .DataSource = recipeService.retrieveUnitMeasurements()
                .DisplayMember = "Name"
                .ValueMember = "UnitMeasurementID"
                .SelectedIndex = 0
            End With

            'Setting Open File Dialog Properties
            With OpenFileDialog1
                .AddExtension = True
                .CheckPathExists = True
                .CheckFileExists = True
                .Multiselect = False
                .Filter = "Bitmap (*.bmp)|*.bmp|" & _
                            "Jpeg (*.jpeg,*.jpg)|*.jpeg;*.jpg|" & _
                            "Icon (*.ico)|*.ico|" & _
                            "Gif (*.gif)|*.gif|" & _
                            "PNG (*.png)|*.png"
                ' Personal is the user's documents folder.
                .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
                .Title = "Open image files"
                .FilterIndex = 0
                ' Restores the process's current directory after the dialog closes.
                .RestoreDirectory = True
                .FileName = ""
            End With

            'Places focus in recipe name textbox
            txtRecipeName.Focus()

        Catch xEx As InvalidOperationException
            MessageBox.Show(xEx.Message)
        Catch xEx As FieldAccessException
            MessageBox.Show(xEx.Message)
        Catch sqlEx As SqlException
            MessageBox.Show(sqlEx.Message)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally


        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles btnCancel.Click

        'Cancel and close form

        Me.Close()

    End Sub


    ' *** CONTROL BROWSE PHOTO ***
    Private Sub btnBrowsePhoto_click(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) Handles btnBrowsePhoto.Click
        'Code to browse user computer to add recipe photo

        OpenFileDialog1.CheckPathExists = True
        OpenFileDialog1.CheckFileExists = True

        'Open file dialog and assigns selected file path String txtFilePath Textbox
        Try
            ' Both tests are evaluated, so FileName is read even after Cancel. Only an OK result
            ' with a non-empty name updates the photo.
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK And OpenFileDialog1.FileName.ToString() <> "" Then
                Dim fileString As String = OpenFileDialog1.FileName.ToString()

                'updating selected tile location and displaying in textbox as string
                txtFilePathPhoto.Text = fileString

                ' Execute function to resize image
                AutosizeImage(fileString, pbRecipePhoto, pSizeMode:=PictureBoxSizeMode.CenterImage)
            End If
        Catch ex As System.IO.FileNotFoundException
            MessageBox.Show(ex.ToString())
        Catch ex As System.IO.IOException
            MessageBox.Show(ex.ToString())
        Catch ex As Exception
            MessageBox.Show(ex.ToString())
        End Try

    End Sub

    'Tasks Add Button Executes
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        'Regular Expression for checking for fractions
        Dim regExp As New Regex(fractionsRegExpression)
        Dim isValidControls As Boolean = True
        Dim checkInsertIngredient As Boolean = False

        'Populates the data grid view will all the ingredients data.

        If Not regExp.IsMatch(txtIngredientAmount.Text) Then
            ErrorProviderAddRecipe.SetError(txtIngredientAmount, "Must enter a numeric value or a fraction value, no decimals.")
            isValidControls = False
        Else
            If txtIngredientAmount.Text.Contains("/") Then
                ' Fractions are validated by their decimal value, so "1 1/2" is checked as "1.5".
                ' Whole numbers are checked as typed.
                If validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipeIngredientAmount, FractionToDecimal(txtIngredientAmount.Text)) Then
                    ErrorProviderAddRecipe.SetError(txtIngredientAmount, "")
                Else
                    ErrorProviderAddRecipe.SetError(txtIngredientAmount, "Ingredient amount must be in fractional form or just numeric. Example 1/2")
                    isValidControls = False
                End If
            Else
                If validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipeIngredientAmount, txtIngredientAmount.Text) Then
                    ErrorProviderAddRecipe.SetError(txtIngredientAmount, "")
                Else
                    ErrorProviderAddRecipe.SetError(txtIngredientAmount, "Ingredient amount must be in fractional form or just numeric. Example 1/2")
                    isValidControls = False
                End If
            End If
        End If

        If validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.IngredientsName, cboIngredientName.Text) = True Then
            ErrorProviderAddRecipe.SetError(cboIngredientName, "")
        Else
            ErrorProviderAddRecipe.SetError(cboIngredientName, "Ingredient name must be between 1 and 50 characters.")
            isValidControls = False
        End If

        'Will not continue if any control is not valid.
        If isValidControls = False Then Exit Sub

        ' *** Checking for repeated Recipes ***
        If dgvIngredients.RowCount > 0 Then
            ' Names are compared exactly as displayed. The user is asked once for each matching
            ' row. Yes moves on to the next row, and No cancels the whole add.
            For Each ingredientRow As DataGridViewRow In dgvIngredients.Rows
                If CStr(ingredientRow.Cells("colIngredientName").Value) = cboIngredientName.Text Then
                    If MessageBox.Show("There is another ingredient with the same name. Would you still like to add it?", "Multiple Ingredient Insert", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                    Else
                        Exit Sub
                    End If
                End If
            Next
        End If

        'File the row and Enable Delete
        btnDelete.Enabled = True

        Dim ingredientExist As Boolean = recipeService.checkIngredientExist(cboIngredientName.Text)

        ' AndAlso keeps the database prompt from showing unless the name was typed rather than
        ' picked and checkIngredientExist found no match. A No answer, or an existing name, falls
        ' to the else branch.
        If comboIngredientChanged = True AndAlso ingredientExist = False AndAlso MessageBox.Show("Would you like to add this ingredient to the ingredient database?", "Add Ingredient", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
            ' A returned id of 0 or less is treated as a failed insert. In that case no row is
            ' added to the grid.
            Dim ingredientID As Integer = recipeService.insertIngredient(cboIngredientName.Text, CInt(cbIngredientType.SelectedValue))

            If ingredientID > 0 Then
                RaiseEvent UpdateStatus("Ingredient Inserted Sucessfully")
                ' The values are added by position, so this order must match the grid's column
                ' order: name, amount, unit, type, then the hidden IngredientId, UnitMeasurementId
                ' and IngredientTypeId. Save reads the cells back by column name, so reordering
                ' either side breaks the link.
                Dim newRow = {cboIngredientName.Text, txtIngredientAmount.Text, cbUnitMeasurements.Text, cbIngredientType.Text, _
                              ingredientID.ToString(), CStr(cbUnitMeasurements.SelectedValue), CStr(cbIngredientType.SelectedValue)}

                ' The amount is stored as typed, for example "1 1/2". It is converted to a decimal
                ' only at save time.
                dgvIngredients.Rows.Add(newRow)

                ' *** UPDATING INGREDIENT COMBO BOX ***
                With cboIngredientName
                    ' Rebinding loads the list with the new ingredient in it and fires the box's
                    ' change events. The flag is cleared afterwards so the reloaded text doesn't
                    ' count as typed input.
                    .DataSource = recipeService.retrieveIngredients()
                    .DisplayMember = "Name"
                    .ValueMember = "IngredientID"
                    .SelectedIndex = 0
                End With
                comboIngredientChanged = False
            Else
                RaiseEvent UpdateStatus("Ingredient was not inserted")
            End If


        Else
            ' The typed text is matched to its entry in the list, and the ingredient id comes from
            ' that entry's SelectedValue. A name that is not in the list adds no row.
            Dim nameIndex As Integer = cboIngredientName.FindStringExact(cboIngredientName.Text)
            If nameIndex < 0 Then
                MessageBox.Show("The ingredient is not in the ingredient list.")
                Exit Sub
            End If
            cboIngredientName.SelectedIndex = nameIndex
            Dim newRow = {cboIngredientName.Text, txtIngredientAmount.Text, cbUnitMeasurements.Text, cbIngredientType.Text, _
                          CStr(cboIngredientName.SelectedValue), CStr(cbUnitMeasurements.SelectedValue), CStr(cbIngredientType.SelectedValue)}

            dgvIngredients.Rows.Add(newRow)
        End If

        'Re-setting values for th enext entry
        txtIngredientAmount.Text = ""
        ' Resets the entry controls for the next ingredient. Each reset throws if its list is
        ' empty.
        cbIngredientType.SelectedIndex = 0
        cboIngredientName.SelectedIndex = 0
        cbUnitMeasurements.SelectedIndex = 0

    End Sub

    'Tasks Delete Button Executes
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        'When deleting a record the current row is deleted
        'When there is no rows, the delete button is disabled.

        If dgvIngredients.CurrentRow IsNot Nothing Then
            dgvIngredients.Rows.Remove(dgvIngredients.CurrentRow)
            ' The grid does not allow user deletes, so this button is the only way to remove rows.
            ' It is disabled again when the last row goes.
            If dgvIngredients.RowCount <= 0 Then btnDelete.Enabled = False
        End If

    End Sub

    'Tasks Save Button Executes
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Try
            ' Besides checking, validateRecipeData writes "0" or "0.0" into every empty optional
            ' box. That is why the CInt and CDbl reads below never see empty nutrition or
            ' preparation text. Cook time and temperature get no default, so they must already
            ' hold digits.
            Dim checkValidation As Boolean = validateRecipeData()

            ' And evaluates both sides, so validation still runs and shows its errors when the
            ' grid is empty. With no ingredient rows nothing is saved and no message is shown.
            If checkValidation = True And dgvIngredients.RowCount > 0 Then

                recipeData.Clear()
                Dim newRecipesDT As New RecipeHolderDatabaseDataSet.RecipesDataTable
                Dim newRecipeRow As RecipeHolderDatabaseDataSet.RecipesRow = recipeData.Recipes.NewRecipesRow()
                Dim newNutritionDetailsDT As New RecipeHolderDatabaseDataSet.NutritionDetailsDataTable
                Dim newNutritionDetailsRow As RecipeHolderDatabaseDataSet.NutritionDetailsRow = recipeData.NutritionDetails.NewNutritionDetailsRow
                Dim newIngredientDT As New RecipeHolderDatabaseDataSet.RecipeIngredientDataTable
                Dim newIngredientRow As RecipeHolderDatabaseDataSet.RecipeIngredientRow = recipeData.RecipeIngredient.NewRecipeIngredientRow

                ' *** WORKING WITH TABLE RECIPES ***

                ' *** Populating image from file into Photo field ***

                ' If Path is not valid then there is no photo on the database.
                If System.IO.File.Exists(txtFilePathPhoto.Text) Then

                    ' Create byte array for the length of the file
                    Dim imageBytes As Byte() = Nothing

                    ' Convert file into bytearray
                    Dim badImage As New FileInfo(txtFilePathPhoto.Text)
                    Dim intBadImageSize As Long = badImage.Length
                    ' The file is read whole into the Photo column. A file over Int32.MaxValue
                    ' bytes makes Convert.ToInt32 throw OverflowException, which the general catch
                    ' reports.
                    Dim streamImage As New FileStream(txtFilePathPhoto.Text, FileMode.Open, FileAccess.Read)
                    Dim breadImage As New BinaryReader(streamImage)
                    imageBytes = breadImage.ReadBytes(Convert.ToInt32(intBadImageSize))

                    ' Insert binarybyteStream into Photo
                    newRecipeRow.Photo = imageBytes

                    ' Closing the stream to prevent memory leak
                    streamImage.Dispose()
                Else
                    Dim imageBytes As Byte() = Nothing
                    newRecipeRow.Photo = imageBytes
                End If

                ' *** Populating textboxes into Recipe table
                With newRecipeRow
                    .Name = txtRecipeName.Text
                    ' CInt throws InvalidCastException on empty or non-numeric text. The catch
                    ' below reports it and nothing is sent.
                    .CookTime = CInt(txtCookTime.Text)
                    .PreparationTime = CInt(txtPreparationTime.Text)
                    .Directions = txtDirections.Text
                    .Temperature = CInt(txtTemperature.Text)

                    ' *** Populating combo boxes into Recipe table
                    .CourseTypeID = CInt(cbCourseType.SelectedValue)
                    .CuisineTypeID = CInt(cbCuisineStyle.SelectedValue)

                    ' *** Adding the signed-in account's id
                    .AccountId = modGlobals.CurrentAccountID
                End With

                ' *** Adding Row into DataTable
                recipeData.Recipes.Rows.Add(newRecipeRow)

                ' *** WORKING WITH TABLE NUTRITION DETAILS
                ' *** Populating TextBoxes into NutritionDetails table
                With newNutritionDetailsRow
                    .Calories = CDbl(txtCalories.Text)
                    .CaloriesFromFat = CDbl(txtCaloriesFromFay.Text)
                    .Cholesteral = CDbl(txtCholesteral.Text)
                    .DietaryFiber = CDbl(txtDietaryFiber.Text)
                    .SaturatedFat = CDbl(txtSaturatedFat.Text)
                    .TotalCarbohydrates = CDbl(txtTotalCarbohydrate.Text)
                    .TotalFat = CDbl(txtTotalFat.Text)
                    .TransFat = CDbl(txtTransFat.Text)
                    .Protein = CDbl(txtProtein.Text)
                    .Sodium = CDbl(txtSodium.Text)
                    .Sugar = CDbl(txtSugar.Text)
                    ' Vitamins, calcium and iron are stored as whole numbers. The other nutrition
                    ' values are Doubles.
                    .VitaminC = CInt(txtVitaminC.Text)
                    .VitaminA = CInt(txtVitaminA.Text)
                    .Iron = CInt(txtIron.Text)
                    .Calcium = CInt(txtCalcium.Text)
                    ' Links this row to the recipe by copying the RecipeID the recipe row holds
                    ' once it has been added to its table.
                    .RecipeID = newRecipeRow.RecipeID
                End With
                recipeData.NutritionDetails.Rows.Add(newNutritionDetailsRow)

                ' *** WORKING WITH TABLE INGREDIAENT AMOUNTS ***

                For Each ingredientrow As DataGridViewRow In dgvIngredients.Rows
                    newIngredientRow = recipeData.RecipeIngredient.NewRecipeIngredientRow
                    Dim amountString As String = CStr(ingredientrow.Cells("colIngredientAmount").Value)
                    ' Whole-number amounts pass through unchanged and fractions become decimal
                    ' text, for example "3/4" becomes "0.75". An improper fraction becomes error
                    ' text and makes CDec below throw.
                    If amountString IsNot Nothing AndAlso amountString.Contains("/") Then amountString = FractionToDecimal(amountString)
                    With newIngredientRow

                        ' *** Populating TextBoxes into NutritionDetails table
                        .RecipeID = newRecipeRow.RecipeID
                        ' Ids are read back from the hidden columns by name. This row goes into
                        ' the same DataSet as the recipe, so one saveRecipe call carries all three
                        ' tables.
                        .IngredientID = CInt(ingredientrow.Cells("colIngredientId").Value)
                        .UnitMeasurementID = CInt(ingredientrow.Cells("colUnitMeasurementId").Value)
                        .IngredientAmount = CDec(amountString)
                    End With
                    recipeData.RecipeIngredient.Rows.Add(newIngredientRow)
                Next

                'Checking for errors
                If recipeData.HasErrors Then
                    For Each aRecipeRow As RecipeHolderDatabaseDataSet.RecipesRow In recipeData.Recipes.Rows
                        Console.WriteLine(aRecipeRow.RowError)
                    Next
                Else

                    'I am checking for changes, in my data to prevent and update traffic.
                    If recipeData.HasChanges() Then
                        'Calling method in my service to save new recipe.
                        recipeService.saveRecipe(recipeData)
                    End If
                End If

            End If

        Catch xEx As DataException
            ' Each catch only shows the message. Rows already added to recipeData before the
            ' failure stay in it until the next Save clears it.
            MessageBox.Show(xEx.Message)
        Catch sqlEx As SqlException
            MessageBox.Show(sqlEx.Message)
        Catch xEx As InvalidCastException
            MessageBox.Show(xEx.Message)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

        End Try

    End Sub

    'Tasks View Button Executes
    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click

        'Checks the path of the picture in the textbox are valid. 
        'If valid, displays the picture in the picturebox.

        If System.IO.File.Exists(txtFilePathPhoto.Text) Then
            ErrorProviderAddRecipe.SetError(txtFilePathPhoto, "")
            AutosizeImage(txtFilePathPhoto.Text, pbRecipePhoto, pSizeMode:=PictureBoxSizeMode.CenterImage)
        Else
            ErrorProviderAddRecipe.SetError(txtFilePathPhoto, "File path is not valid.")
        End If


    End Sub

    Private Sub cboIngredientName_SelectedIndexChanged(ByVal sender As System.Object, _
                                                        ByVal e As System.EventArgs) Handles cboIngredientName.SelectedIndexChanged

        ' Picking an entry from the list counts as an existing ingredient.
        comboIngredientChanged = False

    End Sub

    Private Sub cboIngredientName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIngredientName.TextChanged
        ' Any text change marks the name as possibly new. btnAdd then asks the service whether it
        ' exists.
        comboIngredientChanged = True
    End Sub

    ''' <summary>
    ''' Shared filter for every numeric box. The ingredient amount has its own handler because it
    ''' must also allow fraction input.
    ''' </summary>
    Private Sub allowOnlyDigits_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCalcium.KeyPress, txtCaloriesFromFay.KeyPress, txtCalories.KeyPress, txtCholesteral.KeyPress, txtCookTime.KeyPress, txtDietaryFiber.KeyPress, txtIron.KeyPress, txtPreparationTime.KeyPress, txtProtein.KeyPress, txtSaturatedFat.KeyPress, txtSodium.KeyPress, txtSugar.KeyPress, txtTemperature.KeyPress, txtTotalCarbohydrate.KeyPress, txtTotalFat.KeyPress, txtTransFat.KeyPress, txtVitaminA.KeyPress, txtVitaminC.KeyPress

        validator.ValidateAddRecipeFormInstance.textboxOnlyDigits(sender, e)

    End Sub

    Private Sub txtIngredientAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtIngredientAmount.KeyPress

        validator.ValidateAddRecipeFormInstance.validateIngredientAmount(sender, e)

    End Sub

    ''' <summary>
    ''' Scale example: a 1200x600 image in a 291x104 box gives rDivW 4.12 and rDivH 5.77. The larger
    ''' ratio, 5.77, is used, giving a 208x104 thumbnail. Images that already fit are copied at
    ''' their own size and are not enlarged.
    ''' </summary>
    Public Sub AutosizeImage(ByVal imagePath As String, ByVal picBox As PictureBox, Optional ByVal pSizeMode As PictureBoxSizeMode = _
                             PictureBoxSizeMode.CenterImage)
        'This function accepts a string filepath to an image to be loaded, a picturebox to load it into, and a sizemode and proportionally 
        'resizes an image to fit inside a picturebox. Note that this version will also enlarge a picture or icon to fit an especially large picbox.

        Dim imgLoad As Bitmap = Nothing 'This will handle the initial loading of the image, used to find it's dimensions
        Dim imgThumb As Bitmap 'Thumbnail image, the important part of this sub. The new image is loaded onto this, resized
        Dim grThumb As Graphics 'Graphics handle, used to write the thumbnail image

        Dim rDiv As Double 'Holds the division ratio between the image and the picbox.
        Dim rDivH As Double ' ""
        Dim rDivW As Double ' ""

        Try
            ' The box is cleared first, so it stays empty if loading fails.
            Dim oldImage As Image = picBox.Image
            picBox.Image = Nothing 'Clear any existing image in the box
            If oldImage IsNot Nothing Then oldImage.Dispose()
            picBox.SizeMode = pSizeMode

            If System.IO.File.Exists(imagePath) Then 'A little error handling

                ' Image.FromFile keeps the file locked until the image is disposed. A file that is
                ' not a valid image throws OutOfMemoryException, which the general catch reports.
                imgLoad = Image.FromFile(imagePath) 'Load the unaltered image to get its original dimensions

                rDivW = imgLoad.Width / picBox.Width 'Find ratio of image to box
                rDivH = imgLoad.Height / picBox.Height ' ""

                If rDivW > 1 Or rDivH > 1 Then 'If the image is larger
                    ' Dividing by the larger ratio makes both sides fit inside the box while
                    ' keeping the aspect ratio.
                    If rDivW > rDivH Then 'Hold the larger ratio 
                        rDiv = rDivW
                    Else
                        rDiv = rDivH
                    End If

                    'This performs repeatedly Images wider than the picbox will have their width in the preview set 
                    ' to the picbox's width and their height will be resized proportionally. The same goes for images taller 
                    'than the picbox

                    imgThumb = New Bitmap(CInt(imgLoad.Width / rDiv), CInt(imgLoad.Height / rDiv)) 'Set thumbnail's dimension dependent on the ratio
                    imgThumb.SetResolution(imgLoad.HorizontalResolution, imgLoad.VerticalResolution)
                    grThumb = Graphics.FromImage(imgThumb) 'Create Graphics handle to write onto the thumbnail
                    grThumb.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic 'Set interpolation to the high 
                    'quality bicubic form

                    'The actual drawing of the thumbnail. The range given is stretched from the image to the thumbnail.
                    grThumb.DrawImage(imgLoad, New Rectangle(0, 0, imgLoad.Width / rDiv, imgLoad.Height / rDiv), 0, 0, imgLoad.Width, imgLoad.Height, _
                                      GraphicsUnit.Pixel)

                    grThumb.Dispose()
                Else 'If the image is smaller or equal to the picbox

                    'set thumbnail dimensions to the same dimensions of the image
                    imgThumb = New Bitmap(imgLoad.Width, imgLoad.Height)
                    imgThumb.SetResolution(imgLoad.HorizontalResolution, imgLoad.VerticalResolution)
                    grThumb = Graphics.FromImage(imgThumb)
                    grThumb.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

                    'Draw the original image onto the thumbnail at full size
                    grThumb.DrawImage(imgLoad, New Rectangle(0, 0, imgLoad.Width, imgLoad.Height), 0, 0, imgLoad.Width, imgLoad.Height, GraphicsUnit.Pixel)

                    grThumb.Dispose()
                End If


                ' Only the thumbnail copy is kept in the box.
                picBox.Image = imgThumb 'The display image is set
            Else
                'The file doesn't exist, so the box stays empty.
                picBox.Image = Nothing
            End If


        Catch ex As System.IO.DirectoryNotFoundException
            MessageBox.Show(ex.ToString())
        Catch ex As System.IO.FileNotFoundException
            MessageBox.Show(ex.ToString())
        Catch ex As System.IO.IOException
            MsgBox(ex.ToString())
        Catch ex As Exception
            MsgBox(ex.ToString())
        Finally
            ' Disposing the loaded image releases the file lock, also when loading fails.
            If imgLoad IsNot Nothing Then imgLoad.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Finds a fraction by stepping the numerator up while the result is too small and the
    ''' denominator up while it is too large. Example 0.75: 1/1, 1/2, 2/2, 2/3, 3/3, 3/4 stops. Zero
    ''' returns "0/1", and 2 returns "2/1".
    ''' </summary>
    Public Function decimalToFractionc(ByVal dblDecimal As Double) As String
        'This functions accepts a decimal value and returns the fraction that equates to it.
        'This was challenging. Approximation seemed the most accurate way.

        'Starting point for our approximation. A rough estimate of the accuracy of the fraction
        Dim dblNumericError As Double = 0.1

        Dim decimalString As String
        decimalString = dblDecimal.ToString

        'Will return the fraction as a string
        Dim strFraction As String

        'Checking for the accuracy of the decimal as compared to the original value
        'E.g .125 is more accurate than .1

        For i As Integer = 0 To decimalString.Length - 1

            If decimalString.Substring(i, 1) = "." Then
                ' The tolerance is one tenth of the last shown decimal place. "0.75" has the point
                ' at index 1 of 4 characters, so the tolerance is 1/10^3 = 0.001. Input without a
                ' point keeps 0.1.
                dblNumericError = 1 / Math.Pow(10, decimalString.Length - i) '1/ 10 to decimalString.length - i
                Exit For
            End If
        Next


        'No whole numbers will be counted in the fraction. E.g. 1 1/2 is invalid for these purposes
        Dim intNumerator As Integer = 0
        Dim intDenominator As Integer = 1
        Dim intDivisor As Integer = 1
        'The divisor is used for making negative fractions.


        'initializing objects for fraction equality
        Dim result As Double

        ' A negative value steps the numerator downward while the denominator stays positive.
        If dblDecimal < 0 Then intDivisor = -1

        'encloses whole fraction process in preparation for a decimal conversion
        Do While Math.Abs(result - dblDecimal) > dblNumericError
            'Multiplying the answer by the denominator for additional accuracy, after a certain limit
            If Math.Abs(result) > Math.Abs(dblDecimal) Then
                intDenominator += 1
            Else : intNumerator += intDivisor 'Keep adding the divisor as an abstract numerator
            End If
            result = intNumerator / intDenominator
        Loop

        strFraction = intNumerator.ToString & "/" & intDenominator.ToString

        Return strFraction

    End Function

    ''' <summary>
    ''' Converts "a/b" or "w a/b" to decimal text, for example "1 1/2" becomes "1.5" and "3/4"
    ''' becomes "0.75". The input must contain "/". Without it the Substring below gets a length of
    ''' -1 and throws.
    ''' </summary>
    Public Function FractionToDecimal(ByVal frac As String) As String

        'This Function Accepts a string fraction and returns it's decimal equivalent

        Dim decimalFloat As String = "0" ''this will hold our decimal equivalent
        'Initializing Values
        Dim numerator As Decimal = 0
        Dim divisor As Decimal = 0
        Dim whole As Decimal = 0

        'Separate whole number, if present, from fraction
        If frac.IndexOf("/") <> -1 Then
            If frac.IndexOf(" ") <> -1 Then
                whole = CDec(frac.Substring(0, frac.IndexOf(" ")))
                ' The slice keeps the leading space (" 1/2"), which CDec accepts when it parses
                ' the numerator.
                frac = frac.Substring(frac.IndexOf(" "))
            End If
        End If

        'Separate Numerator and Divisor
        numerator = CDec(frac.Substring(0, frac.IndexOf("/")))
        divisor = CDec(frac.Substring(frac.IndexOf("/") + 1))

        'Check for fraction error
        If numerator > divisor OrElse divisor = 0 Then
            ' An improper fraction such as "3/2", or a zero denominator such as "1/0", returns
            ' this text instead of a number. A caller that parses the result with CDec then throws
            ' InvalidCastException. "2/2" passes and gives 1.
            Return "Error Please Check Fraction"
        End If

        'Add whole number to fraction
        Dim total As Decimal = whole + (numerator / divisor)
        ' ToString uses the current culture, the same one CDec uses when the amount is read back
        ' at save.
        decimalFloat = total.ToString

        'Returning value
        Return decimalFloat

    End Function

    ''' <summary>
    ''' Checks every field, so all errors are shown at once. Returns False if any field failed.
    ''' Empty optional fields pass and are filled with zero text as a side effect.
    ''' </summary>
    Public Function validateRecipeData() As Boolean

        ' One shared message for every optional nutrition field.
        Dim onlyPositive As String = "Not required. Must be between 0 - 999999."
        Dim isControlValid As Boolean = True
        Dim isValid As Boolean = False

        ' ***** Recipe Name *****
        isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipeName, txtRecipeName.Text)
        If isValid = True Then
            ErrorProviderAddRecipe.SetError(txtRecipeName, "")
        Else
            ErrorProviderAddRecipe.SetError(txtRecipeName, "Recipe name must be between 1 and 50 characters.")
            isControlValid = False
        End If

        ' ***** Cook Time *****
        isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipeCookTime, txtCookTime.Text)
        If isValid = True Then
            ErrorProviderAddRecipe.SetError(txtCookTime, "")
        Else
            ErrorProviderAddRecipe.SetError(txtCookTime, "Cook time must be between 0 and 100000 minutes.")
            isControlValid = False
        End If

        ' ***** Preparation Time *****
        If String.IsNullOrEmpty(txtPreparationTime.Text) Then
            ErrorProviderAddRecipe.SetError(txtPreparationTime, "")
            ' The default is written back into the box, so the user sees 0 and save can parse it.
            txtPreparationTime.Text = "0"
        Else
            isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipePreparation, txtPreparationTime.Text, False)
            If isValid = True Then
                ErrorProviderAddRecipe.SetError(txtPreparationTime, "")
            Else
                ErrorProviderAddRecipe.SetError(txtPreparationTime, "Preparation time must be between 0 and 100000 minutes.")
                isControlValid = False
            End If
        End If

        ' ***** Temperature ***** 
        isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipeTemperature, txtTemperature.Text)
        If isValid = True Then
            ErrorProviderAddRecipe.SetError(txtTemperature, "")
        Else
            ErrorProviderAddRecipe.SetError(txtTemperature, "Temperature must be between 0 and 2000 degrees.")
            isControlValid = False
        End If


        ' ***** Directions *****
        isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipeDirections, txtDirections.Text)
        If isValid = True Then
            ErrorProviderAddRecipe.SetError(txtDirections, "")
        Else
            ErrorProviderAddRecipe.SetError(txtDirections, "Directions must be between 1 and 3000 characters.")
            isControlValid = False
        End If

        'Photo
        isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.RecipePhoto, txtFilePathPhoto.Text, False)
        If isValid = True Then
            ErrorProviderAddRecipe.SetError(txtFilePathPhoto, "")
        Else
            isControlValid = False
            ErrorProviderAddRecipe.SetError(txtFilePathPhoto, "Recipe photo needs a valid file path but is not required.")
        End If

        'CourseType
        isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.CourseTypesName, cbCourseType.Text)
        If isValid = True Then
            ErrorProviderAddRecipe.SetError(cbCourseType, "")
        Else
            ErrorProviderAddRecipe.SetError(cbCourseType, "Course Type must be between 1 and 50 characters.")
            isControlValid = False
        End If

        'Cuisine Style
        isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.CuisineTypesName, cbCuisineStyle.Text)
        If isValid = True Then
            ErrorProviderAddRecipe.SetError(cbCuisineStyle, "")
        Else
            ErrorProviderAddRecipe.SetError(cbCuisineStyle, "Cuisine style must be between 1 and 50 characters.")
            isControlValid = False
        End If

        ' ***************************************************
        '               Validate Nutrition Section
        ' ***************************************************

        ' ******** Calories *********
        If String.IsNullOrEmpty(txtCalories.Text) Then
            ErrorProviderAddRecipe.SetError(txtCalories, "")
            ' The default "0.0" is parsed later with CDbl.
            txtCalories.Text = "0.0"
        Else
            isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.NutritionCalories, txtCalories.Text, False)
            If isValid = True Then
                ErrorProviderAddRecipe.SetError(txtCalories, "")
            Else
                isControlValid = False
                ErrorProviderAddRecipe.SetError(txtCalories, onlyPositive)
            End If
        End If

        ' ******** Calories From Fat *********
        If String.IsNullOrEmpty(txtCaloriesFromFay.Text) Then
            ErrorProviderAddRecipe.SetError(txtCaloriesFromFay, "")
            txtCaloriesFromFay.Text = "0.0"
        Else
            isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.NutritionCaloriesFromFat, txtCaloriesFromFay.Text, False)
            If isValid = True Then
                ErrorProviderAddRecipe.SetError(txtCaloriesFromFay, "")
            Else
                isControlValid = False
                ErrorProviderAddRecipe.SetError(txtCaloriesFromFay, onlyPositive)
            End If
        End If

        ' ******** Total Fat *********
        If String.IsNullOrEmpty(txtTotalFat.Text) Then
            ErrorProviderAddRecipe.SetError(txtTotalFat, "")
            txtTotalFat.Text = "0.0"
        Else
            isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.NutritionTotalFat, txtTotalFat.Text, False)
            If isValid = True Then
                ErrorProviderAddRecipe.SetError(txtTotalFat, "")
            Else
                isControlValid = False
                ErrorProviderAddRecipe.SetError(txtTotalFat, onlyPositive)
            End If
        End If

        ' ******** Saturated Fat *********
        If String.IsNullOrEmpty(txtSaturatedFat.Text) Then
            ErrorProviderAddRecipe.SetError(txtSaturatedFat, "")
            txtSaturatedFat.Text = "0.0"
        Else
            isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.NutritionSaturatedFat, txtSaturatedFat.Text, False)
            If isValid = True Then
                ErrorProviderAddRecipe.SetError(txtSaturatedFat, "")
            Else
                isControlValid = False
                ErrorProviderAddRecipe.SetError(txtSaturatedFat, onlyPositive)
            End If
        End If

        ' ******** Trans Fat *********
        If String.IsNullOrEmpty(txtTransFat.Text) Then
            ErrorProviderAddRecipe.SetError(txtTransFat, "")
            txtTransFat.Text = "0.0"
        Else
            isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.NutritionTransFat, txtTransFat.Text, False)
            If isValid = True Then
                ErrorProviderAddRecipe.SetError(txtTransFat, "")
            Else
                isControlValid = False
                ErrorProviderAddRecipe.SetError(txtTransFat, onlyPositive)
            End If
        End If

        ' ******** Cholesteral *********
        If String.IsNullOrEmpty(txtCholesteral.Text) Then
            ErrorProviderAddRecipe.SetError(txtCholesteral, "")
            txtCholesteral.Text = "0.0"
        Else
            isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.NutritionCholesteral, txtCholesteral.Text, False)
            If isValid = True Then
                ErrorProviderAddRecipe.SetError(txtCholesteral, "")
            Else
                isControlValid = False
                ErrorProviderAddRecipe.SetError(txtCholesteral, onlyPositive)
            End If
        End If

        ' ******** Sodium *********
        If String.IsNullOrEmpty(txtSodium.Text) Then
            ErrorProviderAddRecipe.SetError(txtSodium, "")
            txtSodium.Text = "0.0"
        Else
            isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.NutritionSodium, txtSodium.Text, False)
            If isValid = True Then
                ErrorProviderAddRecipe.SetError(txtSodium, "")
            Else
                isControlValid = False
                ErrorProviderAddRecipe.SetError(txtSodium, onlyPositive)
            End If
        End If

        ' ******** Total Carbohydratrs *********
        If String.IsNullOrEmpty(txtTotalCarbohydrate.Text) Then
            ErrorProviderAddRecipe.SetError(txtTotalCarbohydrate, "")
            txtTotalCarbohydrate.Text = "0.0"
        Else
            isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.NutritionTotalCarbohydrates, txtTotalCarbohydrate.Text, False)
            If isValid = True Then
                ErrorProviderAddRecipe.SetError(txtTotalCarbohydrate, "")
            Else
                isControlValid = False
                ErrorProviderAddRecipe.SetError(txtTotalCarbohydrate, onlyPositive)
            End If
        End If

        ' ******** Dietary Fiber *********
        If String.IsNullOrEmpty(txtDietaryFiber.Text) Then
            ErrorProviderAddRecipe.SetError(txtDietaryFiber, "")
            txtDietaryFiber.Text = "0.0"
        Else
            isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.NutritionDietaryFiber, txtDietaryFiber.Text, False)
            If isValid = True Then
                ErrorProviderAddRecipe.SetError(txtDietaryFiber, "")
            Else
                isControlValid = False
                ErrorProviderAddRecipe.SetError(txtDietaryFiber, onlyPositive)
            End If
        End If

        ' ******** Sugar *********
        If String.IsNullOrEmpty(txtSugar.Text) Then
            ErrorProviderAddRecipe.SetError(txtSugar, "")
            txtSugar.Text = "0.0"
        Else
            isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.NutritionSugar, txtSugar.Text, False)
            If isValid = True Then
                ErrorProviderAddRecipe.SetError(txtSugar, "")
            Else
                isControlValid = False
                ErrorProviderAddRecipe.SetError(txtSugar, onlyPositive)
            End If
        End If

        ' ******** Protein *********
        If String.IsNullOrEmpty(txtProtein.Text) Then
            ErrorProviderAddRecipe.SetError(txtProtein, "")
            txtProtein.Text = "0.0"
        Else
            isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.NutritionProtein, txtProtein.Text, False)
            If isValid = True Then
                ErrorProviderAddRecipe.SetError(txtProtein, "")
            Else
                isControlValid = False
                ErrorProviderAddRecipe.SetError(txtProtein, onlyPositive)
            End If
        End If

        ' ******** Vitamin A *********
        If String.IsNullOrEmpty(txtVitaminA.Text) Then
            ErrorProviderAddRecipe.SetError(txtVitaminA, "")
            ' A whole-number default, matching the CInt reads at save.
            txtVitaminA.Text = "0"
        Else
            isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.NutritionVitaminA, txtVitaminA.Text, False)
            If isValid = True Then
                ErrorProviderAddRecipe.SetError(txtVitaminA, "")
            Else
                isControlValid = False
                ErrorProviderAddRecipe.SetError(txtVitaminA, onlyPositive)
            End If
        End If

        ' ******** Vitamin C *********
        If String.IsNullOrEmpty(txtVitaminC.Text) Then
            ErrorProviderAddRecipe.SetError(txtVitaminC, "")
            txtVitaminC.Text = "0"
        Else
            isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.NutritionVitaminC, txtVitaminC.Text, False)
            If isValid = True Then
                ErrorProviderAddRecipe.SetError(txtVitaminC, "")
            Else
                isControlValid = False
                ErrorProviderAddRecipe.SetError(txtVitaminC, onlyPositive)
            End If
        End If

        ' ******** Calcium *********
        If String.IsNullOrEmpty(txtCalcium.Text) Then
            ErrorProviderAddRecipe.SetError(txtCalcium, "")
            txtCalcium.Text = "0"
        Else
            isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.NutritionCalcium, txtCalcium.Text, False)
            If isValid = True Then
                ErrorProviderAddRecipe.SetError(txtCalcium, "")
            Else
                isControlValid = False
                ErrorProviderAddRecipe.SetError(txtCalcium, onlyPositive)
            End If
        End If

        ' ******** Iron *********
        If String.IsNullOrEmpty(txtIron.Text) Then
            ErrorProviderAddRecipe.SetError(txtIron, "")
            txtIron.Text = "0"
        Else
            isValid = validator.ValidateAddRecipeFormInstance.validateRecipeData(PresentationValidation.ValidateAddRecipeForm.FieldNames.NutritionIron, txtIron.Text, False)
            If isValid = True Then
                ErrorProviderAddRecipe.SetError(txtIron, "")
            Else
                isControlValid = False
                ErrorProviderAddRecipe.SetError(txtIron, onlyPositive)
            End If
        End If

        Return isControlValid

    End Function

End Class
