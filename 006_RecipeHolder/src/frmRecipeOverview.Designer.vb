<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecipeOverview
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
        Me.components = New System.ComponentModel.Container()
        Me.dgvRecipes = New System.Windows.Forms.DataGridView()
        Me.dgvIngredients = New System.Windows.Forms.DataGridView()
        Me.dgvNutrition = New System.Windows.Forms.DataGridView()
        Me.bsRecipes = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsIngredients = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsNutrition = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblRecipeName = New System.Windows.Forms.Label()
        Me.lblIngredientName = New System.Windows.Forms.Label()
        Me.lblCourse = New System.Windows.Forms.Label()
        Me.lblCuisine = New System.Windows.Forms.Label()
        Me.lblPrepTime = New System.Windows.Forms.Label()
        Me.lblTo = New System.Windows.Forms.Label()
        Me.lblDirections = New System.Windows.Forms.Label()
        Me.lblIngredients = New System.Windows.Forms.Label()
        Me.lblNutrition = New System.Windows.Forms.Label()
        Me.txtRecipeName = New System.Windows.Forms.TextBox()
        Me.txtIngredientName = New System.Windows.Forms.TextBox()
        Me.txtPrepMin = New System.Windows.Forms.TextBox()
        Me.txtPrepMax = New System.Windows.Forms.TextBox()
        Me.txtDirections = New System.Windows.Forms.TextBox()
        Me.cboCourse = New System.Windows.Forms.ComboBox()
        Me.cboCuisine = New System.Windows.Forms.ComboBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.btnExitForm = New System.Windows.Forms.Button()
        CType(Me.dgvRecipes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsRecipes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvIngredients, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsIngredients, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvNutrition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsNutrition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblRecipeName
        '
        Me.lblRecipeName.AutoSize = True
        Me.lblRecipeName.Location = New System.Drawing.Point(20, 20)
        Me.lblRecipeName.Name = "lblRecipeName"
        Me.lblRecipeName.TabIndex = 0
        Me.lblRecipeName.Text = "Recipe Name"
        '
        'lblIngredientName
        '
        Me.lblIngredientName.AutoSize = True
        Me.lblIngredientName.Location = New System.Drawing.Point(190, 20)
        Me.lblIngredientName.Name = "lblIngredientName"
        Me.lblIngredientName.TabIndex = 1
        Me.lblIngredientName.Text = "Ingredient"
        '
        'lblCourse
        '
        Me.lblCourse.AutoSize = True
        Me.lblCourse.Location = New System.Drawing.Point(360, 20)
        Me.lblCourse.Name = "lblCourse"
        Me.lblCourse.TabIndex = 2
        Me.lblCourse.Text = "Course"
        '
        'lblCuisine
        '
        Me.lblCuisine.AutoSize = True
        Me.lblCuisine.Location = New System.Drawing.Point(510, 20)
        Me.lblCuisine.Name = "lblCuisine"
        Me.lblCuisine.TabIndex = 3
        Me.lblCuisine.Text = "Cuisine"
        '
        'lblPrepTime
        '
        Me.lblPrepTime.AutoSize = True
        Me.lblPrepTime.Location = New System.Drawing.Point(660, 20)
        Me.lblPrepTime.Name = "lblPrepTime"
        Me.lblPrepTime.TabIndex = 4
        Me.lblPrepTime.Text = "Preparation Time"
        '
        'lblTo
        '
        Me.lblTo.AutoSize = True
        Me.lblTo.Location = New System.Drawing.Point(715, 39)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.TabIndex = 5
        Me.lblTo.Text = "to"
        '
        'lblDirections
        '
        Me.lblDirections.AutoSize = True
        Me.lblDirections.Location = New System.Drawing.Point(20, 300)
        Me.lblDirections.Name = "lblDirections"
        Me.lblDirections.TabIndex = 6
        Me.lblDirections.Text = "Directions"
        '
        'lblIngredients
        '
        Me.lblIngredients.AutoSize = True
        Me.lblIngredients.Location = New System.Drawing.Point(20, 406)
        Me.lblIngredients.Name = "lblIngredients"
        Me.lblIngredients.TabIndex = 7
        Me.lblIngredients.Text = "Ingredients"
        '
        'lblNutrition
        '
        Me.lblNutrition.AutoSize = True
        Me.lblNutrition.Location = New System.Drawing.Point(460, 406)
        Me.lblNutrition.Name = "lblNutrition"
        Me.lblNutrition.TabIndex = 8
        Me.lblNutrition.Text = "Nutrition"
        '
        'txtRecipeName
        '
        Me.txtRecipeName.Location = New System.Drawing.Point(20, 36)
        Me.txtRecipeName.Name = "txtRecipeName"
        Me.txtRecipeName.Size = New System.Drawing.Size(150, 20)
        Me.txtRecipeName.TabIndex = 9
        '
        'txtIngredientName
        '
        Me.txtIngredientName.Location = New System.Drawing.Point(190, 36)
        Me.txtIngredientName.Name = "txtIngredientName"
        Me.txtIngredientName.Size = New System.Drawing.Size(150, 20)
        Me.txtIngredientName.TabIndex = 10
        '
        'txtPrepMin
        '
        Me.txtPrepMin.Location = New System.Drawing.Point(660, 36)
        Me.txtPrepMin.Name = "txtPrepMin"
        Me.txtPrepMin.Size = New System.Drawing.Size(50, 20)
        Me.txtPrepMin.TabIndex = 11
        '
        'txtPrepMax
        '
        Me.txtPrepMax.Location = New System.Drawing.Point(735, 36)
        Me.txtPrepMax.Name = "txtPrepMax"
        Me.txtPrepMax.Size = New System.Drawing.Size(50, 20)
        Me.txtPrepMax.TabIndex = 12
        '
        'cboCourse
        '
        Me.cboCourse.FormattingEnabled = True
        Me.cboCourse.Location = New System.Drawing.Point(360, 36)
        Me.cboCourse.Name = "cboCourse"
        Me.cboCourse.Size = New System.Drawing.Size(130, 21)
        Me.cboCourse.TabIndex = 13
        '
        'cboCuisine
        '
        Me.cboCuisine.FormattingEnabled = True
        Me.cboCuisine.Location = New System.Drawing.Point(510, 36)
        Me.cboCuisine.Name = "cboCuisine"
        Me.cboCuisine.Size = New System.Drawing.Size(130, 21)
        Me.cboCuisine.TabIndex = 14
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(800, 34)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 15
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'btnExitForm
        '
        Me.btnExitForm.Location = New System.Drawing.Point(805, 585)
        Me.btnExitForm.Name = "btnExitForm"
        Me.btnExitForm.Size = New System.Drawing.Size(75, 23)
        Me.btnExitForm.TabIndex = 16
        Me.btnExitForm.Text = "Exit Form"
        Me.btnExitForm.UseVisualStyleBackColor = True
        '
        'dgvRecipes
        '
        Me.dgvRecipes.AllowUserToAddRows = False
        Me.dgvRecipes.AllowUserToDeleteRows = False
        Me.dgvRecipes.Location = New System.Drawing.Point(20, 70)
        Me.dgvRecipes.MultiSelect = False
        Me.dgvRecipes.Name = "dgvRecipes"
        Me.dgvRecipes.ReadOnly = True
        Me.dgvRecipes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRecipes.Size = New System.Drawing.Size(860, 220)
        Me.dgvRecipes.TabIndex = 17
        '
        'dgvIngredients
        '
        Me.dgvIngredients.AllowUserToAddRows = False
        Me.dgvIngredients.AllowUserToDeleteRows = False
        Me.dgvIngredients.Location = New System.Drawing.Point(20, 422)
        Me.dgvIngredients.MultiSelect = False
        Me.dgvIngredients.Name = "dgvIngredients"
        Me.dgvIngredients.ReadOnly = True
        Me.dgvIngredients.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvIngredients.Size = New System.Drawing.Size(420, 150)
        Me.dgvIngredients.TabIndex = 18
        '
        'dgvNutrition
        '
        Me.dgvNutrition.AllowUserToAddRows = False
        Me.dgvNutrition.AllowUserToDeleteRows = False
        Me.dgvNutrition.Location = New System.Drawing.Point(460, 422)
        Me.dgvNutrition.MultiSelect = False
        Me.dgvNutrition.Name = "dgvNutrition"
        Me.dgvNutrition.ReadOnly = True
        Me.dgvNutrition.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvNutrition.Size = New System.Drawing.Size(420, 150)
        Me.dgvNutrition.TabIndex = 19
        '
        'txtDirections
        '
        Me.txtDirections.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsRecipes, "Directions", True))
        Me.txtDirections.Location = New System.Drawing.Point(20, 316)
        Me.txtDirections.Multiline = True
        Me.txtDirections.Name = "txtDirections"
        Me.txtDirections.ReadOnly = True
        Me.txtDirections.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDirections.Size = New System.Drawing.Size(860, 80)
        Me.txtDirections.TabIndex = 20
        '
        'frmRecipeOverview
        '
        Me.AcceptButton = Me.btnSearch
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 620)
        Me.Controls.Add(Me.btnExitForm)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.cboCuisine)
        Me.Controls.Add(Me.cboCourse)
        Me.Controls.Add(Me.txtDirections)
        Me.Controls.Add(Me.txtPrepMax)
        Me.Controls.Add(Me.txtPrepMin)
        Me.Controls.Add(Me.txtIngredientName)
        Me.Controls.Add(Me.txtRecipeName)
        Me.Controls.Add(Me.lblNutrition)
        Me.Controls.Add(Me.lblIngredients)
        Me.Controls.Add(Me.lblDirections)
        Me.Controls.Add(Me.lblTo)
        Me.Controls.Add(Me.lblPrepTime)
        Me.Controls.Add(Me.lblCuisine)
        Me.Controls.Add(Me.lblCourse)
        Me.Controls.Add(Me.lblIngredientName)
        Me.Controls.Add(Me.lblRecipeName)
        Me.Controls.Add(Me.dgvNutrition)
        Me.Controls.Add(Me.dgvIngredients)
        Me.Controls.Add(Me.dgvRecipes)
        Me.Name = "frmRecipeOverview"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Search Recipe"
        CType(Me.dgvRecipes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsRecipes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvIngredients, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsIngredients, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvNutrition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsNutrition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgvRecipes As System.Windows.Forms.DataGridView
    Friend WithEvents dgvIngredients As System.Windows.Forms.DataGridView
    Friend WithEvents dgvNutrition As System.Windows.Forms.DataGridView
    Friend WithEvents lblRecipeName As System.Windows.Forms.Label
    Friend WithEvents lblIngredientName As System.Windows.Forms.Label
    Friend WithEvents lblCourse As System.Windows.Forms.Label
    Friend WithEvents lblCuisine As System.Windows.Forms.Label
    Friend WithEvents lblPrepTime As System.Windows.Forms.Label
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents lblDirections As System.Windows.Forms.Label
    Friend WithEvents lblIngredients As System.Windows.Forms.Label
    Friend WithEvents lblNutrition As System.Windows.Forms.Label
    Friend WithEvents txtRecipeName As System.Windows.Forms.TextBox
    Friend WithEvents txtIngredientName As System.Windows.Forms.TextBox
    Friend WithEvents txtPrepMin As System.Windows.Forms.TextBox
    Friend WithEvents txtPrepMax As System.Windows.Forms.TextBox
    Friend WithEvents txtDirections As System.Windows.Forms.TextBox
    Friend WithEvents cboCourse As System.Windows.Forms.ComboBox
    Friend WithEvents cboCuisine As System.Windows.Forms.ComboBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnExitForm As System.Windows.Forms.Button
    Friend WithEvents bsRecipes As System.Windows.Forms.BindingSource
    Friend WithEvents bsIngredients As System.Windows.Forms.BindingSource
    Friend WithEvents bsNutrition As System.Windows.Forms.BindingSource
End Class
