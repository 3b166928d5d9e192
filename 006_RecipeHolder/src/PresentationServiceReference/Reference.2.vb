' Carries each asynchronous service call's outcome back to its caller. Each operation has one
' completion class, derived from AsyncCompletedEventArgs, that receives the raw results array with
' any exception, the cancel flag and the caller's user state. It hands the first array element
' back through a typed property. Reading that property first runs RaiseExceptionIfNecessary, so a
' failed or cancelled call throws instead of returning a value; only then is results(0) converted
' to the operation's type. The types range from whole datasets and single data tables to Integer
' and Boolean values. All classes share this shape and keep no state beyond the array and what the
' base class holds.
Option Strict On
Option Explicit On


Namespace PresentationServiceReference

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class searchAccountProfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values the call returned; only element 0 is ever read, by Result below, and
        ''' the field keeps the array reference it is given rather than a copy.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' exception, cancelled and userState go to the base class, which exposes them as Error,
        ''' Cancelled and UserState; results is stored here because the base class has no slot for a
        ''' return value.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Base construction runs first and records the failure and cancel state that
            ' RaiseExceptionIfNecessary later checks.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable
            Get
                ' Throws before any cast: a set Error is rethrown wrapped in a
                ' TargetInvocationException, and a True Cancelled raises
                ' InvalidOperationException, so a failed call never reaches results(0).
                Me.RaiseExceptionIfNecessary
                ' A Nothing results array raises NullReferenceException, an empty one
                ' IndexOutOfRangeException, and an element of another type InvalidCastException; a
                ' Nothing element is returned as Nothing.
                Return CType(Me.results(0),EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getAccountIdCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' One-slot return holder; for this Integer operation element 0 holds a boxed number.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same contract as the other completion classes: failure, cancel flag and user state to
        ''' the base, results kept here.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Guards the cast, so a caller reading Result after a failed call gets the wrapped
                ' error instead of a default number.
                Me.RaiseExceptionIfNecessary
                ' Option Strict On requires this explicit conversion from Object; results = {7}
                ' gives 7, while a Nothing element converts to 0, the same as a real 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class retrieveCoursesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The arguments are not checked here, so a missing or short array only shows up when
        ''' Result is read.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EntitiesLayer.RecipeHolderDatabaseDataSet.CoursesDataTable
            Get
                ' Must stay ahead of the cast; after it, a cancelled call could return Nothing or
                ' throw InvalidCastException instead of reporting the cancel.
                Me.RaiseExceptionIfNecessary
                ' Element 0 must be a CoursesDataTable itself; a whole dataset in that slot fails
                ' the cast rather than being unwrapped.
                Return CType(Me.results(0),EntitiesLayer.RecipeHolderDatabaseDataSet.CoursesDataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class retrieveIngredientsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private, so the values reach callers only through the checked Result getter.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EntitiesLayer.RecipeHolderDatabaseDataSet.IngredientsDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing is cached: every read of Result repeats the check and the cast.
                Return CType(Me.results(0),EntitiesLayer.RecipeHolderDatabaseDataSet.IngredientsDataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class retrieveFoodTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Called once per finished call, with the same four values every completion class takes.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EntitiesLayer.RecipeHolderDatabaseDataSet.FoodTypesDataTable
            Get
                ' A caller that reads Result without checking Error or Cancelled first gets the
                ' exception from here.
                Me.RaiseExceptionIfNecessary
                ' The slot must hold a FoodTypesDataTable; any other table type in element 0
                ' raises InvalidCastException.
                Return CType(Me.results(0),EntitiesLayer.RecipeHolderDatabaseDataSet.FoodTypesDataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class retrieveUnitMeasurementsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Order of parameters matches every other class in this namespace, so the same completion
        ''' code can build any of them.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EntitiesLayer.RecipeHolderDatabaseDataSet.UnitMeasurementsDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns only the first element; anything placed at index 1 or later is ignored.
                Return CType(Me.results(0),EntitiesLayer.RecipeHolderDatabaseDataSet.UnitMeasurementsDataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class retrieveCuisinesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EntitiesLayer.RecipeHolderDatabaseDataSet.CuisineTypesDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' The property type is CuisineTypesDataTable, so element 0 must be that table even
                ' though the operation name says Cuisines.
                Return CType(Me.results(0),EntitiesLayer.RecipeHolderDatabaseDataSet.CuisineTypesDataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class searchRecipesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Here element 0 holds a whole dataset rather than one table.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property recipeData() As EntitiesLayer.RecipeHolderDatabaseDataSet
            Get
                ' Same guard as the table getters: error or cancel throws before the dataset is
                ' touched.
                Me.RaiseExceptionIfNecessary
                ' Returns the dataset object itself, giving the caller every table it carries
                ' rather than a single one.
                Return CType(Me.results(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class searchRecipeIngredientTableCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Results are stored as-is; the dataset inside is not inspected until recipedata is read.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property recipedata() As EntitiesLayer.RecipeHolderDatabaseDataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' VB names are case-insensitive, so recipedata here and recipeData elsewhere are
                ' just different properties on different classes; each casts element 0 to the full
                ' dataset.
                Return CType(Me.results(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class retrieveRecipeIngredientTableByAccountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property recipeData() As EntitiesLayer.RecipeHolderDatabaseDataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' A single table placed in element 0 instead of the dataset would fail this cast.
                Return CType(Me.results(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class checkIngredientExistCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds a boxed Boolean answer in element 0.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Only after this check does a False below mean the call completed with that
                ' answer.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to False, so results = {Nothing} reads the same as
                ' results = {False}.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertIngredientCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Error or cancel throws here, so the Integer below is only produced for a
                ' completed call.
                Me.RaiseExceptionIfNecessary
                ' results = {12} yields 12; a Nothing element yields 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class viewIngredientsFoodTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EntitiesLayer.RecipeHolderDatabaseDataSet.ViewIngredientsFoodTypesDataTable
            Get
                ' Same guard as every getter; the cast is skipped entirely on failure.
                Me.RaiseExceptionIfNecessary
                ' Element 0 must be a ViewIngredientsFoodTypesDataTable; a plain
                ' IngredientsDataTable would fail this cast.
                Return CType(Me.results(0),EntitiesLayer.RecipeHolderDatabaseDataSet.ViewIngredientsFoodTypesDataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateIngredientsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The update classes below share this one-slot Boolean holder shape.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Converts the boxed flag; Nothing gives False, True stays True.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateCoursesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The value is whatever Boolean the call returned; this class adds no meaning to
                ' it.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateCuisinesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' With Option Strict On the conversion from Object must be written out, as here.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateFoodTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' An element that is not a Boolean raises InvalidCastException unless the VB
                ' conversion rules accept it.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateUnitMeasurementsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Reading Result on a cancelled update throws InvalidOperationException rather
                ' than returning False.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as Boolean; a Nothing element gives False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
End Namespace
