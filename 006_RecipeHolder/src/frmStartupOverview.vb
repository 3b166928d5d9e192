' An MDI parent window whose menu items each open a child form and whose menu enablement tracks
' the logged-in state kept in modGlobals.IsLoggedIn. The login, profile and create-account forms
' route their completion to mnuSearchRecipe_Click. That handler unlocks the recipe menus and opens
' the recipe overview only if modGlobals.IsLoggedIn is already true when it runs. Child forms that
' raise UpdateStatus write into the status bar. Logging off resets the flag and menus, sets
' CurrentAccountID back to -1 and closes every child.
Option Explicit On

Imports RecipeHolder.PresentationServiceReference

Public Class frmStartupOverview

    ''' <summary>
    ''' Each field holds only the most recently opened instance of its form, because every menu
    ''' click assigns a new one; events are attached with AddHandler rather than Handles clauses.
    ''' </summary>
    Private WithEvents loginForm As frmLogin
    Private WithEvents recipeOverviewForm As frmRecipeOverview
    Private WithEvents profileLogin As frmProfileOverview
    Private WithEvents newAccount As frmCreateAccount
    Private WithEvents editAccount As frmEditAccount
    Private WithEvents newRecipe As frmAddRecipe
    Private WithEvents editRecipe As frmEditRecipe
    Private WithEvents splash As RecipeSplashScreen
    Private WithEvents ingredientType As frmAddIngredientTypes
    Private WithEvents recipeViewer As frmRecipeViewer
    Dim recipeService As UserServicesClient


    Private Sub StartupOverview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Starts in the logged-out state with CurrentAccountID -1 as "no account". mnuProfileLogIn
        ' and mnuNewAccount are left as designed, so those are the ways in.
        modGlobals.IsLoggedIn = False
        mnuLogOff.Enabled = False
        mnuEditAccount.Enabled = False
        mnuEditRecipe.Enabled = False
        mnuNewRecipe.Enabled = False
        mnuEditRecipe.Enabled = False
        mnuSearchRecipe.Enabled = False
        mnuRecipeViewer.Enabled = False
        mnuNewIngredientTypes.Enabled = False
        CurrentAccountID = -1

        ' Raises the number of concurrent HTTP connections the framework allows per endpoint,
        ' which otherwise limits parallel service calls.
        System.Net.ServicePointManager.DefaultConnectionLimit = 200
        ' Under Mono the web requests behind a service call complete through the thread's
        ' SynchronizationContext; the window's thread waits in that call, so it is left without one.
        WindowsFormsSynchronizationContext.AutoInstall = False
        System.Threading.SynchronizationContext.SetSynchronizationContext(Nothing)

        ' mnuLogIn starts disabled even though its handler exists, so the profile or new-account
        ' menus must be used to sign in.
        mnuLogIn.Enabled = False

    End Sub

    Private Sub mnuNewAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNewAccount.Click
        newAccount = New frmCreateAccount
        newAccount.MdiParent = Me
        ' Pressing the form's create button also runs the search handler, which does nothing
        ' unless the account creation has already set modGlobals.IsLoggedIn.
        AddHandler newAccount.btnCreateAccount.Click, AddressOf mnuSearchRecipe_Click
        AddHandler newAccount.UpdateStatus, AddressOf UpdateStatus
        newAccount.Show()
    End Sub

    Private Sub mnuEditAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditAccount.Click
        editAccount = New frmEditAccount
        editAccount.MdiParent = Me
        AddHandler editAccount.UpdateStatus, AddressOf UpdateStatus
        editAccount.Show()
    End Sub

    Private Sub mnuProfileLogIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProfileLogIn.Click
        ' Closes an open login form first so the two sign-in windows are not shown together.
        If Not loginForm Is Nothing Then
            loginForm.Close()
        End If
        profileLogin = New frmProfileOverview
        profileLogin.MdiParent = Me
        ' The LoggedIn event must carry a sender and EventArgs pair for this handler to bind.
        AddHandler profileLogin.LoggedIn, AddressOf mnuSearchRecipe_Click
        profileLogin.Show()
    End Sub

    Private Sub mnuLogIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLogIn.Click
        If Not profileLogin Is Nothing Then
            profileLogin.Close()
        End If
        loginForm = New frmLogin
        loginForm.MdiParent = Me
        AddHandler loginForm.btnOK.Click, AddressOf mnuSearchRecipe_Click
        ' The login form can hand off to the profile or create-account flow, which reuse the same
        ' menu handlers.
        AddHandler loginForm.ChoseProfileButton, AddressOf mnuProfileLogIn_Click
        AddHandler loginForm.ChoseCreateAccount, AddressOf mnuNewAccount_Click
        loginForm.Show()
    End Sub

    Private Sub mnuLogOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLogOff.Click
        ' LogOff clears the flag and menus before the children close, so nothing reopens with the
        ' old state.
        LogOff()
        CurrentAccountID = -1
        CloseMdiChidren()
        toolStripStatus.Text = "Logged Off"
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        ' Children are closed explicitly before the parent window itself.
        CloseMdiChidren()
        Me.Close()
    End Sub


    Private Sub mnuNewRecipe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNewRecipe.Click
        newRecipe = New frmAddRecipe
        AddHandler newRecipe.UpdateStatus, AddressOf UpdateStatus
        newRecipe.MdiParent = Me
        newRecipe.Show()
    End Sub

    Private Sub mnuEditRecipe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditRecipe.Click
        editRecipe = New frmEditRecipe
        editRecipe.MdiParent = Me
        editRecipe.Show()
    End Sub

    Private Sub mnuSearchRecipe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSearchRecipe.Click
        ' Guard shared by every sign-in path; if the flag is false the call is a no-op.
        If modGlobals.IsLoggedIn Then
            IsLoggedIn()
            ' Fixed text; the actual username is not inserted.
            toolStripStatus.Text = "Currently logged In by username"
            recipeOverviewForm = New frmRecipeOverview
            recipeOverviewForm.MdiParent = Me
            recipeOverviewForm.Show()
        End If

    End Sub

    Private Sub mnuRecipeViewer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRecipeViewer.Click
        recipeViewer = New frmRecipeViewer
        recipeViewer.MdiParent = Me
        recipeViewer.Show()
    End Sub

    Private Sub mnuNewIngredientTypes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNewIngredientTypes.Click
        ingredientType = New frmAddIngredientTypes
        ingredientType.MdiParent = Me
        ingredientType.Show()
    End Sub

    Private Sub mnuProgramInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProgramInfo.Click
        splash = New RecipeSplashScreen
        splash.MdiParent = Me
        splash.Show()
    End Sub

