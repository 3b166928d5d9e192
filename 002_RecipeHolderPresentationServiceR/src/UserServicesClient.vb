
''' <summary>
''' This is a proxy for IUserServices. Every operation is offered three ways: a blocking call, a
''' Begin and End pair using IAsyncResult, and an Async method that reports through a completed
''' event. All calls go through the channel that ClientBase opens for this client.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class UserServicesClient
    Inherits System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices)
    Implements RecipeHolder.PresentationServiceReference.IUserServices
    
    ''' <summary>
    ''' Each operation has three delegate fields: Begin starts the channel call, End collects
    ''' its results into an Object array, and Completed raises the public event. They stay
    ''' Nothing until the matching Async method is first called.
    ''' </summary>
    Private onBeginsetAccountIDDelegate As BeginOperationDelegate
    
    ''' <summary>
    ''' The End delegate for setAccountID only finishes the call and returns Nothing, because the
    ''' operation has neither a return value nor a ByRef parameter to hand on.
    ''' </summary>
    Private onEndsetAccountIDDelegate As EndOperationDelegate
    
    ''' <summary>
    ''' The completed callback for setAccountID builds plain AsyncCompletedEventArgs. Every other
    ''' completed callback in this class wraps a Results array in its own typed args class, so this
    ''' is the one operation whose handler gets no results at all.
    ''' </summary>
    Private onsetAccountIDCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The authenticateUser delegates move two strings in and one Boolean out. The Begin delegate
    ''' unpacks userName from position 0 and password from position 1 of the argument array.
    ''' </summary>
    Private onBeginauthenticateUserDelegate As BeginOperationDelegate
    
    Private onEndauthenticateUserDelegate As EndOperationDelegate
    
    Private onauthenticateUserCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The saveRecipe delegates are the only ones whose End delegate returns two entries, the ByRef
    ''' dataset and then the Boolean. saveRecipe is the one operation here with both a ByRef
    ''' parameter and a return value.
    ''' </summary>
    Private onBeginsaveRecipeDelegate As BeginOperationDelegate
    
    Private onEndsaveRecipeDelegate As EndOperationDelegate
    
    Private onsaveRecipeCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The saveAccount delegates carry six values in and an Integer out. Their Begin delegate
    ''' relies on email sitting before isProtected in the argument array.
    ''' </summary>
    Private onBeginsaveAccountDelegate As BeginOperationDelegate
    
    Private onEndsaveAccountDelegate As EndOperationDelegate
    
    Private onsaveAccountCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The updateAccount delegates carry seven values. Their argument array order differs from
    ''' saveAccount's, so the two Begin delegates cannot be swapped or share casting code.
    ''' </summary>
    Private onBeginupdateAccountDelegate As BeginOperationDelegate
    
    Private onEndupdateAccountDelegate As EndOperationDelegate
    
    Private onupdateAccountCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The getAccountProfiles delegates box one Boolean in and return one AccountsDataTable out.
    ''' </summary>
    Private onBegingetAccountProfilesDelegate As BeginOperationDelegate
    
    Private onEndgetAccountProfilesDelegate As EndOperationDelegate
    
    Private ongetAccountProfilesCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The searchAccountProfile delegates carry two Nullable values at positions 4 and 5. When
    ''' unset, these become Nothing in the Object array and must come back as empty Nullables.
    ''' </summary>
    Private onBeginsearchAccountProfileDelegate As BeginOperationDelegate
    
    Private onEndsearchAccountProfileDelegate As EndOperationDelegate
    
    Private onsearchAccountProfileCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The getAccountId delegates work without any argument array. Only the Integer result comes
    ''' back through Results.
    ''' </summary>
    Private onBegingetAccountIdDelegate As BeginOperationDelegate
    
    Private onEndgetAccountIdDelegate As EndOperationDelegate
    
    Private ongetAccountIdCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The delegates for retrieveCourses, retrieveIngredients, retrieveFoodTypes,
    ''' retrieveUnitMeasurements and retrieveCuisines all have the same shape: no inputs, and one
    ''' typed table as the only entry in Results.
    ''' </summary>
    Private onBeginretrieveCoursesDelegate As BeginOperationDelegate
    
    Private onEndretrieveCoursesDelegate As EndOperationDelegate
    
    Private onretrieveCoursesCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginretrieveIngredientsDelegate As BeginOperationDelegate
    
    Private onEndretrieveIngredientsDelegate As EndOperationDelegate
    
    Private onretrieveIngredientsCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginretrieveFoodTypesDelegate As BeginOperationDelegate
    
    Private onEndretrieveFoodTypesDelegate As EndOperationDelegate
    
    Private onretrieveFoodTypesCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginretrieveUnitMeasurementsDelegate As BeginOperationDelegate
    
    Private onEndretrieveUnitMeasurementsDelegate As EndOperationDelegate
    
    Private onretrieveUnitMeasurementsCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginretrieveCuisinesDelegate As BeginOperationDelegate
    
    Private onEndretrieveCuisinesDelegate As EndOperationDelegate
    
    Private onretrieveCuisinesCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The searchRecipes delegates send a dataset plus six filters. They get back only the
    ''' replacement dataset, because the operation has no return value of its own.
    ''' </summary>
    Private onBeginsearchRecipesDelegate As BeginOperationDelegate
    
    Private onEndsearchRecipesDelegate As EndOperationDelegate
    
    Private onsearchRecipesCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The searchRecipeIngredientTable delegates mirror searchRecipes, but their prep-time bounds
    ''' are Nullable. Nothing can therefore appear at positions 5 and 6 of the argument array.
    ''' </summary>
    Private onBeginsearchRecipeIngredientTableDelegate As BeginOperationDelegate
    
    Private onEndsearchRecipeIngredientTableDelegate As EndOperationDelegate
    
    Private onsearchRecipeIngredientTableCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The retrieveRecipeIngredientTableByAccount delegates send a dataset and an Integer, and
    ''' receive only the dataset back.
    ''' </summary>
    Private onBeginretrieveRecipeIngredientTableByAccountDelegate As BeginOperationDelegate
    
    Private onEndretrieveRecipeIngredientTableByAccountDelegate As EndOperationDelegate
    
    Private onretrieveRecipeIngredientTableByAccountCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The checkIngredientExist delegates send one string and return one Boolean.
    ''' </summary>
    Private onBegincheckIngredientExistDelegate As BeginOperationDelegate
    
    Private onEndcheckIngredientExistDelegate As EndOperationDelegate
    
    Private oncheckIngredientExistCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The insertIngredient delegates send a string and an Integer and return an Integer.
    ''' </summary>
    Private onBegininsertIngredientDelegate As BeginOperationDelegate
    
    Private onEndinsertIngredientDelegate As EndOperationDelegate
    
    Private oninsertIngredientCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' viewIngredientsFoodTypes has the same shape as the retrieve operations: no argument array,
    ''' and one typed table out.
    ''' </summary>
    Private onBeginviewIngredientsFoodTypesDelegate As BeginOperationDelegate
    
    Private onEndviewIngredientsFoodTypesDelegate As EndOperationDelegate
    
    Private onviewIngredientsFoodTypesCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Each of the five update operations from here on sends a whole dataset and receives only a
    ''' Boolean. None of their End delegates returns a dataset, so the service's view of the data
    ''' never flows back to the caller.
    ''' </summary>
    Private onBeginupdateIngredientsDelegate As BeginOperationDelegate
    
    Private onEndupdateIngredientsDelegate As EndOperationDelegate
    
    Private onupdateIngredientsCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginupdateCoursesDelegate As BeginOperationDelegate
    
    Private onEndupdateCoursesDelegate As EndOperationDelegate
    
    Private onupdateCoursesCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginupdateCuisinesDelegate As BeginOperationDelegate
    
    Private onEndupdateCuisinesDelegate As EndOperationDelegate
    
    Private onupdateCuisinesCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginupdateFoodTypesDelegate As BeginOperationDelegate
    
    Private onEndupdateFoodTypesDelegate As EndOperationDelegate
    
    Private onupdateFoodTypesCompletedDelegate As System.Threading.SendOrPostCallback
    
    Private onBeginupdateUnitMeasurementsDelegate As BeginOperationDelegate
    
    Private onEndupdateUnitMeasurementsDelegate As EndOperationDelegate
    
    Private onupdateUnitMeasurementsCompletedDelegate As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The default constructor reads client endpoint configuration for IUserServices from the
    ''' application configuration file. If no such endpoint is configured, or more than one is
    ''' and none is named, construction throws InvalidOperationException.
    ''' </summary>
    Public Sub New()
        ' Creating the client does not contact the service. The channel is created and opened when
        ' Channel is first used or Open is called, so configuration errors in the binding may only
        ' show up on the first call.
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' endpointConfigurationName selects one endpoint element by its name attribute. A name
    ''' that is not present in the configuration makes construction throw.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' Passing "*" as the name selects the single endpoint configured for this contract, which
        ' avoids hard-coding an element name that may differ between configuration files.
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' The binding and behaviours come from the named endpoint, while this string replaces only
    ''' the address. The string must be a valid absolute URI, or construction throws.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' Replacing the address does not change the binding's transport scheme. An address whose
        ' scheme does not match the configured binding fails when the channel is created rather
        ' than here.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' This works like the string overload, but the address is given as an EndpointAddress
    ''' object. That object can also carry identity and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' EndpointAddress is immutable, so one instance can be built once and passed to several
        ' clients.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' No configuration file is read. The caller supplies the binding and address in full, so
    ''' settings such as timeouts and message size limits come only from the binding object.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Neither argument may be Nothing, or ClientBase throws ArgumentNullException. No
        ' configuration file is consulted at all, so endpoint behaviours set only in configuration
        ' are not applied.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Each completed event is raised once for every matching Async call, whether the call
    ''' succeeded, failed or was cancelled. Handlers must check e.Error before using any
    ''' results.
    ''' </summary>
    Public Event setAccountIDCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' The args class for this event wraps the Results array built by OnEndauthenticateUser,
    ''' which holds only the Boolean at index 0.
    ''' </summary>
    Public Event authenticateUserCompleted As System.EventHandler(Of authenticateUserCompletedEventArgs)
    
    ''' <summary>
    ''' saveRecipe results carry two entries: the dataset from the reply at index 0 and the Boolean
    ''' at index 1, in the order OnEndsaveRecipe builds them.
    ''' </summary>
    Public Event saveRecipeCompleted As System.EventHandler(Of saveRecipeCompletedEventArgs)
    
    ''' <summary>
    ''' saveAccount results hold the service's Integer at index 0.
    ''' </summary>
    Public Event saveAccountCompleted As System.EventHandler(Of saveAccountCompletedEventArgs)
    
    ''' <summary>
    ''' updateAccount results hold one Boolean at index 0.
    ''' </summary>
    Public Event updateAccountCompleted As System.EventHandler(Of updateAccountCompletedEventArgs)
    
    ''' <summary>
    ''' getAccountProfiles results hold the AccountsDataTable at index 0. searchAccountProfile
    ''' reports the same table type at the same index.
    ''' </summary>
    Public Event getAccountProfilesCompleted As System.EventHandler(Of getAccountProfilesCompletedEventArgs)
    
    ''' <summary>
    ''' searchAccountProfile results hold the filtered AccountsDataTable at index 0.
    ''' </summary>
    Public Event searchAccountProfileCompleted As System.EventHandler(Of searchAccountProfileCompletedEventArgs)
    
    ''' <summary>
    ''' getAccountId results hold the Integer from the service at index 0.
    ''' </summary>
    Public Event getAccountIdCompleted As System.EventHandler(Of getAccountIdCompletedEventArgs)
    
    ''' <summary>
    ''' retrieveCourses results hold a CoursesDataTable at index 0, a new table for each call.
    ''' </summary>
    Public Event retrieveCoursesCompleted As System.EventHandler(Of retrieveCoursesCompletedEventArgs)
    
    ''' <summary>
    ''' retrieveIngredients results hold an IngredientsDataTable at index 0.
    ''' </summary>
    Public Event retrieveIngredientsCompleted As System.EventHandler(Of retrieveIngredientsCompletedEventArgs)
    
    ''' <summary>
    ''' retrieveFoodTypes results hold a FoodTypesDataTable at index 0.
    ''' </summary>
    Public Event retrieveFoodTypesCompleted As System.EventHandler(Of retrieveFoodTypesCompletedEventArgs)
    
    ''' <summary>
    ''' retrieveUnitMeasurements results hold a UnitMeasurementsDataTable at index 0.
    ''' </summary>
    Public Event retrieveUnitMeasurementsCompleted As System.EventHandler(Of retrieveUnitMeasurementsCompletedEventArgs)
    
    ''' <summary>
    ''' retrieveCuisines results hold a CuisineTypesDataTable at index 0. That is the table type
    ''' this service uses for cuisines.
    ''' </summary>
    Public Event retrieveCuisinesCompleted As System.EventHandler(Of retrieveCuisinesCompletedEventArgs)
    
    ''' <summary>
    ''' searchRecipes results hold only the returned dataset at index 0. No Boolean or count comes
    ''' with it.
    ''' </summary>
    Public Event searchRecipesCompleted As System.EventHandler(Of searchRecipesCompletedEventArgs)
    
    ''' <summary>
    ''' searchRecipeIngredientTable results hold only the returned dataset at index 0.
    ''' </summary>
    Public Event searchRecipeIngredientTableCompleted As System.EventHandler(Of searchRecipeIngredientTableCompletedEventArgs)
    
    ''' <summary>
    ''' retrieveRecipeIngredientTableByAccount results hold only the returned dataset at index 0.
    ''' </summary>
    Public Event retrieveRecipeIngredientTableByAccountCompleted As System.EventHandler(Of retrieveRecipeIngredientTableByAccountCompletedEventArgs)
    
    ''' <summary>
    ''' checkIngredientExist results hold one Boolean at index 0.
    ''' </summary>
    Public Event checkIngredientExistCompleted As System.EventHandler(Of checkIngredientExistCompletedEventArgs)
    
    ''' <summary>
    ''' insertIngredient results hold the service's Integer at index 0.
    ''' </summary>
    Public Event insertIngredientCompleted As System.EventHandler(Of insertIngredientCompletedEventArgs)
    
    ''' <summary>
    ''' viewIngredientsFoodTypes results hold a ViewIngredientsFoodTypesDataTable at index 0.
    ''' </summary>
    Public Event viewIngredientsFoodTypesCompleted As System.EventHandler(Of viewIngredientsFoodTypesCompletedEventArgs)
    
    ''' <summary>
    ''' updateIngredients results hold one Boolean at index 0. The dataset that was sent is not
    ''' included.
    ''' </summary>
    Public Event updateIngredientsCompleted As System.EventHandler(Of updateIngredientsCompletedEventArgs)
    
    ''' <summary>
    ''' updateCourses results hold one Boolean at index 0.
    ''' </summary>
    Public Event updateCoursesCompleted As System.EventHandler(Of updateCoursesCompletedEventArgs)
    
    ''' <summary>
    ''' updateCuisines results hold one Boolean at index 0.
    ''' </summary>
    Public Event updateCuisinesCompleted As System.EventHandler(Of updateCuisinesCompletedEventArgs)
    
    ''' <summary>
    ''' updateFoodTypes results hold one Boolean at index 0.
    ''' </summary>
    Public Event updateFoodTypesCompleted As System.EventHandler(Of updateFoodTypesCompletedEventArgs)
    
    ''' <summary>
    ''' updateUnitMeasurements results hold one Boolean at index 0. This is the last of the five
    ''' update events, and all five share this shape.
    ''' </summary>
    Public Event updateUnitMeasurementsCompleted As System.EventHandler(Of updateUnitMeasurementsCompletedEventArgs)
    
    ''' <summary>
    ''' setAccountID sends only accountId and expects nothing back. This client keeps no copy of the
    ''' value, so whatever the call changes is held on the service side, and a later call such as
    ''' getAccountId must ask the service again.
    ''' </summary>
    Public Sub setAccountID(ByVal accountId As Integer) Implements RecipeHolder.PresentationServiceReference.IUserServices.setAccountID
        ' This is a blocking call on the caller's thread. Service faults, communication
        ' failures and timeouts surface here as exceptions rather than as return values.
        MyBase.Channel.setAccountID(accountId)
    End Sub
    
    ''' <summary>
    ''' EditorBrowsable Advanced keeps this method out of default IntelliSense lists. The
    ''' IAsyncResult it returns must later be passed to EndsetAccountID on the same client.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginsetAccountID(ByVal accountId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginsetAccountID
        ' The callback runs when the reply completes, on whatever thread the channel finishes on.
        ' It is not posted to the UI thread as the Async event is. The asyncState given here comes
        ' back unchanged as the AsyncState of the returned IAsyncResult.
        Return MyBase.Channel.BeginsetAccountID(accountId, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Calling EndsetAccountID before the operation has finished blocks the calling thread until it
    ''' does, so calling it straight after Begin on a UI thread is the same as the blocking call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Sub EndsetAccountID(ByVal result As System.IAsyncResult) Implements RecipeHolder.PresentationServiceReference.IUserServices.EndsetAccountID
        ' Exceptions raised by the call itself are thrown here, not in BeginsetAccountID. End
        ' should be called once for each Begin so that the result is collected.
        MyBase.Channel.EndsetAccountID(result)
    End Sub
    
    ''' <summary>
    ''' This adapter fits the BeginOperationDelegate shape, so InvokeAsync can start any operation
    ''' from one Object array. The callback and asyncState it receives are supplied by InvokeAsync
    ''' itself, not by the caller. The caller's userState travels separately and reappears as
    ''' e.UserState.
    ''' </summary>
    Private Function OnBeginsetAccountID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' inValues(0) is the boxed Integer that setAccountIDAsync placed in its array.
        Dim accountId As Integer = CType(inValues(0),Integer)
        ' Routing through BeginsetAccountID instead of the channel gives the Begin/End callers and
        ' the event-based callers one shared path to the service.
        Return Me.BeginsetAccountID(accountId, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' InvokeAsync calls this once the channel signals completion, passing the IAsyncResult that
    ''' OnBeginsetAccountID returned. Any failure of the call is thrown from EndsetAccountID here
    ''' and captured by InvokeAsync.
    ''' </summary>
    Private Function OnEndsetAccountID(ByVal result As System.IAsyncResult) As Object()
        Me.EndsetAccountID(result)
        ' There are no return or ByRef values to hand on, so InvokeAsync receives Nothing as
        ' the results and the completed callback has no results to forward.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' This runs on the synchronization context captured when setAccountIDAsync was called. In a
    ''' console program or service host with no such context, it runs on a thread-pool thread
    ''' instead, so handlers there must not assume any particular thread.
    ''' </summary>
    Private Sub OnsetAccountIDCompleted(ByVal state As Object)
        ' This tests the backing field that Visual Basic creates for the event, so the
        ' argument object is built only when a handler is attached. With no handler, the
        ' outcome is dropped without trace, including any exception carried in e.Error.
        If (Not (Me.setAccountIDCompletedEvent) Is Nothing) Then
            ' state is the InvokeAsyncCompletedEventArgs that ClientBase built from the outcome.
            ' Its Results would be Nothing for this operation and are not read.
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            ' setAccountID returns nothing and has no ByRef parameter. Plain
            ' AsyncCompletedEventArgs therefore carries only the error, the cancelled flag and
            ' the user state, and there is no Results to read.
            RaiseEvent setAccountIDCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Without userState, Nothing reaches e.UserState. Several overlapping calls made this way
    ''' cannot be told apart in the completed handler.
    ''' </summary>
    Public Overloads Sub setAccountIDAsync(ByVal accountId As Integer)
        ' Forwarding with Nothing keeps both overloads on the one delegate setup and the single
        ' InvokeAsync call below.
        Me.setAccountIDAsync(accountId, Nothing)
    End Sub
    
    ''' <summary>
    ''' The call returns as soon as the request has been started. setAccountIDCompleted is the only
    ''' signal that the request finished, and e.Error is where its failure is reported.
    ''' </summary>
    Public Overloads Sub setAccountIDAsync(ByVal accountId As Integer, ByVal userState As Object)
        ' The three delegates are created on first use and kept for the life of this client,
        ' so later calls reuse them instead of allocating new ones. Two threads reaching this
        ' check at once can both assign, but both delegates point at the same method.
        If (Me.onBeginsetAccountIDDelegate Is Nothing) Then
            ' AddressOf on an instance method binds the delegate to this client object, so every
            ' completion is routed back into this instance and raises this instance's events.
            Me.onBeginsetAccountIDDelegate = AddressOf Me.OnBeginsetAccountID
        End If
        If (Me.onEndsetAccountIDDelegate Is Nothing) Then
            Me.onEndsetAccountIDDelegate = AddressOf Me.OnEndsetAccountID
        End If
        If (Me.onsetAccountIDCompletedDelegate Is Nothing) Then
            Me.onsetAccountIDCompletedDelegate = AddressOf Me.OnsetAccountIDCompleted
        End If
        ' InvokeAsync returns at once. It calls the Begin delegate with the argument array,
        ' then the End delegate with the IAsyncResult, and posts the completed delegate to the
        ' synchronization context that was current when this method ran. In a Windows Forms or
        ' WPF application, the completed event is therefore raised on the UI thread that
        ' started the call.
        MyBase.InvokeAsync(Me.onBeginsetAccountIDDelegate, New Object() {accountId}, Me.onEndsetAccountIDDelegate, Me.onsetAccountIDCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' userName and password are passed on unchanged. Nothing or empty strings are sent as they
    ''' are, and only the service decides the Boolean that comes back.
    ''' </summary>
    Public Function authenticateUser(ByVal userName As String, ByVal password As String) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.authenticateUser
        ' The Boolean is returned as the service sends it. False and a failure are different
        ' outcomes, because a failed or timed-out call throws an exception instead of returning
        ' False.
        Return MyBase.Channel.authenticateUser(userName, password)
    End Function
    
    ''' <summary>
    ''' The two strings are captured when BeginauthenticateUser is called. Later changes to the
    ''' caller's variables do not affect the request already started.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginauthenticateUser(ByVal userName As String, ByVal password As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginauthenticateUser
        Return MyBase.Channel.BeginauthenticateUser(userName, password, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndauthenticateUser returns the same Boolean the blocking call would, or throws whatever the
    ''' call raised.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndauthenticateUser(ByVal result As System.IAsyncResult) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.EndauthenticateUser
        Return MyBase.Channel.EndauthenticateUser(result)
    End Function
    
    ''' <summary>
    ''' Both casts are to String, so a Nothing entry stays Nothing instead of throwing, and is sent
    ''' as a null string.
    ''' </summary>
    Private Function OnBeginauthenticateUser(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' userName is at index 0 and password at 1, matching the order of the array built in
        ' authenticateUserAsync.
        Dim userName As String = CType(inValues(0),String)
        Dim password As String = CType(inValues(1),String)
        Return Me.BeginauthenticateUser(userName, password, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returning an array rather than a Boolean is what lets InvokeAsync treat every operation
    ''' alike; the typed args class unpacks it again for the handler.
    ''' </summary>
    Private Function OnEndauthenticateUser(ByVal result As System.IAsyncResult) As Object()
        ' The Boolean is boxed into a one-entry array, which becomes e.Results in the
        ' completed callback.
        Dim retVal As Boolean = Me.EndauthenticateUser(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The authenticateUser callback hands e.Results to the typed args unchanged. The handler reads
    ''' the Boolean through that wrapper after checking e.Error.
    ''' </summary>
    Private Sub OnauthenticateUserCompleted(ByVal state As Object)
        ' Without a handler attached, both the Boolean and any error are dropped here, just as in
        ' OnsetAccountIDCompleted.
        If (Not (Me.authenticateUserCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent authenticateUserCompleted(Me, New authenticateUserCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' userState is carried through unchanged to e.UserState. It is how a handler can tell
    ''' which of several pending sign-in attempts has finished.
    ''' </summary>
    Public Overloads Sub authenticateUserAsync(ByVal userName As String, ByVal password As String)
        Me.authenticateUserAsync(userName, password, Nothing)
    End Sub
    
    ''' <summary>
    ''' The strings are boxed into a two-entry array and unpacked again in OnBeginauthenticateUser.
    ''' Nothing is sent to the service until InvokeAsync calls that adapter.
    ''' </summary>
    Public Overloads Sub authenticateUserAsync(ByVal userName As String, ByVal password As String, ByVal userState As Object)
        ' Each of the three checks runs on every call, but assigns only the first time, while its
        ' field is still Nothing.
        If (Me.onBeginauthenticateUserDelegate Is Nothing) Then
            Me.onBeginauthenticateUserDelegate = AddressOf Me.OnBeginauthenticateUser
        End If
        If (Me.onEndauthenticateUserDelegate Is Nothing) Then
            Me.onEndauthenticateUserDelegate = AddressOf Me.OnEndauthenticateUser
        End If
        If (Me.onauthenticateUserCompletedDelegate Is Nothing) Then
            Me.onauthenticateUserCompletedDelegate = AddressOf Me.OnauthenticateUserCompleted
        End If
        ' userName goes first and password second. OnBeginauthenticateUser reads them back by
        ' these positions.
        MyBase.InvokeAsync(Me.onBeginauthenticateUserDelegate, New Object() {userName, password}, Me.onEndauthenticateUserDelegate, Me.onauthenticateUserCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' recipes is ByRef. After the call, the caller's variable refers to the dataset read from
    ''' the reply, not the instance that was passed in. Other references kept to the old
    ''' instance do not see what the service returned.
    ''' </summary>
    Public Function saveRecipe(ByRef recipes As EntitiesLayer.RecipeHolderDatabaseDataSet) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.saveRecipe
        ' Because recipes is ByRef, the argument must be a variable or a property for the returned
        ' dataset to land anywhere. Passing an expression such as a method result sends that
        ' value, but the dataset from the reply goes into a temporary and is lost.
        Return MyBase.Channel.saveRecipe(recipes)
    End Function
    
    ''' <summary>
    ''' The recipes variable passed to BeginsaveRecipe is only sent and is not updated when the call
    ''' finishes. The returned dataset arrives later through the ByRef parameter of EndsaveRecipe.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginsaveRecipe(ByRef recipes As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginsaveRecipe
        Return MyBase.Channel.BeginsaveRecipe(recipes, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndsaveRecipe writes the reply's dataset into recipes and returns the Boolean. The variable
    ''' passed must be the one the caller wants replaced, whatever it held before.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndsaveRecipe(ByRef recipes As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal result As System.IAsyncResult) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.EndsaveRecipe
        Return MyBase.Channel.EndsaveRecipe(recipes, result)
    End Function
    
    ''' <summary>
    ''' The cast accepts Nothing, so a missing dataset is forwarded to the channel as Nothing rather
    ''' than failing in this adapter.
    ''' </summary>
    Private Function OnBeginsaveRecipe(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim recipes As EntitiesLayer.RecipeHolderDatabaseDataSet = CType(inValues(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
        Return Me.BeginsaveRecipe(recipes, callback, asyncState)
    End Function
    
    Private Function OnEndsaveRecipe(ByVal result As System.IAsyncResult) As Object()
        Dim recipes As EntitiesLayer.RecipeHolderDatabaseDataSet = Me.GetDefaultValueForInitialization(Of EntitiesLayer.RecipeHolderDatabaseDataSet)()
        Dim retVal As Boolean = Me.EndsaveRecipe(recipes, result)
        ' GetDefaultValueForInitialization gives the default of the type, which is Nothing for
        ' this dataset class. The local therefore starts empty and exists only so
        ' EndsaveRecipe can assign, through its ByRef parameter, the dataset that comes back
        ' in the reply.
        Return New Object() {recipes, retVal}
    End Function
    
    ''' <summary>
    ''' Unlike every other completed callback here, the array handed on carries two entries, the
    ''' dataset first and the Boolean second.
    ''' </summary>
    Private Sub OnsaveRecipeCompleted(ByVal state As Object)
        If (Not (Me.saveRecipeCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent saveRecipeCompleted(Me, New saveRecipeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The dataset is taken ByVal here, unlike the ByRef parameter of the blocking saveRecipe.
    ''' The caller's variable is never replaced. The dataset that the service sends back reaches
    ''' the caller only as the first entry of the completed event's results.
    ''' </summary>
    Public Overloads Sub saveRecipeAsync(ByVal recipes As EntitiesLayer.RecipeHolderDatabaseDataSet)
        ' The single-argument form passes Nothing as userState, so overlapping saves made this way
        ' cannot be told apart in the handler.
        Me.saveRecipeAsync(recipes, Nothing)
    End Sub
    
    ''' <summary>
    ''' The dataset goes into the argument array as it stands. If the caller changes it before
    ''' Begin runs on the channel, those changes may travel with the request.
    ''' </summary>
    Public Overloads Sub saveRecipeAsync(ByVal recipes As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal userState As Object)
        ' The setup matches the other Async methods; what sets this operation apart happens later,
        ' when OnEndsaveRecipe builds a two-entry Results array.
        If (Me.onBeginsaveRecipeDelegate Is Nothing) Then
            Me.onBeginsaveRecipeDelegate = AddressOf Me.OnBeginsaveRecipe
        End If
        If (Me.onEndsaveRecipeDelegate Is Nothing) Then
            Me.onEndsaveRecipeDelegate = AddressOf Me.OnEndsaveRecipe
        End If
        If (Me.onsaveRecipeCompletedDelegate Is Nothing) Then
            Me.onsaveRecipeCompletedDelegate = AddressOf Me.OnsaveRecipeCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginsaveRecipeDelegate, New Object() {recipes}, Me.onEndsaveRecipeDelegate, Me.onsaveRecipeCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Six values are sent in a fixed order. The Integer returned is whatever the service
    ''' reports; this client does not check it.
    ''' </summary>
    Public Function saveAccount(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal password As String, ByVal email As String, ByVal isProtected As Boolean) As Integer Implements RecipeHolder.PresentationServiceReference.IUserServices.saveAccount
        ' All six values go to the service in this exact order. Nothing on this side checks for
        ' Nothing strings, a blank password or a malformed email before sending.
        Return MyBase.Channel.saveAccount(firstName, lastName, userName, password, email, isProtected)
    End Function
    
    ''' <summary>
    ''' Begin takes the same six values in the same order as saveAccount, followed by the callback
    ''' and the state object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginsaveAccount(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal password As String, ByVal email As String, ByVal isProtected As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginsaveAccount
        Return MyBase.Channel.BeginsaveAccount(firstName, lastName, userName, password, email, isProtected, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndsaveAccount returns the Integer or rethrows the failure of the call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndsaveAccount(ByVal result As System.IAsyncResult) As Integer Implements RecipeHolder.PresentationServiceReference.IUserServices.EndsaveAccount
        Return MyBase.Channel.EndsaveAccount(result)
    End Function
    
    Private Function OnBeginsaveAccount(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' firstName is read from index 0, lastName from 1, userName from 2 and password from
        ' 3, as placed by saveAccountAsync.
        Dim firstName As String = CType(inValues(0),String)
        Dim lastName As String = CType(inValues(1),String)
        Dim userName As String = CType(inValues(2),String)
        Dim password As String = CType(inValues(3),String)
        Dim email As String = CType(inValues(4),String)
        ' Indexes 0 to 5 follow the array built in saveAccountAsync, where email sits at 4 and
        ' isProtected at 5. updateAccount uses the opposite order: isProtected at 4, email at
        ' 5. Copying these casts between the two methods would send wrong values, or throw
        ' InvalidCastException when text reaches the Boolean cast.
        Dim isProtected As Boolean = CType(inValues(5),Boolean)
        Return Me.BeginsaveAccount(firstName, lastName, userName, password, email, isProtected, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The Integer is boxed so it can sit in the Object array that ClientBase later exposes as
    ''' e.Results.
    ''' </summary>
    Private Function OnEndsaveAccount(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As Integer = Me.EndsaveAccount(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The saveAccount args are built from the one-entry array that holds the Integer.
    ''' </summary>
    Private Sub OnsaveAccountCompleted(ByVal state As Object)
        If (Not (Me.saveAccountCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent saveAccountCompleted(Me, New saveAccountCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The six-argument form passes Nothing as userState to the seven-argument form below.
    ''' </summary>
    Public Overloads Sub saveAccountAsync(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal password As String, ByVal email As String, ByVal isProtected As Boolean)
        Me.saveAccountAsync(firstName, lastName, userName, password, email, isProtected, Nothing)
    End Sub
    
    ''' <summary>
    ''' Calling this twice before the first call completes starts two independent requests, each
    ''' with its own completion. Only userState tells the two saveAccountCompleted events apart, and
    ''' their order of arrival is not tied to the order of the calls.
    ''' </summary>
    Public Overloads Sub saveAccountAsync(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal password As String, ByVal email As String, ByVal isProtected As Boolean, ByVal userState As Object)
        If (Me.onBeginsaveAccountDelegate Is Nothing) Then
            Me.onBeginsaveAccountDelegate = AddressOf Me.OnBeginsaveAccount
        End If
        If (Me.onEndsaveAccountDelegate Is Nothing) Then
            Me.onEndsaveAccountDelegate = AddressOf Me.OnEndsaveAccount
        End If
        If (Me.onsaveAccountCompletedDelegate Is Nothing) Then
            Me.onsaveAccountCompletedDelegate = AddressOf Me.OnsaveAccountCompleted
        End If
        ' The position of each value in this array is what OnBeginsaveAccount reads back. For
        ' example, firstName is at 0, password at 3 and isProtected at 5. Reordering this list
        ' without changing the casts shifts every value after the change.
        MyBase.InvokeAsync(Me.onBeginsaveAccountDelegate, New Object() {firstName, lastName, userName, password, email, isProtected}, Me.onEndsaveAccountDelegate, Me.onsaveAccountCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' The parameter order differs from saveAccount: isProtected comes before email here, and
    ''' accountId is added at the end. Callers that pass positional arguments must follow this
    ''' signature, not the one for saveAccount.
    ''' </summary>
    Public Function updateAccount(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal newPassword As String, ByVal isProtected As Boolean, ByVal email As String, ByVal accountId As Integer) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.updateAccount
        ' The values go to the service in this signature's order. A False isProtected and an empty
        ' email are both sent as given; nothing on this side treats them as leave-unchanged
        ' markers.
        Return MyBase.Channel.updateAccount(firstName, lastName, userName, newPassword, isProtected, email, accountId)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginupdateAccount(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal newPassword As String, ByVal isProtected As Boolean, ByVal email As String, ByVal accountId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginupdateAccount
        ' The channel receives the seven values in updateAccount's order, then the callback and
        ' state.
        Return MyBase.Channel.BeginupdateAccount(firstName, lastName, userName, newPassword, isProtected, email, accountId, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndupdateAccount(ByVal result As System.IAsyncResult) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.EndupdateAccount
        ' EndupdateAccount returns the service's Boolean or throws the failure of the call.
        Return MyBase.Channel.EndupdateAccount(result)
    End Function
    
    Private Function OnBeginupdateAccount(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Indexes 0 to 3 are firstName, lastName, userName and newPassword, in the order used
        ' by updateAccountAsync.
        Dim firstName As String = CType(inValues(0),String)
        Dim lastName As String = CType(inValues(1),String)
        Dim userName As String = CType(inValues(2),String)
        Dim newPassword As String = CType(inValues(3),String)
        ' In this operation isProtected is at index 4 and email at 5, matching
        ' updateAccountAsync, and accountId comes last at 6. Each index here must stay in step
        ' with the array built in updateAccountAsync.
        Dim isProtected As Boolean = CType(inValues(4),Boolean)
        Dim email As String = CType(inValues(5),String)
        Dim accountId As Integer = CType(inValues(6),Integer)
        Return Me.BeginupdateAccount(firstName, lastName, userName, newPassword, isProtected, email, accountId, callback, asyncState)
    End Function
    
    Private Function OnEndupdateAccount(ByVal result As System.IAsyncResult) As Object()
        ' The Boolean is boxed into a one-entry array, which becomes e.Results for the handler.
        Dim retVal As Boolean = Me.EndupdateAccount(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The updateAccount args are built from the one-entry array that holds the Boolean.
    ''' </summary>
    Private Sub OnupdateAccountCompleted(ByVal state As Object)
        If (Not (Me.updateAccountCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent updateAccountCompleted(Me, New updateAccountCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This form forwards Nothing as userState to the full overload below.
    ''' </summary>
    Public Overloads Sub updateAccountAsync(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal newPassword As String, ByVal isProtected As Boolean, ByVal email As String, ByVal accountId As Integer)
        Me.updateAccountAsync(firstName, lastName, userName, newPassword, isProtected, email, accountId, Nothing)
    End Sub
    
    ''' <summary>
    ''' As with saveAccountAsync, each call is an independent request. For a call with accountId 42,
    ''' the array built below holds 42 at index 6, after isProtected at 4 and email at 5.
    ''' </summary>
    Public Overloads Sub updateAccountAsync(ByVal firstName As String, ByVal lastName As String, ByVal userName As String, ByVal newPassword As String, ByVal isProtected As Boolean, ByVal email As String, ByVal accountId As Integer, ByVal userState As Object)
        If (Me.onBeginupdateAccountDelegate Is Nothing) Then
            Me.onBeginupdateAccountDelegate = AddressOf Me.OnBeginupdateAccount
        End If
        If (Me.onEndupdateAccountDelegate Is Nothing) Then
            Me.onEndupdateAccountDelegate = AddressOf Me.OnEndupdateAccount
        End If
        If (Me.onupdateAccountCompletedDelegate Is Nothing) Then
            Me.onupdateAccountCompletedDelegate = AddressOf Me.OnupdateAccountCompleted
        End If
        ' Array order here is firstName, lastName, userName, newPassword, isProtected, email,
        ' accountId. OnBeginupdateAccount reads them back by those exact indexes.
        MyBase.InvokeAsync(Me.onBeginupdateAccountDelegate, New Object() {firstName, lastName, userName, newPassword, isProtected, email, accountId}, Me.onEndupdateAccountDelegate, Me.onupdateAccountCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' getAccountProfiles returns a typed AccountsDataTable rather than a whole dataset.
    ''' isProtected is always sent as True or False, with no way to leave it out.
    ''' </summary>
    Public Function getAccountProfiles(ByVal isProtected As Boolean) As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.getAccountProfiles
        ' The table returned is whatever the service sends for this flag. This client neither
        ' filters nor caches it, so each call goes to the service again.
        Return MyBase.Channel.getAccountProfiles(isProtected)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BegingetAccountProfiles(ByVal isProtected As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BegingetAccountProfiles
        ' isProtected is passed by value, so nothing about the request depends on the caller's
        ' variables once Begin has returned.
        Return MyBase.Channel.BegingetAccountProfiles(isProtected, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndgetAccountProfiles(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.EndgetAccountProfiles
        ' EndgetAccountProfiles returns the AccountsDataTable read from the reply, or throws the
        ' failure of the call.
        Return MyBase.Channel.EndgetAccountProfiles(result)
    End Function
    
    ''' <summary>
    ''' inValues holds a single boxed Boolean at index 0, placed there by getAccountProfilesAsync.
    ''' </summary>
    Private Function OnBegingetAccountProfiles(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim isProtected As Boolean = CType(inValues(0),Boolean)
        Return Me.BegingetAccountProfiles(isProtected, callback, asyncState)
    End Function
    
    Private Function OnEndgetAccountProfiles(ByVal result As System.IAsyncResult) As Object()
        ' The table becomes the only entry of the Results array.
        Dim retVal As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable = Me.EndgetAccountProfiles(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The getAccountProfiles args wrap the one-entry array that holds the table.
    ''' </summary>
    Private Sub OngetAccountProfilesCompleted(ByVal state As Object)
        If (Not (Me.getAccountProfilesCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent getAccountProfilesCompleted(Me, New getAccountProfilesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub getAccountProfilesAsync(ByVal isProtected As Boolean)
        ' Nothing as userState leaves e.UserState empty for this call.
        Me.getAccountProfilesAsync(isProtected, Nothing)
    End Sub
    
    ''' <summary>
    ''' The Boolean is boxed into a one-entry array, and OnBegingetAccountProfiles reads it back
    ''' from index 0.
    ''' </summary>
    Public Overloads Sub getAccountProfilesAsync(ByVal isProtected As Boolean, ByVal userState As Object)
        If (Me.onBegingetAccountProfilesDelegate Is Nothing) Then
            Me.onBegingetAccountProfilesDelegate = AddressOf Me.OnBegingetAccountProfiles
        End If
        If (Me.onEndgetAccountProfilesDelegate Is Nothing) Then
            Me.onEndgetAccountProfilesDelegate = AddressOf Me.OnEndgetAccountProfiles
        End If
        If (Me.ongetAccountProfilesCompletedDelegate Is Nothing) Then
            Me.ongetAccountProfilesCompletedDelegate = AddressOf Me.OngetAccountProfilesCompleted
        End If
        MyBase.InvokeAsync(Me.onBegingetAccountProfilesDelegate, New Object() {isProtected}, Me.onEndgetAccountProfilesDelegate, Me.ongetAccountProfilesCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' accountId is a plain Integer and is always sent, with 0 included. dateCreated and
    ''' isProtected are Nullable, so a caller can send them with no value at all.
    ''' </summary>
    Public Function searchAccountProfile(ByVal accountId As Integer, ByVal firstName As String, ByVal lastName As String, ByVal eMail As String, ByVal dateCreated As System.Nullable(Of Date), ByVal isProtected As System.Nullable(Of Boolean)) As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.searchAccountProfile
        ' The Nullable values go to the channel as they are. An empty dateCreated is not replaced
        ' by a default date here, and an empty isProtected is not replaced by False.
        Return MyBase.Channel.searchAccountProfile(accountId, firstName, lastName, eMail, dateCreated, isProtected)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginsearchAccountProfile(ByVal accountId As Integer, ByVal firstName As String, ByVal lastName As String, ByVal eMail As String, ByVal dateCreated As System.Nullable(Of Date), ByVal isProtected As System.Nullable(Of Boolean), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginsearchAccountProfile
        ' Begin sends the same six values, then the callback and state.
        Return MyBase.Channel.BeginsearchAccountProfile(accountId, firstName, lastName, eMail, dateCreated, isProtected, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndsearchAccountProfile(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.EndsearchAccountProfile
        ' EndsearchAccountProfile returns the AccountsDataTable built from the reply, or throws
        ' the failure of the call.
        Return MyBase.Channel.EndsearchAccountProfile(result)
    End Function
    
    ''' <summary>
    ''' Indexes 0 to 3 hold accountId and the three name strings, matching the array built in
    ''' searchAccountProfileAsync.
    ''' </summary>
    Private Function OnBeginsearchAccountProfile(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim accountId As Integer = CType(inValues(0),Integer)
        Dim firstName As String = CType(inValues(1),String)
        Dim lastName As String = CType(inValues(2),String)
        Dim eMail As String = CType(inValues(3),String)
        ' A Nullable with no value boxes to Nothing, and CType of Nothing back to Nullable
        ' gives HasValue False. An unset filter therefore stays unset as it passes through the
        ' Object array.
        Dim dateCreated As System.Nullable(Of Date) = CType(inValues(4),System.Nullable(Of Date))
        Dim isProtected As System.Nullable(Of Boolean) = CType(inValues(5),System.Nullable(Of Boolean))
        Return Me.BeginsearchAccountProfile(accountId, firstName, lastName, eMail, dateCreated, isProtected, callback, asyncState)
    End Function
    
    Private Function OnEndsearchAccountProfile(ByVal result As System.IAsyncResult) As Object()
        ' The filtered table is the only entry of the Results array.
        Dim retVal As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable = Me.EndsearchAccountProfile(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The searchAccountProfile args wrap the one-entry array that holds the table.
    ''' </summary>
    Private Sub OnsearchAccountProfileCompleted(ByVal state As Object)
        If (Not (Me.searchAccountProfileCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent searchAccountProfileCompleted(Me, New searchAccountProfileCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Nothing for firstName, lastName or eMail is sent as a null string, and an empty string
    ''' is sent as empty. How the service treats either is not decided here.
    ''' </summary>
    Public Overloads Sub searchAccountProfileAsync(ByVal accountId As Integer, ByVal firstName As String, ByVal lastName As String, ByVal eMail As String, ByVal dateCreated As System.Nullable(Of Date), ByVal isProtected As System.Nullable(Of Boolean))
        Me.searchAccountProfileAsync(accountId, firstName, lastName, eMail, dateCreated, isProtected, Nothing)
    End Sub
    
    ''' <summary>
    ''' The array order accountId, firstName, lastName, eMail, dateCreated, isProtected must match
    ''' the indexes read in OnBeginsearchAccountProfile. For example, with no date and isProtected
    ''' True, the array holds Nothing at 4 and a boxed True at 5.
    ''' </summary>
    Public Overloads Sub searchAccountProfileAsync(ByVal accountId As Integer, ByVal firstName As String, ByVal lastName As String, ByVal eMail As String, ByVal dateCreated As System.Nullable(Of Date), ByVal isProtected As System.Nullable(Of Boolean), ByVal userState As Object)
        If (Me.onBeginsearchAccountProfileDelegate Is Nothing) Then
            Me.onBeginsearchAccountProfileDelegate = AddressOf Me.OnBeginsearchAccountProfile
        End If
        If (Me.onEndsearchAccountProfileDelegate Is Nothing) Then
            Me.onEndsearchAccountProfileDelegate = AddressOf Me.OnEndsearchAccountProfile
        End If
        If (Me.onsearchAccountProfileCompletedDelegate Is Nothing) Then
            Me.onsearchAccountProfileCompletedDelegate = AddressOf Me.OnsearchAccountProfileCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginsearchAccountProfileDelegate, New Object() {accountId, firstName, lastName, eMail, dateCreated, isProtected}, Me.onEndsearchAccountProfileDelegate, Me.onsearchAccountProfileCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' This method takes no arguments, and the Integer comes entirely from the service.
    ''' </summary>
    Public Function getAccountId() As Integer Implements RecipeHolder.PresentationServiceReference.IUserServices.getAccountId
        ' Nothing is sent, so the Integer depends only on the service side. Two calls can return
        ' different values if the service's state changes between them.
        Return MyBase.Channel.getAccountId
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BegingetAccountId(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BegingetAccountId
        ' Only the callback and state reach the channel for this operation.
        Return MyBase.Channel.BegingetAccountId(callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndgetAccountId(ByVal result As System.IAsyncResult) As Integer Implements RecipeHolder.PresentationServiceReference.IUserServices.EndgetAccountId
        ' EndgetAccountId returns the service's Integer or throws the failure of the call.
        Return MyBase.Channel.EndgetAccountId(result)
    End Function
    
    Private Function OnBegingetAccountId(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' inValues is Nothing for this operation and must not be indexed. Only the callback
        ' and state are forwarded.
        Return Me.BegingetAccountId(callback, asyncState)
    End Function
    
    Private Function OnEndgetAccountId(ByVal result As System.IAsyncResult) As Object()
        ' The Integer is boxed into a one-entry Results array.
        Dim retVal As Integer = Me.EndgetAccountId(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The getAccountId args wrap the one-entry array that holds the Integer.
    ''' </summary>
    Private Sub OngetAccountIdCompleted(ByVal state As Object)
        If (Not (Me.getAccountIdCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent getAccountIdCompleted(Me, New getAccountIdCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Only userState can be given, because the operation itself has no parameters.
    ''' </summary>
    Public Overloads Sub getAccountIdAsync()
        Me.getAccountIdAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' The setup follows the other Async methods. The only difference is the argument array, which
    ''' is left out below.
    ''' </summary>
    Public Overloads Sub getAccountIdAsync(ByVal userState As Object)
        If (Me.onBegingetAccountIdDelegate Is Nothing) Then
            Me.onBegingetAccountIdDelegate = AddressOf Me.OnBegingetAccountId
        End If
        If (Me.onEndgetAccountIdDelegate Is Nothing) Then
            Me.onEndgetAccountIdDelegate = AddressOf Me.OnEndgetAccountId
        End If
        If (Me.ongetAccountIdCompletedDelegate Is Nothing) Then
            Me.ongetAccountIdCompletedDelegate = AddressOf Me.OngetAccountIdCompleted
        End If
        ' getAccountId takes no arguments, so Nothing is passed in place of an argument array.
        ' OnBegingetAccountId never reads inValues, so no index is ever taken from the missing
        ' array.
        MyBase.InvokeAsync(Me.onBegingetAccountIdDelegate, Nothing, Me.onEndgetAccountIdDelegate, Me.ongetAccountIdCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' The typed CoursesDataTable is built from the reply. Each call returns a new table rather
    ''' than updating one held by the caller.
    ''' </summary>
    Public Function retrieveCourses() As EntitiesLayer.RecipeHolderDatabaseDataSet.CoursesDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.retrieveCourses
        Return MyBase.Channel.retrieveCourses
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginretrieveCourses(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginretrieveCourses
        ' BeginretrieveCourses forwards only the callback and state, because the operation has no
        ' inputs.
        Return MyBase.Channel.BeginretrieveCourses(callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndretrieveCourses(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.CoursesDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.EndretrieveCourses
        ' EndretrieveCourses returns the CoursesDataTable read from the reply, or throws the
        ' failure of the call.
        Return MyBase.Channel.EndretrieveCourses(result)
    End Function
    
    ''' <summary>
    ''' inValues is Nothing here, because retrieveCoursesAsync passes no array, and this adapter
    ''' never reads it.
    ''' </summary>
    Private Function OnBeginretrieveCourses(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginretrieveCourses(callback, asyncState)
    End Function
    
    Private Function OnEndretrieveCourses(ByVal result As System.IAsyncResult) As Object()
        ' The table becomes the single entry of the Results array.
        Dim retVal As EntitiesLayer.RecipeHolderDatabaseDataSet.CoursesDataTable = Me.EndretrieveCourses(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The retrieveCourses args wrap the one-entry array that holds the table.
    ''' </summary>
    Private Sub OnretrieveCoursesCompleted(ByVal state As Object)
        If (Not (Me.retrieveCoursesCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent retrieveCoursesCompleted(Me, New retrieveCoursesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub retrieveCoursesAsync()
        Me.retrieveCoursesAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' No argument array is built. Nothing is handed to InvokeAsync in its place, as it is for
    ''' getAccountId.
    ''' </summary>
    Public Overloads Sub retrieveCoursesAsync(ByVal userState As Object)
        If (Me.onBeginretrieveCoursesDelegate Is Nothing) Then
            Me.onBeginretrieveCoursesDelegate = AddressOf Me.OnBeginretrieveCourses
        End If
        If (Me.onEndretrieveCoursesDelegate Is Nothing) Then
            Me.onEndretrieveCoursesDelegate = AddressOf Me.OnEndretrieveCourses
        End If
        If (Me.onretrieveCoursesCompletedDelegate Is Nothing) Then
            Me.onretrieveCoursesCompletedDelegate = AddressOf Me.OnretrieveCoursesCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginretrieveCoursesDelegate, Nothing, Me.onEndretrieveCoursesDelegate, Me.onretrieveCoursesCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' retrieveIngredients returns a new IngredientsDataTable built from each reply. This client
    ''' keeps no earlier copy, so edits made to an old table are not carried into the next one.
    ''' </summary>
    Public Function retrieveIngredients() As EntitiesLayer.RecipeHolderDatabaseDataSet.IngredientsDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.retrieveIngredients
        Return MyBase.Channel.retrieveIngredients
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginretrieveIngredients(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginretrieveIngredients
        ' Only the callback and state reach the channel for this operation.
        Return MyBase.Channel.BeginretrieveIngredients(callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndretrieveIngredients(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.IngredientsDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.EndretrieveIngredients
        ' EndretrieveIngredients returns the IngredientsDataTable from the reply, or throws the
        ' failure of the call.
        Return MyBase.Channel.EndretrieveIngredients(result)
    End Function
    
    ''' <summary>
    ''' inValues is Nothing for this operation and is ignored.
    ''' </summary>
    Private Function OnBeginretrieveIngredients(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginretrieveIngredients(callback, asyncState)
    End Function
    
    Private Function OnEndretrieveIngredients(ByVal result As System.IAsyncResult) As Object()
        ' The table becomes the single entry of the Results array.
        Dim retVal As EntitiesLayer.RecipeHolderDatabaseDataSet.IngredientsDataTable = Me.EndretrieveIngredients(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The retrieveIngredients args wrap the one-entry array that holds the table.
    ''' </summary>
    Private Sub OnretrieveIngredientsCompleted(ByVal state As Object)
        If (Not (Me.retrieveIngredientsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent retrieveIngredientsCompleted(Me, New retrieveIngredientsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub retrieveIngredientsAsync()
        Me.retrieveIngredientsAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Nothing stands in for the argument array, because retrieveIngredients has no inputs.
    ''' </summary>
    Public Overloads Sub retrieveIngredientsAsync(ByVal userState As Object)
        If (Me.onBeginretrieveIngredientsDelegate Is Nothing) Then
            Me.onBeginretrieveIngredientsDelegate = AddressOf Me.OnBeginretrieveIngredients
        End If
        If (Me.onEndretrieveIngredientsDelegate Is Nothing) Then
            Me.onEndretrieveIngredientsDelegate = AddressOf Me.OnEndretrieveIngredients
        End If
        If (Me.onretrieveIngredientsCompletedDelegate Is Nothing) Then
            Me.onretrieveIngredientsCompletedDelegate = AddressOf Me.OnretrieveIngredientsCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginretrieveIngredientsDelegate, Nothing, Me.onEndretrieveIngredientsDelegate, Me.onretrieveIngredientsCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' retrieveFoodTypes returns a FoodTypesDataTable built from the reply. Each call fetches the
    ''' data from the service again.
    ''' </summary>
    Public Function retrieveFoodTypes() As EntitiesLayer.RecipeHolderDatabaseDataSet.FoodTypesDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.retrieveFoodTypes
        Return MyBase.Channel.retrieveFoodTypes
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginretrieveFoodTypes(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginretrieveFoodTypes
        ' Only the callback and state reach the channel for this operation.
        Return MyBase.Channel.BeginretrieveFoodTypes(callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndretrieveFoodTypes(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.FoodTypesDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.EndretrieveFoodTypes
        ' EndretrieveFoodTypes returns the FoodTypesDataTable from the reply, or throws the
        ' failure of the call.
        Return MyBase.Channel.EndretrieveFoodTypes(result)
    End Function
    
    ''' <summary>
    ''' inValues is Nothing for this operation and is never read.
    ''' </summary>
    Private Function OnBeginretrieveFoodTypes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginretrieveFoodTypes(callback, asyncState)
    End Function
    
    Private Function OnEndretrieveFoodTypes(ByVal result As System.IAsyncResult) As Object()
        ' The table becomes the single entry of the Results array.
        Dim retVal As EntitiesLayer.RecipeHolderDatabaseDataSet.FoodTypesDataTable = Me.EndretrieveFoodTypes(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The retrieveFoodTypes args wrap the one-entry array that holds the table.
    ''' </summary>
    Private Sub OnretrieveFoodTypesCompleted(ByVal state As Object)
        If (Not (Me.retrieveFoodTypesCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent retrieveFoodTypesCompleted(Me, New retrieveFoodTypesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub retrieveFoodTypesAsync()
        Me.retrieveFoodTypesAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Nothing stands in for the argument array, because retrieveFoodTypes has no inputs.
    ''' </summary>
    Public Overloads Sub retrieveFoodTypesAsync(ByVal userState As Object)
        If (Me.onBeginretrieveFoodTypesDelegate Is Nothing) Then
            Me.onBeginretrieveFoodTypesDelegate = AddressOf Me.OnBeginretrieveFoodTypes
        End If
        If (Me.onEndretrieveFoodTypesDelegate Is Nothing) Then
            Me.onEndretrieveFoodTypesDelegate = AddressOf Me.OnEndretrieveFoodTypes
        End If
        If (Me.onretrieveFoodTypesCompletedDelegate Is Nothing) Then
            Me.onretrieveFoodTypesCompletedDelegate = AddressOf Me.OnretrieveFoodTypesCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginretrieveFoodTypesDelegate, Nothing, Me.onEndretrieveFoodTypesDelegate, Me.onretrieveFoodTypesCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' retrieveUnitMeasurements returns a UnitMeasurementsDataTable built from the reply, fetched
    ''' again on each call.
    ''' </summary>
    Public Function retrieveUnitMeasurements() As EntitiesLayer.RecipeHolderDatabaseDataSet.UnitMeasurementsDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.retrieveUnitMeasurements
        Return MyBase.Channel.retrieveUnitMeasurements
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginretrieveUnitMeasurements(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginretrieveUnitMeasurements
        ' Only the callback and state reach the channel for this operation.
        Return MyBase.Channel.BeginretrieveUnitMeasurements(callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndretrieveUnitMeasurements(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.UnitMeasurementsDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.EndretrieveUnitMeasurements
        ' EndretrieveUnitMeasurements returns the table from the reply, or throws the failure of
        ' the call.
        Return MyBase.Channel.EndretrieveUnitMeasurements(result)
    End Function
    
    ''' <summary>
    ''' inValues is Nothing for this operation and is never read.
    ''' </summary>
    Private Function OnBeginretrieveUnitMeasurements(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginretrieveUnitMeasurements(callback, asyncState)
    End Function
    
    Private Function OnEndretrieveUnitMeasurements(ByVal result As System.IAsyncResult) As Object()
        ' The table becomes the single entry of the Results array.
        Dim retVal As EntitiesLayer.RecipeHolderDatabaseDataSet.UnitMeasurementsDataTable = Me.EndretrieveUnitMeasurements(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The retrieveUnitMeasurements args wrap the one-entry array that holds the table.
    ''' </summary>
    Private Sub OnretrieveUnitMeasurementsCompleted(ByVal state As Object)
        If (Not (Me.retrieveUnitMeasurementsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent retrieveUnitMeasurementsCompleted(Me, New retrieveUnitMeasurementsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub retrieveUnitMeasurementsAsync()
        Me.retrieveUnitMeasurementsAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Nothing stands in for the argument array, because retrieveUnitMeasurements has no inputs.
    ''' </summary>
    Public Overloads Sub retrieveUnitMeasurementsAsync(ByVal userState As Object)
        If (Me.onBeginretrieveUnitMeasurementsDelegate Is Nothing) Then
            Me.onBeginretrieveUnitMeasurementsDelegate = AddressOf Me.OnBeginretrieveUnitMeasurements
        End If
        If (Me.onEndretrieveUnitMeasurementsDelegate Is Nothing) Then
            Me.onEndretrieveUnitMeasurementsDelegate = AddressOf Me.OnEndretrieveUnitMeasurements
        End If
        If (Me.onretrieveUnitMeasurementsCompletedDelegate Is Nothing) Then
            Me.onretrieveUnitMeasurementsCompletedDelegate = AddressOf Me.OnretrieveUnitMeasurementsCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginretrieveUnitMeasurementsDelegate, Nothing, Me.onEndretrieveUnitMeasurementsDelegate, Me.onretrieveUnitMeasurementsCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' retrieveCuisines returns a CuisineTypesDataTable built from the reply, fetched again on each
    ''' call.
    ''' </summary>
    Public Function retrieveCuisines() As EntitiesLayer.RecipeHolderDatabaseDataSet.CuisineTypesDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.retrieveCuisines
        Return MyBase.Channel.retrieveCuisines
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginretrieveCuisines(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginretrieveCuisines
        ' Only the callback and state reach the channel for this operation.
        Return MyBase.Channel.BeginretrieveCuisines(callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndretrieveCuisines(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.CuisineTypesDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.EndretrieveCuisines
        ' EndretrieveCuisines returns the CuisineTypesDataTable from the reply, or throws the
        ' failure of the call.
        Return MyBase.Channel.EndretrieveCuisines(result)
    End Function
    
    ''' <summary>
    ''' inValues is Nothing for this operation and is never read.
    ''' </summary>
    Private Function OnBeginretrieveCuisines(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginretrieveCuisines(callback, asyncState)
    End Function
    
    Private Function OnEndretrieveCuisines(ByVal result As System.IAsyncResult) As Object()
        ' The table becomes the single entry of the Results array.
        Dim retVal As EntitiesLayer.RecipeHolderDatabaseDataSet.CuisineTypesDataTable = Me.EndretrieveCuisines(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The retrieveCuisines args wrap the one-entry array that holds the table.
    ''' </summary>
    Private Sub OnretrieveCuisinesCompleted(ByVal state As Object)
        If (Not (Me.retrieveCuisinesCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent retrieveCuisinesCompleted(Me, New retrieveCuisinesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub retrieveCuisinesAsync()
        Me.retrieveCuisinesAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Nothing stands in for the argument array, because retrieveCuisines has no inputs.
    ''' </summary>
    Public Overloads Sub retrieveCuisinesAsync(ByVal userState As Object)
        If (Me.onBeginretrieveCuisinesDelegate Is Nothing) Then
            Me.onBeginretrieveCuisinesDelegate = AddressOf Me.OnBeginretrieveCuisines
        End If
        If (Me.onEndretrieveCuisinesDelegate Is Nothing) Then
            Me.onEndretrieveCuisinesDelegate = AddressOf Me.OnEndretrieveCuisines
        End If
        If (Me.onretrieveCuisinesCompletedDelegate Is Nothing) Then
            Me.onretrieveCuisinesCompletedDelegate = AddressOf Me.OnretrieveCuisinesCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginretrieveCuisinesDelegate, Nothing, Me.onEndretrieveCuisinesDelegate, Me.onretrieveCuisinesCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' recipeData is ByRef and the method returns nothing, so the search result reaches the
    ''' caller only through that variable. prepTimeMin, prepTimeMax, courseTypeId, cuisinetypeId
    ''' and accountId are plain Integers and are always sent, with 0 included.
    ''' </summary>
    Public Sub searchRecipes(ByRef recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal prepTimeMin As Integer, ByVal prepTimeMax As Integer, ByVal courseTypeId As Integer, ByVal cuisinetypeId As Integer, ByVal accountId As Integer) Implements RecipeHolder.PresentationServiceReference.IUserServices.searchRecipes
        ' After this returns, recipeData refers to the dataset read from the reply.
        MyBase.Channel.searchRecipes(recipeData, recipeName, prepTimeMin, prepTimeMax, courseTypeId, cuisinetypeId, accountId)
    End Sub
    
    ''' <summary>
    ''' The recipeData passed to BeginsearchRecipes is only sent; Begin does not write back to it.
    ''' The search result arrives through the ByRef parameter of EndsearchRecipes.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginsearchRecipes(ByRef recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal prepTimeMin As Integer, ByVal prepTimeMax As Integer, ByVal courseTypeId As Integer, ByVal cuisinetypeId As Integer, ByVal accountId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginsearchRecipes
        Return MyBase.Channel.BeginsearchRecipes(recipeData, recipeName, prepTimeMin, prepTimeMax, courseTypeId, cuisinetypeId, accountId, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndsearchRecipes replaces recipeData with the dataset from the reply. Since the operation
    ''' has no return value, that replacement is its only output.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Sub EndsearchRecipes(ByRef recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal result As System.IAsyncResult) Implements RecipeHolder.PresentationServiceReference.IUserServices.EndsearchRecipes
        MyBase.Channel.EndsearchRecipes(recipeData, result)
    End Sub
    
    ''' <summary>
    ''' Index 0 is the dataset, index 1 the name, indexes 2 and 3 the prep-time bounds, 4 the
    ''' course id, 5 the cuisine id and 6 the account id. These positions must match the array
    ''' in searchRecipesAsync.
    ''' </summary>
    Private Function OnBeginsearchRecipes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This dataset is the one the caller passed to searchRecipesAsync. The searched data
        ' comes back separately, through OnEndsearchRecipes.
        Dim recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet = CType(inValues(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
        ' recipeName at index 1 may be Nothing, and the String cast passes it through unchanged.
        Dim recipeName As String = CType(inValues(1),String)
        ' The two prep-time bounds are read as plain Integers, so a bound of 0 is sent as 0 and
        ' not as a missing value.
        Dim prepTimeMin As Integer = CType(inValues(2),Integer)
        Dim prepTimeMax As Integer = CType(inValues(3),Integer)
        Dim courseTypeId As Integer = CType(inValues(4),Integer)
        Dim cuisinetypeId As Integer = CType(inValues(5),Integer)
        Dim accountId As Integer = CType(inValues(6),Integer)
        Return Me.BeginsearchRecipes(recipeData, recipeName, prepTimeMin, prepTimeMax, courseTypeId, cuisinetypeId, accountId, callback, asyncState)
    End Function
    
    Private Function OnEndsearchRecipes(ByVal result As System.IAsyncResult) As Object()
        ' searchRecipes has no return value, so the ByRef dataset is the only thing the reply
        ' carries. It starts as Nothing and is filled by EndsearchRecipes.
        Dim recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet = Me.GetDefaultValueForInitialization(Of EntitiesLayer.RecipeHolderDatabaseDataSet)()
        Me.EndsearchRecipes(recipeData, result)
        ' Results holds a single entry, the dataset at index 0. If the service sent none back,
        ' that entry is Nothing, because the local began at the type default.
        Return New Object() {recipeData}
    End Function
    
    ''' <summary>
    ''' The searchRecipes args wrap the one-entry array that holds the dataset.
    ''' </summary>
    Private Sub OnsearchRecipesCompleted(ByVal state As Object)
        If (Not (Me.searchRecipesCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent searchRecipesCompleted(Me, New searchRecipesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The dataset is ByVal here. The caller's variable keeps its old instance, and the result
    ''' is found at index 0 of the completed event's results.
    ''' </summary>
    Public Overloads Sub searchRecipesAsync(ByVal recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal prepTimeMin As Integer, ByVal prepTimeMax As Integer, ByVal courseTypeId As Integer, ByVal cuisinetypeId As Integer, ByVal accountId As Integer)
        ' Nothing as userState leaves e.UserState empty for this search.
        Me.searchRecipesAsync(recipeData, recipeName, prepTimeMin, prepTimeMax, courseTypeId, cuisinetypeId, accountId, Nothing)
    End Sub
    
    ''' <summary>
    ''' The dataset and six filters are boxed into a seven-entry array with indexes 0 to 6. For
    ''' prepTimeMin 10 and prepTimeMax 30, indexes 2 and 3 hold 10 and 30.
    ''' </summary>
    Public Overloads Sub searchRecipesAsync(ByVal recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal prepTimeMin As Integer, ByVal prepTimeMax As Integer, ByVal courseTypeId As Integer, ByVal cuisinetypeId As Integer, ByVal accountId As Integer, ByVal userState As Object)
        If (Me.onBeginsearchRecipesDelegate Is Nothing) Then
            Me.onBeginsearchRecipesDelegate = AddressOf Me.OnBeginsearchRecipes
        End If
        If (Me.onEndsearchRecipesDelegate Is Nothing) Then
            Me.onEndsearchRecipesDelegate = AddressOf Me.OnEndsearchRecipes
        End If
        If (Me.onsearchRecipesCompletedDelegate Is Nothing) Then
            Me.onsearchRecipesCompletedDelegate = AddressOf Me.OnsearchRecipesCompleted
        End If
        ' Array order must match the indexes read in OnBeginsearchRecipes. Swapping
        ' prepTimeMin and prepTimeMax here would invert the range without any error.
        MyBase.InvokeAsync(Me.onBeginsearchRecipesDelegate, New Object() {recipeData, recipeName, prepTimeMin, prepTimeMax, courseTypeId, cuisinetypeId, accountId}, Me.onEndsearchRecipesDelegate, Me.onsearchRecipesCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' prepMin and prepMax are Nullable here, unlike the Integer bounds of searchRecipes, so
    ''' either bound can be sent with no value. The filters in this search are names, not ids.
    ''' </summary>
    Public Sub searchRecipeIngredientTable(ByRef recipedata As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal ingredientName As String, ByVal courseName As String, ByVal cuisineName As String, ByVal prepMin As System.Nullable(Of Integer), ByVal prepMax As System.Nullable(Of Integer)) Implements RecipeHolder.PresentationServiceReference.IUserServices.searchRecipeIngredientTable
        ' When this returns, recipedata has been replaced by the dataset from the reply, as with
        ' searchRecipes.
        MyBase.Channel.searchRecipeIngredientTable(recipedata, recipeName, ingredientName, courseName, cuisineName, prepMin, prepMax)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginsearchRecipeIngredientTable(ByRef recipedata As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal ingredientName As String, ByVal courseName As String, ByVal cuisineName As String, ByVal prepMin As System.Nullable(Of Integer), ByVal prepMax As System.Nullable(Of Integer), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginsearchRecipeIngredientTable
        ' Begin only sends recipedata. The result arrives through the ByRef parameter of
        ' EndsearchRecipeIngredientTable.
        Return MyBase.Channel.BeginsearchRecipeIngredientTable(recipedata, recipeName, ingredientName, courseName, cuisineName, prepMin, prepMax, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Sub EndsearchRecipeIngredientTable(ByRef recipedata As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal result As System.IAsyncResult) Implements RecipeHolder.PresentationServiceReference.IUserServices.EndsearchRecipeIngredientTable
        ' EndsearchRecipeIngredientTable writes the reply's dataset into recipedata, which is its
        ' only output.
        MyBase.Channel.EndsearchRecipeIngredientTable(recipedata, result)
    End Sub
    
    ''' <summary>
    ''' Indexes 0 to 4 hold the dataset and the four name strings, in the order used by
    ''' searchRecipeIngredientTableAsync.
    ''' </summary>
    Private Function OnBeginsearchRecipeIngredientTable(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim recipedata As EntitiesLayer.RecipeHolderDatabaseDataSet = CType(inValues(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
        Dim recipeName As String = CType(inValues(1),String)
        Dim ingredientName As String = CType(inValues(2),String)
        Dim courseName As String = CType(inValues(3),String)
        Dim cuisineName As String = CType(inValues(4),String)
        ' Both bounds survive the round trip through the Object array as Nullable. A missing
        ' bound arrives as HasValue False, not as 0.
        Dim prepMin As System.Nullable(Of Integer) = CType(inValues(5),System.Nullable(Of Integer))
        Dim prepMax As System.Nullable(Of Integer) = CType(inValues(6),System.Nullable(Of Integer))
        Return Me.BeginsearchRecipeIngredientTable(recipedata, recipeName, ingredientName, courseName, cuisineName, prepMin, prepMax, callback, asyncState)
    End Function
    
    Private Function OnEndsearchRecipeIngredientTable(ByVal result As System.IAsyncResult) As Object()
        ' This follows the pattern of OnEndsearchRecipes. The local begins as Nothing, and
        ' only the reply's ByRef value fills it.
        Dim recipedata As EntitiesLayer.RecipeHolderDatabaseDataSet = Me.GetDefaultValueForInitialization(Of EntitiesLayer.RecipeHolderDatabaseDataSet)()
        Me.EndsearchRecipeIngredientTable(recipedata, result)
        ' Index 0 is the only entry, the dataset from the reply. No Boolean or other return
        ' value is present.
        Return New Object() {recipedata}
    End Function
    
    ''' <summary>
    ''' The searchRecipeIngredientTable args wrap the one-entry array that holds the dataset.
    ''' </summary>
    Private Sub OnsearchRecipeIngredientTableCompleted(ByVal state As Object)
        If (Not (Me.searchRecipeIngredientTableCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent searchRecipeIngredientTableCompleted(Me, New searchRecipeIngredientTableCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub searchRecipeIngredientTableAsync(ByVal recipedata As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal ingredientName As String, ByVal courseName As String, ByVal cuisineName As String, ByVal prepMin As System.Nullable(Of Integer), ByVal prepMax As System.Nullable(Of Integer))
        ' Nothing as userState leaves e.UserState empty for this search.
        Me.searchRecipeIngredientTableAsync(recipedata, recipeName, ingredientName, courseName, cuisineName, prepMin, prepMax, Nothing)
    End Sub
    
    Public Overloads Sub searchRecipeIngredientTableAsync(ByVal recipedata As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal recipeName As String, ByVal ingredientName As String, ByVal courseName As String, ByVal cuisineName As String, ByVal prepMin As System.Nullable(Of Integer), ByVal prepMax As System.Nullable(Of Integer), ByVal userState As Object)
        If (Me.onBeginsearchRecipeIngredientTableDelegate Is Nothing) Then
            Me.onBeginsearchRecipeIngredientTableDelegate = AddressOf Me.OnBeginsearchRecipeIngredientTable
        End If
        If (Me.onEndsearchRecipeIngredientTableDelegate Is Nothing) Then
            Me.onEndsearchRecipeIngredientTableDelegate = AddressOf Me.OnEndsearchRecipeIngredientTable
        End If
        If (Me.onsearchRecipeIngredientTableCompletedDelegate Is Nothing) Then
            Me.onsearchRecipeIngredientTableCompletedDelegate = AddressOf Me.OnsearchRecipeIngredientTableCompleted
        End If
        ' prepMin is at index 5 and prepMax at 6, after the four name strings.
        ' OnBeginsearchRecipeIngredientTable depends on this order.
        MyBase.InvokeAsync(Me.onBeginsearchRecipeIngredientTableDelegate, New Object() {recipedata, recipeName, ingredientName, courseName, cuisineName, prepMin, prepMax}, Me.onEndsearchRecipeIngredientTableDelegate, Me.onsearchRecipeIngredientTableCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' recipeData is ByRef, and the reply replaces the caller's variable. accountID is always
    ''' sent, with 0 included.
    ''' </summary>
    Public Sub retrieveRecipeIngredientTableByAccount(ByRef recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal accountID As Integer) Implements RecipeHolder.PresentationServiceReference.IUserServices.retrieveRecipeIngredientTableByAccount
        ' After this returns, recipeData holds the dataset from the reply for accountID, whatever
        ' it held before.
        MyBase.Channel.retrieveRecipeIngredientTableByAccount(recipeData, accountID)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginretrieveRecipeIngredientTableByAccount(ByRef recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal accountID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginretrieveRecipeIngredientTableByAccount
        ' Begin only sends recipeData and accountID. The result arrives through the ByRef
        ' parameter of EndretrieveRecipeIngredientTableByAccount.
        Return MyBase.Channel.BeginretrieveRecipeIngredientTableByAccount(recipeData, accountID, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Sub EndretrieveRecipeIngredientTableByAccount(ByRef recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal result As System.IAsyncResult) Implements RecipeHolder.PresentationServiceReference.IUserServices.EndretrieveRecipeIngredientTableByAccount
        ' This writes the reply's dataset into recipeData, which is the only output of the
        ' operation.
        MyBase.Channel.EndretrieveRecipeIngredientTableByAccount(recipeData, result)
    End Sub
    
    ''' <summary>
    ''' The dataset is read from index 0 and accountID from index 1.
    ''' </summary>
    Private Function OnBeginretrieveRecipeIngredientTableByAccount(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet = CType(inValues(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
        Dim accountID As Integer = CType(inValues(1),Integer)
        Return Me.BeginretrieveRecipeIngredientTableByAccount(recipeData, accountID, callback, asyncState)
    End Function
    
    Private Function OnEndretrieveRecipeIngredientTableByAccount(ByVal result As System.IAsyncResult) As Object()
        ' The local begins as Nothing, and EndretrieveRecipeIngredientTableByAccount assigns
        ' the dataset from the reply.
        Dim recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet = Me.GetDefaultValueForInitialization(Of EntitiesLayer.RecipeHolderDatabaseDataSet)()
        Me.EndretrieveRecipeIngredientTableByAccount(recipeData, result)
        ' Results has one entry, the returned dataset at index 0.
        Return New Object() {recipeData}
    End Function
    
    ''' <summary>
    ''' The retrieveRecipeIngredientTableByAccount args wrap the one-entry array that holds the
    ''' dataset.
    ''' </summary>
    Private Sub OnretrieveRecipeIngredientTableByAccountCompleted(ByVal state As Object)
        If (Not (Me.retrieveRecipeIngredientTableByAccountCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent retrieveRecipeIngredientTableByAccountCompleted(Me, New retrieveRecipeIngredientTableByAccountCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The dataset is passed ByVal. The caller's variable is left as it was, and the returned
    ''' dataset appears at index 0 of the event results.
    ''' </summary>
    Public Overloads Sub retrieveRecipeIngredientTableByAccountAsync(ByVal recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal accountID As Integer)
        ' Nothing as userState leaves e.UserState empty for this call.
        Me.retrieveRecipeIngredientTableByAccountAsync(recipeData, accountID, Nothing)
    End Sub
    
    Public Overloads Sub retrieveRecipeIngredientTableByAccountAsync(ByVal recipeData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal accountID As Integer, ByVal userState As Object)
        If (Me.onBeginretrieveRecipeIngredientTableByAccountDelegate Is Nothing) Then
            Me.onBeginretrieveRecipeIngredientTableByAccountDelegate = AddressOf Me.OnBeginretrieveRecipeIngredientTableByAccount
        End If
        If (Me.onEndretrieveRecipeIngredientTableByAccountDelegate Is Nothing) Then
            Me.onEndretrieveRecipeIngredientTableByAccountDelegate = AddressOf Me.OnEndretrieveRecipeIngredientTableByAccount
        End If
        If (Me.onretrieveRecipeIngredientTableByAccountCompletedDelegate Is Nothing) Then
            Me.onretrieveRecipeIngredientTableByAccountCompletedDelegate = AddressOf Me.OnretrieveRecipeIngredientTableByAccountCompleted
        End If
        ' The dataset goes at index 0 and accountID at index 1, read back in that order by
        ' OnBeginretrieveRecipeIngredientTableByAccount.
        MyBase.InvokeAsync(Me.onBeginretrieveRecipeIngredientTableByAccountDelegate, New Object() {recipeData, accountID}, Me.onEndretrieveRecipeIngredientTableByAccountDelegate, Me.onretrieveRecipeIngredientTableByAccountCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Only the name is sent, without trimming or changing case. Whether two spellings count as
    ''' the same ingredient is decided by the service.
    ''' </summary>
    Public Function checkIngredientExist(ByVal ingredientName As String) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.checkIngredientExist
        ' A False result is a normal answer from the service. A failed call throws instead of
        ' returning False, so the two outcomes cannot be confused.
        Return MyBase.Channel.checkIngredientExist(ingredientName)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BegincheckIngredientExist(ByVal ingredientName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BegincheckIngredientExist
        ' Only the name, the callback and the state reach the channel.
        Return MyBase.Channel.BegincheckIngredientExist(ingredientName, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndcheckIngredientExist(ByVal result As System.IAsyncResult) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.EndcheckIngredientExist
        ' EndcheckIngredientExist returns the service's Boolean or throws the failure of the call.
        Return MyBase.Channel.EndcheckIngredientExist(result)
    End Function
    
    Private Function OnBegincheckIngredientExist(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' ingredientName is the single entry at index 0. Nothing passes through the String cast
        ' unchanged.
        Dim ingredientName As String = CType(inValues(0),String)
        Return Me.BegincheckIngredientExist(ingredientName, callback, asyncState)
    End Function
    
    Private Function OnEndcheckIngredientExist(ByVal result As System.IAsyncResult) As Object()
        ' The Boolean is boxed into a one-entry Results array.
        Dim retVal As Boolean = Me.EndcheckIngredientExist(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The checkIngredientExist args wrap the one-entry array that holds the Boolean.
    ''' </summary>
    Private Sub OncheckIngredientExistCompleted(ByVal state As Object)
        If (Not (Me.checkIngredientExistCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent checkIngredientExistCompleted(Me, New checkIngredientExistCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub checkIngredientExistAsync(ByVal ingredientName As String)
        Me.checkIngredientExistAsync(ingredientName, Nothing)
    End Sub
    
    ''' <summary>
    ''' The name is boxed into a one-entry array for OnBegincheckIngredientExist to read back from
    ''' index 0.
    ''' </summary>
    Public Overloads Sub checkIngredientExistAsync(ByVal ingredientName As String, ByVal userState As Object)
        If (Me.onBegincheckIngredientExistDelegate Is Nothing) Then
            Me.onBegincheckIngredientExistDelegate = AddressOf Me.OnBegincheckIngredientExist
        End If
        If (Me.onEndcheckIngredientExistDelegate Is Nothing) Then
            Me.onEndcheckIngredientExistDelegate = AddressOf Me.OnEndcheckIngredientExist
        End If
        If (Me.oncheckIngredientExistCompletedDelegate Is Nothing) Then
            Me.oncheckIngredientExistCompletedDelegate = AddressOf Me.OncheckIngredientExistCompleted
        End If
        MyBase.InvokeAsync(Me.onBegincheckIngredientExistDelegate, New Object() {ingredientName}, Me.onEndcheckIngredientExistDelegate, Me.oncheckIngredientExistCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' The Integer is returned exactly as the service sends it, with no check on this side.
    ''' Calling checkIngredientExist first and then this method is two separate requests, so
    ''' nothing here makes the pair atomic.
    ''' </summary>
    Public Function insertIngredient(ByVal ingredientName As String, ByVal foodTypeId As Integer) As Integer Implements RecipeHolder.PresentationServiceReference.IUserServices.insertIngredient
        ' ingredientName and foodTypeId are sent in this order. A foodTypeId of 0 is sent as 0,
        ' with nothing on this side rejecting it.
        Return MyBase.Channel.insertIngredient(ingredientName, foodTypeId)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BegininsertIngredient(ByVal ingredientName As String, ByVal foodTypeId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BegininsertIngredient
        ' Begin sends the name and food type id, then the callback and state.
        Return MyBase.Channel.BegininsertIngredient(ingredientName, foodTypeId, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndinsertIngredient(ByVal result As System.IAsyncResult) As Integer Implements RecipeHolder.PresentationServiceReference.IUserServices.EndinsertIngredient
        ' EndinsertIngredient returns the service's Integer or throws the failure of the call.
        Return MyBase.Channel.EndinsertIngredient(result)
    End Function
    
    Private Function OnBegininsertIngredient(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' ingredientName is read from index 0 and foodTypeId from index 1, matching
        ' insertIngredientAsync.
        Dim ingredientName As String = CType(inValues(0),String)
        Dim foodTypeId As Integer = CType(inValues(1),Integer)
        Return Me.BegininsertIngredient(ingredientName, foodTypeId, callback, asyncState)
    End Function
    
    Private Function OnEndinsertIngredient(ByVal result As System.IAsyncResult) As Object()
        ' The Integer is boxed into a one-entry Results array.
        Dim retVal As Integer = Me.EndinsertIngredient(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The insertIngredient args wrap the one-entry array that holds the Integer.
    ''' </summary>
    Private Sub OninsertIngredientCompleted(ByVal state As Object)
        If (Not (Me.insertIngredientCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent insertIngredientCompleted(Me, New insertIngredientCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub insertIngredientAsync(ByVal ingredientName As String, ByVal foodTypeId As Integer)
        Me.insertIngredientAsync(ingredientName, foodTypeId, Nothing)
    End Sub
    
    ''' <summary>
    ''' The array holds the name at index 0 and the food type id at index 1. Two overlapping calls
    ''' for the same name are two separate inserts as far as this client is concerned.
    ''' </summary>
    Public Overloads Sub insertIngredientAsync(ByVal ingredientName As String, ByVal foodTypeId As Integer, ByVal userState As Object)
        If (Me.onBegininsertIngredientDelegate Is Nothing) Then
            Me.onBegininsertIngredientDelegate = AddressOf Me.OnBegininsertIngredient
        End If
        If (Me.onEndinsertIngredientDelegate Is Nothing) Then
            Me.onEndinsertIngredientDelegate = AddressOf Me.OnEndinsertIngredient
        End If
        If (Me.oninsertIngredientCompletedDelegate Is Nothing) Then
            Me.oninsertIngredientCompletedDelegate = AddressOf Me.OninsertIngredientCompleted
        End If
        MyBase.InvokeAsync(Me.onBegininsertIngredientDelegate, New Object() {ingredientName, foodTypeId}, Me.onEndinsertIngredientDelegate, Me.oninsertIngredientCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' This call takes no arguments and returns a typed ViewIngredientsFoodTypesDataTable built
    ''' from the reply.
    ''' </summary>
    Public Function viewIngredientsFoodTypes() As EntitiesLayer.RecipeHolderDatabaseDataSet.ViewIngredientsFoodTypesDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.viewIngredientsFoodTypes
        Return MyBase.Channel.viewIngredientsFoodTypes
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginviewIngredientsFoodTypes(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginviewIngredientsFoodTypes
        ' Only the callback and state reach the channel for this operation.
        Return MyBase.Channel.BeginviewIngredientsFoodTypes(callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndviewIngredientsFoodTypes(ByVal result As System.IAsyncResult) As EntitiesLayer.RecipeHolderDatabaseDataSet.ViewIngredientsFoodTypesDataTable Implements RecipeHolder.PresentationServiceReference.IUserServices.EndviewIngredientsFoodTypes
        ' EndviewIngredientsFoodTypes returns the table from the reply, or throws the failure of
        ' the call.
        Return MyBase.Channel.EndviewIngredientsFoodTypes(result)
    End Function
    
    ''' <summary>
    ''' inValues is Nothing for this operation and is never read.
    ''' </summary>
    Private Function OnBeginviewIngredientsFoodTypes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginviewIngredientsFoodTypes(callback, asyncState)
    End Function
    
    Private Function OnEndviewIngredientsFoodTypes(ByVal result As System.IAsyncResult) As Object()
        ' The table becomes the single entry of the Results array.
        Dim retVal As EntitiesLayer.RecipeHolderDatabaseDataSet.ViewIngredientsFoodTypesDataTable = Me.EndviewIngredientsFoodTypes(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The viewIngredientsFoodTypes args wrap the one-entry array that holds the table.
    ''' </summary>
    Private Sub OnviewIngredientsFoodTypesCompleted(ByVal state As Object)
        If (Not (Me.viewIngredientsFoodTypesCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent viewIngredientsFoodTypesCompleted(Me, New viewIngredientsFoodTypesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub viewIngredientsFoodTypesAsync()
        Me.viewIngredientsFoodTypesAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Nothing stands in for the argument array, because viewIngredientsFoodTypes has no inputs.
    ''' </summary>
    Public Overloads Sub viewIngredientsFoodTypesAsync(ByVal userState As Object)
        If (Me.onBeginviewIngredientsFoodTypesDelegate Is Nothing) Then
            Me.onBeginviewIngredientsFoodTypesDelegate = AddressOf Me.OnBeginviewIngredientsFoodTypes
        End If
        If (Me.onEndviewIngredientsFoodTypesDelegate Is Nothing) Then
            Me.onEndviewIngredientsFoodTypesDelegate = AddressOf Me.OnEndviewIngredientsFoodTypes
        End If
        If (Me.onviewIngredientsFoodTypesCompletedDelegate Is Nothing) Then
            Me.onviewIngredientsFoodTypesCompletedDelegate = AddressOf Me.OnviewIngredientsFoodTypesCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginviewIngredientsFoodTypesDelegate, Nothing, Me.onEndviewIngredientsFoodTypesDelegate, Me.onviewIngredientsFoodTypesCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Despite its name, ingredientsTable is the whole RecipeHolderDatabaseDataSet type, so
    ''' every table in it is serialized and sent with the request. Only the Boolean returns, and
    ''' the caller's dataset is not refreshed from the service.
    ''' </summary>
    Public Function updateIngredients(ByVal ingredientsTable As EntitiesLayer.RecipeHolderDatabaseDataSet) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.updateIngredients
        ' The Boolean is the service's answer. A failed call throws rather than returning False.
        Return MyBase.Channel.updateIngredients(ingredientsTable)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginupdateIngredients(ByVal ingredientsTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginupdateIngredients
        ' Begin sends the whole dataset, then the callback and state.
        Return MyBase.Channel.BeginupdateIngredients(ingredientsTable, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndupdateIngredients(ByVal result As System.IAsyncResult) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.EndupdateIngredients
        ' EndupdateIngredients returns the Boolean or throws the failure of the call.
        Return MyBase.Channel.EndupdateIngredients(result)
    End Function
    
    Private Function OnBeginupdateIngredients(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The dataset is the single entry at index 0. A Nothing entry passes through the cast and
        ' is sent as Nothing.
        Dim ingredientsTable As EntitiesLayer.RecipeHolderDatabaseDataSet = CType(inValues(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
        Return Me.BeginupdateIngredients(ingredientsTable, callback, asyncState)
    End Function
    
    Private Function OnEndupdateIngredients(ByVal result As System.IAsyncResult) As Object()
        ' Only the Boolean goes into Results. The dataset is not returned.
        Dim retVal As Boolean = Me.EndupdateIngredients(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The updateIngredients args wrap the one-entry array that holds the Boolean.
    ''' </summary>
    Private Sub OnupdateIngredientsCompleted(ByVal state As Object)
        If (Not (Me.updateIngredientsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent updateIngredientsCompleted(Me, New updateIngredientsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub updateIngredientsAsync(ByVal ingredientsTable As EntitiesLayer.RecipeHolderDatabaseDataSet)
        Me.updateIngredientsAsync(ingredientsTable, Nothing)
    End Sub
    
    ''' <summary>
    ''' The dataset reference is stored in a one-entry array, so the object that is serialized is
    ''' the caller's own instance.
    ''' </summary>
    Public Overloads Sub updateIngredientsAsync(ByVal ingredientsTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal userState As Object)
        If (Me.onBeginupdateIngredientsDelegate Is Nothing) Then
            Me.onBeginupdateIngredientsDelegate = AddressOf Me.OnBeginupdateIngredients
        End If
        If (Me.onEndupdateIngredientsDelegate Is Nothing) Then
            Me.onEndupdateIngredientsDelegate = AddressOf Me.OnEndupdateIngredients
        End If
        If (Me.onupdateIngredientsCompletedDelegate Is Nothing) Then
            Me.onupdateIngredientsCompletedDelegate = AddressOf Me.OnupdateIngredientsCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginupdateIngredientsDelegate, New Object() {ingredientsTable}, Me.onEndupdateIngredientsDelegate, Me.onupdateIngredientsCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' recipData is the whole dataset, not only courses. It is passed ByVal, so any changes
    ''' made by the service are not reflected back into it.
    ''' </summary>
    Public Function updateCourses(ByVal recipData As EntitiesLayer.RecipeHolderDatabaseDataSet) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.updateCourses
        ' The whole dataset is serialized, whatever tables it holds, and only the Boolean comes
        ' back.
        Return MyBase.Channel.updateCourses(recipData)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginupdateCourses(ByVal recipData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginupdateCourses
        ' Begin sends the whole dataset, then the callback and state.
        Return MyBase.Channel.BeginupdateCourses(recipData, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndupdateCourses(ByVal result As System.IAsyncResult) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.EndupdateCourses
        ' EndupdateCourses returns the Boolean or throws the failure of the call.
        Return MyBase.Channel.EndupdateCourses(result)
    End Function
    
    Private Function OnBeginupdateCourses(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The dataset is the single entry at index 0.
        Dim recipData As EntitiesLayer.RecipeHolderDatabaseDataSet = CType(inValues(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
        Return Me.BeginupdateCourses(recipData, callback, asyncState)
    End Function
    
    Private Function OnEndupdateCourses(ByVal result As System.IAsyncResult) As Object()
        ' Only the Boolean goes into Results.
        Dim retVal As Boolean = Me.EndupdateCourses(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The updateCourses args wrap the one-entry array that holds the Boolean.
    ''' </summary>
    Private Sub OnupdateCoursesCompleted(ByVal state As Object)
        If (Not (Me.updateCoursesCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent updateCoursesCompleted(Me, New updateCoursesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub updateCoursesAsync(ByVal recipData As EntitiesLayer.RecipeHolderDatabaseDataSet)
        Me.updateCoursesAsync(recipData, Nothing)
    End Sub
    
    ''' <summary>
    ''' The dataset reference is stored in a one-entry array and read back by OnBeginupdateCourses.
    ''' </summary>
    Public Overloads Sub updateCoursesAsync(ByVal recipData As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal userState As Object)
        If (Me.onBeginupdateCoursesDelegate Is Nothing) Then
            Me.onBeginupdateCoursesDelegate = AddressOf Me.OnBeginupdateCourses
        End If
        If (Me.onEndupdateCoursesDelegate Is Nothing) Then
            Me.onEndupdateCoursesDelegate = AddressOf Me.OnEndupdateCourses
        End If
        If (Me.onupdateCoursesCompletedDelegate Is Nothing) Then
            Me.onupdateCoursesCompletedDelegate = AddressOf Me.OnupdateCoursesCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginupdateCoursesDelegate, New Object() {recipData}, Me.onEndupdateCoursesDelegate, Me.onupdateCoursesCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' cuisinesTable is the whole dataset type. The Boolean is the only result.
    ''' </summary>
    Public Function updateCuisines(ByVal cuisinesTable As EntitiesLayer.RecipeHolderDatabaseDataSet) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.updateCuisines
        ' A failed call throws rather than returning False, so False means the service itself
        ' answered False.
        Return MyBase.Channel.updateCuisines(cuisinesTable)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginupdateCuisines(ByVal cuisinesTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginupdateCuisines
        ' Begin sends the whole dataset, then the callback and state.
        Return MyBase.Channel.BeginupdateCuisines(cuisinesTable, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndupdateCuisines(ByVal result As System.IAsyncResult) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.EndupdateCuisines
        ' EndupdateCuisines returns the Boolean or throws the failure of the call.
        Return MyBase.Channel.EndupdateCuisines(result)
    End Function
    
    Private Function OnBeginupdateCuisines(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The dataset is the single entry at index 0.
        Dim cuisinesTable As EntitiesLayer.RecipeHolderDatabaseDataSet = CType(inValues(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
        Return Me.BeginupdateCuisines(cuisinesTable, callback, asyncState)
    End Function
    
    Private Function OnEndupdateCuisines(ByVal result As System.IAsyncResult) As Object()
        ' Only the Boolean goes into Results.
        Dim retVal As Boolean = Me.EndupdateCuisines(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The updateCuisines args wrap the one-entry array that holds the Boolean.
    ''' </summary>
    Private Sub OnupdateCuisinesCompleted(ByVal state As Object)
        If (Not (Me.updateCuisinesCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent updateCuisinesCompleted(Me, New updateCuisinesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub updateCuisinesAsync(ByVal cuisinesTable As EntitiesLayer.RecipeHolderDatabaseDataSet)
        Me.updateCuisinesAsync(cuisinesTable, Nothing)
    End Sub
    
    ''' <summary>
    ''' The dataset reference is stored in a one-entry array and read back by OnBeginupdateCuisines.
    ''' </summary>
    Public Overloads Sub updateCuisinesAsync(ByVal cuisinesTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal userState As Object)
        If (Me.onBeginupdateCuisinesDelegate Is Nothing) Then
            Me.onBeginupdateCuisinesDelegate = AddressOf Me.OnBeginupdateCuisines
        End If
        If (Me.onEndupdateCuisinesDelegate Is Nothing) Then
            Me.onEndupdateCuisinesDelegate = AddressOf Me.OnEndupdateCuisines
        End If
        If (Me.onupdateCuisinesCompletedDelegate Is Nothing) Then
            Me.onupdateCuisinesCompletedDelegate = AddressOf Me.OnupdateCuisinesCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginupdateCuisinesDelegate, New Object() {cuisinesTable}, Me.onEndupdateCuisinesDelegate, Me.onupdateCuisinesCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' foodTypesTable is the whole dataset type and is sent entire. The Boolean is the only
    ''' result.
    ''' </summary>
    Public Function updateFoodTypes(ByVal foodTypesTable As EntitiesLayer.RecipeHolderDatabaseDataSet) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.updateFoodTypes
        ' A failed call throws rather than returning False.
        Return MyBase.Channel.updateFoodTypes(foodTypesTable)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginupdateFoodTypes(ByVal foodTypesTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginupdateFoodTypes
        ' Begin sends the whole dataset, then the callback and state.
        Return MyBase.Channel.BeginupdateFoodTypes(foodTypesTable, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndupdateFoodTypes(ByVal result As System.IAsyncResult) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.EndupdateFoodTypes
        ' EndupdateFoodTypes returns the Boolean or throws the failure of the call.
        Return MyBase.Channel.EndupdateFoodTypes(result)
    End Function
    
    Private Function OnBeginupdateFoodTypes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The dataset is the single entry at index 0.
        Dim foodTypesTable As EntitiesLayer.RecipeHolderDatabaseDataSet = CType(inValues(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
        Return Me.BeginupdateFoodTypes(foodTypesTable, callback, asyncState)
    End Function
    
    Private Function OnEndupdateFoodTypes(ByVal result As System.IAsyncResult) As Object()
        ' Only the Boolean goes into Results.
        Dim retVal As Boolean = Me.EndupdateFoodTypes(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The updateFoodTypes args wrap the one-entry array that holds the Boolean.
    ''' </summary>
    Private Sub OnupdateFoodTypesCompleted(ByVal state As Object)
        If (Not (Me.updateFoodTypesCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent updateFoodTypesCompleted(Me, New updateFoodTypesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub updateFoodTypesAsync(ByVal foodTypesTable As EntitiesLayer.RecipeHolderDatabaseDataSet)
        Me.updateFoodTypesAsync(foodTypesTable, Nothing)
    End Sub
    
    ''' <summary>
    ''' The dataset reference is stored in a one-entry array and read back by
    ''' OnBeginupdateFoodTypes.
    ''' </summary>
    Public Overloads Sub updateFoodTypesAsync(ByVal foodTypesTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal userState As Object)
        If (Me.onBeginupdateFoodTypesDelegate Is Nothing) Then
            Me.onBeginupdateFoodTypesDelegate = AddressOf Me.OnBeginupdateFoodTypes
        End If
        If (Me.onEndupdateFoodTypesDelegate Is Nothing) Then
            Me.onEndupdateFoodTypesDelegate = AddressOf Me.OnEndupdateFoodTypes
        End If
        If (Me.onupdateFoodTypesCompletedDelegate Is Nothing) Then
            Me.onupdateFoodTypesCompletedDelegate = AddressOf Me.OnupdateFoodTypesCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginupdateFoodTypesDelegate, New Object() {foodTypesTable}, Me.onEndupdateFoodTypesDelegate, Me.onupdateFoodTypesCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' unitMeasurementsTable is the whole dataset type and is sent entire. The Boolean is the
    ''' only result.
    ''' </summary>
    Public Function updateUnitMeasurements(ByVal unitMeasurementsTable As EntitiesLayer.RecipeHolderDatabaseDataSet) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.updateUnitMeasurements
        ' A failed call throws rather than returning False.
        Return MyBase.Channel.updateUnitMeasurements(unitMeasurementsTable)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginupdateUnitMeasurements(ByVal unitMeasurementsTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements RecipeHolder.PresentationServiceReference.IUserServices.BeginupdateUnitMeasurements
        ' Begin sends the whole dataset, then the callback and state.
        Return MyBase.Channel.BeginupdateUnitMeasurements(unitMeasurementsTable, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndupdateUnitMeasurements(ByVal result As System.IAsyncResult) As Boolean Implements RecipeHolder.PresentationServiceReference.IUserServices.EndupdateUnitMeasurements
        ' EndupdateUnitMeasurements returns the Boolean or throws the failure of the call.
        Return MyBase.Channel.EndupdateUnitMeasurements(result)
    End Function
    
    Private Function OnBeginupdateUnitMeasurements(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The dataset is the single entry at index 0.
        Dim unitMeasurementsTable As EntitiesLayer.RecipeHolderDatabaseDataSet = CType(inValues(0),EntitiesLayer.RecipeHolderDatabaseDataSet)
        Return Me.BeginupdateUnitMeasurements(unitMeasurementsTable, callback, asyncState)
    End Function
    
    Private Function OnEndupdateUnitMeasurements(ByVal result As System.IAsyncResult) As Object()
        ' Only the Boolean goes into Results.
        Dim retVal As Boolean = Me.EndupdateUnitMeasurements(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' The updateUnitMeasurements args wrap the one-entry array that holds the Boolean.
    ''' </summary>
    Private Sub OnupdateUnitMeasurementsCompleted(ByVal state As Object)
        If (Not (Me.updateUnitMeasurementsCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of RecipeHolder.PresentationServiceReference.IUserServices).InvokeAsyncCompletedEventArgs)
            RaiseEvent updateUnitMeasurementsCompleted(Me, New updateUnitMeasurementsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    Public Overloads Sub updateUnitMeasurementsAsync(ByVal unitMeasurementsTable As EntitiesLayer.RecipeHolderDatabaseDataSet)
        Me.updateUnitMeasurementsAsync(unitMeasurementsTable, Nothing)
    End Sub
    
    ''' <summary>
    ''' The dataset reference is stored in a one-entry array and read back by
    ''' OnBeginupdateUnitMeasurements. As with every Async method here, the call returns at once and
    ''' the outcome is reported only through the completed event.
    ''' </summary>
    Public Overloads Sub updateUnitMeasurementsAsync(ByVal unitMeasurementsTable As EntitiesLayer.RecipeHolderDatabaseDataSet, ByVal userState As Object)
        If (Me.onBeginupdateUnitMeasurementsDelegate Is Nothing) Then
            Me.onBeginupdateUnitMeasurementsDelegate = AddressOf Me.OnBeginupdateUnitMeasurements
        End If
        If (Me.onEndupdateUnitMeasurementsDelegate Is Nothing) Then
            Me.onEndupdateUnitMeasurementsDelegate = AddressOf Me.OnEndupdateUnitMeasurements
        End If
        If (Me.onupdateUnitMeasurementsCompletedDelegate Is Nothing) Then
            Me.onupdateUnitMeasurementsCompletedDelegate = AddressOf Me.OnupdateUnitMeasurementsCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginupdateUnitMeasurementsDelegate, New Object() {unitMeasurementsTable}, Me.onEndupdateUnitMeasurementsDelegate, Me.onupdateUnitMeasurementsCompletedDelegate, userState)
    End Sub
End Class
