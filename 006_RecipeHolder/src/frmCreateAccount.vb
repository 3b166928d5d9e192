''' <summary>
''' Collects a new account's name and optional protected login details, then saves the account
''' through the service client. Each Validating handler sets the shared errors flag when its field
''' fails. The create button clears that flag and runs ValidateChildren, and it saves only if no
''' handler raised the flag. On success the form records the login state in modGlobals, passes the
''' id back to the client, raises UpdateStatus and closes.
''' </summary>
Public Class frmCreateAccount
    
    ''' <summary>
    ''' Only the Validating handlers set this to True, and only the create button resets it, so it
    ''' reflects the latest validation pass alone.
    ''' </summary>
    Dim errors As Boolean = False  'flag to indicate error condition
    ''' <summary>
    ''' One client instance lives as long as the form and serves both saveAccount and setAccountID.
    ''' </summary>
    Dim recipeService As New PresentationServiceReference.UserServicesClient

    ''' <summary>
    ''' Carries "Account Created" or "Account Error" to whatever handles the event.
    ''' </summary>
    Public Event UpdateStatus(ByVal statusString As String)

    Private Sub frmCreateAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub cbProtect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbProtect.CheckedChanged
        If cbProtect.Checked Then
            ' enable password protection fields
            txtUserName.Enabled = True
            txtPassword.Enabled = True
            lblUserName.Enabled = True
            lblPassword.Enabled = True
            lblEMail.Enabled = True
            txtEMail.Enabled = True
        Else
            ' reset password fields if were changed from checked to unchecked
            txtUserName.Enabled = False
            txtPassword.Enabled = False
            lblUserName.Enabled = False
            lblPassword.Enabled = False
            lblEMail.Enabled = False
            txtEMail.Enabled = False
            ' The user name and password validators skip their checks while the box is unchecked,
            ' so any error icons they left would otherwise stay visible.
            ErrorProvider1.SetError(txtUserName, "")
            ErrorProvider1.SetError(txtPassword, "")
        End If
    End Sub

    Private Sub btnCreateAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateAccount.Click
        Try
            Dim accountid As Integer

            ' Every field is checked again here, so one valid field can't clear another's error.
            errors = False
            ' The return value is ignored; the outcome is read from the errors flag that the
            ' handlers set.
            Me.ValidateChildren()
            If errors = False Then 'no errors, i.e. all fields are filled out correctly
                accountid = recipeService.saveAccount(txtFirstName.Text, txtLastName.Text, txtUserName.Text, txtPassword.Text, txtEMail.Text, cbProtect.Checked)

                ' Any non-negative id counts as saved, including 0; a negative id is treated as a
                ' failed save.
                If accountid >= 0 Then
                    'add account id to global variables so that it can be referenced elsewhere
                    'this can then be used to apply other functions
                    modGlobals.IsLoggedIn = True
                    modGlobals.CurrentAccountID = accountid

                    recipeService.setAccountID(accountid)
                    RaiseEvent UpdateStatus("Account Created")
                    MessageBox.Show("Account Created.")
                    Me.Close()
                Else
                    RaiseEvent UpdateStatus("Account Error")
                    MessageBox.Show("Account was not saved, there are errors", "Error in saving account", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                RaiseEvent UpdateStatus("Account Error")
                MessageBox.Show("Account was not saved, there are errors", "Error in saving account", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As ServiceModel.FaultException
            MessageBox.Show(ex.Message)
        Catch ex As ServiceModel.CommunicationException
            MessageBox.Show(ex.Message)
        Catch sqex As SqlClient.SqlException
            MessageBox.Show(sqex.Message)
        Catch exc As Exception
            MessageBox.Show(exc.Message)
        End Try
    End Sub

    Private Sub txtFirstName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFirstName.Validating
        ' An empty name or one over 50 characters fails; a 51-character name sets the error, while
        ' 50 passes.
        If txtFirstName.Text = "" Or txtFirstName.Text.Length > 50 Then
            ErrorProvider1.SetError(txtFirstName, "First name field is required and must be less than 50 characters.")
            errors = True
        Else
            ErrorProvider1.SetError(txtFirstName, "")
        End If
    End Sub

    Private Sub txtLastName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtLastName.Validating
        If txtLastName.Text = "" Or txtLastName.Text.Length > 50 Then
            ErrorProvider1.SetError(txtLastName, "Last name field is required and must be less than 50 characters.")
            errors = True
        Else
            ErrorProvider1.SetError(txtLastName, "")
        End If
    End Sub

    Private Sub txtUserName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtUserName.Validating
        ' When unchecked, this neither sets nor clears an error; the checkbox handler clears the
        ' icons instead.
        If cbProtect.Checked Then 'only validate if cbProtect is checked
            If txtUserName.Text = "" Or txtUserName.Text.Length > 50 Then
                ErrorProvider1.SetError(txtUserName, "User name field is required when Protect Account checkbox is checked and must be less than 50 characters.")
                errors = True
            Else
                ErrorProvider1.SetError(txtUserName, "")
            End If
        End If
    End Sub

    Private Sub txtPassword_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtPassword.Validating
        If cbProtect.Checked Then 'only validate if cbProtect is checked
            ' Same rule as the user name, but with a 32-character limit: 33 characters fail and 32
            ' pass.
            If txtPassword.Text = "" Or txtPassword.Text.Length > 32 Then
                ErrorProvider1.SetError(txtPassword, "Password field is required when Protect Account checkbox is checked and must be less than 32 characters.")
                errors = True
            Else
                ErrorProvider1.SetError(txtPassword, "")
            End If
        End If
    End Sub

    Private Sub btnExitForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitForm.Click
        ' Closes without validating or saving, and raises no UpdateStatus.
        Me.Close()
    End Sub
End Class
