<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditRecipe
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
        Dim Label5 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim TransFatLabel As System.Windows.Forms.Label
        Dim CholesteralLabel As System.Windows.Forms.Label
        Dim SodiumLabel As System.Windows.Forms.Label
        Dim TotalCarbohydrateLabel As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim SugarLabel As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim IronLabel As System.Windows.Forms.Label
        Dim RecipeNameLabel As System.Windows.Forms.Label
        Dim CookTimeLabel As System.Windows.Forms.Label
        Dim PreparationTimeLabel As System.Windows.Forms.Label
        Dim TemperatureLabel As System.Windows.Forms.Label
        Dim CuisineStyleLabel As System.Windows.Forms.Label
        Dim txtCourseType As System.Windows.Forms.Label
        Dim DirectionsLabel As System.Windows.Forms.Label
        Dim PhotoLabel As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim PreparationTimeLabel1 As System.Windows.Forms.Label
        Dim DirectionsLabel1 As System.Windows.Forms.Label
        Dim CookTimeLabel1 As System.Windows.Forms.Label
        Dim PhotoLabel1 As System.Windows.Forms.Label
        Dim TemperatureLabel1 As System.Windows.Forms.Label
        Dim CourseTypeIDLabel1 As System.Windows.Forms.Label
        Dim CuisineTypeIDLabel1 As System.Windows.Forms.Label
        Dim NameLabel As System.Windows.Forms.Label
        Dim CaloriesLabel1 As System.Windows.Forms.Label
        Dim CaloriesFromFatLabel1 As System.Windows.Forms.Label
        Dim TotalFatLabel1 As System.Windows.Forms.Label
        Dim SaturatedFatLabel1 As System.Windows.Forms.Label
        Dim TransFatLabel1 As System.Windows.Forms.Label
        Dim CholesteralLabel1 As System.Windows.Forms.Label
        Dim SodiumLabel1 As System.Windows.Forms.Label
        Dim TotalCarbohydratesLabel As System.Windows.Forms.Label
        Dim DietaryFiberLabel1 As System.Windows.Forms.Label
        Dim SugarLabel1 As System.Windows.Forms.Label
        Dim ProteinLabel1 As System.Windows.Forms.Label
        Dim VitaminALabel1 As System.Windows.Forms.Label
        Dim VitaminCLabel1 As System.Windows.Forms.Label
        Dim CalciumLabel1 As System.Windows.Forms.Label
        Dim IronLabel1 As System.Windows.Forms.Label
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.grbAddIngredient = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RecipeHolderDatabaseDataSet = New EntitiesLayer.RecipeHolderDatabaseDataSet
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnClearAll = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.RecipesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PreparationTimeTextBox = New System.Windows.Forms.TextBox
        Me.DirectionsTextBox = New System.Windows.Forms.TextBox
        Me.CookTimeTextBox = New System.Windows.Forms.TextBox
        Me.PhotoPictureBox = New System.Windows.Forms.PictureBox
        Me.TemperatureTextBox = New System.Windows.Forms.TextBox
        Me.CourseTypeIDTextBox = New System.Windows.Forms.TextBox
        Me.CuisineTypeIDTextBox = New System.Windows.Forms.TextBox
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.NutritionDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CaloriesTextBox = New System.Windows.Forms.TextBox
        Me.CaloriesFromFatTextBox = New System.Windows.Forms.TextBox
        Me.TotalFatTextBox = New System.Windows.Forms.TextBox
        Me.SaturatedFatTextBox = New System.Windows.Forms.TextBox
        Me.TransFatTextBox = New System.Windows.Forms.TextBox
        Me.CholesteralTextBox = New System.Windows.Forms.TextBox
        Me.SodiumTextBox = New System.Windows.Forms.TextBox
        Me.TotalCarbohydratesTextBox = New System.Windows.Forms.TextBox
        Me.DietaryFiberTextBox = New System.Windows.Forms.TextBox
        Me.SugarTextBox = New System.Windows.Forms.TextBox
        Me.ProteinTextBox = New System.Windows.Forms.TextBox
        Me.VitaminATextBox = New System.Windows.Forms.TextBox
        Me.VitaminCTextBox = New System.Windows.Forms.TextBox
        Me.CalciumTextBox = New System.Windows.Forms.TextBox
        Me.IronTextBox = New System.Windows.Forms.TextBox
        Label5 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        TransFatLabel = New System.Windows.Forms.Label
        CholesteralLabel = New System.Windows.Forms.Label
        SodiumLabel = New System.Windows.Forms.Label
        TotalCarbohydrateLabel = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        SugarLabel = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        Label24 = New System.Windows.Forms.Label
        Label26 = New System.Windows.Forms.Label
        IronLabel = New System.Windows.Forms.Label
        RecipeNameLabel = New System.Windows.Forms.Label
        CookTimeLabel = New System.Windows.Forms.Label
        PreparationTimeLabel = New System.Windows.Forms.Label
        TemperatureLabel = New System.Windows.Forms.Label
        CuisineStyleLabel = New System.Windows.Forms.Label
        txtCourseType = New System.Windows.Forms.Label
        DirectionsLabel = New System.Windows.Forms.Label
        PhotoLabel = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        PreparationTimeLabel1 = New System.Windows.Forms.Label
        DirectionsLabel1 = New System.Windows.Forms.Label
        CookTimeLabel1 = New System.Windows.Forms.Label
        PhotoLabel1 = New System.Windows.Forms.Label
        TemperatureLabel1 = New System.Windows.Forms.Label
        CourseTypeIDLabel1 = New System.Windows.Forms.Label
        CuisineTypeIDLabel1 = New System.Windows.Forms.Label
        NameLabel = New System.Windows.Forms.Label
        CaloriesLabel1 = New System.Windows.Forms.Label
        CaloriesFromFatLabel1 = New System.Windows.Forms.Label
        TotalFatLabel1 = New System.Windows.Forms.Label
        SaturatedFatLabel1 = New System.Windows.Forms.Label
        TransFatLabel1 = New System.Windows.Forms.Label
        CholesteralLabel1 = New System.Windows.Forms.Label
        SodiumLabel1 = New System.Windows.Forms.Label
        TotalCarbohydratesLabel = New System.Windows.Forms.Label
        DietaryFiberLabel1 = New System.Windows.Forms.Label
        SugarLabel1 = New System.Windows.Forms.Label
        ProteinLabel1 = New System.Windows.Forms.Label
        VitaminALabel1 = New System.Windows.Forms.Label
        VitaminCLabel1 = New System.Windows.Forms.Label
        CalciumLabel1 = New System.Windows.Forms.Label
        IronLabel1 = New System.Windows.Forms.Label
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.grpNutritionInformation.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.grpMainRecipe.SuspendLayout()
        CType(Me.pbRecipePhoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.RecipeHolderDatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.RecipesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PhotoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NutritionDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Label5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(35, 23)
        Label5.Name = "CaloriesLabel"
        Label5.Size = New System.Drawing.Size(47, 13)
        Label5.TabIndex = 2
        Label5.Text = "Calories:"
        '
        'Label7
        '
        Label7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(35, 52)
        Label7.Name = "CaloriesFromFatLabel"
        Label7.Size = New System.Drawing.Size(91, 13)
        Label7.TabIndex = 4
        Label7.Text = "Calories From Fat:"
        '
        'Label10
        '
        Label10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(35, 81)
        Label10.Name = "TotalFatLabel"
        Label10.Size = New System.Drawing.Size(52, 13)
        Label10.TabIndex = 6
        Label10.Text = "Total Fat:"
        '
        'Label16
        '
        Label16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(35, 110)
        Label16.Name = "SaturatedFatLabel"
        Label16.Size = New System.Drawing.Size(74, 13)
        Label16.TabIndex = 8
        Label16.Text = "Saturated Fat:"
        '
        'TransFatLabel
        '
        TransFatLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TransFatLabel.AutoSize = True
        TransFatLabel.Location = New System.Drawing.Point(35, 139)
        TransFatLabel.Name = "TransFatLabel"
        TransFatLabel.Size = New System.Drawing.Size(55, 13)
        TransFatLabel.TabIndex = 10
        TransFatLabel.Text = "Trans Fat:"
        '
        'CholesteralLabel
        '
        CholesteralLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        CholesteralLabel.AutoSize = True
        CholesteralLabel.Location = New System.Drawing.Point(35, 168)
        CholesteralLabel.Name = "CholesteralLabel"
        CholesteralLabel.Size = New System.Drawing.Size(62, 13)
        CholesteralLabel.TabIndex = 12
        CholesteralLabel.Text = "Cholesteral:"
        '
        'SodiumLabel
        '
        SodiumLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SodiumLabel.AutoSize = True
        SodiumLabel.Location = New System.Drawing.Point(35, 197)
        SodiumLabel.Name = "SodiumLabel"
        SodiumLabel.Size = New System.Drawing.Size(45, 13)
        SodiumLabel.TabIndex = 14
        SodiumLabel.Text = "Sodium:"
        '
        'TotalCarbohydrateLabel
        '
        TotalCarbohydrateLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        TotalCarbohydrateLabel.AutoSize = True
        TotalCarbohydrateLabel.Location = New System.Drawing.Point(35, 226)
        TotalCarbohydrateLabel.Name = "TotalCarbohydrateLabel"
        TotalCarbohydrateLabel.Size = New System.Drawing.Size(100, 13)
        TotalCarbohydrateLabel.TabIndex = 16
        TotalCarbohydrateLabel.Text = "Total Carbohydrate:"
        '
        'Label18
        '
        Label18.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(35, 255)
        Label18.Name = "DietaryFiberLabel"
        Label18.Size = New System.Drawing.Size(69, 13)
        Label18.TabIndex = 18
        Label18.Text = "Dietary Fiber:"
        '
        'SugarLabel
        '
        SugarLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        SugarLabel.AutoSize = True
        SugarLabel.Location = New System.Drawing.Point(35, 284)
        SugarLabel.Name = "SugarLabel"
        SugarLabel.Size = New System.Drawing.Size(38, 13)
        SugarLabel.TabIndex = 20
        SugarLabel.Text = "Sugar:"
        '
        'Label20
        '
        Label20.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(35, 313)
        Label20.Name = "ProteinLabel"
        Label20.Size = New System.Drawing.Size(43, 13)
        Label20.TabIndex = 22
        Label20.Text = "Protein:"
        '
        'Label22
        '
        Label22.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(35, 342)
        Label22.Name = "VitaminALabel"
        Label22.Size = New System.Drawing.Size(54, 13)
        Label22.TabIndex = 24
        Label22.Text = "Vitamin A:"
        '
        'Label24
        '
        Label24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(35, 371)
        Label24.Name = "VitaminCLabel"
        Label24.Size = New System.Drawing.Size(54, 13)
        Label24.TabIndex = 26
        Label24.Text = "Vitamin C:"
        '
        'Label26
        '
        Label26.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(35, 400)
        Label26.Name = "CalciumLabel"
        Label26.Size = New System.Drawing.Size(47, 13)
        Label26.TabIndex = 28
        Label26.Text = "Calcium:"
        '
        'IronLabel
        '
        IronLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        IronLabel.AutoSize = True
        IronLabel.Location = New System.Drawing.Point(34, 428)
        IronLabel.Name = "IronLabel"
        IronLabel.Size = New System.Drawing.Size(28, 13)
        IronLabel.TabIndex = 30
        IronLabel.Text = "Iron:"
        '
        'RecipeNameLabel
        '
        RecipeNameLabel.AutoSize = True
        RecipeNameLabel.Location = New System.Drawing.Point(72, 26)
        RecipeNameLabel.Name = "RecipeNameLabel"
        RecipeNameLabel.Size = New System.Drawing.Size(75, 13)
        RecipeNameLabel.TabIndex = 38
        RecipeNameLabel.Text = "Recipe Name:"
        '
        'CookTimeLabel
        '
        CookTimeLabel.AutoSize = True
        CookTimeLabel.Location = New System.Drawing.Point(72, 58)
        CookTimeLabel.Name = "CookTimeLabel"
        CookTimeLabel.Size = New System.Drawing.Size(61, 13)
        CookTimeLabel.TabIndex = 40
        CookTimeLabel.Text = "Cook Time:"
        '
        'PreparationTimeLabel
        '
        PreparationTimeLabel.AutoSize = True
        PreparationTimeLabel.Location = New System.Drawing.Point(72, 90)
        PreparationTimeLabel.Name = "PreparationTimeLabel"
        PreparationTimeLabel.Size = New System.Drawing.Size(90, 13)
        PreparationTimeLabel.TabIndex = 42
        PreparationTimeLabel.Text = "Preparation Time:"
        '
        'TemperatureLabel
        '
        TemperatureLabel.AutoSize = True
        TemperatureLabel.Location = New System.Drawing.Point(72, 122)
        TemperatureLabel.Name = "TemperatureLabel"
        TemperatureLabel.Size = New System.Drawing.Size(70, 13)
        TemperatureLabel.TabIndex = 44
        TemperatureLabel.Text = "Temperature:"
        '
        'CuisineStyleLabel
        '
        CuisineStyleLabel.AutoSize = True
        CuisineStyleLabel.Location = New System.Drawing.Point(72, 442)
        CuisineStyleLabel.Name = "CuisineStyleLabel"
        CuisineStyleLabel.Size = New System.Drawing.Size(70, 13)
        CuisineStyleLabel.TabIndex = 35
        CuisineStyleLabel.Text = "Cuisine Style:"
        '
        'txtCourseType
        '
        txtCourseType.AutoSize = True
        txtCourseType.Location = New System.Drawing.Point(72, 408)
        txtCourseType.Name = "txtCourseType"
        txtCourseType.Size = New System.Drawing.Size(70, 13)
        txtCourseType.TabIndex = 34
        txtCourseType.Text = "Course Type:"
        '
        'DirectionsLabel
        '
        DirectionsLabel.AutoSize = True
        DirectionsLabel.Location = New System.Drawing.Point(72, 156)
        DirectionsLabel.Name = "DirectionsLabel"
        DirectionsLabel.Size = New System.Drawing.Size(57, 13)
        DirectionsLabel.TabIndex = 26
        DirectionsLabel.Text = "Directions:"
        '
        'PhotoLabel
        '
        PhotoLabel.AutoSize = True
        PhotoLabel.Location = New System.Drawing.Point(72, 260)
        PhotoLabel.Name = "PhotoLabel"
        PhotoLabel.Size = New System.Drawing.Size(38, 13)
        PhotoLabel.TabIndex = 28
        PhotoLabel.Text = "Photo:"
        '
        'Label15
        '
        Label15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(34, 428)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(28, 13)
        Label15.TabIndex = 30
        Label15.Text = "Iron:"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.85918!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.14082!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.grpNutritionInformation)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(98, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(99, 94)
        Me.Panel2.TabIndex = 1
        '
        'grpNutritionInformation
        '
        Me.grpNutritionInformation.Controls.Add(Label5)
        Me.grpNutritionInformation.Controls.Add(Me.txtCalories)
        Me.grpNutritionInformation.Controls.Add(Label7)
        Me.grpNutritionInformation.Controls.Add(Me.txtCaloriesFromFay)
        Me.grpNutritionInformation.Controls.Add(Label10)
        Me.grpNutritionInformation.Controls.Add(Me.txtTotalFat)
        Me.grpNutritionInformation.Controls.Add(Label16)
        Me.grpNutritionInformation.Controls.Add(Me.txtSaturatedFat)
        Me.grpNutritionInformation.Controls.Add(TransFatLabel)
        Me.grpNutritionInformation.Controls.Add(Me.txtTransFat)
        Me.grpNutritionInformation.Controls.Add(CholesteralLabel)
        Me.grpNutritionInformation.Controls.Add(Me.txtCholesteral)
        Me.grpNutritionInformation.Controls.Add(SodiumLabel)
        Me.grpNutritionInformation.Controls.Add(Me.txtSodium)
        Me.grpNutritionInformation.Controls.Add(TotalCarbohydrateLabel)
        Me.grpNutritionInformation.Controls.Add(Me.txtTotalCarbohydrate)
        Me.grpNutritionInformation.Controls.Add(Label18)
        Me.grpNutritionInformation.Controls.Add(Me.txtDietaryFiber)
        Me.grpNutritionInformation.Controls.Add(SugarLabel)
        Me.grpNutritionInformation.Controls.Add(Me.txtSugar)
        Me.grpNutritionInformation.Controls.Add(Label20)
        Me.grpNutritionInformation.Controls.Add(Me.txtProtein)
        Me.grpNutritionInformation.Controls.Add(Label22)
        Me.grpNutritionInformation.Controls.Add(Me.txtVitaminA)
        Me.grpNutritionInformation.Controls.Add(Label24)
        Me.grpNutritionInformation.Controls.Add(Me.txtVitaminC)
        Me.grpNutritionInformation.Controls.Add(Label26)
        Me.grpNutritionInformation.Controls.Add(Me.txtCalcium)
        Me.grpNutritionInformation.Controls.Add(IronLabel)
        Me.grpNutritionInformation.Controls.Add(Me.txtIron)
        Me.grpNutritionInformation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpNutritionInformation.Location = New System.Drawing.Point(0, 0)
        Me.grpNutritionInformation.Name = "grpNutritionInformation"
        Me.grpNutritionInformation.Size = New System.Drawing.Size(99, 94)
        Me.grpNutritionInformation.TabIndex = 2
        Me.grpNutritionInformation.TabStop = False
        Me.grpNutritionInformation.Text = "Nutrition Information (optional)"
        '
        'txtCalories
        '
        Me.txtCalories.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCalories.Location = New System.Drawing.Point(151, 20)
        Me.txtCalories.Name = "txtCalories"
        Me.txtCalories.Size = New System.Drawing.Size(242, 20)
        Me.txtCalories.TabIndex = 3
        '
        'txtCaloriesFromFay
        '
        Me.txtCaloriesFromFay.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCaloriesFromFay.Location = New System.Drawing.Point(151, 49)
        Me.txtCaloriesFromFay.Name = "txtCaloriesFromFay"
        Me.txtCaloriesFromFay.Size = New System.Drawing.Size(242, 20)
        Me.txtCaloriesFromFay.TabIndex = 5
        '
        'txtTotalFat
        '
        Me.txtTotalFat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalFat.Location = New System.Drawing.Point(151, 78)
        Me.txtTotalFat.Name = "txtTotalFat"
        Me.txtTotalFat.Size = New System.Drawing.Size(242, 20)
        Me.txtTotalFat.TabIndex = 7
        '
        'txtSaturatedFat
        '
        Me.txtSaturatedFat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSaturatedFat.Location = New System.Drawing.Point(151, 107)
        Me.txtSaturatedFat.Name = "txtSaturatedFat"
        Me.txtSaturatedFat.Size = New System.Drawing.Size(242, 20)
        Me.txtSaturatedFat.TabIndex = 9
        '
        'txtTransFat
        '
        Me.txtTransFat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTransFat.Location = New System.Drawing.Point(151, 136)
        Me.txtTransFat.Name = "txtTransFat"
        Me.txtTransFat.Size = New System.Drawing.Size(242, 20)
        Me.txtTransFat.TabIndex = 11
        '
        'txtCholesteral
        '
        Me.txtCholesteral.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCholesteral.Location = New System.Drawing.Point(151, 165)
        Me.txtCholesteral.Name = "txtCholesteral"
        Me.txtCholesteral.Size = New System.Drawing.Size(242, 20)
        Me.txtCholesteral.TabIndex = 13
        '
        'txtSodium
        '
        Me.txtSodium.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSodium.Location = New System.Drawing.Point(151, 194)
        Me.txtSodium.Name = "txtSodium"
        Me.txtSodium.Size = New System.Drawing.Size(242, 20)
        Me.txtSodium.TabIndex = 15
        '
        'txtTotalCarbohydrate
        '
        Me.txtTotalCarbohydrate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalCarbohydrate.Location = New System.Drawing.Point(151, 223)
        Me.txtTotalCarbohydrate.Name = "txtTotalCarbohydrate"
        Me.txtTotalCarbohydrate.Size = New System.Drawing.Size(242, 20)
        Me.txtTotalCarbohydrate.TabIndex = 17
        '
        'txtDietaryFiber
        '
        Me.txtDietaryFiber.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDietaryFiber.Location = New System.Drawing.Point(151, 252)
        Me.txtDietaryFiber.Name = "txtDietaryFiber"
        Me.txtDietaryFiber.Size = New System.Drawing.Size(242, 20)
        Me.txtDietaryFiber.TabIndex = 19
        '
        'txtSugar
        '
        Me.txtSugar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSugar.Location = New System.Drawing.Point(151, 281)
        Me.txtSugar.Name = "txtSugar"
        Me.txtSugar.Size = New System.Drawing.Size(242, 20)
        Me.txtSugar.TabIndex = 21
        '
        'txtProtein
        '
        Me.txtProtein.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtProtein.Location = New System.Drawing.Point(151, 310)
        Me.txtProtein.Name = "txtProtein"
        Me.txtProtein.Size = New System.Drawing.Size(242, 20)
        Me.txtProtein.TabIndex = 23
        '
        'txtVitaminA
        '
        Me.txtVitaminA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVitaminA.Location = New System.Drawing.Point(151, 339)
        Me.txtVitaminA.Name = "txtVitaminA"
        Me.txtVitaminA.Size = New System.Drawing.Size(242, 20)
        Me.txtVitaminA.TabIndex = 25
        '
        'txtVitaminC
        '
        Me.txtVitaminC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVitaminC.Location = New System.Drawing.Point(151, 368)
        Me.txtVitaminC.Name = "txtVitaminC"
        Me.txtVitaminC.Size = New System.Drawing.Size(242, 20)
        Me.txtVitaminC.TabIndex = 27
        '
        'txtCalcium
        '
        Me.txtCalcium.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCalcium.Location = New System.Drawing.Point(151, 397)
        Me.txtCalcium.Name = "txtCalcium"
        Me.txtCalcium.Size = New System.Drawing.Size(242, 20)
        Me.txtCalcium.TabIndex = 29
        '
        'txtIron
        '
        Me.txtIron.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIron.Location = New System.Drawing.Point(150, 425)
        Me.txtIron.Name = "txtIron"
        Me.txtIron.Size = New System.Drawing.Size(242, 20)
        Me.txtIron.TabIndex = 31
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.grpMainRecipe)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(391, 681)
        Me.Panel1.TabIndex = 0
        '
        'grpMainRecipe
        '
        Me.grpMainRecipe.Controls.Add(Me.btnView)
        Me.grpMainRecipe.Controls.Add(Me.pbRecipePhoto)
        Me.grpMainRecipe.Controls.Add(RecipeNameLabel)
        Me.grpMainRecipe.Controls.Add(Me.txtRecipeName)
        Me.grpMainRecipe.Controls.Add(CookTimeLabel)
        Me.grpMainRecipe.Controls.Add(Me.txtCookTime)
        Me.grpMainRecipe.Controls.Add(PreparationTimeLabel)
        Me.grpMainRecipe.Controls.Add(Me.txtPreparationTime)
        Me.grpMainRecipe.Controls.Add(TemperatureLabel)
        Me.grpMainRecipe.Controls.Add(Me.txtTemperature)
        Me.grpMainRecipe.Controls.Add(CuisineStyleLabel)
        Me.grpMainRecipe.Controls.Add(Me.cbCuisineStyle)
        Me.grpMainRecipe.Controls.Add(txtCourseType)
        Me.grpMainRecipe.Controls.Add(Me.cbCourseType)
        Me.grpMainRecipe.Controls.Add(Me.btnBrowsePhoto)
        Me.grpMainRecipe.Controls.Add(DirectionsLabel)
        Me.grpMainRecipe.Controls.Add(Me.txtDirections)
        Me.grpMainRecipe.Controls.Add(PhotoLabel)
        Me.grpMainRecipe.Controls.Add(Me.txtFilePathPhoto)
        Me.grpMainRecipe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpMainRecipe.Location = New System.Drawing.Point(0, 0)
        Me.grpMainRecipe.Name = "grpMainRecipe"
        Me.grpMainRecipe.Size = New System.Drawing.Size(391, 681)
        Me.grpMainRecipe.TabIndex = 1
        Me.grpMainRecipe.TabStop = False
        Me.grpMainRecipe.Text = "Main Recipe Data"
        '
        'btnView
        '
        Me.btnView.Location = New System.Drawing.Point(349, 254)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(57, 23)
        Me.btnView.TabIndex = 47
        Me.btnView.Text = "View"
        Me.btnView.UseVisualStyleBackColor = True
        '
        'pbRecipePhoto
        '
        Me.pbRecipePhoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbRecipePhoto.Location = New System.Drawing.Point(172, 288)
        Me.pbRecipePhoto.Name = "pbRecipePhoto"
        Me.pbRecipePhoto.Size = New System.Drawing.Size(291, 104)
        Me.pbRecipePhoto.TabIndex = 46
        Me.pbRecipePhoto.TabStop = False
        '
        'txtRecipeName
        '
        Me.txtRecipeName.Location = New System.Drawing.Point(172, 23)
        Me.txtRecipeName.Name = "txtRecipeName"
        Me.txtRecipeName.Size = New System.Drawing.Size(295, 20)
        Me.txtRecipeName.TabIndex = 39
        '
        'txtCookTime
        '
        Me.txtCookTime.Location = New System.Drawing.Point(172, 56)
        Me.txtCookTime.Name = "txtCookTime"
        Me.txtCookTime.Size = New System.Drawing.Size(295, 20)
        Me.txtCookTime.TabIndex = 41
        '
        'txtPreparationTime
        '
        Me.txtPreparationTime.Location = New System.Drawing.Point(172, 89)
        Me.txtPreparationTime.Name = "txtPreparationTime"
        Me.txtPreparationTime.Size = New System.Drawing.Size(295, 20)
        Me.txtPreparationTime.TabIndex = 43
        '
        'txtTemperature
        '
        Me.txtTemperature.Location = New System.Drawing.Point(172, 122)
        Me.txtTemperature.Name = "txtTemperature"
        Me.txtTemperature.Size = New System.Drawing.Size(295, 20)
        Me.txtTemperature.TabIndex = 45
        '
        'cbCuisineStyle
        '
        Me.cbCuisineStyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCuisineStyle.FormattingEnabled = True
        Me.cbCuisineStyle.Location = New System.Drawing.Point(172, 436)
        Me.cbCuisineStyle.Name = "cbCuisineStyle"
        Me.cbCuisineStyle.Size = New System.Drawing.Size(295, 21)
        Me.cbCuisineStyle.TabIndex = 36
        '
        'cbCourseType
        '
        Me.cbCourseType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCourseType.FormattingEnabled = True
        Me.cbCourseType.Location = New System.Drawing.Point(172, 402)
        Me.cbCourseType.Name = "cbCourseType"
        Me.cbCourseType.Size = New System.Drawing.Size(295, 21)
        Me.cbCourseType.TabIndex = 35
        '
        'btnBrowsePhoto
        '
        Me.btnBrowsePhoto.Location = New System.Drawing.Point(412, 254)
        Me.btnBrowsePhoto.Name = "btnBrowsePhoto"
        Me.btnBrowsePhoto.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowsePhoto.TabIndex = 34
        Me.btnBrowsePhoto.Text = "Browse"
        Me.btnBrowsePhoto.UseVisualStyleBackColor = True
        '
        'txtDirections
        '
        Me.txtDirections.Location = New System.Drawing.Point(172, 155)
        Me.txtDirections.Multiline = True
        Me.txtDirections.Name = "txtDirections"
        Me.txtDirections.Size = New System.Drawing.Size(295, 84)
        Me.txtDirections.TabIndex = 27
        '
        'txtFilePathPhoto
        '
        Me.txtFilePathPhoto.Location = New System.Drawing.Point(172, 255)
        Me.txtFilePathPhoto.Name = "txtFilePathPhoto"
        Me.txtFilePathPhoto.Size = New System.Drawing.Size(152, 20)
        Me.txtFilePathPhoto.TabIndex = 29
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel6, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 61.06667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 24.4!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.4!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(884, 716)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel3, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 440)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(878, 168)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.grbAddIngredient)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(872, 162)
        Me.Panel3.TabIndex = 2
        '
        'grbAddIngredient
        '
        Me.grbAddIngredient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grbAddIngredient.Location = New System.Drawing.Point(0, 0)
        Me.grbAddIngredient.Name = "grbAddIngredient"
        Me.grbAddIngredient.Size = New System.Drawing.Size(872, 162)
        Me.grbAddIngredient.TabIndex = 45
        Me.grbAddIngredient.TabStop = False
        Me.grbAddIngredient.Text = "Add Ingredients"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.85918!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.14082!))
        Me.TableLayoutPanel4.Controls.Add(Me.Panel4, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel5, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(878, 431)
        Me.TableLayoutPanel4.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.GroupBox1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(423, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(452, 425)
        Me.Panel4.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(CaloriesLabel1)
        Me.GroupBox1.Controls.Add(Me.CaloriesTextBox)
        Me.GroupBox1.Controls.Add(CaloriesFromFatLabel1)
        Me.GroupBox1.Controls.Add(Me.CaloriesFromFatTextBox)
        Me.GroupBox1.Controls.Add(TotalFatLabel1)
        Me.GroupBox1.Controls.Add(Me.TotalFatTextBox)
        Me.GroupBox1.Controls.Add(SaturatedFatLabel1)
        Me.GroupBox1.Controls.Add(Me.SaturatedFatTextBox)
        Me.GroupBox1.Controls.Add(TransFatLabel1)
        Me.GroupBox1.Controls.Add(Me.TransFatTextBox)
        Me.GroupBox1.Controls.Add(CholesteralLabel1)
        Me.GroupBox1.Controls.Add(Me.CholesteralTextBox)
        Me.GroupBox1.Controls.Add(SodiumLabel1)
        Me.GroupBox1.Controls.Add(Me.SodiumTextBox)
        Me.GroupBox1.Controls.Add(TotalCarbohydratesLabel)
        Me.GroupBox1.Controls.Add(Me.TotalCarbohydratesTextBox)
        Me.GroupBox1.Controls.Add(DietaryFiberLabel1)
        Me.GroupBox1.Controls.Add(Me.DietaryFiberTextBox)
        Me.GroupBox1.Controls.Add(SugarLabel1)
        Me.GroupBox1.Controls.Add(Me.SugarTextBox)
        Me.GroupBox1.Controls.Add(ProteinLabel1)
        Me.GroupBox1.Controls.Add(Me.ProteinTextBox)
        Me.GroupBox1.Controls.Add(VitaminALabel1)
        Me.GroupBox1.Controls.Add(Me.VitaminATextBox)
        Me.GroupBox1.Controls.Add(VitaminCLabel1)
        Me.GroupBox1.Controls.Add(Me.VitaminCTextBox)
        Me.GroupBox1.Controls.Add(CalciumLabel1)
        Me.GroupBox1.Controls.Add(Me.CalciumTextBox)
        Me.GroupBox1.Controls.Add(IronLabel1)
        Me.GroupBox1.Controls.Add(Me.IronTextBox)
        Me.GroupBox1.Controls.Add(Label15)
        Me.GroupBox1.Controls.Add(Me.TextBox15)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(452, 425)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Nutrition Information (optional)"
        '
        'RecipeHolderDatabaseDataSet
        '
        Me.RecipeHolderDatabaseDataSet.DataSetName = "RecipeHolderDatabaseDataSet"
        Me.RecipeHolderDatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox15
        '
        Me.TextBox15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox15.Location = New System.Drawing.Point(150, 425)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(266, 20)
        Me.TextBox15.TabIndex = 31
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.GroupBox2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(414, 425)
        Me.Panel5.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(PreparationTimeLabel1)
        Me.GroupBox2.Controls.Add(Me.PreparationTimeTextBox)
        Me.GroupBox2.Controls.Add(DirectionsLabel1)
        Me.GroupBox2.Controls.Add(Me.DirectionsTextBox)
        Me.GroupBox2.Controls.Add(CookTimeLabel1)
        Me.GroupBox2.Controls.Add(Me.CookTimeTextBox)
        Me.GroupBox2.Controls.Add(PhotoLabel1)
        Me.GroupBox2.Controls.Add(Me.PhotoPictureBox)
        Me.GroupBox2.Controls.Add(TemperatureLabel1)
        Me.GroupBox2.Controls.Add(Me.TemperatureTextBox)
        Me.GroupBox2.Controls.Add(CourseTypeIDLabel1)
        Me.GroupBox2.Controls.Add(Me.CourseTypeIDTextBox)
        Me.GroupBox2.Controls.Add(CuisineTypeIDLabel1)
        Me.GroupBox2.Controls.Add(Me.CuisineTypeIDTextBox)
        Me.GroupBox2.Controls.Add(NameLabel)
        Me.GroupBox2.Controls.Add(Me.NameTextBox)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(414, 425)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Main Recipe Data"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.btnCancel)
        Me.Panel6.Controls.Add(Me.btnClearAll)
        Me.Panel6.Controls.Add(Me.btnSave)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(3, 614)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(878, 99)
        Me.Panel6.TabIndex = 3
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnCancel.Location = New System.Drawing.Point(502, 34)
        Me.btnCancel.MaximumSize = New System.Drawing.Size(175, 23)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 52
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnClearAll
        '
        Me.btnClearAll.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnClearAll.Location = New System.Drawing.Point(402, 34)
        Me.btnClearAll.MaximumSize = New System.Drawing.Size(175, 23)
        Me.btnClearAll.Name = "btnClearAll"
        Me.btnClearAll.Size = New System.Drawing.Size(75, 23)
        Me.btnClearAll.TabIndex = 51
        Me.btnClearAll.Text = "Clear All"
        Me.btnClearAll.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnSave.Location = New System.Drawing.Point(302, 34)
        Me.btnSave.MaximumSize = New System.Drawing.Size(175, 23)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 50
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'RecipesBindingSource
        '
        Me.RecipesBindingSource.DataMember = "Recipes"
        Me.RecipesBindingSource.DataSource = Me.RecipeHolderDatabaseDataSet
        '
        'PreparationTimeLabel1
        '
        PreparationTimeLabel1.AutoSize = True
        PreparationTimeLabel1.Location = New System.Drawing.Point(37, 73)
        PreparationTimeLabel1.Name = "PreparationTimeLabel1"
        PreparationTimeLabel1.Size = New System.Drawing.Size(90, 13)
        PreparationTimeLabel1.TabIndex = 0
        PreparationTimeLabel1.Text = "Preparation Time:"
        '
        'PreparationTimeTextBox
        '
        Me.PreparationTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipesBindingSource, "PreparationTime", True))
        Me.PreparationTimeTextBox.Location = New System.Drawing.Point(133, 70)
        Me.PreparationTimeTextBox.Name = "PreparationTimeTextBox"
        Me.PreparationTimeTextBox.Size = New System.Drawing.Size(212, 20)
        Me.PreparationTimeTextBox.TabIndex = 1
        '
        'DirectionsLabel1
        '
        DirectionsLabel1.AutoSize = True
        DirectionsLabel1.Location = New System.Drawing.Point(37, 99)
        DirectionsLabel1.Name = "DirectionsLabel1"
        DirectionsLabel1.Size = New System.Drawing.Size(57, 13)
        DirectionsLabel1.TabIndex = 2
        DirectionsLabel1.Text = "Directions:"
        '
        'DirectionsTextBox
        '
        Me.DirectionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipesBindingSource, "Directions", True))
        Me.DirectionsTextBox.Location = New System.Drawing.Point(133, 96)
        Me.DirectionsTextBox.Multiline = True
        Me.DirectionsTextBox.Name = "DirectionsTextBox"
        Me.DirectionsTextBox.Size = New System.Drawing.Size(212, 75)
        Me.DirectionsTextBox.TabIndex = 3
        '
        'CookTimeLabel1
        '
        CookTimeLabel1.AutoSize = True
        CookTimeLabel1.Location = New System.Drawing.Point(37, 188)
        CookTimeLabel1.Name = "CookTimeLabel1"
        CookTimeLabel1.Size = New System.Drawing.Size(61, 13)
        CookTimeLabel1.TabIndex = 4
        CookTimeLabel1.Text = "Cook Time:"
        '
        'CookTimeTextBox
        '
        Me.CookTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipesBindingSource, "CookTime", True))
        Me.CookTimeTextBox.Location = New System.Drawing.Point(133, 185)
        Me.CookTimeTextBox.Name = "CookTimeTextBox"
        Me.CookTimeTextBox.Size = New System.Drawing.Size(212, 20)
        Me.CookTimeTextBox.TabIndex = 5
        '
        'PhotoLabel1
        '
        PhotoLabel1.AutoSize = True
        PhotoLabel1.Location = New System.Drawing.Point(37, 211)
        PhotoLabel1.Name = "PhotoLabel1"
        PhotoLabel1.Size = New System.Drawing.Size(38, 13)
        PhotoLabel1.TabIndex = 6
        PhotoLabel1.Text = "Photo:"
        '
        'PhotoPictureBox
        '
        Me.PhotoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.RecipesBindingSource, "Photo", True))
        Me.PhotoPictureBox.Location = New System.Drawing.Point(133, 211)
        Me.PhotoPictureBox.Name = "PhotoPictureBox"
        Me.PhotoPictureBox.Size = New System.Drawing.Size(212, 50)
        Me.PhotoPictureBox.TabIndex = 7
        Me.PhotoPictureBox.TabStop = False
        '
        'TemperatureLabel1
        '
        TemperatureLabel1.AutoSize = True
        TemperatureLabel1.Location = New System.Drawing.Point(37, 270)
        TemperatureLabel1.Name = "TemperatureLabel1"
        TemperatureLabel1.Size = New System.Drawing.Size(70, 13)
        TemperatureLabel1.TabIndex = 8
        TemperatureLabel1.Text = "Temperature:"
        '
        'TemperatureTextBox
        '
        Me.TemperatureTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipesBindingSource, "Temperature", True))
        Me.TemperatureTextBox.Location = New System.Drawing.Point(133, 267)
        Me.TemperatureTextBox.Name = "TemperatureTextBox"
        Me.TemperatureTextBox.Size = New System.Drawing.Size(212, 20)
        Me.TemperatureTextBox.TabIndex = 9
        '
        'CourseTypeIDLabel1
        '
        CourseTypeIDLabel1.AutoSize = True
        CourseTypeIDLabel1.Location = New System.Drawing.Point(37, 322)
        CourseTypeIDLabel1.Name = "CourseTypeIDLabel"
        CourseTypeIDLabel1.Size = New System.Drawing.Size(84, 13)
        CourseTypeIDLabel1.TabIndex = 12
        CourseTypeIDLabel1.Text = "Course Type ID:"
        '
        'CourseTypeIDTextBox
        '
        Me.CourseTypeIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipesBindingSource, "CourseTypeID", True))
        Me.CourseTypeIDTextBox.Location = New System.Drawing.Point(133, 319)
        Me.CourseTypeIDTextBox.Name = "CourseTypeIDTextBox"
        Me.CourseTypeIDTextBox.Size = New System.Drawing.Size(212, 20)
        Me.CourseTypeIDTextBox.TabIndex = 13
        '
        'CuisineTypeIDLabel1
        '
        CuisineTypeIDLabel1.AutoSize = True
        CuisineTypeIDLabel1.Location = New System.Drawing.Point(37, 348)
        CuisineTypeIDLabel1.Name = "CuisineTypeIDLabel"
        CuisineTypeIDLabel1.Size = New System.Drawing.Size(85, 13)
        CuisineTypeIDLabel1.TabIndex = 14
        CuisineTypeIDLabel1.Text = "Cuisine Type ID:"
        '
        'CuisineTypeIDTextBox
        '
        Me.CuisineTypeIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipesBindingSource, "CuisineTypeID", True))
        Me.CuisineTypeIDTextBox.Location = New System.Drawing.Point(133, 345)
        Me.CuisineTypeIDTextBox.Name = "CuisineTypeIDTextBox"
        Me.CuisineTypeIDTextBox.Size = New System.Drawing.Size(212, 20)
        Me.CuisineTypeIDTextBox.TabIndex = 15
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Location = New System.Drawing.Point(37, 45)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(38, 13)
        NameLabel.TabIndex = 16
        NameLabel.Text = "Name:"
        '
        'NameTextBox
        '
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RecipesBindingSource, "Name", True))
        Me.NameTextBox.Location = New System.Drawing.Point(133, 42)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(212, 20)
        Me.NameTextBox.TabIndex = 17
        '
        'NutritionDetailsBindingSource1
        '
        Me.NutritionDetailsBindingSource1.DataMember = "FK_NutritionDetails_Recipes"
        Me.NutritionDetailsBindingSource1.DataSource = Me.RecipesBindingSource
        '
        'CaloriesLabel1
        '
        CaloriesLabel1.AutoSize = True
        CaloriesLabel1.Location = New System.Drawing.Point(110, 28)
        CaloriesLabel1.Name = "CaloriesLabel1"
        CaloriesLabel1.Size = New System.Drawing.Size(47, 13)
        CaloriesLabel1.TabIndex = 35
        CaloriesLabel1.Text = "Calories:"
        '
        'CaloriesTextBox
        '
        Me.CaloriesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutritionDetailsBindingSource1, "Calories", True))
        Me.CaloriesTextBox.Location = New System.Drawing.Point(221, 25)
        Me.CaloriesTextBox.Name = "CaloriesTextBox"
        Me.CaloriesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CaloriesTextBox.TabIndex = 36
        '
        'CaloriesFromFatLabel1
        '
        CaloriesFromFatLabel1.AutoSize = True
        CaloriesFromFatLabel1.Location = New System.Drawing.Point(110, 54)
        CaloriesFromFatLabel1.Name = "CaloriesFromFatLabel1"
        CaloriesFromFatLabel1.Size = New System.Drawing.Size(91, 13)
        CaloriesFromFatLabel1.TabIndex = 37
        CaloriesFromFatLabel1.Text = "Calories From Fat:"
        '
        'CaloriesFromFatTextBox
        '
        Me.CaloriesFromFatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutritionDetailsBindingSource1, "CaloriesFromFat", True))
        Me.CaloriesFromFatTextBox.Location = New System.Drawing.Point(221, 51)
        Me.CaloriesFromFatTextBox.Name = "CaloriesFromFatTextBox"
        Me.CaloriesFromFatTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CaloriesFromFatTextBox.TabIndex = 38
        '
        'TotalFatLabel1
        '
        TotalFatLabel1.AutoSize = True
        TotalFatLabel1.Location = New System.Drawing.Point(110, 80)
        TotalFatLabel1.Name = "TotalFatLabel1"
        TotalFatLabel1.Size = New System.Drawing.Size(52, 13)
        TotalFatLabel1.TabIndex = 39
        TotalFatLabel1.Text = "Total Fat:"
        '
        'TotalFatTextBox
        '
        Me.TotalFatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutritionDetailsBindingSource1, "TotalFat", True))
        Me.TotalFatTextBox.Location = New System.Drawing.Point(221, 77)
        Me.TotalFatTextBox.Name = "TotalFatTextBox"
        Me.TotalFatTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TotalFatTextBox.TabIndex = 40
        '
        'SaturatedFatLabel1
        '
        SaturatedFatLabel1.AutoSize = True
        SaturatedFatLabel1.Location = New System.Drawing.Point(110, 106)
        SaturatedFatLabel1.Name = "SaturatedFatLabel1"
        SaturatedFatLabel1.Size = New System.Drawing.Size(74, 13)
        SaturatedFatLabel1.TabIndex = 41
        SaturatedFatLabel1.Text = "Saturated Fat:"
        '
        'SaturatedFatTextBox
        '
        Me.SaturatedFatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutritionDetailsBindingSource1, "SaturatedFat", True))
        Me.SaturatedFatTextBox.Location = New System.Drawing.Point(221, 103)
        Me.SaturatedFatTextBox.Name = "SaturatedFatTextBox"
        Me.SaturatedFatTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SaturatedFatTextBox.TabIndex = 42
        '
        'TransFatLabel1
        '
        TransFatLabel1.AutoSize = True
        TransFatLabel1.Location = New System.Drawing.Point(110, 132)
        TransFatLabel1.Name = "TransFatLabel1"
        TransFatLabel1.Size = New System.Drawing.Size(55, 13)
        TransFatLabel1.TabIndex = 43
        TransFatLabel1.Text = "Trans Fat:"
        '
        'TransFatTextBox
        '
        Me.TransFatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutritionDetailsBindingSource1, "TransFat", True))
        Me.TransFatTextBox.Location = New System.Drawing.Point(221, 129)
        Me.TransFatTextBox.Name = "TransFatTextBox"
        Me.TransFatTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TransFatTextBox.TabIndex = 44
        '
        'CholesteralLabel1
        '
        CholesteralLabel1.AutoSize = True
        CholesteralLabel1.Location = New System.Drawing.Point(110, 158)
        CholesteralLabel1.Name = "CholesteralLabel1"
        CholesteralLabel1.Size = New System.Drawing.Size(62, 13)
        CholesteralLabel1.TabIndex = 45
        CholesteralLabel1.Text = "Cholesteral:"
        '
        'CholesteralTextBox
        '
        Me.CholesteralTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutritionDetailsBindingSource1, "Cholesteral", True))
        Me.CholesteralTextBox.Location = New System.Drawing.Point(221, 155)
        Me.CholesteralTextBox.Name = "CholesteralTextBox"
        Me.CholesteralTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CholesteralTextBox.TabIndex = 46
        '
        'SodiumLabel1
        '
        SodiumLabel1.AutoSize = True
        SodiumLabel1.Location = New System.Drawing.Point(110, 184)
        SodiumLabel1.Name = "SodiumLabel1"
        SodiumLabel1.Size = New System.Drawing.Size(45, 13)
        SodiumLabel1.TabIndex = 47
        SodiumLabel1.Text = "Sodium:"
        '
        'SodiumTextBox
        '
        Me.SodiumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutritionDetailsBindingSource1, "Sodium", True))
        Me.SodiumTextBox.Location = New System.Drawing.Point(221, 181)
        Me.SodiumTextBox.Name = "SodiumTextBox"
        Me.SodiumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SodiumTextBox.TabIndex = 48
        '
        'TotalCarbohydratesLabel
        '
        TotalCarbohydratesLabel.AutoSize = True
        TotalCarbohydratesLabel.Location = New System.Drawing.Point(110, 210)
        TotalCarbohydratesLabel.Name = "TotalCarbohydratesLabel"
        TotalCarbohydratesLabel.Size = New System.Drawing.Size(105, 13)
        TotalCarbohydratesLabel.TabIndex = 49
        TotalCarbohydratesLabel.Text = "Total Carbohydrates:"
        '
        'TotalCarbohydratesTextBox
        '
        Me.TotalCarbohydratesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutritionDetailsBindingSource1, "TotalCarbohydrates", True))
        Me.TotalCarbohydratesTextBox.Location = New System.Drawing.Point(221, 207)
        Me.TotalCarbohydratesTextBox.Name = "TotalCarbohydratesTextBox"
        Me.TotalCarbohydratesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TotalCarbohydratesTextBox.TabIndex = 50
        '
        'DietaryFiberLabel1
        '
        DietaryFiberLabel1.AutoSize = True
        DietaryFiberLabel1.Location = New System.Drawing.Point(110, 236)
        DietaryFiberLabel1.Name = "DietaryFiberLabel1"
        DietaryFiberLabel1.Size = New System.Drawing.Size(69, 13)
        DietaryFiberLabel1.TabIndex = 51
        DietaryFiberLabel1.Text = "Dietary Fiber:"
        '
        'DietaryFiberTextBox
        '
        Me.DietaryFiberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutritionDetailsBindingSource1, "DietaryFiber", True))
        Me.DietaryFiberTextBox.Location = New System.Drawing.Point(221, 233)
        Me.DietaryFiberTextBox.Name = "DietaryFiberTextBox"
        Me.DietaryFiberTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DietaryFiberTextBox.TabIndex = 52
        '
        'SugarLabel1
        '
        SugarLabel1.AutoSize = True
        SugarLabel1.Location = New System.Drawing.Point(110, 262)
        SugarLabel1.Name = "SugarLabel1"
        SugarLabel1.Size = New System.Drawing.Size(38, 13)
        SugarLabel1.TabIndex = 53
        SugarLabel1.Text = "Sugar:"
        '
        'SugarTextBox
        '
        Me.SugarTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutritionDetailsBindingSource1, "Sugar", True))
        Me.SugarTextBox.Location = New System.Drawing.Point(221, 259)
        Me.SugarTextBox.Name = "SugarTextBox"
        Me.SugarTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SugarTextBox.TabIndex = 54
        '
        'ProteinLabel1
        '
        ProteinLabel1.AutoSize = True
        ProteinLabel1.Location = New System.Drawing.Point(110, 288)
        ProteinLabel1.Name = "ProteinLabel1"
        ProteinLabel1.Size = New System.Drawing.Size(43, 13)
        ProteinLabel1.TabIndex = 55
        ProteinLabel1.Text = "Protein:"
        '
        'ProteinTextBox
        '
        Me.ProteinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutritionDetailsBindingSource1, "Protein", True))
        Me.ProteinTextBox.Location = New System.Drawing.Point(221, 285)
        Me.ProteinTextBox.Name = "ProteinTextBox"
        Me.ProteinTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProteinTextBox.TabIndex = 56
        '
        'VitaminALabel1
        '
        VitaminALabel1.AutoSize = True
        VitaminALabel1.Location = New System.Drawing.Point(110, 314)
        VitaminALabel1.Name = "VitaminALabel1"
        VitaminALabel1.Size = New System.Drawing.Size(54, 13)
        VitaminALabel1.TabIndex = 57
        VitaminALabel1.Text = "Vitamin A:"
        '
        'VitaminATextBox
        '
        Me.VitaminATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutritionDetailsBindingSource1, "VitaminA", True))
        Me.VitaminATextBox.Location = New System.Drawing.Point(221, 311)
        Me.VitaminATextBox.Name = "VitaminATextBox"
        Me.VitaminATextBox.Size = New System.Drawing.Size(100, 20)
        Me.VitaminATextBox.TabIndex = 58
        '
        'VitaminCLabel1
        '
        VitaminCLabel1.AutoSize = True
        VitaminCLabel1.Location = New System.Drawing.Point(110, 340)
        VitaminCLabel1.Name = "VitaminCLabel1"
        VitaminCLabel1.Size = New System.Drawing.Size(54, 13)
        VitaminCLabel1.TabIndex = 59
        VitaminCLabel1.Text = "Vitamin C:"
        '
        'VitaminCTextBox
        '
        Me.VitaminCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutritionDetailsBindingSource1, "VitaminC", True))
        Me.VitaminCTextBox.Location = New System.Drawing.Point(221, 337)
        Me.VitaminCTextBox.Name = "VitaminCTextBox"
        Me.VitaminCTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VitaminCTextBox.TabIndex = 60
        '
        'CalciumLabel1
        '
        CalciumLabel1.AutoSize = True
        CalciumLabel1.Location = New System.Drawing.Point(110, 366)
        CalciumLabel1.Name = "CalciumLabel1"
        CalciumLabel1.Size = New System.Drawing.Size(47, 13)
        CalciumLabel1.TabIndex = 61
        CalciumLabel1.Text = "Calcium:"
        '
        'CalciumTextBox
        '
        Me.CalciumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutritionDetailsBindingSource1, "Calcium", True))
        Me.CalciumTextBox.Location = New System.Drawing.Point(221, 363)
        Me.CalciumTextBox.Name = "CalciumTextBox"
        Me.CalciumTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CalciumTextBox.TabIndex = 62
        '
        'IronLabel1
        '
        IronLabel1.AutoSize = True
        IronLabel1.Location = New System.Drawing.Point(110, 392)
        IronLabel1.Name = "IronLabel1"
        IronLabel1.Size = New System.Drawing.Size(28, 13)
        IronLabel1.TabIndex = 63
        IronLabel1.Text = "Iron:"
        '
        'IronTextBox
        '
        Me.IronTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NutritionDetailsBindingSource1, "Iron", True))
        Me.IronTextBox.Location = New System.Drawing.Point(221, 389)
        Me.IronTextBox.Name = "IronTextBox"
        Me.IronTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IronTextBox.TabIndex = 64
        '
        'frmEditRecipe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 716)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmEditRecipe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmEditRecipe"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.grpNutritionInformation.ResumeLayout(False)
        Me.grpNutritionInformation.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.grpMainRecipe.ResumeLayout(False)
        Me.grpMainRecipe.PerformLayout()
        CType(Me.pbRecipePhoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.RecipeHolderDatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        CType(Me.RecipesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PhotoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NutritionDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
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
    Friend WithEvents btnView As System.Windows.Forms.Button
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
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents grbAddIngredient As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RecipeHolderDatabaseDataSet As EntitiesLayer.RecipeHolderDatabaseDataSet
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnClearAll As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents CaloriesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NutritionDetailsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents RecipesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CaloriesFromFatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalFatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SaturatedFatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TransFatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CholesteralTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SodiumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalCarbohydratesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DietaryFiberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SugarTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProteinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VitaminATextBox As System.Windows.Forms.TextBox
    Friend WithEvents VitaminCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CalciumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IronTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PreparationTimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DirectionsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CookTimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhotoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents TemperatureTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CourseTypeIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CuisineTypeIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
End Class