#Region "LogIn - LogOff Procedures"

    ''' <summary>
    ''' Unlocks the logged-in menus and disables both sign-in entries to block a second login;
    ''' mnuEditRecipe and mnuRecipeViewer stay disabled.
    ''' </summary>
    Private Sub IsLoggedIn()
        modGlobals.IsLoggedIn = True
        mnuLogOff.Enabled = True
        mnuNewRecipe.Enabled = True
        mnuSearchRecipe.Enabled = True
        mnuNewIngredientTypes.Enabled = True
        mnuEditAccount.Enabled = True
        mnuProfileLogIn.Enabled = False
        mnuLogIn.Enabled = False

    End Sub

    ''' <summary>
    ''' Mirrors the load-time state, but re-enables mnuProfileLogIn so a user can sign in again.
    ''' </summary>
    Private Sub LogOff()
        modGlobals.IsLoggedIn = False
        mnuLogIn.Enabled = False
        mnuLogOff.Enabled = False
        mnuEditRecipe.Enabled = False
        mnuNewRecipe.Enabled = False
        mnuEditRecipe.Enabled = False
        mnuSearchRecipe.Enabled = False
        mnuRecipeViewer.Enabled = False
        mnuNewIngredientTypes.Enabled = False
        mnuEditAccount.Enabled = False
        mnuProfileLogIn.Enabled = True
    End Sub

#End Region

    Private Sub CloseMdiChidren()
        ' MdiChildren returns an array copy, so closing forms inside the loop does not disturb the
        ' iteration.
        For Each child As Form In Me.MdiChildren
            child.Close()
        Next
    End Sub

    ''' <summary>
    ''' Public and taking one string so it can be attached to the UpdateStatus event of the account
    ''' and recipe forms.
    ''' </summary>
    Public Sub UpdateStatus(ByVal statusString As String)
        toolStripStatus.Text = statusString
    End Sub
End Class
