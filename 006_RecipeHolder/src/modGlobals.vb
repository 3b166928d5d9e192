''' <summary>
''' Holds session state shared across the whole application: a logged-in flag and the current
''' account ID, both plain module-level values that any code can read or overwrite. ApplicationForms
''' keeps one cached instance of each of four forms. Each accessor builds its form on first use.
''' Each Close method clears that cache so the next accessor call creates a new form.
''' </summary>
Module modGlobals

    ''' <summary>
    ''' False until some caller sets IsLoggedIn, since Boolean fields default to False.
    ''' </summary>
    Private _isLoggedIn As Boolean
    Public Property IsLoggedIn() As Boolean
        Get
            Return _isLoggedIn
        End Get
        Set(ByVal value As Boolean)
            _isLoggedIn = value
        End Set
    End Property

    ''' <summary>
    ''' Stays 0 until assigned, so an unset ID cannot be told apart from an account ID of 0.
    ''' </summary>
    Private _accountID As Integer
    Public Property CurrentAccountID() As Integer
        Get
            Return _accountID
        End Get
        Set(ByVal value As Integer)
            _accountID = value
        End Set
    End Property


    Public Class ApplicationForms

        ''' <summary>
        ''' Each shared field caches one form for all callers; Nothing means the next accessor call
        ''' constructs a new instance.
        ''' </summary>
        Private Shared _loginForm As frmLogin = Nothing
        Private Shared _profileOverview As frmProfileOverview
        Private Shared _createAccount As frmCreateAccount
        Private Shared _recipeOverview As frmRecipeOverview

        ''' <summary>
        ''' Only drops the cached reference; the form object is not closed or disposed here, so an
        ''' open window remains while the next LoginForm call returns a different instance.
        ''' </summary>
        Public Shared Sub CloseLoginForm()
            If _loginForm IsNot Nothing Then
                _loginForm = Nothing
            End If
        End Sub

        ''' <summary>
        ''' The first call, or the first after CloseLoginForm, creates frmLogin; later calls return
        ''' that same object, so its state carries over between uses.
        ''' </summary>
        Public Shared Function LoginForm() As frmLogin
            If _loginForm Is Nothing Then
                _loginForm = New frmLogin
            End If

            Return _loginForm
        End Function

        Public Shared Sub CloseProfileOverviewForm()
            If _profileOverview IsNot Nothing Then
                _profileOverview = Nothing
            End If
        End Sub
        Public Shared Function ProfileOverviewForm() As frmProfileOverview
            If _profileOverview Is Nothing Then
                _profileOverview = New frmProfileOverview
            End If

            Return _profileOverview
        End Function

        ''' <summary>
        ''' Same pattern as CloseLoginForm: clears the cache without touching the form itself.
        ''' </summary>
        Public Shared Sub CloseCreateAccountForm()
            If _createAccount IsNot Nothing Then
                _createAccount = Nothing
            End If
        End Sub
        Public Shared Function CreateAccountForm() As frmCreateAccount
            If _createAccount Is Nothing Then
                _createAccount = New frmCreateAccount
            End If
            Return _createAccount
        End Function

        Public Shared Sub CloseRecipeOverviewForm()
            If _recipeOverview IsNot Nothing Then
                _recipeOverview = Nothing
            End If
        End Sub
        ''' <summary>
        ''' Creates frmRecipeOverview lazily and reuses it until CloseRecipeOverviewForm resets the
        ''' field.
        ''' </summary>
        Public Shared Function RecipeOverviewForm() As frmRecipeOverview
            If _recipeOverview Is Nothing Then
                _recipeOverview = New frmRecipeOverview
            End If
            Return _recipeOverview
        End Function

    End Class
End Module
