<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAddIngredientTypes
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.gbAddIngredient = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboFoodType = New System.Windows.Forms.ComboBox()
        Me.FoodTypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RecipeHolderDatabaseDataSet = New EntitiesLayer.RecipeHolderDatabaseDataSet()
        Me.ViewIngredientsFoodTypesDataGridView = New System.Windows.Forms.DataGridView()
        Me.colIngredientName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFoodTypeName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFoodTypeID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colIngredientID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ViewIngredientsFoodTypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtIngredientName = New System.Windows.Forms.TextBox()
        Me.btnIngredientUpdate = New System.Windows.Forms.Button()
        Me.btnIngredientAdd = New System.Windows.Forms.Button()
        Me.lblIngredientName = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.gbAddFoodType = New System.Windows.Forms.GroupBox()
        Me.dgvAddFoodType = New System.Windows.Forms.DataGridView()
        Me.colFoodType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtFoodType = New System.Windows.Forms.TextBox()
        Me.btnFoodTypeUpdate = New System.Windows.Forms.Button()
        Me.btnFoodTypeAdd = New System.Windows.Forms.Button()
        Me.lblFoodType = New System.Windows.Forms.Label()
        Me.gbAddCourseType = New System.Windows.Forms.GroupBox()
        Me.dgvAddCourseType = New System.Windows.Forms.DataGridView()
        Me.colName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CourseTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtCourseName = New System.Windows.Forms.TextBox()
        Me.btnCourseTypeUpdate = New System.Windows.Forms.Button()
        Me.btnCourseTypeAdd = New System.Windows.Forms.Button()
        Me.lblCourseName = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.gbUnitMeasurement = New System.Windows.Forms.GroupBox()
        Me.dgvUnitMeasurement = New System.Windows.Forms.DataGridView()
        Me.colUnitName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitMeasurementBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtUnitMeasurement = New System.Windows.Forms.TextBox()
        Me.btnUnitMeasurementUpdate = New System.Windows.Forms.Button()
        Me.btnUnitMeasurementAdd = New System.Windows.Forms.Button()
        Me.lblUnitMeasurementName = New System.Windows.Forms.Label()
        Me.gbAddCuisineType = New System.Windows.Forms.GroupBox()
        Me.dgvCuisineType = New System.Windows.Forms.DataGridView()
        Me.colCuisineName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CuisineTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtCuisineType = New System.Windows.Forms.TextBox()
        Me.btnCuisineTypeUpdate = New System.Windows.Forms.Button()
        Me.btnCuisineTypeAdd = New System.Windows.Forms.Button()
        Me.lblCuisineType = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gbAddIngredient.SuspendLayout()
        CType(Me.FoodTypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecipeHolderDatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewIngredientsFoodTypesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewIngredientsFoodTypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.gbAddFoodType.SuspendLayout()
        CType(Me.dgvAddFoodType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAddCourseType.SuspendLayout()
        CType(Me.dgvAddCourseType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CourseTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.gbUnitMeasurement.SuspendLayout()
        CType(Me.dgvUnitMeasurement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitMeasurementBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbAddCuisineType.SuspendLayout()
        CType(Me.dgvCuisineType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CuisineTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.gbAddIngredient, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 27.20207!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 29.66321!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 28.88601!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.50777!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(909, 739)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'gbAddIngredient
        '
        Me.gbAddIngredient.Controls.Add(Me.Label1)
        Me.gbAddIngredient.Controls.Add(Me.cboFoodType)
        Me.gbAddIngredient.Controls.Add(Me.ViewIngredientsFoodTypesDataGridView)
        Me.gbAddIngredient.Controls.Add(Me.txtIngredientName)
        Me.gbAddIngredient.Controls.Add(Me.btnIngredientUpdate)
        Me.gbAddIngredient.Controls.Add(Me.btnIngredientAdd)
        Me.gbAddIngredient.Controls.Add(Me.lblIngredientName)
        Me.gbAddIngredient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbAddIngredient.Location = New System.Drawing.Point(3, 3)
        Me.gbAddIngredient.Name = "gbAddIngredient"
        Me.gbAddIngredient.Size = New System.Drawing.Size(903, 194)
        Me.gbAddIngredient.TabIndex = 0
        Me.gbAddIngredient.TabStop = False
        Me.gbAddIngredient.Text = "Add Ingredient"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(493, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Food Type"
        '
        'cboFoodType
        '
        Me.cboFoodType.DisplayMember = "Name"
        Me.cboFoodType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFoodType.FormattingEnabled = True
        Me.cboFoodType.Location = New System.Drawing.Point(573, 11)
        Me.cboFoodType.Name = "cboFoodType"
        Me.cboFoodType.Size = New System.Drawing.Size(204, 21)
        Me.cboFoodType.TabIndex = 4
        Me.cboFoodType.ValueMember = "FoodTypeID"
        '
        'FoodTypesBindingSource
        '
        Me.FoodTypesBindingSource.DataMember = "FoodTypes"
        Me.FoodTypesBindingSource.DataSource = Me.RecipeHolderDatabaseDataSet
        '
        'RecipeHolderDatabaseDataSet
        '
        Me.RecipeHolderDatabaseDataSet.DataSetName = "RecipeHolderDatabaseDataSet"
        Me.RecipeHolderDatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ViewIngredientsFoodTypesDataGridView
        '
        Me.ViewIngredientsFoodTypesDataGridView.AllowUserToAddRows = False
        Me.ViewIngredientsFoodTypesDataGridView.AutoGenerateColumns = False
        Me.ViewIngredientsFoodTypesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ViewIngredientsFoodTypesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colIngredientName, Me.colFoodTypeName, Me.colFoodTypeID, Me.colIngredientID})
        Me.ViewIngredientsFoodTypesDataGridView.DataSource = Me.ViewIngredientsFoodTypesBindingSource
        Me.ViewIngredientsFoodTypesDataGridView.Location = New System.Drawing.Point(178, 45)
        Me.ViewIngredientsFoodTypesDataGridView.MultiSelect = False
        Me.ViewIngredientsFoodTypesDataGridView.Name = "ViewIngredientsFoodTypesDataGridView"
        Me.ViewIngredientsFoodTypesDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ViewIngredientsFoodTypesDataGridView.Size = New System.Drawing.Size(600, 109)
        Me.ViewIngredientsFoodTypesDataGridView.TabIndex = 5
        '
        'colIngredientName
        '
        Me.colIngredientName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colIngredientName.DataPropertyName = "IngredientName"
        Me.colIngredientName.HeaderText = "IngredientName"
        Me.colIngredientName.Name = "colIngredientName"
        '
        'colFoodTypeName
        '
        Me.colFoodTypeName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colFoodTypeName.DataPropertyName = "FoodTypeName"
        Me.colFoodTypeName.HeaderText = "FoodTypeName"
        Me.colFoodTypeName.Name = "colFoodTypeName"
        Me.colFoodTypeName.ReadOnly = True
        Me.colFoodTypeName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'colFoodTypeID
        '
        Me.colFoodTypeID.DataPropertyName = "FoodTypeID"
        Me.colFoodTypeID.HeaderText = "FoodTypeID"
        Me.colFoodTypeID.Name = "colFoodTypeID"
        Me.colFoodTypeID.Visible = False
        '
        'colIngredientID
        '
        Me.colIngredientID.DataPropertyName = "IngredientID"
        Me.colIngredientID.HeaderText = "IngredientID"
        Me.colIngredientID.Name = "colIngredientID"
        Me.colIngredientID.ReadOnly = True
        Me.colIngredientID.Visible = False
        '
        'ViewIngredientsFoodTypesBindingSource
        '
        Me.ViewIngredientsFoodTypesBindingSource.DataMember = "ViewIngredientsFoodTypes"
        Me.ViewIngredientsFoodTypesBindingSource.DataSource = Me.RecipeHolderDatabaseDataSet
        '
        'txtIngredientName
        '
        Me.txtIngredientName.Location = New System.Drawing.Point(178, 11)
        Me.txtIngredientName.Name = "txtIngredientName"
        Me.txtIngredientName.Size = New System.Drawing.Size(204, 20)
        Me.txtIngredientName.TabIndex = 2
        '
        'btnIngredientUpdate
        '
        Me.btnIngredientUpdate.Location = New System.Drawing.Point(465, 161)
        Me.btnIngredientUpdate.Name = "btnIngredientUpdate"
        Me.btnIngredientUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnIngredientUpdate.TabIndex = 7
        Me.btnIngredientUpdate.Text = "Update"
        Me.btnIngredientUpdate.UseVisualStyleBackColor = True
        '
        'btnIngredientAdd
        '
        Me.btnIngredientAdd.Location = New System.Drawing.Point(363, 161)
        Me.btnIngredientAdd.Name = "btnIngredientAdd"
        Me.btnIngredientAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnIngredientAdd.TabIndex = 6
        Me.btnIngredientAdd.Text = "Add"
        Me.btnIngredientAdd.UseVisualStyleBackColor = True
        '
        'lblIngredientName
        '
        Me.lblIngredientName.AutoSize = True
        Me.lblIngredientName.Location = New System.Drawing.Point(124, 14)
        Me.lblIngredientName.Name = "lblIngredientName"
        Me.lblIngredientName.Size = New System.Drawing.Size(35, 13)
        Me.lblIngredientName.TabIndex = 1
        Me.lblIngredientName.Text = "Name"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.gbAddFoodType, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.gbAddCourseType, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 203)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(903, 212)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'gbAddFoodType
        '
        Me.gbAddFoodType.Controls.Add(Me.dgvAddFoodType)
        Me.gbAddFoodType.Controls.Add(Me.txtFoodType)
        Me.gbAddFoodType.Controls.Add(Me.btnFoodTypeUpdate)
        Me.gbAddFoodType.Controls.Add(Me.btnFoodTypeAdd)
        Me.gbAddFoodType.Controls.Add(Me.lblFoodType)
        Me.gbAddFoodType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbAddFoodType.Location = New System.Drawing.Point(454, 3)
        Me.gbAddFoodType.Name = "gbAddFoodType"
        Me.gbAddFoodType.Size = New System.Drawing.Size(446, 206)
        Me.gbAddFoodType.TabIndex = 14
        Me.gbAddFoodType.TabStop = False
        Me.gbAddFoodType.Text = "Add Food Type"
        '
        'dgvAddFoodType
        '
        Me.dgvAddFoodType.AllowUserToAddRows = False
        Me.dgvAddFoodType.AutoGenerateColumns = False
        Me.dgvAddFoodType.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAddFoodType.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colFoodType})
        Me.dgvAddFoodType.DataSource = Me.FoodTypesBindingSource
        Me.dgvAddFoodType.Location = New System.Drawing.Point(16, 63)
        Me.dgvAddFoodType.MultiSelect = False
        Me.dgvAddFoodType.Name = "dgvAddFoodType"
        Me.dgvAddFoodType.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAddFoodType.Size = New System.Drawing.Size(415, 85)
        Me.dgvAddFoodType.TabIndex = 17
        '
        'colFoodType
        '
        Me.colFoodType.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colFoodType.DataPropertyName = "Name"
        Me.colFoodType.HeaderText = "Name"
        Me.colFoodType.Name = "colFoodType"
        '
        'txtFoodType
        '
        Me.txtFoodType.Location = New System.Drawing.Point(219, 26)
        Me.txtFoodType.Name = "txtFoodType"
        Me.txtFoodType.Size = New System.Drawing.Size(114, 20)
        Me.txtFoodType.TabIndex = 16
        '
        'btnFoodTypeUpdate
        '
        Me.btnFoodTypeUpdate.Location = New System.Drawing.Point(246, 157)
        Me.btnFoodTypeUpdate.Name = "btnFoodTypeUpdate"
        Me.btnFoodTypeUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnFoodTypeUpdate.TabIndex = 19
        Me.btnFoodTypeUpdate.Text = "Update"
        Me.btnFoodTypeUpdate.UseVisualStyleBackColor = True
        '
        'btnFoodTypeAdd
        '
        Me.btnFoodTypeAdd.Location = New System.Drawing.Point(146, 157)
        Me.btnFoodTypeAdd.Name = "btnFoodTypeAdd"
        Me.btnFoodTypeAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnFoodTypeAdd.TabIndex = 18
        Me.btnFoodTypeAdd.Text = "Add"
        Me.btnFoodTypeAdd.UseVisualStyleBackColor = True
        '
        'lblFoodType
        '
        Me.lblFoodType.AutoSize = True
        Me.lblFoodType.Location = New System.Drawing.Point(114, 29)
        Me.lblFoodType.Name = "lblFoodType"
        Me.lblFoodType.Size = New System.Drawing.Size(58, 13)
        Me.lblFoodType.TabIndex = 15
        Me.lblFoodType.Text = "Food Type"
        '
        'gbAddCourseType
        '
        Me.gbAddCourseType.Controls.Add(Me.dgvAddCourseType)
        Me.gbAddCourseType.Controls.Add(Me.txtCourseName)
        Me.gbAddCourseType.Controls.Add(Me.btnCourseTypeUpdate)
        Me.gbAddCourseType.Controls.Add(Me.btnCourseTypeAdd)
        Me.gbAddCourseType.Controls.Add(Me.lblCourseName)
        Me.gbAddCourseType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbAddCourseType.Location = New System.Drawing.Point(3, 3)
        Me.gbAddCourseType.Name = "gbAddCourseType"
        Me.gbAddCourseType.Size = New System.Drawing.Size(445, 206)
        Me.gbAddCourseType.TabIndex = 8
        Me.gbAddCourseType.TabStop = False
        Me.gbAddCourseType.Text = "Add Course Type"
        '
        'dgvAddCourseType
        '
        Me.dgvAddCourseType.AllowUserToAddRows = False
        Me.dgvAddCourseType.AutoGenerateColumns = False
        Me.dgvAddCourseType.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAddCourseType.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colName})
        Me.dgvAddCourseType.DataSource = Me.CourseTypeBindingSource
        Me.dgvAddCourseType.Location = New System.Drawing.Point(15, 63)
        Me.dgvAddCourseType.MultiSelect = False
        Me.dgvAddCourseType.Name = "dgvAddCourseType"
        Me.dgvAddCourseType.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAddCourseType.Size = New System.Drawing.Size(415, 84)
        Me.dgvAddCourseType.TabIndex = 11
        '
        'colName
        '
        Me.colName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colName.DataPropertyName = "Name"
        Me.colName.HeaderText = "Name"
        Me.colName.Name = "colName"
        '
        'CourseTypeBindingSource
        '
        Me.CourseTypeBindingSource.DataMember = "Courses"
        Me.CourseTypeBindingSource.DataSource = Me.RecipeHolderDatabaseDataSet
        '
        'txtCourseName
        '
        Me.txtCourseName.Location = New System.Drawing.Point(218, 26)
        Me.txtCourseName.Name = "txtCourseName"
        Me.txtCourseName.Size = New System.Drawing.Size(114, 20)
        Me.txtCourseName.TabIndex = 10
        '
        'btnCourseTypeUpdate
        '
        Me.btnCourseTypeUpdate.Location = New System.Drawing.Point(248, 157)
        Me.btnCourseTypeUpdate.Name = "btnCourseTypeUpdate"
        Me.btnCourseTypeUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnCourseTypeUpdate.TabIndex = 13
        Me.btnCourseTypeUpdate.Text = "Update"
        Me.btnCourseTypeUpdate.UseVisualStyleBackColor = True
        '
        'btnCourseTypeAdd
        '
        Me.btnCourseTypeAdd.Location = New System.Drawing.Point(148, 157)
        Me.btnCourseTypeAdd.Name = "btnCourseTypeAdd"
        Me.btnCourseTypeAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnCourseTypeAdd.TabIndex = 12
        Me.btnCourseTypeAdd.Text = "Add"
        Me.btnCourseTypeAdd.UseVisualStyleBackColor = True
        '
        'lblCourseName
        '
        Me.lblCourseName.AutoSize = True
        Me.lblCourseName.Location = New System.Drawing.Point(113, 29)
        Me.lblCourseName.Name = "lblCourseName"
        Me.lblCourseName.Size = New System.Drawing.Size(71, 13)
        Me.lblCourseName.TabIndex = 9
        Me.lblCourseName.Text = "Course Name"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.gbUnitMeasurement, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.gbAddCuisineType, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 421)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 206.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(903, 206)
        Me.TableLayoutPanel3.TabIndex = 3
        '
        'gbUnitMeasurement
        '
        Me.gbUnitMeasurement.Controls.Add(Me.dgvUnitMeasurement)
        Me.gbUnitMeasurement.Controls.Add(Me.txtUnitMeasurement)
        Me.gbUnitMeasurement.Controls.Add(Me.btnUnitMeasurementUpdate)
        Me.gbUnitMeasurement.Controls.Add(Me.btnUnitMeasurementAdd)
        Me.gbUnitMeasurement.Controls.Add(Me.lblUnitMeasurementName)
        Me.gbUnitMeasurement.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbUnitMeasurement.Location = New System.Drawing.Point(454, 3)
        Me.gbUnitMeasurement.Name = "gbUnitMeasurement"
        Me.gbUnitMeasurement.Size = New System.Drawing.Size(446, 200)
        Me.gbUnitMeasurement.TabIndex = 26
        Me.gbUnitMeasurement.TabStop = False
        Me.gbUnitMeasurement.Text = "Add Unit Measurement"
        '
        'dgvUnitMeasurement
        '
        Me.dgvUnitMeasurement.AllowUserToAddRows = False
        Me.dgvUnitMeasurement.AutoGenerateColumns = False
        Me.dgvUnitMeasurement.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvUnitMeasurement.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colUnitName})
        Me.dgvUnitMeasurement.DataSource = Me.UnitMeasurementBindingSource
        Me.dgvUnitMeasurement.Location = New System.Drawing.Point(16, 60)
        Me.dgvUnitMeasurement.MultiSelect = False
        Me.dgvUnitMeasurement.Name = "dgvUnitMeasurement"
        Me.dgvUnitMeasurement.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvUnitMeasurement.Size = New System.Drawing.Size(415, 85)
        Me.dgvUnitMeasurement.TabIndex = 29
        '
        'colUnitName
        '
        Me.colUnitName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colUnitName.DataPropertyName = "Name"
        Me.colUnitName.HeaderText = "Name"
        Me.colUnitName.Name = "colUnitName"
        '
        'UnitMeasurementBindingSource
        '
        Me.UnitMeasurementBindingSource.DataMember = "UnitMeasurements"
        Me.UnitMeasurementBindingSource.DataSource = Me.RecipeHolderDatabaseDataSet
        '
        'txtUnitMeasurement
        '
        Me.txtUnitMeasurement.Location = New System.Drawing.Point(219, 23)
        Me.txtUnitMeasurement.Name = "txtUnitMeasurement"
        Me.txtUnitMeasurement.Size = New System.Drawing.Size(114, 20)
        Me.txtUnitMeasurement.TabIndex = 28
        '
        'btnUnitMeasurementUpdate
        '
        Me.btnUnitMeasurementUpdate.Location = New System.Drawing.Point(246, 154)
        Me.btnUnitMeasurementUpdate.Name = "btnUnitMeasurementUpdate"
        Me.btnUnitMeasurementUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUnitMeasurementUpdate.TabIndex = 31
        Me.btnUnitMeasurementUpdate.Text = "Update"
        Me.btnUnitMeasurementUpdate.UseVisualStyleBackColor = True
        '
        'btnUnitMeasurementAdd
        '
        Me.btnUnitMeasurementAdd.Location = New System.Drawing.Point(146, 154)
        Me.btnUnitMeasurementAdd.Name = "btnUnitMeasurementAdd"
        Me.btnUnitMeasurementAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnUnitMeasurementAdd.TabIndex = 30
        Me.btnUnitMeasurementAdd.Text = "Add"
        Me.btnUnitMeasurementAdd.UseVisualStyleBackColor = True
        '
        'lblUnitMeasurementName
        '
        Me.lblUnitMeasurementName.AutoSize = True
        Me.lblUnitMeasurementName.Location = New System.Drawing.Point(114, 26)
        Me.lblUnitMeasurementName.Name = "lblUnitMeasurementName"
        Me.lblUnitMeasurementName.Size = New System.Drawing.Size(93, 13)
        Me.lblUnitMeasurementName.TabIndex = 27
        Me.lblUnitMeasurementName.Text = "Unit Measurement"
        '
        'gbAddCuisineType
        '
        Me.gbAddCuisineType.Controls.Add(Me.dgvCuisineType)
        Me.gbAddCuisineType.Controls.Add(Me.txtCuisineType)
        Me.gbAddCuisineType.Controls.Add(Me.btnCuisineTypeUpdate)
        Me.gbAddCuisineType.Controls.Add(Me.btnCuisineTypeAdd)
        Me.gbAddCuisineType.Controls.Add(Me.lblCuisineType)
        Me.gbAddCuisineType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbAddCuisineType.Location = New System.Drawing.Point(3, 3)
        Me.gbAddCuisineType.Name = "gbAddCuisineType"
        Me.gbAddCuisineType.Size = New System.Drawing.Size(445, 200)
        Me.gbAddCuisineType.TabIndex = 20
        Me.gbAddCuisineType.TabStop = False
        Me.gbAddCuisineType.Text = "Add Cuisine Type"
        '
        'dgvCuisineType
        '
        Me.dgvCuisineType.AllowUserToAddRows = False
        Me.dgvCuisineType.AutoGenerateColumns = False
        Me.dgvCuisineType.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCuisineType.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colCuisineName})
        Me.dgvCuisineType.DataSource = Me.CuisineTypeBindingSource
        Me.dgvCuisineType.Location = New System.Drawing.Point(15, 60)
        Me.dgvCuisineType.MultiSelect = False
        Me.dgvCuisineType.Name = "dgvCuisineType"
        Me.dgvCuisineType.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvCuisineType.Size = New System.Drawing.Size(415, 85)
        Me.dgvCuisineType.TabIndex = 23
        '
        'colCuisineName
        '
        Me.colCuisineName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colCuisineName.DataPropertyName = "Name"
        Me.colCuisineName.HeaderText = "Name"
        Me.colCuisineName.Name = "colCuisineName"
        '
        'CuisineTypeBindingSource
        '
        Me.CuisineTypeBindingSource.DataMember = "CuisineTypes"
        Me.CuisineTypeBindingSource.DataSource = Me.RecipeHolderDatabaseDataSet
        '
        'txtCuisineType
        '
        Me.txtCuisineType.Location = New System.Drawing.Point(218, 23)
        Me.txtCuisineType.Name = "txtCuisineType"
        Me.txtCuisineType.Size = New System.Drawing.Size(114, 20)
        Me.txtCuisineType.TabIndex = 22
        '
        'btnCuisineTypeUpdate
        '
        Me.btnCuisineTypeUpdate.Location = New System.Drawing.Point(244, 154)
        Me.btnCuisineTypeUpdate.Name = "btnCuisineTypeUpdate"
        Me.btnCuisineTypeUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnCuisineTypeUpdate.TabIndex = 25
        Me.btnCuisineTypeUpdate.Text = "Update"
        Me.btnCuisineTypeUpdate.UseVisualStyleBackColor = True
        '
        'btnCuisineTypeAdd
        '
        Me.btnCuisineTypeAdd.Location = New System.Drawing.Point(144, 154)
        Me.btnCuisineTypeAdd.Name = "btnCuisineTypeAdd"
        Me.btnCuisineTypeAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnCuisineTypeAdd.TabIndex = 24
        Me.btnCuisineTypeAdd.Text = "Add"
        Me.btnCuisineTypeAdd.UseVisualStyleBackColor = True
        '
        'lblCuisineType
        '
        Me.lblCuisineType.AutoSize = True
        Me.lblCuisineType.Location = New System.Drawing.Point(113, 26)
        Me.lblCuisineType.Name = "lblCuisineType"
        Me.lblCuisineType.Size = New System.Drawing.Size(68, 13)
        Me.lblCuisineType.TabIndex = 21
        Me.lblCuisineType.Text = "Cuisine Type"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 633)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(903, 103)
        Me.Panel1.TabIndex = 4
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(409, 40)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(85, 23)
        Me.btnCancel.TabIndex = 32
        Me.btnCancel.Text = "Exit Form"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmAddIngredientTypes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(909, 739)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MinimumSize = New System.Drawing.Size(917, 773)
        Me.Name = "frmAddIngredientTypes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmAddIngredientTypes"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.gbAddIngredient.ResumeLayout(False)
        Me.gbAddIngredient.PerformLayout()
        CType(Me.FoodTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecipeHolderDatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewIngredientsFoodTypesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewIngredientsFoodTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.gbAddFoodType.ResumeLayout(False)
        Me.gbAddFoodType.PerformLayout()
        CType(Me.dgvAddFoodType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAddCourseType.ResumeLayout(False)
        Me.gbAddCourseType.PerformLayout()
        CType(Me.dgvAddCourseType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CourseTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.gbUnitMeasurement.ResumeLayout(False)
        Me.gbUnitMeasurement.PerformLayout()
        CType(Me.dgvUnitMeasurement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitMeasurementBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbAddCuisineType.ResumeLayout(False)
        Me.gbAddCuisineType.PerformLayout()
        CType(Me.dgvCuisineType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CuisineTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        ' Sorted and bound after EndInit: Mono's BindingSource has no list to sort or show before it.
        Me.FoodTypesBindingSource.Sort = "Name"
        Me.ViewIngredientsFoodTypesBindingSource.Sort = "IngredientName"
        Me.CourseTypeBindingSource.Sort = "Name"
        Me.UnitMeasurementBindingSource.Sort = "Name"
        Me.CuisineTypeBindingSource.Sort = "Name"
        Me.cboFoodType.DataSource = Me.FoodTypesBindingSource
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents gbAddIngredient As GroupBox
    Friend WithEvents txtIngredientName As TextBox
    Friend WithEvents btnIngredientUpdate As Button
    Friend WithEvents btnIngredientAdd As Button
    Friend WithEvents lblIngredientName As Label
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents gbAddFoodType As GroupBox
    Friend WithEvents dgvAddFoodType As DataGridView
    Friend WithEvents txtFoodType As TextBox
    Friend WithEvents btnFoodTypeUpdate As Button
    Friend WithEvents btnFoodTypeAdd As Button
    Friend WithEvents lblFoodType As Label
    Friend WithEvents gbAddCourseType As GroupBox
    Friend WithEvents dgvAddCourseType As DataGridView
    Friend WithEvents txtCourseName As TextBox
    Friend WithEvents btnCourseTypeUpdate As Button
    Friend WithEvents btnCourseTypeAdd As Button
    Friend WithEvents lblCourseName As Label
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents gbUnitMeasurement As GroupBox
    Friend WithEvents dgvUnitMeasurement As DataGridView
    Friend WithEvents txtUnitMeasurement As TextBox
    Friend WithEvents btnUnitMeasurementUpdate As Button
    Friend WithEvents btnUnitMeasurementAdd As Button
    Friend WithEvents lblUnitMeasurementName As Label
    Friend WithEvents gbAddCuisineType As GroupBox
    Friend WithEvents dgvCuisineType As DataGridView
    Friend WithEvents txtCuisineType As TextBox
    Friend WithEvents btnCuisineTypeUpdate As Button
    Friend WithEvents btnCuisineTypeAdd As Button
    Friend WithEvents lblCuisineType As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents btnCancel As Button
    Friend WithEvents ViewIngredientsFoodTypesDataGridView As DataGridView
    Friend WithEvents ViewIngredientsFoodTypesBindingSource As BindingSource
    Friend WithEvents RecipeHolderDatabaseDataSet As EntitiesLayer.RecipeHolderDatabaseDataSet
    Friend WithEvents cboFoodType As ComboBox
    Friend WithEvents FoodTypesBindingSource As BindingSource
    Friend WithEvents Label1 As Label
    Friend WithEvents CourseTypeBindingSource As BindingSource
    Friend WithEvents CuisineTypeBindingSource As BindingSource
    Friend WithEvents UnitMeasurementBindingSource As BindingSource
    Friend WithEvents colName As DataGridViewTextBoxColumn
    Friend WithEvents colCuisineName As DataGridViewTextBoxColumn
    Friend WithEvents colUnitName As DataGridViewTextBoxColumn
    Friend WithEvents colFoodType As DataGridViewTextBoxColumn
    Friend WithEvents colIngredientName As DataGridViewTextBoxColumn
    Friend WithEvents colFoodTypeName As DataGridViewTextBoxColumn
    Friend WithEvents colFoodTypeID As DataGridViewTextBoxColumn
    Friend WithEvents colIngredientID As DataGridViewTextBoxColumn
End Class
