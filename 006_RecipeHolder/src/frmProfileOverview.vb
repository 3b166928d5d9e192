Imports EntitiesLayer

''' <summary>
''' Lists account profiles and signs in the chosen one. A protected profile is checked with its
''' password through the service; an unprotected one is taken straight from its row. On success the
''' account is stored in modGlobals and LoggedIn is raised.
''' </summary>
Public Class frmProfileOverview

    Dim recipeService As New PresentationServiceReference.UserServicesClient

    ''' <summary>
    ''' Raised after modGlobals holds the signed-in account; frmStartupOverview then opens Search
    ''' Recipe.
    ''' </summary>
    Public Event LoggedIn(ByVal sender As Object, ByVal e As EventArgs)

    Private Sub frmProfileOverview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' AutoGenerateColumns is turned off before DataSource is set, so the grid shows only
            ' its designer columns and no column for every field of the accounts table.
            dgvProfiles.AutoGenerateColumns = False
            dgvProfiles.DataSource = recipeService.getAccountProfiles(True)
        Catch ex As ServiceModel.FaultException
            MessageBox.Show(ex.Message)
        Catch ex As ServiceModel.CommunicationException
            MessageBox.Show(ex.Message)
        Catch exc As Exception
            MessageBox.Show(exc.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only a protected profile asks for its password.
    ''' </summary>
    Private Sub dgvProfiles_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvProfiles.SelectionChanged
        Dim profile As RecipeHolderDatabaseDataSet.AccountsRow = selectedProfile()
        ' With no current row, profile is Nothing and AndAlso never reads isProtected, so the
        ' password box stays disabled.
        txtPassword.Enabled = profile IsNot Nothing AndAlso profile.isProtected
        lblPassword.Enabled = txtPassword.Enabled
    End Sub

    Private Sub btnLogIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogIn.Click
        Dim profile As RecipeHolderDatabaseDataSet.AccountsRow = selectedProfile()
        Dim accountId As Integer

        If profile Is Nothing Then
            Exit Sub
        End If

        Try
            If profile.isProtected Then
                ' The service matches the row's user name against the typed password. After a
                ' successful check, getAccountId returns the id the service recorded for that
                ' user.
                If recipeService.authenticateUser(profile.UserName, txtPassword.Text) Then
                    accountId = recipeService.getAccountId()
                Else
                    MessageBox.Show("Password is not correct.", "Profile Log In", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            Else
                ' An unprotected profile needs no check. Its id comes from the selected row, and
                ' setAccountID gives the service the same id that a successful authenticateUser
                ' would have recorded.
                accountId = profile.AccountID
                recipeService.setAccountID(accountId)
            End If

            ' The globals are set before LoggedIn is raised, because the handler that opens Search
            ' Recipe depends on the signed-in account already being stored.
            modGlobals.IsLoggedIn = True
            modGlobals.CurrentAccountID = accountId
            RaiseEvent LoggedIn(Me, e)
            ' On a wrong password the code exits earlier, so the form stays open for another
            ' attempt.
            Me.Close()

        Catch ex As ServiceModel.FaultException
            MessageBox.Show(ex.Message)
        Catch ex As ServiceModel.CommunicationException
            MessageBox.Show(ex.Message)
        Catch exc As Exception
            MessageBox.Show(exc.Message)
        End Try
    End Sub

    Private Function selectedProfile() As RecipeHolderDatabaseDataSet.AccountsRow
        ' CurrentRow is Nothing when the grid is empty. DataBoundItem is Nothing for a row not
        ' bound to a data item. In both cases no profile is returned.
        If dgvProfiles.CurrentRow Is Nothing OrElse dgvProfiles.CurrentRow.DataBoundItem Is Nothing Then
            Return Nothing
        End If
        ' The grid's source is a DataTable, so each bound item is a DataRowView, and its Row is
        ' cast to the typed AccountsRow.
        Return CType(CType(dgvProfiles.CurrentRow.DataBoundItem, DataRowView).Row, RecipeHolderDatabaseDataSet.AccountsRow)
    End Function

    Private Sub btnExitForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitForm.Click
        Me.Close()
    End Sub
End Class
