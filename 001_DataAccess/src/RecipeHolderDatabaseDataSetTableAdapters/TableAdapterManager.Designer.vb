Namespace RecipeHolderDatabaseDataSetTableAdapters
    
    '''<summary>
    '''Holds the TableAdapters that save a recipe.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _recipesTableAdapter As RecipesTableAdapter
        
        Private _nutritionDetailsTableAdapter As NutritionDetailsTableAdapter
        
        Private _recipeIngredientTableAdapter As RecipeIngredientTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecipesTableAdapter() As RecipesTableAdapter
            Get
                Return Me._recipesTableAdapter
            End Get
            Set
                Me._recipesTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NutritionDetailsTableAdapter() As NutritionDetailsTableAdapter
            Get
                Return Me._nutritionDetailsTableAdapter
            End Get
            Set
                Me._nutritionDetailsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RecipeIngredientTableAdapter() As RecipeIngredientTableAdapter
            Get
                Return Me._recipeIngredientTableAdapter
            End Get
            Set
                Me._recipeIngredientTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
    End Class
    
End Namespace
