Public Class frmLogin

    Dim recipeService As New PresentationServiceReference.UserServicesClient

    ''' <summary>
    ''' Raised when the user asks for the profile list instead; frmStartupOverview opens it.
    ''' </summary>
    Public Event ChoseProfileButton(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' Raised when the user asks for a new account instead; frmStartupOverview opens it.
    ''' </summary>
    Public Event ChoseCreateAccount(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' Attached at construction, so it runs before the handler frmStartupOverview adds to
    ''' btnOK.Click, which needs modGlobals.IsLoggedIn already set.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            If recipeService.authenticateUser(txtUserName.Text, txtPassword.Text) Then
                'the service recorded the account id of the user it found
                modGlobals.IsLoggedIn = True
                modGlobals.CurrentAccountID = recipeService.getAccountId()
                Me.Close()
            Else
                MessageBox.Show("User name or password is not correct.", "Log In", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As ServiceModel.FaultException
            MessageBox.Show(ex.Message)
        Catch ex As ServiceModel.CommunicationException
            MessageBox.Show(ex.Message)
        Catch exc As Exception
            MessageBox.Show(exc.Message)
        End Try
    End Sub

    Private Sub btnProfiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProfiles.Click
        RaiseEvent ChoseProfileButton(Me, e)
    End Sub

    Private Sub btnCreateAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateAccount.Click
        RaiseEvent ChoseCreateAccount(Me, e)
    End Sub

End Class
