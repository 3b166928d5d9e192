' Wraps the remote user-services contract in a client that offers each operation in three forms: a
' blocking call, a begin/end pair, and an event-based call that reports back through a Completed
' event. The blocking and begin/end members pass their arguments straight to the channel that
' ClientBase holds. The event-based form works in four steps. It packs the arguments into an
' object array and passes that array to InvokeAsync together with three cached delegates. The
' begin adapter unpacks the array, and the end adapter packs the reply values into a new array.
' The completion callback then raises the matching event with that array. The only state this
' class adds is the set of cached delegate fields, and each operation's fields are filled on that
' operation's first asynchronous call.
Option Strict On
Option Explicit On

Imports EntitiesLayer


Namespace PresentationServiceReference
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over the members here instead of into them, so
    ''' stepping from calling code goes straight past this layer. Inheriting ClientBase supplies the
    ''' Channel property, InvokeAsync and the open and close lifetime. Implementing the contract as
    ''' well lets an instance be passed wherever an IUserServices is expected.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class UserServicesClient
        Inherits System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices)
        Implements RecipeHolder.PresentationServiceReference.IUserServices
        
        ''' <summary>
        ''' Cached begin adapter for the event-based setAccountID call. It stays Nothing until
        ''' setAccountIDAsync first runs. After that it holds AddressOf OnBeginsetAccountID for the
        ''' life of the client, so later calls reuse one delegate instead of allocating a new one.
        ''' </summary>
        Private onBeginsetAccountIDDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        ''' <summary>
        ''' Cached end adapter. InvokeAsync calls it once the reply is available, and it turns the
        ''' reply values into the object array that reaches the completion callback.
        ''' </summary>
        Private onEndsetAccountIDDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        ''' <summary>
        ''' Cached completion callback. It is a SendOrPostCallback because InvokeAsync posts it
        ''' through the synchronization context captured when the call began, instead of invoking it
        ''' wherever the reply was processed.
        ''' </summary>
        Private onsetAccountIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The same begin, end and completed triple repeats for every operation below. Per-call
        ''' data is never stored in these fields; it travels only in the inValues array and the
        ''' userState passed to InvokeAsync. That is why one cached set can serve every
        ''' authenticateUser call.
        ''' </summary>
        Private onBeginauthenticateUserDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndauthenticateUserDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private onauthenticateUserCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' saveRecipe triple. Its end adapter differs from most because it reports two values: the
        ''' dataset from the reply and the Boolean result.
        ''' </summary>
        Private onBeginsaveRecipeDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndsaveRecipeDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private onsaveRecipeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' saveAccount triple. Its begin adapter expects six boxed arguments in a fixed order.
        ''' </summary>
        Private onBeginsaveAccountDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndsaveAccountDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private onsaveAccountCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' updateAccount triple. Its begin adapter expects seven boxed arguments, and their order
        ''' differs from saveAccount's.
        ''' </summary>
        Private onBeginupdateAccountDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndupdateAccountDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private onupdateAccountCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' getAccountProfiles triple, carrying one Boolean argument and one table result.
        ''' </summary>
        Private onBegingetAccountProfilesDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndgetAccountProfilesDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private ongetAccountProfilesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' searchAccountProfile triple. Two of its six arguments are Nullable values, which may
        ''' travel as Nothing inside the object array.
        ''' </summary>
        Private onBeginsearchAccountProfileDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndsearchAccountProfileDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private onsearchAccountProfileCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' getAccountId triple. The operation takes no inputs, so InvokeAsync receives Nothing as
        ''' its argument array.
        ''' </summary>
        Private onBegingetAccountIdDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndgetAccountIdDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private ongetAccountIdCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' retrieveCourses triple. This is the first of several argumentless lookups, each
        ''' returning one typed table.
        ''' </summary>
        Private onBeginretrieveCoursesDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndretrieveCoursesDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private onretrieveCoursesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' retrieveIngredients triple. As with retrieveCourses, no argument array is ever built for
        ''' it.
        ''' </summary>
        Private onBeginretrieveIngredientsDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndretrieveIngredientsDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private onretrieveIngredientsCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' retrieveFoodTypes triple, another argumentless table lookup.
        ''' </summary>
        Private onBeginretrieveFoodTypesDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndretrieveFoodTypesDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private onretrieveFoodTypesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' retrieveUnitMeasurements triple, again with no inputs and one table result.
        ''' </summary>
        Private onBeginretrieveUnitMeasurementsDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndretrieveUnitMeasurementsDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private onretrieveUnitMeasurementsCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' retrieveCuisines triple. Its result type is the cuisine-types table.
        ''' </summary>
        Private onBeginretrieveCuisinesDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndretrieveCuisinesDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private onretrieveCuisinesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' searchRecipes triple. The operation has no return value, so its end adapter reports only
        ''' the dataset written back by the reply.
        ''' </summary>
        Private onBeginsearchRecipesDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndsearchRecipesDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private onsearchRecipesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' searchRecipeIngredientTable triple. Its arguments mix string filters with Nullable(Of
        ''' Integer) bounds.
        ''' </summary>
        Private onBeginsearchRecipeIngredientTableDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndsearchRecipeIngredientTableDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private onsearchRecipeIngredientTableCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' retrieveRecipeIngredientTableByAccount triple. Like searchRecipes, it returns its data
        ''' only through the dataset argument.
        ''' </summary>
        Private onBeginretrieveRecipeIngredientTableByAccountDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndretrieveRecipeIngredientTableByAccountDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private onretrieveRecipeIngredientTableByAccountCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' checkIngredientExist triple, with one string in and one Boolean out.
        ''' </summary>
        Private onBegincheckIngredientExistDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndcheckIngredientExistDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private oncheckIngredientExistCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' insertIngredient triple, with a string and an Integer in and an Integer out.
        ''' </summary>
        Private onBegininsertIngredientDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndinsertIngredientDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private oninsertIngredientCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' viewIngredientsFoodTypes triple, another lookup without inputs.
        ''' </summary>
        Private onBeginviewIngredientsFoodTypesDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndviewIngredientsFoodTypesDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private onviewIngredientsFoodTypesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' updateIngredients triple. This is the first of five update operations that each send a
        ''' whole dataset and get only a Boolean back.
        ''' </summary>
        Private onBeginupdateIngredientsDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndupdateIngredientsDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private onupdateIngredientsCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' updateCourses triple, the same shape as updateIngredients.
        ''' </summary>
        Private onBeginupdateCoursesDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndupdateCoursesDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private onupdateCoursesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' updateCuisines triple, the same dataset-in, Boolean-out shape.
        ''' </summary>
        Private onBeginupdateCuisinesDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndupdateCuisinesDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private onupdateCuisinesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' updateFoodTypes triple, the same shape again.
        ''' </summary>
        Private onBeginupdateFoodTypesDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndupdateFoodTypesDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private onupdateFoodTypesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' updateUnitMeasurements triple, the last of the dataset-in, Boolean-out group.
        ''' </summary>
        Private onBeginupdateUnitMeasurementsDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).BeginOperationDelegate
        
        Private onEndupdateUnitMeasurementsDelegate As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).EndOperationDelegate
        
        Private onupdateUnitMeasurementsCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Builds the client from the application configuration's endpoint for this contract.
        ''' Configuration must supply exactly one such endpoint, otherwise ClientBase throws while
        ''' the client is being created.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration, which is needed when several
        ''' endpoints share this contract. The address, binding and behaviors all come from that
        ''' element.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding and behaviors but replaces its address with the given
        ''' URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, except that an EndpointAddress can also carry identity and
        ''' address headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client without reading configuration at all. The caller supplies both the
        ''' binding and the address, so nothing in the config file affects this instance.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Raised by OnsetAccountIDCompleted once setAccountIDAsync finishes. It uses the plain
        ''' AsyncCompletedEventArgs because the operation has no reply values, so handlers can
        ''' inspect only Error, Cancelled and UserState.
        ''' </summary>
        Public Event setAccountIDCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' The args are built from the one-element Results array produced by OnEndauthenticateUser.
        ''' Its single entry is the boxed Boolean reply.
        ''' </summary>
        Public Event authenticateUserCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.authenticateUserCompletedEventArgs)
        
        ''' <summary>
        ''' The args receive a two-element Results array in the order OnEndsaveRecipe builds it:
        ''' element 0 is the dataset from the reply and element 1 is the Boolean result.
        ''' </summary>
        Public Event saveRecipeCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.saveRecipeCompletedEventArgs)
        
        ''' <summary>
        ''' Results holds the single boxed Integer returned by saveAccount.
        ''' </summary>
        Public Event saveAccountCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.saveAccountCompletedEventArgs)
        
        ''' <summary>
        ''' Results holds the boxed Boolean returned by updateAccount.
        ''' </summary>
        Public Event updateAccountCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.updateAccountCompletedEventArgs)
        
        ''' <summary>
        ''' Results holds one AccountsDataTable from the reply.
        ''' </summary>
        Public Event getAccountProfilesCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.getAccountProfilesCompletedEventArgs)
        
        ''' <summary>
        ''' Results holds the AccountsDataTable found by the search.
        ''' </summary>
        Public Event searchAccountProfileCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.searchAccountProfileCompletedEventArgs)
        
        ''' <summary>
        ''' Results holds the boxed Integer returned by getAccountId.
        ''' </summary>
        Public Event getAccountIdCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.getAccountIdCompletedEventArgs)
        
        Public Event retrieveCoursesCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.retrieveCoursesCompletedEventArgs)
        
        Public Event retrieveIngredientsCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.retrieveIngredientsCompletedEventArgs)
        
        Public Event retrieveFoodTypesCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.retrieveFoodTypesCompletedEventArgs)
        
        Public Event retrieveUnitMeasurementsCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.retrieveUnitMeasurementsCompletedEventArgs)
        
        Public Event retrieveCuisinesCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.retrieveCuisinesCompletedEventArgs)
        
        ''' <summary>
        ''' Results holds only the dataset written back by the reply, because searchRecipes has no
        ''' return value of its own.
        ''' </summary>
        Public Event searchRecipesCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.searchRecipesCompletedEventArgs)
        
        ''' <summary>
        ''' The Results shape matches searchRecipesCompleted: a single dataset from the reply.
        ''' </summary>
        Public Event searchRecipeIngredientTableCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.searchRecipeIngredientTableCompletedEventArgs)
        
        ''' <summary>
        ''' The Results shape is again a single dataset, taken from the ByRef argument of the reply.
        ''' </summary>
        Public Event retrieveRecipeIngredientTableByAccountCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.retrieveRecipeIngredientTableByAccountCompletedEventArgs)
        
        ''' <summary>
        ''' Results holds the boxed Boolean answer for the ingredient name.
        ''' </summary>
        Public Event checkIngredientExistCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.checkIngredientExistCompletedEventArgs)
        
        ''' <summary>
        ''' Results holds the boxed Integer returned by insertIngredient.
        ''' </summary>
        Public Event insertIngredientCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.insertIngredientCompletedEventArgs)
        
        Public Event viewIngredientsFoodTypesCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.viewIngredientsFoodTypesCompletedEventArgs)
        
        Public Event updateIngredientsCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.updateIngredientsCompletedEventArgs)
        
        Public Event updateCoursesCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.updateCoursesCompletedEventArgs)
        
        Public Event updateCuisinesCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.updateCuisinesCompletedEventArgs)
        
        Public Event updateFoodTypesCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.updateFoodTypesCompletedEventArgs)
        
        ''' <summary>
        ''' As with every Completed event here, a failed call still raises the event. In that case
        ''' InvokeAsync fills Error instead of supplying reply values.
        ''' </summary>
        Public Event updateUnitMeasurementsCompleted As System.EventHandler(Of RecipeHolder.PresentationServiceReference.updateUnitMeasurementsCompletedEventArgs)
        
        ''' <summary>
        ''' Blocking form. The calling thread waits on the channel until the call completes, and any
        ''' communication or fault exception surfaces here directly.
        ''' </summary>
        Public Sub setAccountID(ByVal accountId As Integer) Implements RecipeHolder.PresentationServiceReference.IUserServices.setAccountID
            MyBase.Channel.setAccountID(accountId)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced keeps this begin and end pair out of default IntelliSense
        ''' lists. A direct caller must later pass the returned IAsyncResult to EndsetAccountID,
        ''' which is where errors are reported.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginsetAccountID(ByVal accountId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginsetAccountID
            Return MyBase.Channel.BeginsetAccountID(accountId, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginsetAccountID call and rethrows any failure from it. The IAsyncResult
        ''' must come from that Begin call, not from another operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndsetAccountID(ByVal result As System.IAsyncResult) Implements RecipeHolder.PresentationServiceReference.IUserServices.EndsetAccountID
            MyBase.Channel.EndsetAccountID(result)
        End Sub
        
        ''' <summary>
        ''' Begin adapter used by InvokeAsync. inValues is the array built in setAccountIDAsync, so
        ''' index 0 holds the boxed Integer. Changing that array without changing this index breaks
        ''' the cast.
        ''' </summary>
        Private Function OnBeginsetAccountID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim accountId As Integer = CType(inValues(0),Integer)
            Return Me.BeginsetAccountID(accountId, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing instead of an array because the operation has no reply values.
        ''' InvokeAsync then passes Nothing as Results to the completion callback.
        ''' </summary>
        Private Function OnEndsetAccountID(ByVal result As System.IAsyncResult) As Object()
            Me.EndsetAccountID(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Completion callback, run through the captured synchronization context. It first tests
        ''' the hidden setAccountIDCompletedEvent field, so no args are built when no handler is
        ''' attached; in that case the outcome, including any error, is simply dropped.
        ''' </summary>
        Private Sub OnsetAccountIDCompleted(ByVal state As Object)
            If (Not (Me.setAccountIDCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its InvokeAsyncCompletedEventArgs as the callback state. That
                ' object carries Results, Error, Cancelled and the userState the caller supplied.
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                ' Results is not forwarded because OnEndsetAccountID produced none.
                RaiseEvent setAccountIDCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with no userState. Handlers then see Nothing as UserState and
        ''' cannot tell overlapping calls apart.
        ''' </summary>
        Public Sub setAccountIDAsync(ByVal accountId As Integer)
            Me.setAccountIDAsync(accountId, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in the event args. A caller that issues several calls at
        ''' once can tag each one, for example with 1 and 2, and match them by e.UserState.
        ''' </summary>
        Public Sub setAccountIDAsync(ByVal accountId As Integer, ByVal userState As Object)
            ' The delegates are created on first use and kept in their fields, so repeated calls
            ' allocate nothing here.
            If (Me.onBeginsetAccountIDDelegate Is Nothing) Then
                Me.onBeginsetAccountIDDelegate = AddressOf Me.OnBeginsetAccountID
            End If
            If (Me.onEndsetAccountIDDelegate Is Nothing) Then
                Me.onEndsetAccountIDDelegate = AddressOf Me.OnEndsetAccountID
            End If
            If (Me.onsetAccountIDCompletedDelegate Is Nothing) Then
                Me.onsetAccountIDCompletedDelegate = AddressOf Me.OnsetAccountIDCompleted
            End If
            ' Returns immediately. InvokeAsync records the caller's synchronization context and
            ' runs the begin adapter with the one-element argument array. When the reply arrives
            ' it runs the end adapter and posts the completion callback through that context, so a
            ' call made on a UI thread gets its event on the UI thread.
            MyBase.InvokeAsync(Me.onBeginsetAccountIDDelegate, New Object() {accountId}, Me.onEndsetAccountIDDelegate, Me.onsetAccountIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. The Boolean comes straight from the service reply, and userName and
        ''' password are sent as ordinary operation arguments.
        ''' </summary>
        Public Function authenticateUser(ByVal userName As String, ByVal password As String) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.authenticateUser
            Return MyBase.Channel.authenticateUser(userName, password)
        End Function
        
        ''' <summary>
        ''' Begin half of the asynchronous pattern for authenticateUser. The Boolean is available
        ''' only after passing the returned IAsyncResult to EndauthenticateUser.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginauthenticateUser(ByVal userName As String, ByVal password As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginauthenticateUser
            Return MyBase.Channel.BeginauthenticateUser(userName, password, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Yields the service's Boolean reply, or rethrows the failure of the call started by
        ''' BeginauthenticateUser.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndauthenticateUser(ByVal result As System.IAsyncResult) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.EndauthenticateUser
            Return MyBase.Channel.EndauthenticateUser(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the two-element array from authenticateUserAsync: index 0 is userName and index
        ''' 1 is password. Swapping the order in either place would send the password as the user
        ''' name without raising any error.
        ''' </summary>
        Private Function OnBeginauthenticateUser(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim userName As String = CType(inValues(0),String)
            Dim password As String = CType(inValues(1),String)
            Return Me.BeginauthenticateUser(userName, password, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the reply into a one-element array, so a True reply becomes {True}, which the
        ''' Completed event args then carry as Results.
        ''' </summary>
        Private Function OnEndauthenticateUser(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndauthenticateUser(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises authenticateUserCompleted with the boxed reply, or with Error set and no reply
        ''' values when the call failed.
        ''' </summary>
        Private Sub OnauthenticateUserCompleted(ByVal state As Object)
            If (Not (Me.authenticateUserCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent authenticateUserCompleted(Me, New RecipeHolder.PresentationServiceReference.authenticateUserCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it forwards Nothing.
        ''' </summary>
        Public Sub authenticateUserAsync(ByVal userName As String, ByVal password As String)
            Me.authenticateUserAsync(userName, password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. It returns at once, and the outcome arrives only through
        ''' authenticateUserCompleted, so code that depends on the result belongs in the handler.
        ''' </summary>
        Public Sub authenticateUserAsync(ByVal userName As String, ByVal password As String, ByVal userState As Object)
            If (Me.onBeginauthenticateUserDelegate Is Nothing) Then
                Me.onBeginauthenticateUserDelegate = AddressOf Me.OnBeginauthenticateUser
            End If
            If (Me.onEndauthenticateUserDelegate Is Nothing) Then
                Me.onEndauthenticateUserDelegate = AddressOf Me.OnEndauthenticateUser
            End If
            If (Me.onauthenticateUserCompletedDelegate Is Nothing) Then
                Me.onauthenticateUserCompletedDelegate = AddressOf Me.OnauthenticateUserCompleted
            End If
            ' The order of this argument array must match the indexes read in
            ' OnBeginauthenticateUser.
            MyBase.InvokeAsync(Me.onBeginauthenticateUserDelegate, New Object() {userName, password}, Me.onEndauthenticateUserDelegate, Me.onauthenticateUserCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' recipes is ByRef. When the call returns, the caller's variable refers to the dataset
        ''' carried back in the reply, alongside the Boolean result.
        ''' </summary>
        Public Function saveRecipe(ByRef recipes As EntitiesLayer.RecipeHolderDatabaseDataSet) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.saveRecipe
            Return MyBase.Channel.saveRecipe(recipes)
        End Function
        
        ''' <summary>
        ''' At the begin stage the ByRef argument has no reply yet. The returned dataset is
        ''' delivered only when EndsaveRecipe is called with the matching IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginsaveRecipe(ByRef recipes As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginsaveRecipe
            Return MyBase.Channel.BeginsaveRecipe(recipes, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the dataset from the reply into recipes and returns the Boolean. The parameter
        ''' order, dataset first and IAsyncResult second, follows the contract's End method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndsaveRecipe(ByRef recipes As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal result As System.IAsyncResult) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.EndsaveRecipe
            Return MyBase.Channel.EndsaveRecipe(recipes, result)
        End Function
        
        ''' <summary>
        ''' Index 0 is the dataset passed to saveRecipeAsync. Because this local is what gets passed
        ''' ByRef to BeginsaveRecipe, nothing flows back into the caller's own variable.
        ''' </summary>
        Private Function OnBeginsaveRecipe(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim recipes As EntitiesLayer.RecipeHolderDatabaseDataSet = CType(inValues(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
            Return Me.BeginsaveRecipe(recipes, callback, asyncState)
        End Function
        
        Private Function OnEndsaveRecipe(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing and is filled by EndsaveRecipe from the reply.
            Dim recipes As EntitiesLayer.RecipeHolderDatabaseDataSet = Nothing
            Dim retVal As Boolean = Me.EndsaveRecipe(recipes, result)
            ' The order matters: Results(0) is the returned dataset and Results(1) is the Boolean,
            ' so saveRecipeCompletedEventArgs must index them the same way.
            Return New Object() {recipes, retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the two-element Results array together with Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnsaveRecipeCompleted(ByVal state As Object)
            If (Not (Me.saveRecipeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent saveRecipeCompleted(Me, New RecipeHolder.PresentationServiceReference.saveRecipeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' recipes is ByVal here, unlike in saveRecipe. The caller's variable is never replaced,
        ''' and the dataset the service returns is reachable only from the Completed event.
        ''' </summary>
        Public Sub saveRecipeAsync(ByVal recipes As EntitiesLayer.RecipeHolderDatabaseDataSet)
            Me.saveRecipeAsync(recipes, Nothing)
        End Sub
        
        Public Sub saveRecipeAsync(ByVal recipes As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal userState As Object)
            If (Me.onBeginsaveRecipeDelegate Is Nothing) Then
                Me.onBeginsaveRecipeDelegate = AddressOf Me.OnBeginsaveRecipe
            End If
            If (Me.onEndsaveRecipeDelegate Is Nothing) Then
                Me.onEndsaveRecipeDelegate = AddressOf Me.OnEndsaveRecipe
            End If
            If (Me.onsaveRecipeCompletedDelegate Is Nothing) Then
                Me.onsaveRecipeCompletedDelegate = AddressOf Me.OnsaveRecipeCompleted
            End If
            ' Builds a one-element argument array holding the dataset to send.
            MyBase.InvokeAsync(Me.onBeginsaveRecipeDelegate, New Object() {recipes}, Me.onEndsaveRecipeDelegate, Me.onsaveRecipeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the Integer the service produces for the stored account.
        ''' </summary>
        Public Function saveAccount(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal password As String, ByVal email As String, ByVal isProtected As Boolean) As Integer Implements RecipeHolder.PresentationServiceReference.IUserServices.saveAccount
            Return MyBase.Channel.saveAccount(firstName, lastName, userName, password, email, isProtected)
        End Function
        
        ''' <summary>
        ''' Begin half for saveAccount. The six data arguments keep the same order as in the
        ''' blocking form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginsaveAccount(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal password As String, ByVal email As String, ByVal isProtected As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginsaveAccount
            Return MyBase.Channel.BeginsaveAccount(firstName, lastName, userName, password, email, isProtected, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Integer reply, or rethrows the failure of the matching begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndsaveAccount(ByVal result As System.IAsyncResult) As Integer Implements RecipeHolder.PresentationServiceReference.IUserServices.EndsaveAccount
            Return MyBase.Channel.EndsaveAccount(result)
        End Function
        
        ''' <summary>
        ''' Reads six values in a fixed order: 0 firstName, 1 lastName, 2 userName, 3 password, 4
        ''' email, 5 isProtected. Here email comes before isProtected, the reverse of updateAccount,
        ''' so the two arrays are not interchangeable.
        ''' </summary>
        Private Function OnBeginsaveAccount(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firstName As String = CType(inValues(0),String)
            Dim lastName As String = CType(inValues(1),String)
            Dim userName As String = CType(inValues(2),String)
            Dim password As String = CType(inValues(3),String)
            Dim email As String = CType(inValues(4),String)
            ' CType unboxes the Boolean. Option Strict requires this explicit conversion from
            ' Object.
            Dim isProtected As Boolean = CType(inValues(5),Boolean)
            Return Me.BeginsaveAccount(firstName, lastName, userName, password, email, isProtected, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Integer reply, so a reply of 42 becomes {42}.
        ''' </summary>
        Private Function OnEndsaveAccount(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = Me.EndsaveAccount(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises saveAccountCompleted with the boxed Integer in Results.
        ''' </summary>
        Private Sub OnsaveAccountCompleted(ByVal state As Object)
            If (Not (Me.saveAccountCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent saveAccountCompleted(Me, New RecipeHolder.PresentationServiceReference.saveAccountCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Sub saveAccountAsync(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal password As String, ByVal email As String, ByVal isProtected As Boolean)
            Me.saveAccountAsync(firstName, lastName, userName, password, email, isProtected, Nothing)
        End Sub
        
        Public Sub saveAccountAsync(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal password As String, ByVal email As String, ByVal isProtected As Boolean, ByVal userState As Object)
            If (Me.onBeginsaveAccountDelegate Is Nothing) Then
                Me.onBeginsaveAccountDelegate = AddressOf Me.OnBeginsaveAccount
            End If
            If (Me.onEndsaveAccountDelegate Is Nothing) Then
                Me.onEndsaveAccountDelegate = AddressOf Me.OnEndsaveAccount
            End If
            If (Me.onsaveAccountCompletedDelegate Is Nothing) Then
                Me.onsaveAccountCompletedDelegate = AddressOf Me.OnsaveAccountCompleted
            End If
            ' The array order mirrors the indexes read in OnBeginsaveAccount. Adding a parameter
            ' means updating both places, in step with the contract.
            MyBase.InvokeAsync(Me.onBeginsaveAccountDelegate, New Object() {firstName, lastName, userName, password, email, isProtected}, Me.onEndsaveAccountDelegate, Me.onsaveAccountCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the service's Boolean. The parameter order differs from
        ''' saveAccount: isProtected comes before email, and accountId comes last.
        ''' </summary>
        Public Function updateAccount(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal newPassword As String, ByVal isProtected As Boolean, ByVal email As String, ByVal accountId As Integer) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.updateAccount
            Return MyBase.Channel.updateAccount(firstName, lastName, userName, newPassword, isProtected, email, accountId)
        End Function
        
        ''' <summary>
        ''' Begin half. The seven data arguments keep the blocking form's order.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginupdateAccount(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal newPassword As String, ByVal isProtected As Boolean, ByVal email As String, ByVal accountId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginupdateAccount
            Return MyBase.Channel.BeginupdateAccount(firstName, lastName, userName, newPassword, isProtected, email, accountId, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean reply, or rethrows the failure of the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndupdateAccount(ByVal result As System.IAsyncResult) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.EndupdateAccount
            Return MyBase.Channel.EndupdateAccount(result)
        End Function
        
        ''' <summary>
        ''' Reads seven values: 0 firstName, 1 lastName, 2 userName, 3 newPassword, 4 isProtected, 5
        ''' email, 6 accountId. For example, updateAccountAsync("a", "b", "c", "d", True, "e", 7)
        ''' yields inValues(4) = True and inValues(6) = 7.
        ''' </summary>
        Private Function OnBeginupdateAccount(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firstName As String = CType(inValues(0),String)
            Dim lastName As String = CType(inValues(1),String)
            Dim userName As String = CType(inValues(2),String)
            Dim newPassword As String = CType(inValues(3),String)
            ' If the array and these indexes drift apart, a string such as the email would reach
            ' this Boolean conversion and either fail or convert to an unintended value.
            Dim isProtected As Boolean = CType(inValues(4),Boolean)
            Dim email As String = CType(inValues(5),String)
            Dim accountId As Integer = CType(inValues(6),Integer)
            Return Me.BeginupdateAccount(firstName, lastName, userName, newPassword, isProtected, email, accountId, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Boolean reply into a one-element array.
        ''' </summary>
        Private Function OnEndupdateAccount(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndupdateAccount(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises updateAccountCompleted when a handler is attached, passing the boxed Boolean.
        ''' </summary>
        Private Sub OnupdateAccountCompleted(ByVal state As Object)
            If (Not (Me.updateAccountCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent updateAccountCompleted(Me, New RecipeHolder.PresentationServiceReference.updateAccountCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that forwards Nothing as userState.
        ''' </summary>
        Public Sub updateAccountAsync(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal newPassword As String, ByVal isProtected As Boolean, ByVal email As String, ByVal accountId As Integer)
            Me.updateAccountAsync(firstName, lastName, userName, newPassword, isProtected, email, accountId, Nothing)
        End Sub
        
        Public Sub updateAccountAsync(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal newPassword As String, ByVal isProtected As Boolean, ByVal email As String, ByVal accountId As Integer, ByVal userState As Object)
            If (Me.onBeginupdateAccountDelegate Is Nothing) Then
                Me.onBeginupdateAccountDelegate = AddressOf Me.OnBeginupdateAccount
            End If
            If (Me.onEndupdateAccountDelegate Is Nothing) Then
                Me.onEndupdateAccountDelegate = AddressOf Me.OnEndupdateAccount
            End If
            If (Me.onupdateAccountCompletedDelegate Is Nothing) Then
                Me.onupdateAccountCompletedDelegate = AddressOf Me.OnupdateAccountCompleted
            End If
            ' The array follows the same seven-slot order that OnBeginupdateAccount unpacks.
            MyBase.InvokeAsync(Me.onBeginupdateAccountDelegate, New Object() {firstName, lastName, userName, newPassword, isProtected, email, accountId}, Me.onEndupdateAccountDelegate, Me.onupdateAccountCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. The isProtected flag is the only input, and the reply is a typed
        ''' AccountsDataTable.
        ''' </summary>
        Public Function getAccountProfiles(ByVal isProtected As Boolean) As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.getAccountProfiles
            Return MyBase.Channel.getAccountProfiles(isProtected)
        End Function
        
        ''' <summary>
        ''' Begin half. The table is obtained from EndgetAccountProfiles.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BegingetAccountProfiles(ByVal isProtected As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BegingetAccountProfiles
            Return MyBase.Channel.BegingetAccountProfiles(isProtected, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table carried by the reply, or rethrows the failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndgetAccountProfiles(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.EndgetAccountProfiles
            Return MyBase.Channel.EndgetAccountProfiles(result)
        End Function
        
        ''' <summary>
        ''' Reads the single Boolean at index 0.
        ''' </summary>
        Private Function OnBegingetAccountProfiles(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim isProtected As Boolean = CType(inValues(0),Boolean)
            Return Me.BegingetAccountProfiles(isProtected, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the table in a one-element array for the Completed event.
        ''' </summary>
        Private Function OnEndgetAccountProfiles(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable = Me.EndgetAccountProfiles(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises getAccountProfilesCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OngetAccountProfilesCompleted(ByVal state As Object)
            If (Not (Me.getAccountProfilesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent getAccountProfilesCompleted(Me, New RecipeHolder.PresentationServiceReference.getAccountProfilesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState.
        ''' </summary>
        Public Sub getAccountProfilesAsync(ByVal isProtected As Boolean)
            Me.getAccountProfilesAsync(isProtected, Nothing)
        End Sub
        
        Public Sub getAccountProfilesAsync(ByVal isProtected As Boolean, ByVal userState As Object)
            If (Me.onBegingetAccountProfilesDelegate Is Nothing) Then
                Me.onBegingetAccountProfilesDelegate = AddressOf Me.OnBegingetAccountProfiles
            End If
            If (Me.onEndgetAccountProfilesDelegate Is Nothing) Then
                Me.onEndgetAccountProfilesDelegate = AddressOf Me.OnEndgetAccountProfiles
            End If
            If (Me.ongetAccountProfilesCompletedDelegate Is Nothing) Then
                Me.ongetAccountProfilesCompletedDelegate = AddressOf Me.OngetAccountProfilesCompleted
            End If
            ' Builds a one-element array holding the boxed flag.
            MyBase.InvokeAsync(Me.onBegingetAccountProfilesDelegate, New Object() {isProtected}, Me.onEndgetAccountProfilesDelegate, Me.ongetAccountProfilesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking search. accountId is a plain Integer, so it always has a value, while
        ''' dateCreated and isProtected are Nullable and may be sent without one.
        ''' </summary>
        Public Function searchAccountProfile(ByVal accountId As Integer, ByVal firstName As String, ByVal lastName As String, ByVal eMail As String, ByVal dateCreated As System.Nullable(Of Date), ByVal isProtected As System.Nullable(Of Boolean)) As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.searchAccountProfile
            Return MyBase.Channel.searchAccountProfile(accountId, firstName, lastName, eMail, dateCreated, isProtected)
        End Function
        
        ''' <summary>
        ''' Begin half. It takes the same six arguments in the same order.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginsearchAccountProfile(ByVal accountId As Integer, ByVal firstName As String, ByVal lastName As String, ByVal eMail As String, ByVal dateCreated As System.Nullable(Of Date), ByVal isProtected As System.Nullable(Of Boolean), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginsearchAccountProfile
            Return MyBase.Channel.BeginsearchAccountProfile(accountId, firstName, lastName, eMail, dateCreated, isProtected, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the AccountsDataTable from the reply, or rethrows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndsearchAccountProfile(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.EndsearchAccountProfile
            Return MyBase.Channel.EndsearchAccountProfile(result)
        End Function
        
        ''' <summary>
        ''' Reads six values: 0 accountId, 1 firstName, 2 lastName, 3 eMail, 4 dateCreated, 5
        ''' isProtected.
        ''' </summary>
        Private Function OnBeginsearchAccountProfile(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim accountId As Integer = CType(inValues(0),Integer)
            Dim firstName As String = CType(inValues(1),String)
            Dim lastName As String = CType(inValues(2),String)
            Dim eMail As String = CType(inValues(3),String)
            ' A Nullable without a value boxes to Nothing in the array, and CType(Nothing,
            ' Nullable(Of Date)) gives back an empty Nullable, so an absent date survives the
            ' round trip. A present date boxes as a Date and unboxes to a Nullable holding that
            ' date.
            Dim dateCreated As System.Nullable(Of Date) = CType(inValues(4),System.Nullable(Of Date))
            ' The Boolean makes the same round trip: Nothing comes back as an empty Nullable(Of
            ' Boolean), and True or False come back as values.
            Dim isProtected As System.Nullable(Of Boolean) = CType(inValues(5),System.Nullable(Of Boolean))
            Return Me.BeginsearchAccountProfile(accountId, firstName, lastName, eMail, dateCreated, isProtected, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds a one-element array holding the table.
        ''' </summary>
        Private Function OnEndsearchAccountProfile(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable = Me.EndsearchAccountProfile(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises searchAccountProfileCompleted with the table, or with Error set when the call
        ''' failed.
        ''' </summary>
        Private Sub OnsearchAccountProfileCompleted(ByVal state As Object)
            If (Not (Me.searchAccountProfileCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent searchAccountProfileCompleted(Me, New RecipeHolder.PresentationServiceReference.searchAccountProfileCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState.
        ''' </summary>
        Public Sub searchAccountProfileAsync(ByVal accountId As Integer, ByVal firstName As String, ByVal lastName As String, ByVal eMail As String, ByVal dateCreated As System.Nullable(Of Date), ByVal isProtected As System.Nullable(Of Boolean))
            Me.searchAccountProfileAsync(accountId, firstName, lastName, eMail, dateCreated, isProtected, Nothing)
        End Sub
        
        Public Sub searchAccountProfileAsync(ByVal accountId As Integer, ByVal firstName As String, ByVal lastName As String, ByVal eMail As String, ByVal dateCreated As System.Nullable(Of Date), ByVal isProtected As System.Nullable(Of Boolean), ByVal userState As Object)
            If (Me.onBeginsearchAccountProfileDelegate Is Nothing) Then
                Me.onBeginsearchAccountProfileDelegate = AddressOf Me.OnBeginsearchAccountProfile
            End If
            If (Me.onEndsearchAccountProfileDelegate Is Nothing) Then
                Me.onEndsearchAccountProfileDelegate = AddressOf Me.OnEndsearchAccountProfile
            End If
            If (Me.onsearchAccountProfileCompletedDelegate Is Nothing) Then
                Me.onsearchAccountProfileCompletedDelegate = AddressOf Me.OnsearchAccountProfileCompleted
            End If
            ' The array order matches the indexes in OnBeginsearchAccountProfile, including
            ' Nullable entries that may be Nothing.
            MyBase.InvokeAsync(Me.onBeginsearchAccountProfileDelegate, New Object() {accountId, firstName, lastName, eMail, dateCreated, isProtected}, Me.onEndsearchAccountProfileDelegate, Me.onsearchAccountProfileCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with no arguments. It returns the Integer the service supplies.
        ''' </summary>
        Public Function getAccountId() As Integer Implements RecipeHolder.PresentationServiceReference.IUserServices.getAccountId
            Return MyBase.Channel.getAccountId
        End Function
        
        ''' <summary>
        ''' Begin half. Only the callback and the state object are passed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BegingetAccountId(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BegingetAccountId
            Return MyBase.Channel.BegingetAccountId(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Integer reply, or rethrows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndgetAccountId(ByVal result As System.IAsyncResult) As Integer Implements RecipeHolder.PresentationServiceReference.IUserServices.EndgetAccountId
            Return MyBase.Channel.EndgetAccountId(result)
        End Function
        
        ''' <summary>
        ''' inValues is ignored. getAccountIdAsync passes Nothing as the argument array, so indexing
        ''' it here would throw NullReferenceException.
        ''' </summary>
        Private Function OnBegingetAccountId(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BegingetAccountId(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Integer, so a reply of 5 becomes {5}.
        ''' </summary>
        Private Function OnEndgetAccountId(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = Me.EndgetAccountId(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises getAccountIdCompleted with the boxed Integer in Results.
        ''' </summary>
        Private Sub OngetAccountIdCompleted(ByVal state As Object)
            If (Not (Me.getAccountIdCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent getAccountIdCompleted(Me, New RecipeHolder.PresentationServiceReference.getAccountIdCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState.
        ''' </summary>
        Public Sub getAccountIdAsync()
            Me.getAccountIdAsync(Nothing)
        End Sub
        
        Public Sub getAccountIdAsync(ByVal userState As Object)
            If (Me.onBegingetAccountIdDelegate Is Nothing) Then
                Me.onBegingetAccountIdDelegate = AddressOf Me.OnBegingetAccountId
            End If
            If (Me.onEndgetAccountIdDelegate Is Nothing) Then
                Me.onEndgetAccountIdDelegate = AddressOf Me.OnEndgetAccountId
            End If
            If (Me.ongetAccountIdCompletedDelegate Is Nothing) Then
                Me.ongetAccountIdCompletedDelegate = AddressOf Me.OngetAccountIdCompleted
            End If
            ' Nothing is passed as the argument array because the operation takes no inputs.
            MyBase.InvokeAsync(Me.onBegingetAccountIdDelegate, Nothing, Me.onEndgetAccountIdDelegate, Me.ongetAccountIdCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking lookup with no arguments. It returns a typed CoursesDataTable.
        ''' </summary>
        Public Function retrieveCourses() As EntitiesLayer.RecipeHolderDatabaseDataSet.CoursesDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.retrieveCourses
            Return MyBase.Channel.retrieveCourses
        End Function
        
        ''' <summary>
        ''' Begin half of the courses lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginretrieveCourses(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginretrieveCourses
            Return MyBase.Channel.BeginretrieveCourses(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from the reply, or rethrows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndretrieveCourses(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.CoursesDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.EndretrieveCourses
            Return MyBase.Channel.EndretrieveCourses(result)
        End Function
        
        ''' <summary>
        ''' Ignores inValues, which is Nothing for this argumentless operation.
        ''' </summary>
        Private Function OnBeginretrieveCourses(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginretrieveCourses(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the table in a one-element array.
        ''' </summary>
        Private Function OnEndretrieveCourses(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As EntitiesLayer.RecipeHolderDatabaseDataSet.CoursesDataTable = Me.EndretrieveCourses(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises retrieveCoursesCompleted with that array as Results.
        ''' </summary>
        Private Sub OnretrieveCoursesCompleted(ByVal state As Object)
            If (Not (Me.retrieveCoursesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent retrieveCoursesCompleted(Me, New RecipeHolder.PresentationServiceReference.retrieveCoursesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState.
        ''' </summary>
        Public Sub retrieveCoursesAsync()
            Me.retrieveCoursesAsync(Nothing)
        End Sub
        
        Public Sub retrieveCoursesAsync(ByVal userState As Object)
            If (Me.onBeginretrieveCoursesDelegate Is Nothing) Then
                Me.onBeginretrieveCoursesDelegate = AddressOf Me.OnBeginretrieveCourses
            End If
            If (Me.onEndretrieveCoursesDelegate Is Nothing) Then
                Me.onEndretrieveCoursesDelegate = AddressOf Me.OnEndretrieveCourses
            End If
            If (Me.onretrieveCoursesCompletedDelegate Is Nothing) Then
                Me.onretrieveCoursesCompletedDelegate = AddressOf Me.OnretrieveCoursesCompleted
            End If
            ' No argument array is built, so InvokeAsync gets Nothing.
            MyBase.InvokeAsync(Me.onBeginretrieveCoursesDelegate, Nothing, Me.onEndretrieveCoursesDelegate, Me.onretrieveCoursesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking lookup that returns an IngredientsDataTable. It takes no inputs.
        ''' </summary>
        Public Function retrieveIngredients() As EntitiesLayer.RecipeHolderDatabaseDataSet.IngredientsDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.retrieveIngredients
            Return MyBase.Channel.retrieveIngredients
        End Function
        
        ''' <summary>
        ''' Begin half. Pair it with EndretrieveIngredients to get the table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginretrieveIngredients(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginretrieveIngredients
            Return MyBase.Channel.BeginretrieveIngredients(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the IngredientsDataTable, or rethrows the failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndretrieveIngredients(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.IngredientsDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.EndretrieveIngredients
            Return MyBase.Channel.EndretrieveIngredients(result)
        End Function
        
        ''' <summary>
        ''' There is nothing to unpack, because retrieveIngredientsAsync sends Nothing as the array.
        ''' </summary>
        Private Function OnBeginretrieveIngredients(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginretrieveIngredients(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Places the table at Results(0).
        ''' </summary>
        Private Function OnEndretrieveIngredients(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As EntitiesLayer.RecipeHolderDatabaseDataSet.IngredientsDataTable = Me.EndretrieveIngredients(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skips building event args when nobody handles retrieveIngredientsCompleted.
        ''' </summary>
        Private Sub OnretrieveIngredientsCompleted(ByVal state As Object)
            If (Not (Me.retrieveIngredientsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent retrieveIngredientsCompleted(Me, New RecipeHolder.PresentationServiceReference.retrieveIngredientsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub retrieveIngredientsAsync()
            Me.retrieveIngredientsAsync(Nothing)
        End Sub
        
        Public Sub retrieveIngredientsAsync(ByVal userState As Object)
            If (Me.onBeginretrieveIngredientsDelegate Is Nothing) Then
                Me.onBeginretrieveIngredientsDelegate = AddressOf Me.OnBeginretrieveIngredients
            End If
            If (Me.onEndretrieveIngredientsDelegate Is Nothing) Then
                Me.onEndretrieveIngredientsDelegate = AddressOf Me.OnEndretrieveIngredients
            End If
            If (Me.onretrieveIngredientsCompletedDelegate Is Nothing) Then
                Me.onretrieveIngredientsCompletedDelegate = AddressOf Me.OnretrieveIngredientsCompleted
            End If
            ' The argument array is Nothing because the lookup has no parameters.
            MyBase.InvokeAsync(Me.onBeginretrieveIngredientsDelegate, Nothing, Me.onEndretrieveIngredientsDelegate, Me.onretrieveIngredientsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking lookup returning a FoodTypesDataTable.
        ''' </summary>
        Public Function retrieveFoodTypes() As EntitiesLayer.RecipeHolderDatabaseDataSet.FoodTypesDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.retrieveFoodTypes
            Return MyBase.Channel.retrieveFoodTypes
        End Function
        
        ''' <summary>
        ''' Begin half of the food-type lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginretrieveFoodTypes(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginretrieveFoodTypes
            Return MyBase.Channel.BeginretrieveFoodTypes(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the FoodTypesDataTable, or rethrows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndretrieveFoodTypes(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.FoodTypesDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.EndretrieveFoodTypes
            Return MyBase.Channel.EndretrieveFoodTypes(result)
        End Function
        
        ''' <summary>
        ''' inValues is Nothing here, so it is not read.
        ''' </summary>
        Private Function OnBeginretrieveFoodTypes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginretrieveFoodTypes(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the table into a one-element Results array.
        ''' </summary>
        Private Function OnEndretrieveFoodTypes(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As EntitiesLayer.RecipeHolderDatabaseDataSet.FoodTypesDataTable = Me.EndretrieveFoodTypes(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises retrieveFoodTypesCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnretrieveFoodTypesCompleted(ByVal state As Object)
            If (Not (Me.retrieveFoodTypesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent retrieveFoodTypesCompleted(Me, New RecipeHolder.PresentationServiceReference.retrieveFoodTypesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub retrieveFoodTypesAsync()
            Me.retrieveFoodTypesAsync(Nothing)
        End Sub
        
        Public Sub retrieveFoodTypesAsync(ByVal userState As Object)
            If (Me.onBeginretrieveFoodTypesDelegate Is Nothing) Then
                Me.onBeginretrieveFoodTypesDelegate = AddressOf Me.OnBeginretrieveFoodTypes
            End If
            If (Me.onEndretrieveFoodTypesDelegate Is Nothing) Then
                Me.onEndretrieveFoodTypesDelegate = AddressOf Me.OnEndretrieveFoodTypes
            End If
            If (Me.onretrieveFoodTypesCompletedDelegate Is Nothing) Then
                Me.onretrieveFoodTypesCompletedDelegate = AddressOf Me.OnretrieveFoodTypesCompleted
            End If
            ' Passes Nothing for the arguments of this parameterless operation.
            MyBase.InvokeAsync(Me.onBeginretrieveFoodTypesDelegate, Nothing, Me.onEndretrieveFoodTypesDelegate, Me.onretrieveFoodTypesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking lookup returning a UnitMeasurementsDataTable.
        ''' </summary>
        Public Function retrieveUnitMeasurements() As EntitiesLayer.RecipeHolderDatabaseDataSet.UnitMeasurementsDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.retrieveUnitMeasurements
            Return MyBase.Channel.retrieveUnitMeasurements
        End Function
        
        ''' <summary>
        ''' Begin half of the unit-measurement lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginretrieveUnitMeasurements(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginretrieveUnitMeasurements
            Return MyBase.Channel.BeginretrieveUnitMeasurements(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table carried by the reply, or rethrows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndretrieveUnitMeasurements(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.UnitMeasurementsDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.EndretrieveUnitMeasurements
            Return MyBase.Channel.EndretrieveUnitMeasurements(result)
        End Function
        
        ''' <summary>
        ''' Ignores the Nothing argument array.
        ''' </summary>
        Private Function OnBeginretrieveUnitMeasurements(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginretrieveUnitMeasurements(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results(0) becomes the returned table.
        ''' </summary>
        Private Function OnEndretrieveUnitMeasurements(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As EntitiesLayer.RecipeHolderDatabaseDataSet.UnitMeasurementsDataTable = Me.EndretrieveUnitMeasurements(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises retrieveUnitMeasurementsCompleted if anyone listens.
        ''' </summary>
        Private Sub OnretrieveUnitMeasurementsCompleted(ByVal state As Object)
            If (Not (Me.retrieveUnitMeasurementsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent retrieveUnitMeasurementsCompleted(Me, New RecipeHolder.PresentationServiceReference.retrieveUnitMeasurementsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub retrieveUnitMeasurementsAsync()
            Me.retrieveUnitMeasurementsAsync(Nothing)
        End Sub
        
        Public Sub retrieveUnitMeasurementsAsync(ByVal userState As Object)
            If (Me.onBeginretrieveUnitMeasurementsDelegate Is Nothing) Then
                Me.onBeginretrieveUnitMeasurementsDelegate = AddressOf Me.OnBeginretrieveUnitMeasurements
            End If
            If (Me.onEndretrieveUnitMeasurementsDelegate Is Nothing) Then
                Me.onEndretrieveUnitMeasurementsDelegate = AddressOf Me.OnEndretrieveUnitMeasurements
            End If
            If (Me.onretrieveUnitMeasurementsCompletedDelegate Is Nothing) Then
                Me.onretrieveUnitMeasurementsCompletedDelegate = AddressOf Me.OnretrieveUnitMeasurementsCompleted
            End If
            ' No inputs, so the argument array is Nothing.
            MyBase.InvokeAsync(Me.onBeginretrieveUnitMeasurementsDelegate, Nothing, Me.onEndretrieveUnitMeasurementsDelegate, Me.onretrieveUnitMeasurementsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking lookup. The result type is CuisineTypesDataTable, while the operation is named
        ''' for cuisines.
        ''' </summary>
        Public Function retrieveCuisines() As EntitiesLayer.RecipeHolderDatabaseDataSet.CuisineTypesDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.retrieveCuisines
            Return MyBase.Channel.retrieveCuisines
        End Function
        
        ''' <summary>
        ''' Begin half of the cuisine lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginretrieveCuisines(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginretrieveCuisines
            Return MyBase.Channel.BeginretrieveCuisines(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the CuisineTypesDataTable, or rethrows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndretrieveCuisines(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.CuisineTypesDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.EndretrieveCuisines
            Return MyBase.Channel.EndretrieveCuisines(result)
        End Function
        
        ''' <summary>
        ''' inValues is unused because retrieveCuisinesAsync passes Nothing.
        ''' </summary>
        Private Function OnBeginretrieveCuisines(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginretrieveCuisines(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the table as the only Results element.
        ''' </summary>
        Private Function OnEndretrieveCuisines(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As EntitiesLayer.RecipeHolderDatabaseDataSet.CuisineTypesDataTable = Me.EndretrieveCuisines(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises retrieveCuisinesCompleted with the table, or with Error set.
        ''' </summary>
        Private Sub OnretrieveCuisinesCompleted(ByVal state As Object)
            If (Not (Me.retrieveCuisinesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent retrieveCuisinesCompleted(Me, New RecipeHolder.PresentationServiceReference.retrieveCuisinesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub retrieveCuisinesAsync()
            Me.retrieveCuisinesAsync(Nothing)
        End Sub
        
        Public Sub retrieveCuisinesAsync(ByVal userState As Object)
            If (Me.onBeginretrieveCuisinesDelegate Is Nothing) Then
                Me.onBeginretrieveCuisinesDelegate = AddressOf Me.OnBeginretrieveCuisines
            End If
            If (Me.onEndretrieveCuisinesDelegate Is Nothing) Then
                Me.onEndretrieveCuisinesDelegate = AddressOf Me.OnEndretrieveCuisines
            End If
            If (Me.onretrieveCuisinesCompletedDelegate Is Nothing) Then
                Me.onretrieveCuisinesCompletedDelegate = AddressOf Me.OnretrieveCuisinesCompleted
            End If
            ' Nothing stands in for the argument array of this parameterless call.
            MyBase.InvokeAsync(Me.onBeginretrieveCuisinesDelegate, Nothing, Me.onEndretrieveCuisinesDelegate, Me.onretrieveCuisinesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking search with no return value. Results come back only through recipeData, which
        ''' is ByRef, so the caller's variable ends up referring to the dataset in the reply.
        ''' </summary>
        Public Sub searchRecipes(ByRef recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal prepTimeMin As Integer, ByVal prepTimeMax As Integer, ByVal courseTypeId As Integer, ByVal cuisinetypeId As Integer, ByVal accountId As Integer) Implements RecipeHolder.PresentationServiceReference.IUserServices.searchRecipes
            MyBase.Channel.searchRecipes(recipeData, recipeName, prepTimeMin, prepTimeMax, courseTypeId, cuisinetypeId, accountId)
        End Sub
        
        ''' <summary>
        ''' Begin half. The ByRef dataset is sent with the request, and the reply's dataset becomes
        ''' available only through EndsearchRecipes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginsearchRecipes(ByRef recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal prepTimeMin As Integer, ByVal prepTimeMax As Integer, ByVal courseTypeId As Integer, ByVal cuisinetypeId As Integer, ByVal accountId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginsearchRecipes
            Return MyBase.Channel.BeginsearchRecipes(recipeData, recipeName, prepTimeMin, prepTimeMax, courseTypeId, cuisinetypeId, accountId, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills recipeData from the reply, or rethrows any failure. As a Sub it has no other
        ''' result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndsearchRecipes(ByRef recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal result As System.IAsyncResult) Implements RecipeHolder.PresentationServiceReference.IUserServices.EndsearchRecipes
            MyBase.Channel.EndsearchRecipes(recipeData, result)
        End Sub
        
        ''' <summary>
        ''' Reads seven values: 0 recipeData, 1 recipeName, 2 prepTimeMin, 3 prepTimeMax, 4
        ''' courseTypeId, 5 cuisinetypeId, 6 accountId.
        ''' </summary>
        Private Function OnBeginsearchRecipes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet = CType(inValues(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
            Dim recipeName As String = CType(inValues(1),String)
            ' The preparation-time bounds and the ids are plain Integers, so unlike in
            ' searchRecipeIngredientTable they cannot be sent as absent.
            Dim prepTimeMin As Integer = CType(inValues(2),Integer)
            Dim prepTimeMax As Integer = CType(inValues(3),Integer)
            Dim courseTypeId As Integer = CType(inValues(4),Integer)
            Dim cuisinetypeId As Integer = CType(inValues(5),Integer)
            Dim accountId As Integer = CType(inValues(6),Integer)
            Return Me.BeginsearchRecipes(recipeData, recipeName, prepTimeMin, prepTimeMax, courseTypeId, cuisinetypeId, accountId, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The operation returns nothing, yet this adapter still produces a one-element Results
        ''' array holding the dataset from the reply.
        ''' </summary>
        Private Function OnEndsearchRecipes(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing, and EndsearchRecipes assigns it from the reply.
            Dim recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet = Nothing
            Me.EndsearchRecipes(recipeData, result)
            Return New Object() {recipeData}
        End Function
        
        ''' <summary>
        ''' Raises searchRecipesCompleted with the returned dataset as the only Results element.
        ''' </summary>
        Private Sub OnsearchRecipesCompleted(ByVal state As Object)
            If (Not (Me.searchRecipesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent searchRecipesCompleted(Me, New RecipeHolder.PresentationServiceReference.searchRecipesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' recipeData is ByVal here, so the caller's variable is left as it was. The dataset read
        ''' back from the reply is delivered only by searchRecipesCompleted.
        ''' </summary>
        Public Sub searchRecipesAsync(ByVal recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal prepTimeMin As Integer, ByVal prepTimeMax As Integer, ByVal courseTypeId As Integer, ByVal cuisinetypeId As Integer, ByVal accountId As Integer)
            Me.searchRecipesAsync(recipeData, recipeName, prepTimeMin, prepTimeMax, courseTypeId, cuisinetypeId, accountId, Nothing)
        End Sub
        
        Public Sub searchRecipesAsync(ByVal recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal prepTimeMin As Integer, ByVal prepTimeMax As Integer, ByVal courseTypeId As Integer, ByVal cuisinetypeId As Integer, ByVal accountId As Integer, ByVal userState As Object)
            If (Me.onBeginsearchRecipesDelegate Is Nothing) Then
                Me.onBeginsearchRecipesDelegate = AddressOf Me.OnBeginsearchRecipes
            End If
            If (Me.onEndsearchRecipesDelegate Is Nothing) Then
                Me.onEndsearchRecipesDelegate = AddressOf Me.OnEndsearchRecipes
            End If
            If (Me.onsearchRecipesCompletedDelegate Is Nothing) Then
                Me.onsearchRecipesCompletedDelegate = AddressOf Me.OnsearchRecipesCompleted
            End If
            ' The array order matches the indexes read in OnBeginsearchRecipes.
            MyBase.InvokeAsync(Me.onBeginsearchRecipesDelegate, New Object() {recipeData, recipeName, prepTimeMin, prepTimeMax, courseTypeId, cuisinetypeId, accountId}, Me.onEndsearchRecipesDelegate, Me.onsearchRecipesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking search. recipedata is ByRef and receives the reply's dataset, while prepMin and
        ''' prepMax are Nullable, so either bound can be sent without a value.
        ''' </summary>
        Public Sub searchRecipeIngredientTable(ByRef recipedata As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal ingredientName As String, ByVal courseName As String, ByVal cuisineName As String, ByVal prepMin As System.Nullable(Of Integer), ByVal prepMax As System.Nullable(Of Integer)) Implements RecipeHolder.PresentationServiceReference.IUserServices.searchRecipeIngredientTable
            MyBase.Channel.searchRecipeIngredientTable(recipedata, recipeName, ingredientName, courseName, cuisineName, prepMin, prepMax)
        End Sub
        
        ''' <summary>
        ''' Begin half. The reply's dataset is read back through EndsearchRecipeIngredientTable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginsearchRecipeIngredientTable(ByRef recipedata As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal ingredientName As String, ByVal courseName As String, ByVal cuisineName As String, ByVal prepMin As System.Nullable(Of Integer), ByVal prepMax As System.Nullable(Of Integer), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginsearchRecipeIngredientTable
            Return MyBase.Channel.BeginsearchRecipeIngredientTable(recipedata, recipeName, ingredientName, courseName, cuisineName, prepMin, prepMax, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Assigns recipedata from the reply, or rethrows the failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndsearchRecipeIngredientTable(ByRef recipedata As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal result As System.IAsyncResult) Implements RecipeHolder.PresentationServiceReference.IUserServices.EndsearchRecipeIngredientTable
            MyBase.Channel.EndsearchRecipeIngredientTable(recipedata, result)
        End Sub
        
        ''' <summary>
        ''' Reads seven values: 0 recipedata, 1 recipeName, 2 ingredientName, 3 courseName, 4
        ''' cuisineName, 5 prepMin, 6 prepMax.
        ''' </summary>
        Private Function OnBeginsearchRecipeIngredientTable(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim recipedata As EntitiesLayer.RecipeHolderDatabaseDataSet = CType(inValues(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
            Dim recipeName As String = CType(inValues(1),String)
            Dim ingredientName As String = CType(inValues(2),String)
            Dim courseName As String = CType(inValues(3),String)
            Dim cuisineName As String = CType(inValues(4),String)
            ' An empty Nullable(Of Integer) was boxed to Nothing and converts back to an empty
            ' Nullable. A bound such as 30 boxes as the Integer 30 and comes back as a Nullable
            ' holding 30.
            Dim prepMin As System.Nullable(Of Integer) = CType(inValues(5),System.Nullable(Of Integer))
            Dim prepMax As System.Nullable(Of Integer) = CType(inValues(6),System.Nullable(Of Integer))
            Return Me.BeginsearchRecipeIngredientTable(recipedata, recipeName, ingredientName, courseName, cuisineName, prepMin, prepMax, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces a one-element array holding the dataset from the reply.
        ''' </summary>
        Private Function OnEndsearchRecipeIngredientTable(ByVal result As System.IAsyncResult) As Object()
            Dim recipedata As EntitiesLayer.RecipeHolderDatabaseDataSet = Nothing
            Me.EndsearchRecipeIngredientTable(recipedata, result)
            Return New Object() {recipedata}
        End Function
        
        ''' <summary>
        ''' Raises searchRecipeIngredientTableCompleted with that dataset, or with Error set.
        ''' </summary>
        Private Sub OnsearchRecipeIngredientTableCompleted(ByVal state As Object)
            If (Not (Me.searchRecipeIngredientTableCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent searchRecipeIngredientTableCompleted(Me, New RecipeHolder.PresentationServiceReference.searchRecipeIngredientTableCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ByVal overload. The returned dataset reaches the caller only through
        ''' searchRecipeIngredientTableCompleted.
        ''' </summary>
        Public Sub searchRecipeIngredientTableAsync(ByVal recipedata As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal ingredientName As String, ByVal courseName As String, ByVal cuisineName As String, ByVal prepMin As System.Nullable(Of Integer), ByVal prepMax As System.Nullable(Of Integer))
            Me.searchRecipeIngredientTableAsync(recipedata, recipeName, ingredientName, courseName, cuisineName, prepMin, prepMax, Nothing)
        End Sub
        
        Public Sub searchRecipeIngredientTableAsync(ByVal recipedata As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal ingredientName As String, ByVal courseName As String, ByVal cuisineName As String, ByVal prepMin As System.Nullable(Of Integer), ByVal prepMax As System.Nullable(Of Integer), ByVal userState As Object)
            If (Me.onBeginsearchRecipeIngredientTableDelegate Is Nothing) Then
                Me.onBeginsearchRecipeIngredientTableDelegate = AddressOf Me.OnBeginsearchRecipeIngredientTable
            End If
            If (Me.onEndsearchRecipeIngredientTableDelegate Is Nothing) Then
                Me.onEndsearchRecipeIngredientTableDelegate = AddressOf Me.OnEndsearchRecipeIngredientTable
            End If
            If (Me.onsearchRecipeIngredientTableCompletedDelegate Is Nothing) Then
                Me.onsearchRecipeIngredientTableCompletedDelegate = AddressOf Me.OnsearchRecipeIngredientTableCompleted
            End If
            ' The array order matches OnBeginsearchRecipeIngredientTable, including the Nullable
            ' bounds at indexes 5 and 6.
            MyBase.InvokeAsync(Me.onBeginsearchRecipeIngredientTableDelegate, New Object() {recipedata, recipeName, ingredientName, courseName, cuisineName, prepMin, prepMax}, Me.onEndsearchRecipeIngredientTableDelegate, Me.onsearchRecipeIngredientTableCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns data only through the ByRef recipeData, which is filled from
        ''' the reply for the given accountID.
        ''' </summary>
        Public Sub retrieveRecipeIngredientTableByAccount(ByRef recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal accountID As Integer) Implements RecipeHolder.PresentationServiceReference.IUserServices.retrieveRecipeIngredientTableByAccount
            MyBase.Channel.retrieveRecipeIngredientTableByAccount(recipeData, accountID)
        End Sub
        
        ''' <summary>
        ''' Begin half. Pair it with EndretrieveRecipeIngredientTableByAccount to obtain the
        ''' dataset.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginretrieveRecipeIngredientTableByAccount(ByRef recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal accountID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginretrieveRecipeIngredientTableByAccount
            Return MyBase.Channel.BeginretrieveRecipeIngredientTableByAccount(recipeData, accountID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the reply's dataset into recipeData, or rethrows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndretrieveRecipeIngredientTableByAccount(ByRef recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal result As System.IAsyncResult) Implements RecipeHolder.PresentationServiceReference.IUserServices.EndretrieveRecipeIngredientTableByAccount
            MyBase.Channel.EndretrieveRecipeIngredientTableByAccount(recipeData, result)
        End Sub
        
        ''' <summary>
        ''' Index 0 is the dataset and index 1 is the account id.
        ''' </summary>
        Private Function OnBeginretrieveRecipeIngredientTableByAccount(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet = CType(inValues(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
            Dim accountID As Integer = CType(inValues(1),Integer)
            Return Me.BeginretrieveRecipeIngredientTableByAccount(recipeData, accountID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Starts from Nothing, so the Results element is whatever dataset the reply carried.
        ''' </summary>
        Private Function OnEndretrieveRecipeIngredientTableByAccount(ByVal result As System.IAsyncResult) As Object()
            Dim recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet = Nothing
            Me.EndretrieveRecipeIngredientTableByAccount(recipeData, result)
            Return New Object() {recipeData}
        End Function
        
        ''' <summary>
        ''' Raises retrieveRecipeIngredientTableByAccountCompleted with the single dataset in
        ''' Results.
        ''' </summary>
        Private Sub OnretrieveRecipeIngredientTableByAccountCompleted(ByVal state As Object)
            If (Not (Me.retrieveRecipeIngredientTableByAccountCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent retrieveRecipeIngredientTableByAccountCompleted(Me, New RecipeHolder.PresentationServiceReference.retrieveRecipeIngredientTableByAccountCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ByVal form. The caller's dataset variable is unchanged, so the dataset must be read from
        ''' the Completed event.
        ''' </summary>
        Public Sub retrieveRecipeIngredientTableByAccountAsync(ByVal recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal accountID As Integer)
            Me.retrieveRecipeIngredientTableByAccountAsync(recipeData, accountID, Nothing)
        End Sub
        
        Public Sub retrieveRecipeIngredientTableByAccountAsync(ByVal recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal accountID As Integer, ByVal userState As Object)
            If (Me.onBeginretrieveRecipeIngredientTableByAccountDelegate Is Nothing) Then
                Me.onBeginretrieveRecipeIngredientTableByAccountDelegate = AddressOf Me.OnBeginretrieveRecipeIngredientTableByAccount
            End If
            If (Me.onEndretrieveRecipeIngredientTableByAccountDelegate Is Nothing) Then
                Me.onEndretrieveRecipeIngredientTableByAccountDelegate = AddressOf Me.OnEndretrieveRecipeIngredientTableByAccount
            End If
            If (Me.onretrieveRecipeIngredientTableByAccountCompletedDelegate Is Nothing) Then
                Me.onretrieveRecipeIngredientTableByAccountCompletedDelegate = AddressOf Me.OnretrieveRecipeIngredientTableByAccountCompleted
            End If
            ' Builds a two-element argument array in the order
            ' OnBeginretrieveRecipeIngredientTableByAccount reads it.
            MyBase.InvokeAsync(Me.onBeginretrieveRecipeIngredientTableByAccountDelegate, New Object() {recipeData, accountID}, Me.onEndretrieveRecipeIngredientTableByAccountDelegate, Me.onretrieveRecipeIngredientTableByAccountCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the service's Boolean for the given ingredient name.
        ''' </summary>
        Public Function checkIngredientExist(ByVal ingredientName As String) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.checkIngredientExist
            Return MyBase.Channel.checkIngredientExist(ingredientName)
        End Function
        
        ''' <summary>
        ''' Begin half. The Boolean comes from EndcheckIngredientExist.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BegincheckIngredientExist(ByVal ingredientName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BegincheckIngredientExist
            Return MyBase.Channel.BegincheckIngredientExist(ingredientName, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean reply, or rethrows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndcheckIngredientExist(ByVal result As System.IAsyncResult) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.EndcheckIngredientExist
            Return MyBase.Channel.EndcheckIngredientExist(result)
        End Function
        
        ''' <summary>
        ''' Reads the single string at index 0.
        ''' </summary>
        Private Function OnBegincheckIngredientExist(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim ingredientName As String = CType(inValues(0),String)
            Return Me.BegincheckIngredientExist(ingredientName, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Boolean reply into Results(0).
        ''' </summary>
        Private Function OnEndcheckIngredientExist(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndcheckIngredientExist(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises checkIngredientExistCompleted when a handler is attached.
        ''' </summary>
        Private Sub OncheckIngredientExistCompleted(ByVal state As Object)
            If (Not (Me.checkIngredientExistCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent checkIngredientExistCompleted(Me, New RecipeHolder.PresentationServiceReference.checkIngredientExistCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub checkIngredientExistAsync(ByVal ingredientName As String)
            Me.checkIngredientExistAsync(ingredientName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. The answer arrives through checkIngredientExistCompleted, so any step
        ''' that depends on it, such as a following insertIngredientAsync, must start from that
        ''' handler. Two event-based calls issued back to back are not ordered by this client.
        ''' </summary>
        Public Sub checkIngredientExistAsync(ByVal ingredientName As String, ByVal userState As Object)
            If (Me.onBegincheckIngredientExistDelegate Is Nothing) Then
                Me.onBegincheckIngredientExistDelegate = AddressOf Me.OnBegincheckIngredientExist
            End If
            If (Me.onEndcheckIngredientExistDelegate Is Nothing) Then
                Me.onEndcheckIngredientExistDelegate = AddressOf Me.OnEndcheckIngredientExist
            End If
            If (Me.oncheckIngredientExistCompletedDelegate Is Nothing) Then
                Me.oncheckIngredientExistCompletedDelegate = AddressOf Me.OncheckIngredientExistCompleted
            End If
            ' Builds a one-element array holding the ingredient name.
            MyBase.InvokeAsync(Me.onBegincheckIngredientExistDelegate, New Object() {ingredientName}, Me.onEndcheckIngredientExistDelegate, Me.oncheckIngredientExistCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends the name and the food type id and returns the Integer from the
        ''' service.
        ''' </summary>
        Public Function insertIngredient(ByVal ingredientName As String, ByVal foodTypeId As Integer) As Integer Implements RecipeHolder.PresentationServiceReference.IUserServices.insertIngredient
            Return MyBase.Channel.insertIngredient(ingredientName, foodTypeId)
        End Function
        
        ''' <summary>
        ''' Begin half of insertIngredient.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BegininsertIngredient(ByVal ingredientName As String, ByVal foodTypeId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BegininsertIngredient
            Return MyBase.Channel.BegininsertIngredient(ingredientName, foodTypeId, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Integer reply, or rethrows the failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndinsertIngredient(ByVal result As System.IAsyncResult) As Integer Implements RecipeHolder.PresentationServiceReference.IUserServices.EndinsertIngredient
            Return MyBase.Channel.EndinsertIngredient(result)
        End Function
        
        ''' <summary>
        ''' Reads index 0 as ingredientName and index 1 as foodTypeId, the order used by
        ''' insertIngredientAsync.
        ''' </summary>
        Private Function OnBegininsertIngredient(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim ingredientName As String = CType(inValues(0),String)
            Dim foodTypeId As Integer = CType(inValues(1),Integer)
            Return Me.BegininsertIngredient(ingredientName, foodTypeId, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Integer reply as the only Results element.
        ''' </summary>
        Private Function OnEndinsertIngredient(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = Me.EndinsertIngredient(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises insertIngredientCompleted with the boxed Integer.
        ''' </summary>
        Private Sub OninsertIngredientCompleted(ByVal state As Object)
            If (Not (Me.insertIngredientCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent insertIngredientCompleted(Me, New RecipeHolder.PresentationServiceReference.insertIngredientCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub insertIngredientAsync(ByVal ingredientName As String, ByVal foodTypeId As Integer)
            Me.insertIngredientAsync(ingredientName, foodTypeId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. The Integer arrives in insertIngredientCompleted, not as a return
        ''' value.
        ''' </summary>
        Public Sub insertIngredientAsync(ByVal ingredientName As String, ByVal foodTypeId As Integer, ByVal userState As Object)
            If (Me.onBegininsertIngredientDelegate Is Nothing) Then
                Me.onBegininsertIngredientDelegate = AddressOf Me.OnBegininsertIngredient
            End If
            If (Me.onEndinsertIngredientDelegate Is Nothing) Then
                Me.onEndinsertIngredientDelegate = AddressOf Me.OnEndinsertIngredient
            End If
            If (Me.oninsertIngredientCompletedDelegate Is Nothing) Then
                Me.oninsertIngredientCompletedDelegate = AddressOf Me.OninsertIngredientCompleted
            End If
            ' Two-element array whose order matches the indexes in OnBegininsertIngredient.
            MyBase.InvokeAsync(Me.onBegininsertIngredientDelegate, New Object() {ingredientName, foodTypeId}, Me.onEndinsertIngredientDelegate, Me.oninsertIngredientCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking argumentless call that returns a ViewIngredientsFoodTypesDataTable.
        ''' </summary>
        Public Function viewIngredientsFoodTypes() As EntitiesLayer.RecipeHolderDatabaseDataSet.ViewIngredientsFoodTypesDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.viewIngredientsFoodTypes
            Return MyBase.Channel.viewIngredientsFoodTypes
        End Function
        
        ''' <summary>
        ''' Begin half of the view lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginviewIngredientsFoodTypes(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginviewIngredientsFoodTypes
            Return MyBase.Channel.BeginviewIngredientsFoodTypes(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the view table, or rethrows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndviewIngredientsFoodTypes(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.ViewIngredientsFoodTypesDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.EndviewIngredientsFoodTypes
            Return MyBase.Channel.EndviewIngredientsFoodTypes(result)
        End Function
        
        ''' <summary>
        ''' Ignores inValues, which viewIngredientsFoodTypesAsync leaves as Nothing.
        ''' </summary>
        Private Function OnBeginviewIngredientsFoodTypes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginviewIngredientsFoodTypes(callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the view table as Results(0).
        ''' </summary>
        Private Function OnEndviewIngredientsFoodTypes(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As EntitiesLayer.RecipeHolderDatabaseDataSet.ViewIngredientsFoodTypesDataTable = Me.EndviewIngredientsFoodTypes(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises viewIngredientsFoodTypesCompleted if a handler is attached.
        ''' </summary>
        Private Sub OnviewIngredientsFoodTypesCompleted(ByVal state As Object)
            If (Not (Me.viewIngredientsFoodTypesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent viewIngredientsFoodTypesCompleted(Me, New RecipeHolder.PresentationServiceReference.viewIngredientsFoodTypesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub viewIngredientsFoodTypesAsync()
            Me.viewIngredientsFoodTypesAsync(Nothing)
        End Sub
        
        Public Sub viewIngredientsFoodTypesAsync(ByVal userState As Object)
            If (Me.onBeginviewIngredientsFoodTypesDelegate Is Nothing) Then
                Me.onBeginviewIngredientsFoodTypesDelegate = AddressOf Me.OnBeginviewIngredientsFoodTypes
            End If
            If (Me.onEndviewIngredientsFoodTypesDelegate Is Nothing) Then
                Me.onEndviewIngredientsFoodTypesDelegate = AddressOf Me.OnEndviewIngredientsFoodTypes
            End If
            If (Me.onviewIngredientsFoodTypesCompletedDelegate Is Nothing) Then
                Me.onviewIngredientsFoodTypesCompletedDelegate = AddressOf Me.OnviewIngredientsFoodTypesCompleted
            End If
            ' Nothing is passed for the arguments.
            MyBase.InvokeAsync(Me.onBeginviewIngredientsFoodTypesDelegate, Nothing, Me.onEndviewIngredientsFoodTypesDelegate, Me.onviewIngredientsFoodTypesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends a whole dataset ByVal and returns the Boolean reply. Unlike
        ''' saveRecipe, no dataset comes back.
        ''' </summary>
        Public Function updateIngredients(ByVal ingredientsTable As EntitiesLayer.RecipeHolderDatabaseDataSet) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.updateIngredients
            Return MyBase.Channel.updateIngredients(ingredientsTable)
        End Function
        
        ''' <summary>
        ''' Begin half. Only the Boolean is obtained from EndupdateIngredients.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginupdateIngredients(ByVal ingredientsTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginupdateIngredients
            Return MyBase.Channel.BeginupdateIngredients(ingredientsTable, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean reply, or rethrows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndupdateIngredients(ByVal result As System.IAsyncResult) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.EndupdateIngredients
            Return MyBase.Channel.EndupdateIngredients(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is the dataset to send.
        ''' </summary>
        Private Function OnBeginupdateIngredients(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim ingredientsTable As EntitiesLayer.RecipeHolderDatabaseDataSet = CType(inValues(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
            Return Me.BeginupdateIngredients(ingredientsTable, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Only the Boolean is boxed; the dataset that was sent is not part of Results.
        ''' </summary>
        Private Function OnEndupdateIngredients(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndupdateIngredients(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises updateIngredientsCompleted with the boxed Boolean.
        ''' </summary>
        Private Sub OnupdateIngredientsCompleted(ByVal state As Object)
            If (Not (Me.updateIngredientsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent updateIngredientsCompleted(Me, New RecipeHolder.PresentationServiceReference.updateIngredientsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState.
        ''' </summary>
        Public Sub updateIngredientsAsync(ByVal ingredientsTable As EntitiesLayer.RecipeHolderDatabaseDataSet)
            Me.updateIngredientsAsync(ingredientsTable, Nothing)
        End Sub
        
        Public Sub updateIngredientsAsync(ByVal ingredientsTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal userState As Object)
            If (Me.onBeginupdateIngredientsDelegate Is Nothing) Then
                Me.onBeginupdateIngredientsDelegate = AddressOf Me.OnBeginupdateIngredients
            End If
            If (Me.onEndupdateIngredientsDelegate Is Nothing) Then
                Me.onEndupdateIngredientsDelegate = AddressOf Me.OnEndupdateIngredients
            End If
            If (Me.onupdateIngredientsCompletedDelegate Is Nothing) Then
                Me.onupdateIngredientsCompletedDelegate = AddressOf Me.OnupdateIngredientsCompleted
            End If
            ' One-element array holding the dataset.
            MyBase.InvokeAsync(Me.onBeginupdateIngredientsDelegate, New Object() {ingredientsTable}, Me.onEndupdateIngredientsDelegate, Me.onupdateIngredientsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends the dataset given as recipData and returns the service's
        ''' Boolean.
        ''' </summary>
        Public Function updateCourses(ByVal recipData As EntitiesLayer.RecipeHolderDatabaseDataSet) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.updateCourses
            Return MyBase.Channel.updateCourses(recipData)
        End Function
        
        ''' <summary>
        ''' Begin half of updateCourses.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginupdateCourses(ByVal recipData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginupdateCourses
            Return MyBase.Channel.BeginupdateCourses(recipData, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean reply, or rethrows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndupdateCourses(ByVal result As System.IAsyncResult) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.EndupdateCourses
            Return MyBase.Channel.EndupdateCourses(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is the dataset passed to updateCoursesAsync.
        ''' </summary>
        Private Function OnBeginupdateCourses(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim recipData As EntitiesLayer.RecipeHolderDatabaseDataSet = CType(inValues(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
            Return Me.BeginupdateCourses(recipData, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes only the Boolean for Results.
        ''' </summary>
        Private Function OnEndupdateCourses(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndupdateCourses(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises updateCoursesCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnupdateCoursesCompleted(ByVal state As Object)
            If (Not (Me.updateCoursesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent updateCoursesCompleted(Me, New RecipeHolder.PresentationServiceReference.updateCoursesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub updateCoursesAsync(ByVal recipData As EntitiesLayer.RecipeHolderDatabaseDataSet)
            Me.updateCoursesAsync(recipData, Nothing)
        End Sub
        
        Public Sub updateCoursesAsync(ByVal recipData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal userState As Object)
            If (Me.onBeginupdateCoursesDelegate Is Nothing) Then
                Me.onBeginupdateCoursesDelegate = AddressOf Me.OnBeginupdateCourses
            End If
            If (Me.onEndupdateCoursesDelegate Is Nothing) Then
                Me.onEndupdateCoursesDelegate = AddressOf Me.OnEndupdateCourses
            End If
            If (Me.onupdateCoursesCompletedDelegate Is Nothing) Then
                Me.onupdateCoursesCompletedDelegate = AddressOf Me.OnupdateCoursesCompleted
            End If
            ' One-element array holding recipData.
            MyBase.InvokeAsync(Me.onBeginupdateCoursesDelegate, New Object() {recipData}, Me.onEndupdateCoursesDelegate, Me.onupdateCoursesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends cuisinesTable, which is a whole dataset despite its name, and
        ''' returns a Boolean.
        ''' </summary>
        Public Function updateCuisines(ByVal cuisinesTable As EntitiesLayer.RecipeHolderDatabaseDataSet) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.updateCuisines
            Return MyBase.Channel.updateCuisines(cuisinesTable)
        End Function
        
        ''' <summary>
        ''' Begin half of updateCuisines.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginupdateCuisines(ByVal cuisinesTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginupdateCuisines
            Return MyBase.Channel.BeginupdateCuisines(cuisinesTable, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean reply, or rethrows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndupdateCuisines(ByVal result As System.IAsyncResult) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.EndupdateCuisines
            Return MyBase.Channel.EndupdateCuisines(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is the dataset.
        ''' </summary>
        Private Function OnBeginupdateCuisines(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim cuisinesTable As EntitiesLayer.RecipeHolderDatabaseDataSet = CType(inValues(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
            Return Me.BeginupdateCuisines(cuisinesTable, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results holds the boxed Boolean only.
        ''' </summary>
        Private Function OnEndupdateCuisines(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndupdateCuisines(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises updateCuisinesCompleted with that Boolean, or with Error set.
        ''' </summary>
        Private Sub OnupdateCuisinesCompleted(ByVal state As Object)
            If (Not (Me.updateCuisinesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent updateCuisinesCompleted(Me, New RecipeHolder.PresentationServiceReference.updateCuisinesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub updateCuisinesAsync(ByVal cuisinesTable As EntitiesLayer.RecipeHolderDatabaseDataSet)
            Me.updateCuisinesAsync(cuisinesTable, Nothing)
        End Sub
        
        Public Sub updateCuisinesAsync(ByVal cuisinesTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal userState As Object)
            If (Me.onBeginupdateCuisinesDelegate Is Nothing) Then
                Me.onBeginupdateCuisinesDelegate = AddressOf Me.OnBeginupdateCuisines
            End If
            If (Me.onEndupdateCuisinesDelegate Is Nothing) Then
                Me.onEndupdateCuisinesDelegate = AddressOf Me.OnEndupdateCuisines
            End If
            If (Me.onupdateCuisinesCompletedDelegate Is Nothing) Then
                Me.onupdateCuisinesCompletedDelegate = AddressOf Me.OnupdateCuisinesCompleted
            End If
            ' One-element array holding the dataset.
            MyBase.InvokeAsync(Me.onBeginupdateCuisinesDelegate, New Object() {cuisinesTable}, Me.onEndupdateCuisinesDelegate, Me.onupdateCuisinesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends foodTypesTable, a whole dataset, and returns the service's
        ''' Boolean.
        ''' </summary>
        Public Function updateFoodTypes(ByVal foodTypesTable As EntitiesLayer.RecipeHolderDatabaseDataSet) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.updateFoodTypes
            Return MyBase.Channel.updateFoodTypes(foodTypesTable)
        End Function
        
        ''' <summary>
        ''' Begin half of updateFoodTypes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginupdateFoodTypes(ByVal foodTypesTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginupdateFoodTypes
            Return MyBase.Channel.BeginupdateFoodTypes(foodTypesTable, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean reply, or rethrows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndupdateFoodTypes(ByVal result As System.IAsyncResult) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.EndupdateFoodTypes
            Return MyBase.Channel.EndupdateFoodTypes(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is the dataset.
        ''' </summary>
        Private Function OnBeginupdateFoodTypes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim foodTypesTable As EntitiesLayer.RecipeHolderDatabaseDataSet = CType(inValues(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
            Return Me.BeginupdateFoodTypes(foodTypesTable, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Boolean as the only Results element.
        ''' </summary>
        Private Function OnEndupdateFoodTypes(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndupdateFoodTypes(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises updateFoodTypesCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnupdateFoodTypesCompleted(ByVal state As Object)
            If (Not (Me.updateFoodTypesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent updateFoodTypesCompleted(Me, New RecipeHolder.PresentationServiceReference.updateFoodTypesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub updateFoodTypesAsync(ByVal foodTypesTable As EntitiesLayer.RecipeHolderDatabaseDataSet)
            Me.updateFoodTypesAsync(foodTypesTable, Nothing)
        End Sub
        
        Public Sub updateFoodTypesAsync(ByVal foodTypesTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal userState As Object)
            If (Me.onBeginupdateFoodTypesDelegate Is Nothing) Then
                Me.onBeginupdateFoodTypesDelegate = AddressOf Me.OnBeginupdateFoodTypes
            End If
            If (Me.onEndupdateFoodTypesDelegate Is Nothing) Then
                Me.onEndupdateFoodTypesDelegate = AddressOf Me.OnEndupdateFoodTypes
            End If
            If (Me.onupdateFoodTypesCompletedDelegate Is Nothing) Then
                Me.onupdateFoodTypesCompletedDelegate = AddressOf Me.OnupdateFoodTypesCompleted
            End If
            ' One-element array holding the dataset.
            MyBase.InvokeAsync(Me.onBeginupdateFoodTypesDelegate, New Object() {foodTypesTable}, Me.onEndupdateFoodTypesDelegate, Me.onupdateFoodTypesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends unitMeasurementsTable, a whole dataset, and returns a Boolean.
        ''' </summary>
        Public Function updateUnitMeasurements(ByVal unitMeasurementsTable As EntitiesLayer.RecipeHolderDatabaseDataSet) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.updateUnitMeasurements
            Return MyBase.Channel.updateUnitMeasurements(unitMeasurementsTable)
        End Function
        
        ''' <summary>
        ''' Begin half of updateUnitMeasurements.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginupdateUnitMeasurements(ByVal unitMeasurementsTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginupdateUnitMeasurements
            Return MyBase.Channel.BeginupdateUnitMeasurements(unitMeasurementsTable, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean reply, or rethrows.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndupdateUnitMeasurements(ByVal result As System.IAsyncResult) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.EndupdateUnitMeasurements
            Return MyBase.Channel.EndupdateUnitMeasurements(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is the dataset.
        ''' </summary>
        Private Function OnBeginupdateUnitMeasurements(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim unitMeasurementsTable As EntitiesLayer.RecipeHolderDatabaseDataSet = CType(inValues(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
            Return Me.BeginupdateUnitMeasurements(unitMeasurementsTable, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results holds only the boxed Boolean.
        ''' </summary>
        Private Function OnEndupdateUnitMeasurements(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndupdateUnitMeasurements(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises updateUnitMeasurementsCompleted with the boxed Boolean, or with Error set when
        ''' the call failed.
        ''' </summary>
        Private Sub OnupdateUnitMeasurementsCompleted(ByVal state As Object)
            If (Not (Me.updateUnitMeasurementsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
                RaiseEvent updateUnitMeasurementsCompleted(Me, New RecipeHolder.PresentationServiceReference.updateUnitMeasurementsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState.
        ''' </summary>
        Public Sub updateUnitMeasurementsAsync(ByVal unitMeasurementsTable As EntitiesLayer.RecipeHolderDatabaseDataSet)
            Me.updateUnitMeasurementsAsync(unitMeasurementsTable, Nothing)
        End Sub
        
        Public Sub updateUnitMeasurementsAsync(ByVal unitMeasurementsTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal userState As Object)
            If (Me.onBeginupdateUnitMeasurementsDelegate Is Nothing) Then
                Me.onBeginupdateUnitMeasurementsDelegate = AddressOf Me.OnBeginupdateUnitMeasurements
            End If
            If (Me.onEndupdateUnitMeasurementsDelegate Is Nothing) Then
                Me.onEndupdateUnitMeasurementsDelegate = AddressOf Me.OnEndupdateUnitMeasurements
            End If
            If (Me.onupdateUnitMeasurementsCompletedDelegate Is Nothing) Then
                Me.onupdateUnitMeasurementsCompletedDelegate = AddressOf Me.OnupdateUnitMeasurementsCompleted
            End If
            ' One-element array holding the dataset, matching the index read in
            ' OnBeginupdateUnitMeasurements.
            MyBase.InvokeAsync(Me.onBeginupdateUnitMeasurementsDelegate, New Object() {unitMeasurementsTable}, Me.onEndupdateUnitMeasurementsDelegate, Me.onupdateUnitMeasurementsCompletedDelegate, userState)
        End Sub
    End Class
End Namespace
