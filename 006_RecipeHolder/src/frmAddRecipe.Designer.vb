<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddRecipe
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim lblCalories As System.Windows.Forms.Label
        Dim lblCaloriesFromFat As System.Windows.Forms.Label
        Dim lblTotalFat As System.Windows.Forms.Label
        Dim lblSaturatedFat As System.Windows.Forms.Label
        Dim lblTransFat As System.Windows.Forms.Label
        Dim lblCholesteral As System.Windows.Forms.Label
        Dim lblSodium As System.Windows.Forms.Label
        Dim lblTotalCarbohydrate As System.Windows.Forms.Label
        Dim lblDietaryFiber As System.Windows.Forms.Label
        Dim lblSugar As System.Windows.Forms.Label
        Dim lblProtein As System.Windows.Forms.Label
        Dim lblVitaminA As System.Windows.Forms.Label
        Dim lblVitaminC As System.Windows.Forms.Label
        Dim lblCalcium As System.Windows.Forms.Label
        Dim lblIron As System.Windows.Forms.Label
        Dim lblRecipeName As System.Windows.Forms.Label
        Dim lblCookTime As System.Windows.Forms.Label
        Dim lblPreparationTime As System.Windows.Forms.Label
        Dim lblTemperature As System.Windows.Forms.Label
        Dim lblCuisineStyle As System.Windows.Forms.Label
        Dim txtCourseType As System.Windows.Forms.Label
        Dim lblDirections As System.Windows.Forms.Label
        Dim lblPhoto As System.Windows.Forms.Label
        Me.ErrorProviderAddRecipe = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.grbAddIngredient = New System.Windows.Forms.GroupBox
        Me.lblIngredientName = New System.Windows.Forms.Label
        Me.cboIngredientName = New System.Windows.Forms.ComboBox
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.cbUnitMeasurements = New System.Windows.Forms.ComboBox
        Me.dgvIngredients = New System.Windows.Forms.DataGridView
        Me.colIngredientName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colIngredientAmount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colUnitMeasurement = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colIngredientType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colIngredientId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colUnitMeasurementId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colIngredientTypeId = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblIngredientType = New System.Windows.Forms.Label
        Me.lblIngredientAmount = New System.Windows.Forms.Label
        Me.txtIngredientAmount = New System.Windows.Forms.TextBox
        Me.cbIngredientType = New System.Windows.Forms.ComboBox
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.grpNutritionInformation = New System.Windows.Forms.GroupBox
        Me.txtCalories = New System.Windows.Forms.TextBox
        Me.txtCaloriesFromFay = New System.Windows.Forms.TextBox
        Me.txtTotalFat = New System.Windows.Forms.TextBox
        Me.txtSaturatedFat = New System.Windows.Forms.TextBox
        Me.txtTransFat = New System.Windows.Forms.TextBox
        Me.txtCholesteral = New System.Windows.Forms.TextBox
        Me.txtSodium = New System.Windows.Forms.TextBox
        Me.txtTotalCarbohydrate = New System.Windows.Forms.TextBox
        Me.txtDietaryFiber = New System.Windows.Forms.TextBox
        Me.txtSugar = New System.Windows.Forms.TextBox
        Me.txtProtein = New System.Windows.Forms.TextBox
        Me.txtVitaminA = New System.Windows.Forms.TextBox
        Me.txtVitaminC = New System.Windows.Forms.TextBox
        Me.txtCalcium = New System.Windows.Forms.TextBox
        Me.txtIron = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.grpMainRecipe = New System.Windows.Forms.GroupBox
        Me.btnView = New System.Windows.Forms.Button
        Me.pbRecipePhoto = New System.Windows.Forms.PictureBox
        Me.txtRecipeName = New System.Windows.Forms.TextBox
        Me.txtCookTime = New System.Windows.Forms.TextBox
        Me.txtPreparationTime = New System.Windows.Forms.TextBox
        Me.txtTemperature = New System.Windows.Forms.TextBox
        Me.cbCuisineStyle = New System.Windows.Forms.ComboBox
        Me.cbCourseType = New System.Windows.Forms.ComboBox
        Me.btnBrowsePhoto = New System.Windows.Forms.Button
        Me.txtDirections = New System.Windows.Forms.TextBox
        Me.txtFilePathPhoto = New System.Windows.Forms.TextBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnClearAll = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.recipeData = New EntitiesLayer.RecipeHolderDatabaseDataSet
        lblCalories = New System.Windows.Forms.Label
        lblCaloriesFromFat = New System.Windows.Forms.Label
        lblTotalFat = New System.Windows.Forms.Label
        lblSaturatedFat = New System.Windows.Forms.Label
        lblTransFat = New System.Windows.Forms.Label
        lblCholesteral = New System.Windows.Forms.Label
        lblSodium = New System.Windows.Forms.Label
        lblTotalCarbohydrate = New System.Windows.Forms.Label
        lblDietaryFiber = New System.Windows.Forms.Label
        lblSugar = New System.Windows.Forms.Label
        lblProtein = New System.Windows.Forms.Label
        lblVitaminA = New System.Windows.Forms.Label
        lblVitaminC = New System.Windows.Forms.Label
        lblCalcium = New System.Windows.Forms.Label
        lblIron = New System.Windows.Forms.Label
        lblRecipeName = New System.Windows.Forms.Label
        lblCookTime = New System.Windows.Forms.Label
        lblPreparationTime = New System.Windows.Forms.Label
        lblTemperature = New System.Windows.Forms.Label
        lblCuisineStyle = New System.Windows.Forms.Label
        txtCourseType = New System.Windows.Forms.Label
        lblDirections = New System.Windows.Forms.Label
        lblPhoto = New System.Windows.Forms.Label
        CType(Me.ErrorProviderAddRecipe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.grbAddIngredient.SuspendLayout()
        CType(Me.dgvIngredients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.grpNutritionInformation.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.grpMainRecipe.SuspendLayout()
        CType(Me.pbRecipePhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.recipeData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCalories
        '
        lblCalories.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lblCalories.AutoSize = True
        lblCalories.Location = New System.Drawing.Point(35, 21)
        lblCalories.Name = "CaloriesLabel"
        lblCalories.Size = New System.Drawing.Size(47, 13)
        lblCalories.TabIndex = 20
        lblCalories.Text = "Calories:"
        '
        'lblCaloriesFromFat
        '
        lblCaloriesFromFat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lblCaloriesFromFat.AutoSize = True
        lblCaloriesFromFat.Location = New System.Drawing.Point(35, 50)
        lblCaloriesFromFat.Name = "CaloriesFromFatLabel"
        lblCaloriesFromFat.Size = New System.Drawing.Size(91, 13)
        lblCaloriesFromFat.TabIndex = 22
        lblCaloriesFromFat.Text = "Calories From Fat:"
        '
        'lblTotalFat
        '
        lblTotalFat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lblTotalFat.AutoSize = True
        lblTotalFat.Location = New System.Drawing.Point(35, 79)
        lblTotalFat.Name = "TotalFatLabel"
        lblTotalFat.Size = New System.Drawing.Size(52, 13)
        lblTotalFat.TabIndex = 24
        lblTotalFat.Text = "Total Fat:"
        '
        'lblSaturatedFat
        '
        lblSaturatedFat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lblSaturatedFat.AutoSize = True
        lblSaturatedFat.Location = New System.Drawing.Point(35, 108)
        lblSaturatedFat.Name = "SaturatedFatLabel"
        lblSaturatedFat.Size = New System.Drawing.Size(74, 13)
        lblSaturatedFat.TabIndex = 26
        lblSaturatedFat.Text = "Saturated Fat:"
        '
        'lblTransFat
        '
        lblTransFat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lblTransFat.AutoSize = True
        lblTransFat.Location = New System.Drawing.Point(35, 137)
        lblTransFat.Name = "TransFatLabel"
        lblTransFat.Size = New System.Drawing.Size(55, 13)
        lblTransFat.TabIndex = 28
        lblTransFat.Text = "Trans Fat:"
        '
        'lblCholesteral
        '
        lblCholesteral.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lblCholesteral.AutoSize = True
        lblCholesteral.Location = New System.Drawing.Point(35, 166)
        lblCholesteral.Name = "CholesteralLabel"
        lblCholesteral.Size = New System.Drawing.Size(62, 13)
        lblCholesteral.TabIndex = 30
        lblCholesteral.Text = "Cholesteral:"
        '
        'lblSodium
        '
        lblSodium.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lblSodium.AutoSize = True
        lblSodium.Location = New System.Drawing.Point(35, 195)
        lblSodium.Name = "SodiumLabel"
        lblSodium.Size = New System.Drawing.Size(45, 13)
        lblSodium.TabIndex = 32
        lblSodium.Text = "Sodium:"
        '
        'lblTotalCarbohydrate
        '
        lblTotalCarbohydrate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lblTotalCarbohydrate.AutoSize = True
        lblTotalCarbohydrate.Location = New System.Drawing.Point(35, 224)
        lblTotalCarbohydrate.Name = "TotalCarbohydrateLabel"
        lblTotalCarbohydrate.Size = New System.Drawing.Size(100, 13)
        lblTotalCarbohydrate.TabIndex = 34
        lblTotalCarbohydrate.Text = "Total Carbohydrate:"
        '
        'lblDietaryFiber
        '
        lblDietaryFiber.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lblDietaryFiber.AutoSize = True
        lblDietaryFiber.Location = New System.Drawing.Point(35, 253)
        lblDietaryFiber.Name = "DietaryFiberLabel"
        lblDietaryFiber.Size = New System.Drawing.Size(69, 13)
        lblDietaryFiber.TabIndex = 36
        lblDietaryFiber.Text = "Dietary Fiber:"
        '
        'lblSugar
        '
        lblSugar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lblSugar.AutoSize = True
        lblSugar.Location = New System.Drawing.Point(35, 282)
        lblSugar.Name = "SugarLabel"
        lblSugar.Size = New System.Drawing.Size(38, 13)
        lblSugar.TabIndex = 38
        lblSugar.Text = "Sugar:"
        '
        'lblProtein
        '
        lblProtein.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lblProtein.AutoSize = True
        lblProtein.Location = New System.Drawing.Point(35, 311)
        lblProtein.Name = "ProteinLabel"
        lblProtein.Size = New System.Drawing.Size(43, 13)
        lblProtein.TabIndex = 40
        lblProtein.Text = "Protein:"
        '
        'lblVitaminA
        '
        lblVitaminA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lblVitaminA.AutoSize = True
        lblVitaminA.Location = New System.Drawing.Point(35, 340)
        lblVitaminA.Name = "VitaminALabel"
        lblVitaminA.Size = New System.Drawing.Size(54, 13)
        lblVitaminA.TabIndex = 42
        lblVitaminA.Text = "Vitamin A:"
        '
        'lblVitaminC
        '
        lblVitaminC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lblVitaminC.AutoSize = True
        lblVitaminC.Location = New System.Drawing.Point(35, 369)
        lblVitaminC.Name = "VitaminCLabel"
        lblVitaminC.Size = New System.Drawing.Size(54, 13)
        lblVitaminC.TabIndex = 44
        lblVitaminC.Text = "Vitamin C:"
        '
        'lblCalcium
        '
        lblCalcium.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lblCalcium.AutoSize = True
        lblCalcium.Location = New System.Drawing.Point(35, 398)
        lblCalcium.Name = "CalciumLabel"
        lblCalcium.Size = New System.Drawing.Size(47, 13)
        lblCalcium.TabIndex = 46
        lblCalcium.Text = "Calcium:"
        '
        'lblIron
        '
        lblIron.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        lblIron.AutoSize = True
        lblIron.Location = New System.Drawing.Point(34, 426)
        lblIron.Name = "IronLabel"
        lblIron.Size = New System.Drawing.Size(28, 13)
        lblIron.TabIndex = 48
        lblIron.Text = "Iron:"
        '
        'lblRecipeName
        '
        lblRecipeName.AutoSize = True
        lblRecipeName.Location = New System.Drawing.Point(44, 16)
        lblRecipeName.Name = "RecipeNameLabel"
        lblRecipeName.Size = New System.Drawing.Size(75, 13)
        lblRecipeName.TabIndex = 1
        lblRecipeName.Text = "Recipe Name:"
        '
        'lblCookTime
        '
        lblCookTime.AutoSize = True
        lblCookTime.Location = New System.Drawing.Point(44, 48)
        lblCookTime.Name = "CookTimeLabel"
        lblCookTime.Size = New System.Drawing.Size(61, 13)
        lblCookTime.TabIndex = 3
        lblCookTime.Text = "Cook Time:"
        '
        'lblPreparationTime
        '
        lblPreparationTime.AutoSize = True
        lblPreparationTime.Location = New System.Drawing.Point(44, 80)
        lblPreparationTime.Name = "PreparationTimeLabel"
        lblPreparationTime.Size = New System.Drawing.Size(90, 13)
        lblPreparationTime.TabIndex = 5
        lblPreparationTime.Text = "Preparation Time:"
        '
        'lblTemperature
        '
        lblTemperature.AutoSize = True
        lblTemperature.Location = New System.Drawing.Point(44, 112)
        lblTemperature.Name = "TemperatureLabel"
        lblTemperature.Size = New System.Drawing.Size(70, 13)
        lblTemperature.TabIndex = 7
        lblTemperature.Text = "Temperature:"
        '
        'lblCuisineStyle
        '
        lblCuisineStyle.AutoSize = True
        lblCuisineStyle.Location = New System.Drawing.Point(44, 432)
        lblCuisineStyle.Name = "CuisineStyleLabel"
        lblCuisineStyle.Size = New System.Drawing.Size(70, 13)
        lblCuisineStyle.TabIndex = 17
        lblCuisineStyle.Text = "Cuisine Style:"
        '
        'txtCourseType
        '
        txtCourseType.AutoSize = True
        txtCourseType.Location = New System.Drawing.Point(44, 398)
        txtCourseType.Name = "txtCourseType"
        txtCourseType.Size = New System.Drawing.Size(70, 13)
        txtCourseType.TabIndex = 15
        txtCourseType.Text = "Course Type:"
        '
        'lblDirections
        '
        lblDirections.AutoSize = True
        lblDirections.Location = New System.Drawing.Point(44, 146)
        lblDirections.Name = "DirectionsLabel"
        lblDirections.Size = New System.Drawing.Size(57, 13)
        lblDirections.TabIndex = 9
        lblDirections.Text = "Directions:"
        '
        'lblPhoto
        '
        lblPhoto.AutoSize = True
        lblPhoto.Location = New System.Drawing.Point(44, 250)
        lblPhoto.Name = "PhotoLabel"
        lblPhoto.Size = New System.Drawing.Size(38, 13)
        lblPhoto.TabIndex = 11
        lblPhoto.Text = "Photo:"
        '
        'ErrorProviderAddRecipe
        '
        Me.ErrorProviderAddRecipe.ContainerControl = Me
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 61.06667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 24.4!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.4!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1027, 772)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel3, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 475)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1021, 182)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.grbAddIngredient)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1015, 176)
        Me.Panel3.TabIndex = 2
        '
        'grbAddIngredient
        '
        Me.grbAddIngredient.Controls.Add(Me.lblIngredientName)
        Me.grbAddIngredient.Controls.Add(Me.cboIngredientName)
        Me.grbAddIngredient.Controls.Add(Me.btnDelete)
        Me.grbAddIngredient.Controls.Add(Me.btnAdd)
        Me.grbAddIngredient.Controls.Add(Me.cbUnitMeasurements)
        Me.grbAddIngredient.Controls.Add(Me.dgvIngredients)
        Me.grbAddIngredient.Controls.Add(Me.lblIngredientType)
        Me.grbAddIngredient.Controls.Add(Me.lblIngredientAmount)
        Me.grbAddIngredient.Controls.Add(Me.txtIngredientAmount)
        Me.grbAddIngredient.Controls.Add(Me.cbIngredientType)
        Me.grbAddIngredient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbAddIngredient.Location = New System.Drawing.Point(0, 0)
        Me.grbAddIngredient.Name = "grbAddIngredient"
        Me.grbAddIngredient.Size = New System.Drawing.Size(1015, 176)
        Me.grbAddIngredient.TabIndex = 50
        Me.grbAddIngredient.TabStop = False
        Me.grbAddIngredient.Text = "Add Ingredients"
        '
        'lblIngredientName
        '
        Me.lblIngredientName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblIngredientName.AutoSize = True
        Me.lblIngredientName.Location = New System.Drawing.Point(22, 35)
        Me.lblIngredientName.MaximumSize = New System.Drawing.Size(300, 20)
        Me.lblIngredientName.Name = "lblIngredientName"
        Me.lblIngredientName.Size = New System.Drawing.Size(85, 13)
        Me.lblIngredientName.TabIndex = 51
        Me.lblIngredientName.Text = "Ingredient Name"
        '
        'cboIngredientName
        '
        Me.cboIngredientName.FormattingEnabled = True
        Me.cboIngredientName.Location = New System.Drawing.Point(132, 32)
        Me.cboIngredientName.Name = "cboIngredientName"
        Me.cboIngredientName.Size = New System.Drawing.Size(178, 21)
        Me.cboIngredientName.TabIndex = 52
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(325, 100)
        Me.btnDelete.MaximumSize = New System.Drawing.Size(200, 23)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 20)
        Me.btnDelete.TabIndex = 59
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(324, 51)
        Me.btnAdd.MaximumSize = New System.Drawing.Size(200, 23)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 20)
        Me.btnAdd.TabIndex = 58
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'cbUnitMeasurements
        '
        Me.cbUnitMeasurements.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbUnitMeasurements.FormattingEnabled = True
        Me.cbUnitMeasurements.Location = New System.Drawing.Point(218, 75)
        Me.cbUnitMeasurements.Name = "cbUnitMeasurements"
        Me.cbUnitMeasurements.Size = New System.Drawing.Size(92, 21)
        Me.cbUnitMeasurements.TabIndex = 55
        '
        'dgvIngredients
        '
        Me.dgvIngredients.AllowUserToAddRows = False
        Me.dgvIngredients.AllowUserToDeleteRows = False
        Me.dgvIngredients.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvIngredients.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvIngredients.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colIngredientName, Me.colIngredientAmount, Me.colUnitMeasurement, Me.colIngredientType, Me.colIngredientId, Me.colUnitMeasurementId, Me.colIngredientTypeId})
        Me.dgvIngredients.Location = New System.Drawing.Point(411, 10)
        Me.dgvIngredients.Name = "dgvIngredients"
        Me.dgvIngredients.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvIngredients.Size = New System.Drawing.Size(582, 157)
        Me.dgvIngredients.TabIndex = 60
        '
        'colIngredientName
        '
        Me.colIngredientName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colIngredientName.HeaderText = "Ingredient Name"
        Me.colIngredientName.Name = "colIngredientName"
        '
        'colIngredientAmount
        '
        Me.colIngredientAmount.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colIngredientAmount.HeaderText = "Ingredient Amount"
        Me.colIngredientAmount.Name = "colIngredientAmount"
        '
        'colUnitMeasurement
        '
        Me.colUnitMeasurement.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colUnitMeasurement.HeaderText = "Unit Measurement"
        Me.colUnitMeasurement.Name = "colUnitMeasurement"
        '
        'colIngredientType
        '
        Me.colIngredientType.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colIngredientType.HeaderText = "Ingredient Type"
        Me.colIngredientType.Name = "colIngredientType"
        '
        'colIngredientId
        '
        Me.colIngredientId.HeaderText = "Ingredient Id"
        Me.colIngredientId.Name = "colIngredientId"
        Me.colIngredientId.Visible = False
        '
        'colUnitMeasurementId
        '
        Me.colUnitMeasurementId.HeaderText = "Unit Measurement Id"
        Me.colUnitMeasurementId.Name = "colUnitMeasurementId"
        Me.colUnitMeasurementId.Visible = False
        '
        'colIngredientTypeId
        '
        Me.colIngredientTypeId.HeaderText = "Ingredient Type Id"
        Me.colIngredientTypeId.Name = "colIngredientTypeId"
        Me.colIngredientTypeId.Visible = False
        '
        'lblIngredientType
        '
        Me.lblIngredientType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblIngredientType.AutoSize = True
        Me.lblIngredientType.Location = New System.Drawing.Point(21, 114)
        Me.lblIngredientType.MaximumSize = New System.Drawing.Size(300, 20)
        Me.lblIngredientType.Name = "lblIngredientType"
        Me.lblIngredientType.Size = New System.Drawing.Size(81, 13)
        Me.lblIngredientType.TabIndex = 56
        Me.lblIngredientType.Text = "Ingredient Type"
        '
        'lblIngredientAmount
        '
        Me.lblIngredientAmount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblIngredientAmount.AutoSize = True
        Me.lblIngredientAmount.Location = New System.Drawing.Point(21, 78)
        Me.lblIngredientAmount.MaximumSize = New System.Drawing.Size(300, 20)
        Me.lblIngredientAmount.Name = "lblIngredientAmount"
        Me.lblIngredientAmount.Size = New System.Drawing.Size(93, 13)
        Me.lblIngredientAmount.TabIndex = 53
        Me.lblIngredientAmount.Text = "Ingredient Amount"
        '
        'txtIngredientAmount
        '
        Me.txtIngredientAmount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtIngredientAmount.Location = New System.Drawing.Point(132, 75)
        Me.txtIngredientAmount.MaximumSize = New System.Drawing.Size(300, 20)
        Me.txtIngredientAmount.Name = "txtIngredientAmount"
        Me.txtIngredientAmount.Size = New System.Drawing.Size(61, 20)
        Me.txtIngredientAmount.TabIndex = 54
        '
        'cbIngredientType
        '
        Me.cbIngredientType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbIngredientType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbIngredientType.FormattingEnabled = True
        Me.cbIngredientType.Location = New System.Drawing.Point(132, 111)
        Me.cbIngredientType.MaximumSize = New System.Drawing.Size(300, 0)
        Me.cbIngredientType.Name = "cbIngredientType"
        Me.cbIngredientType.Size = New System.Drawing.Size(178, 21)
        Me.cbIngredientType.TabIndex = 57
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.85918!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.14082!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1021, 466)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.grpNutritionInformation)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(491, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(527, 460)
        Me.Panel2.TabIndex = 1
        '
        'grpNutritionInformation
        '
        Me.grpNutritionInformation.Controls.Add(lblCalories)
        Me.grpNutritionInformation.Controls.Add(Me.txtCalories)
        Me.grpNutritionInformation.Controls.Add(lblCaloriesFromFat)
        Me.grpNutritionInformation.Controls.Add(Me.txtCaloriesFromFay)
        Me.grpNutritionInformation.Controls.Add(lblTotalFat)
        Me.grpNutritionInformation.Controls.Add(Me.txtTotalFat)
        Me.grpNutritionInformation.Controls.Add(lblSaturatedFat)
        Me.grpNutritionInformation.Controls.Add(Me.txtSaturatedFat)
        Me.grpNutritionInformation.Controls.Add(lblTransFat)
        Me.grpNutritionInformation.Controls.Add(Me.txtTransFat)
        Me.grpNutritionInformation.Controls.Add(lblCholesteral)
        Me.grpNutritionInformation.Controls.Add(Me.txtCholesteral)
        Me.grpNutritionInformation.Controls.Add(lblSodium)
        Me.grpNutritionInformation.Controls.Add(Me.txtSodium)
        Me.grpNutritionInformation.Controls.Add(lblTotalCarbohydrate)
        Me.grpNutritionInformation.Controls.Add(Me.txtTotalCarbohydrate)
        Me.grpNutritionInformation.Controls.Add(lblDietaryFiber)
        Me.grpNutritionInformation.Controls.Add(Me.txtDietaryFiber)
        Me.grpNutritionInformation.Controls.Add(lblSugar)
        Me.grpNutritionInformation.Controls.Add(Me.txtSugar)
        Me.grpNutritionInformation.Controls.Add(lblProtein)
        Me.grpNutritionInformation.Controls.Add(Me.txtProtein)
        Me.grpNutritionInformation.Controls.Add(lblVitaminA)
        Me.grpNutritionInformation.Controls.Add(Me.txtVitaminA)
        Me.grpNutritionInformation.Controls.Add(lblVitaminC)
        Me.grpNutritionInformation.Controls.Add(Me.txtVitaminC)
        Me.grpNutritionInformation.Controls.Add(lblCalcium)
        Me.grpNutritionInformation.Controls.Add(Me.txtCalcium)
        Me.grpNutritionInformation.Controls.Add(lblIron)
        Me.grpNutritionInformation.Controls.Add(Me.txtIron)
        Me.grpNutritionInformation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpNutritionInformation.Location = New System.Drawing.Point(0, 0)
        Me.grpNutritionInformation.Name = "grpNutritionInformation"
        Me.grpNutritionInformation.Size = New System.Drawing.Size(527, 460)
        Me.grpNutritionInformation.TabIndex = 19
        Me.grpNutritionInformation.TabStop = False
        Me.grpNutritionInformation.Text = "Nutrition Information (optional)"
        '
        'txtCalories
        '
        Me.txtCalories.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCalories.Location = New System.Drawing.Point(151, 18)
        Me.txtCalories.Name = "txtCalories"
        Me.txtCalories.Size = New System.Drawing.Size(341, 20)
        Me.txtCalories.TabIndex = 21
        '
        'txtCaloriesFromFay
        '
        Me.txtCaloriesFromFay.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCaloriesFromFay.Location = New System.Drawing.Point(151, 47)
        Me.txtCaloriesFromFay.Name = "txtCaloriesFromFay"
        Me.txtCaloriesFromFay.Size = New System.Drawing.Size(341, 20)
        Me.txtCaloriesFromFay.TabIndex = 23
        '
        'txtTotalFat
        '
        Me.txtTotalFat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalFat.Location = New System.Drawing.Point(151, 76)
        Me.txtTotalFat.Name = "txtTotalFat"
        Me.txtTotalFat.Size = New System.Drawing.Size(341, 20)
        Me.txtTotalFat.TabIndex = 25
        '
        'txtSaturatedFat
        '
        Me.txtSaturatedFat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSaturatedFat.Location = New System.Drawing.Point(151, 105)
        Me.txtSaturatedFat.Name = "txtSaturatedFat"
        Me.txtSaturatedFat.Size = New System.Drawing.Size(341, 20)
        Me.txtSaturatedFat.TabIndex = 27
        '
        'txtTransFat
        '
        Me.txtTransFat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTransFat.Location = New System.Drawing.Point(151, 134)
        Me.txtTransFat.Name = "txtTransFat"
        Me.txtTransFat.Size = New System.Drawing.Size(341, 20)
        Me.txtTransFat.TabIndex = 29
        '
        'txtCholesteral
        '
        Me.txtCholesteral.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCholesteral.Location = New System.Drawing.Point(151, 163)
        Me.txtCholesteral.Name = "txtCholesteral"
        Me.txtCholesteral.Size = New System.Drawing.Size(341, 20)
        Me.txtCholesteral.TabIndex = 31
        '
        'txtSodium
        '
        Me.txtSodium.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSodium.Location = New System.Drawing.Point(151, 192)
        Me.txtSodium.Name = "txtSodium"
        Me.txtSodium.Size = New System.Drawing.Size(341, 20)
        Me.txtSodium.TabIndex = 33
        '
        'txtTotalCarbohydrate
        '
        Me.txtTotalCarbohydrate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalCarbohydrate.Location = New System.Drawing.Point(151, 221)
        Me.txtTotalCarbohydrate.Name = "txtTotalCarbohydrate"
        Me.txtTotalCarbohydrate.Size = New System.Drawing.Size(341, 20)
        Me.txtTotalCarbohydrate.TabIndex = 35
        '
        'txtDietaryFiber
        '
        Me.txtDietaryFiber.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDietaryFiber.Location = New System.Drawing.Point(151, 250)
        Me.txtDietaryFiber.Name = "txtDietaryFiber"
        Me.txtDietaryFiber.Size = New System.Drawing.Size(341, 20)
        Me.txtDietaryFiber.TabIndex = 37
        '
        'txtSugar
        '
        Me.txtSugar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSugar.Location = New System.Drawing.Point(151, 279)
        Me.txtSugar.Name = "txtSugar"
        Me.txtSugar.Size = New System.Drawing.Size(341, 20)
        Me.txtSugar.TabIndex = 39
        '
        'txtProtein
        '
        Me.txtProtein.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtProtein.Location = New System.Drawing.Point(151, 308)
        Me.txtProtein.Name = "txtProtein"
        Me.txtProtein.Size = New System.Drawing.Size(341, 20)
        Me.txtProtein.TabIndex = 41
        '
        'txtVitaminA
        '
        Me.txtVitaminA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVitaminA.Location = New System.Drawing.Point(151, 337)
        Me.txtVitaminA.Name = "txtVitaminA"
        Me.txtVitaminA.Size = New System.Drawing.Size(341, 20)
        Me.txtVitaminA.TabIndex = 43
        '
        'txtVitaminC
        '
        Me.txtVitaminC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVitaminC.Location = New System.Drawing.Point(151, 366)
        Me.txtVitaminC.Name = "txtVitaminC"
        Me.txtVitaminC.Size = New System.Drawing.Size(341, 20)
        Me.txtVitaminC.TabIndex = 45
        '
        'txtCalcium
        '
        Me.txtCalcium.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCalcium.Location = New System.Drawing.Point(151, 395)
        Me.txtCalcium.Name = "txtCalcium"
        Me.txtCalcium.Size = New System.Drawing.Size(341, 20)
        Me.txtCalcium.TabIndex = 47
        '
        'txtIron
        '
        Me.txtIron.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIron.Location = New System.Drawing.Point(150, 423)
        Me.txtIron.Name = "txtIron"
        Me.txtIron.Size = New System.Drawing.Size(341, 20)
        Me.txtIron.TabIndex = 49
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.grpMainRecipe)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(482, 460)
        Me.Panel1.TabIndex = 0
        '
        'grpMainRecipe
        '
        Me.grpMainRecipe.Controls.Add(Me.btnView)
        Me.grpMainRecipe.Controls.Add(Me.pbRecipePhoto)
        Me.grpMainRecipe.Controls.Add(lblRecipeName)
        Me.grpMainRecipe.Controls.Add(Me.txtRecipeName)
        Me.grpMainRecipe.Controls.Add(lblCookTime)
        Me.grpMainRecipe.Controls.Add(Me.txtCookTime)
        Me.grpMainRecipe.Controls.Add(lblPreparationTime)
        Me.grpMainRecipe.Controls.Add(Me.txtPreparationTime)
        Me.grpMainRecipe.Controls.Add(lblTemperature)
        Me.grpMainRecipe.Controls.Add(Me.txtTemperature)
        Me.grpMainRecipe.Controls.Add(lblCuisineStyle)
        Me.grpMainRecipe.Controls.Add(Me.cbCuisineStyle)
        Me.grpMainRecipe.Controls.Add(txtCourseType)
        Me.grpMainRecipe.Controls.Add(Me.cbCourseType)
        Me.grpMainRecipe.Controls.Add(Me.btnBrowsePhoto)
        Me.grpMainRecipe.Controls.Add(lblDirections)
        Me.grpMainRecipe.Controls.Add(Me.txtDirections)
        Me.grpMainRecipe.Controls.Add(lblPhoto)
        Me.grpMainRecipe.Controls.Add(Me.txtFilePathPhoto)
        Me.grpMainRecipe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpMainRecipe.Location = New System.Drawing.Point(0, 0)
        Me.grpMainRecipe.Name = "grpMainRecipe"
        Me.grpMainRecipe.Size = New System.Drawing.Size(482, 460)
        Me.grpMainRecipe.TabIndex = 0
        Me.grpMainRecipe.TabStop = False
        Me.grpMainRecipe.Text = "Main Recipe Data"
        '
        'btnView
        '
        Me.btnView.Location = New System.Drawing.Point(300, 244)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(57, 23)
        Me.btnView.TabIndex = 13
        Me.btnView.Text = "View"
        Me.btnView.UseVisualStyleBackColor = True
        '
        'pbRecipePhoto
        '
        Me.pbRecipePhoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbRecipePhoto.Location = New System.Drawing.Point(144, 278)
        Me.pbRecipePhoto.Name = "pbRecipePhoto"
        Me.pbRecipePhoto.Size = New System.Drawing.Size(291, 104)
        Me.pbRecipePhoto.TabIndex = 46
        Me.pbRecipePhoto.TabStop = False
        '
        'txtRecipeName
        '
        Me.txtRecipeName.Location = New System.Drawing.Point(144, 13)
        Me.txtRecipeName.Name = "txtRecipeName"
        Me.txtRecipeName.Size = New System.Drawing.Size(295, 20)
        Me.txtRecipeName.TabIndex = 2
        '
        'txtCookTime
        '
        Me.txtCookTime.Location = New System.Drawing.Point(144, 46)
        Me.txtCookTime.Name = "txtCookTime"
        Me.txtCookTime.Size = New System.Drawing.Size(295, 20)
        Me.txtCookTime.TabIndex = 4
        '
        'txtPreparationTime
        '
        Me.txtPreparationTime.Location = New System.Drawing.Point(144, 79)
        Me.txtPreparationTime.Name = "txtPreparationTime"
        Me.txtPreparationTime.Size = New System.Drawing.Size(295, 20)
        Me.txtPreparationTime.TabIndex = 6
        '
        'txtTemperature
        '
        Me.txtTemperature.Location = New System.Drawing.Point(144, 112)
        Me.txtTemperature.Name = "txtTemperature"
        Me.txtTemperature.Size = New System.Drawing.Size(295, 20)
        Me.txtTemperature.TabIndex = 8
        '
        'cbCuisineStyle
        '
        Me.cbCuisineStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCuisineStyle.FormattingEnabled = True
        Me.cbCuisineStyle.Location = New System.Drawing.Point(144, 426)
        Me.cbCuisineStyle.Name = "cbCuisineStyle"
        Me.cbCuisineStyle.Size = New System.Drawing.Size(295, 21)
        Me.cbCuisineStyle.TabIndex = 18
        '
        'cbCourseType
        '
        Me.cbCourseType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCourseType.FormattingEnabled = True
        Me.cbCourseType.Location = New System.Drawing.Point(144, 392)
        Me.cbCourseType.Name = "cbCourseType"
        Me.cbCourseType.Size = New System.Drawing.Size(295, 21)
        Me.cbCourseType.TabIndex = 16
        '
        'btnBrowsePhoto
        '
        Me.btnBrowsePhoto.Location = New System.Drawing.Point(363, 244)
        Me.btnBrowsePhoto.Name = "btnBrowsePhoto"
        Me.btnBrowsePhoto.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowsePhoto.TabIndex = 14
        Me.btnBrowsePhoto.Text = "Browse"
        Me.btnBrowsePhoto.UseVisualStyleBackColor = True
        '
        'txtDirections
        '
        Me.txtDirections.Location = New System.Drawing.Point(144, 145)
        Me.txtDirections.Multiline = True
        Me.txtDirections.Name = "txtDirections"
        Me.txtDirections.Size = New System.Drawing.Size(295, 84)
        Me.txtDirections.TabIndex = 10
        '
        'txtFilePathPhoto
        '
        Me.txtFilePathPhoto.Location = New System.Drawing.Point(144, 245)
        Me.txtFilePathPhoto.Name = "txtFilePathPhoto"
        Me.txtFilePathPhoto.Size = New System.Drawing.Size(152, 20)
        Me.txtFilePathPhoto.TabIndex = 12
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.btnCancel)
        Me.Panel4.Controls.Add(Me.btnClearAll)
        Me.Panel4.Controls.Add(Me.btnSave)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(3, 663)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1021, 106)
        Me.Panel4.TabIndex = 3
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnCancel.Location = New System.Drawing.Point(573, 42)
        Me.btnCancel.MaximumSize = New System.Drawing.Size(175, 23)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 63
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnClearAll
        '
        Me.btnClearAll.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnClearAll.Location = New System.Drawing.Point(473, 42)
        Me.btnClearAll.MaximumSize = New System.Drawing.Size(175, 23)
        Me.btnClearAll.Name = "btnClearAll"
        Me.btnClearAll.Size = New System.Drawing.Size(75, 23)
        Me.btnClearAll.TabIndex = 62
        Me.btnClearAll.Text = "Clear All"
        Me.btnClearAll.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnSave.Location = New System.Drawing.Point(373, 42)
        Me.btnSave.MaximumSize = New System.Drawing.Size(175, 23)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 61
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'recipeData
        '
        Me.recipeData.DataSetName = "recipeData"
        Me.recipeData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmAddRecipe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1027, 772)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MinimumSize = New System.Drawing.Size(990, 800)
        Me.Name = "frmAddRecipe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.ErrorProviderAddRecipe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.grbAddIngredient.ResumeLayout(False)
        Me.grbAddIngredient.PerformLayout()
        CType(Me.dgvIngredients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.grpNutritionInformation.ResumeLayout(False)
        Me.grpNutritionInformation.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.grpMainRecipe.ResumeLayout(False)
        Me.grpMainRecipe.PerformLayout()
        CType(Me.pbRecipePhoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.recipeData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ErrorProviderAddRecipe As System.Windows.Forms.ErrorProvider
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents grbAddIngredient As System.Windows.Forms.GroupBox
    Friend WithEvents cbUnitMeasurements As System.Windows.Forms.ComboBox
    Friend WithEvents dgvIngredients As System.Windows.Forms.DataGridView
    Friend WithEvents lblIngredientType As System.Windows.Forms.Label
    Friend WithEvents lblIngredientAmount As System.Windows.Forms.Label
    Friend WithEvents txtIngredientAmount As System.Windows.Forms.TextBox
    Friend WithEvents cbIngredientType As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents grpNutritionInformation As System.Windows.Forms.GroupBox
    Friend WithEvents txtCalories As System.Windows.Forms.TextBox
    Friend WithEvents txtCaloriesFromFay As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalFat As System.Windows.Forms.TextBox
    Friend WithEvents txtSaturatedFat As System.Windows.Forms.TextBox
    Friend WithEvents txtTransFat As System.Windows.Forms.TextBox
    Friend WithEvents txtCholesteral As System.Windows.Forms.TextBox
    Friend WithEvents txtSodium As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalCarbohydrate As System.Windows.Forms.TextBox
    Friend WithEvents txtDietaryFiber As System.Windows.Forms.TextBox
    Friend WithEvents txtSugar As System.Windows.Forms.TextBox
    Friend WithEvents txtProtein As System.Windows.Forms.TextBox
    Friend WithEvents txtVitaminA As System.Windows.Forms.TextBox
    Friend WithEvents txtVitaminC As System.Windows.Forms.TextBox
    Friend WithEvents txtCalcium As System.Windows.Forms.TextBox
    Friend WithEvents txtIron As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents grpMainRecipe As System.Windows.Forms.GroupBox
    Friend WithEvents pbRecipePhoto As System.Windows.Forms.PictureBox
    Friend WithEvents txtRecipeName As System.Windows.Forms.TextBox
    Friend WithEvents txtCookTime As System.Windows.Forms.TextBox
    Friend WithEvents txtPreparationTime As System.Windows.Forms.TextBox
    Friend WithEvents txtTemperature As System.Windows.Forms.TextBox
    Friend WithEvents cbCuisineStyle As System.Windows.Forms.ComboBox
    Friend WithEvents cbCourseType As System.Windows.Forms.ComboBox
    Friend WithEvents btnBrowsePhoto As System.Windows.Forms.Button
    Friend WithEvents txtDirections As System.Windows.Forms.TextBox
    Friend WithEvents txtFilePathPhoto As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnClearAll As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents lblIngredientName As System.Windows.Forms.Label
    Friend WithEvents cboIngredientName As System.Windows.Forms.ComboBox
    Friend WithEvents btnView As System.Windows.Forms.Button
    Friend WithEvents colIngredientName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colIngredientAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colUnitMeasurement As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colIngredientType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colIngredientId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colUnitMeasurementId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colIngredientTypeId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet

End Class
