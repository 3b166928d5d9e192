' Wraps the outcome of each asynchronous service call in a typed completion-event object that a
' completed-event handler receives. Each class's constructor sends the error, cancellation flag
' and caller state to AsyncCompletedEventArgs and keeps the raw result array as given. Each typed
' property first calls RaiseExceptionIfNecessary and then converts one slot of that array to the
' declared type. That order means a failed or cancelled call surfaces as an exception before any
' slot is read. Slot 0 holds the value in every class except saveRecipeCompletedEventArgs, which
' reads the data set from slot 0 and the flag from slot 1.
Option Strict On
Option Explicit On

Imports System.ServiceModel
Imports System.ComponentModel



''' <summary>
''' The debugger steps over this class's members, so stepping into Result from a handler returns
''' straight to the handler instead of entering the getter.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class authenticateUserCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One element per value the call returned, read back by position; the constructor does not
    ''' check its length or contents.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class exposes exception, cancelled and userState as Error, Cancelled and UserState,
    ''' which a handler can test before touching Result.
    ''' </summary>
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Only the array reference is stored, so later writes to the caller's array change what
        ' Result returns.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws a TargetInvocationException wrapping Error when Error is set, or an
            ' InvalidOperationException when Cancelled is True, so Result can only be read after a
            ' successful call.
            Me.RaiseExceptionIfNecessary
            ' Option Strict forces an explicit conversion from Object; a Nothing slot converts to
            ' False rather than throwing, so a missing value reads the same as a false reply.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class saveRecipeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots are expected here: the data set at index 0 and the Boolean at index 1.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Both properties read this one array, so its element order must match the order they
        ' index.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property recipes() As EntitiesLayer.RecipeHolderDatabaseDataSet
        Get
            ' Same guard as Result, so reading recipes on a failed call throws instead of
            ' returning a stale or empty data set.
            Me.RaiseExceptionIfNecessary
            ' For this class type, a Nothing slot passes through as Nothing, while an object of
            ' any other type throws InvalidCastException.
            Return CType(Me.results(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Reads index 1, so a one-element array passes the error check and then throws
            ' IndexOutOfRangeException on the next line.
            Me.RaiseExceptionIfNecessary
            ' With results = {dataSet, True}, recipes returns dataSet and Result returns True;
            ' with the two elements swapped, both conversions throw InvalidCastException.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class saveAccountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a single Integer result at index 0.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored by reference, as in the other classes in this file.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' The getter throws here on error or cancellation, before any Integer conversion is
            ' attempted.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to 0, so a 0 here cannot be told apart from a missing value; a
            ' boxed Long of 5 converts to 5, and one outside Integer range throws
            ' OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAccountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A single Boolean at index 0, read by Result.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Guards against reading the flag from a call that failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot yields False, the same as an explicit false reply.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getAccountProfilesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 holds an accounts table.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable
        Get
            ' Throws on error or cancellation before the table is returned.
            Me.RaiseExceptionIfNecessary
            ' The slot must hold an AccountsDataTable or Nothing; a whole data set or any other
            ' table type throws InvalidCastException.
            Return CType(Me.results(0),EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class searchAccountProfileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Same single-slot layout as getAccountProfilesCompletedEventArgs, with an accounts table at
    ''' index 0.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable
        Get
            ' Written with parentheses, but it is the same base call as the other getters and
            ' applies the same guard.
            Me.RaiseExceptionIfNecessary()
            ' Returns Nothing if the slot is Nothing, so a handler should check for it before
            ' reading rows.
            Return CType(Me.results(0), EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class getAccountIdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 holds the Integer that Result returns.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Error and Cancelled are checked here before the Integer is read.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot yields 0 rather than an exception, so 0 is ambiguous with a missing
            ' value.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class retrieveCoursesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 holds a courses table.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As EntitiesLayer.RecipeHolderDatabaseDataSet.CoursesDataTable
        Get
            ' Error and cancellation are raised here before the cast.
            Me.RaiseExceptionIfNecessary
            ' Only a CoursesDataTable or Nothing converts; any other object throws
            ' InvalidCastException.
            Return CType(Me.results(0),EntitiesLayer.RecipeHolderDatabaseDataSet.CoursesDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class retrieveIngredientsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Index 0 holds an ingredients table.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As EntitiesLayer.RecipeHolderDatabaseDataSet.IngredientsDataTable
        Get
            ' Error and cancellation are raised before the table is returned.
            Me.RaiseExceptionIfNecessary()
            ' The cast does not copy, so the handler receives the same table object that was
            ' stored in the array.
            Return CType(Me.results(0), EntitiesLayer.RecipeHolderDatabaseDataSet.IngredientsDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class retrieveFoodTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 holds a food types table.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As EntitiesLayer.RecipeHolderDatabaseDataSet.FoodTypesDataTable
        Get
            ' Error and cancellation are raised here before the cast.
            Me.RaiseExceptionIfNecessary
            ' Only a FoodTypesDataTable or Nothing converts; any other table type throws
            ' InvalidCastException.
            Return CType(Me.results(0),EntitiesLayer.RecipeHolderDatabaseDataSet.FoodTypesDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class retrieveUnitMeasurementsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 holds a unit measurements table.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As EntitiesLayer.RecipeHolderDatabaseDataSet.UnitMeasurementsDataTable
        Get
            ' Error and cancellation are raised here before the cast.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot comes back as Nothing, so the handler should test for it before
            ' binding.
            Return CType(Me.results(0),EntitiesLayer.RecipeHolderDatabaseDataSet.UnitMeasurementsDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class retrieveCuisinesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 holds a CuisineTypesDataTable, even though the class and operation names say
    ''' cuisines.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As EntitiesLayer.RecipeHolderDatabaseDataSet.CuisineTypesDataTable
        Get
            ' Error and cancellation are raised here before the cast.
            Me.RaiseExceptionIfNecessary
            ' Only a CuisineTypesDataTable or Nothing converts; any other object throws
            ' InvalidCastException.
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
    ''' Index 0 holds a whole data set rather than a single table.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property recipeData() As EntitiesLayer.RecipeHolderDatabaseDataSet
        Get
            ' recipeData applies the same guard that Result applies in the other classes.
            Me.RaiseExceptionIfNecessary
            ' The handler gets the whole data set and must pick the tables it needs from it.
            Return CType(Me.results(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class searchRecipeIngredientTableCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same layout as searchRecipesCompletedEventArgs, with a data set at index 0.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property recipedata() As EntitiesLayer.RecipeHolderDatabaseDataSet
        Get
            ' The property name here is recipedata, in lower case; VB name lookup ignores case, so
            ' callers may write either form.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot is returned as Nothing, not as an empty data set.
            Return CType(Me.results(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class retrieveRecipeIngredientTableByAccountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 holds a data set.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property recipeData() As EntitiesLayer.RecipeHolderDatabaseDataSet
        Get
            ' Error and cancellation are raised here before the data set is returned.
            Me.RaiseExceptionIfNecessary
            ' Any object that is not this data set type throws InvalidCastException.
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
    ''' A single Boolean at index 0.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Error and cancellation are raised here, so a handler cannot mistake a failed call
            ' for a false answer by reading Result.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot still yields False, so the guard above only covers errors that were
            ' reported in Error or Cancelled.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertIngredientCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A single Integer at index 0.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Error and cancellation are raised here before the conversion.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot yields 0; a boxed numeric value of another type is converted and
            ' throws OverflowException if it falls outside Integer range.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class viewIngredientsFoodTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 holds a ViewIngredientsFoodTypesDataTable.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As EntitiesLayer.RecipeHolderDatabaseDataSet.ViewIngredientsFoodTypesDataTable
        Get
            ' Error and cancellation are raised here before the cast.
            Me.RaiseExceptionIfNecessary
            ' Only this table type or Nothing converts; any other object throws
            ' InvalidCastException.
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
    ''' A single Boolean at index 0.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Error and cancellation are raised here before the flag is read.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot yields False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateCoursesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A single Boolean at index 0.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Error and cancellation are raised here before the flag is read.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot yields False, the same as a false reply.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateCuisinesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A single Boolean at index 0.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Error and cancellation are raised here before the flag is read.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot yields False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateFoodTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A single Boolean at index 0.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Error and cancellation are raised here before the flag is read.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot yields False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateUnitMeasurementsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A single Boolean at index 0.
    ''' </summary>
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Only the array reference is kept, so the array must not be reused for another call
        ' before the handler reads Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Error and cancellation are raised here before the flag is read.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot yields False, as in the other Boolean results in this file.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class
