''' <summary>
''' Loads the signed-in account through the user service into the form's fields. When Save is
''' clicked, each field's Validating handler checks it, and the values go to the service's
''' updateAccount. The Validating handlers share the form-level errors flag: Save clears it,
''' ValidateChildren runs the handlers, and any failing field sets it to True, so updateAccount is
''' called only when no handler raised it. The result is reported twice, through the UpdateStatus
''' event for the parent window and through a message box. The form closes itself only after a
''' successful update.
''' </summary>
Public Class frmEditAccount

    ''' <summary>
    ''' Only the Validating handlers set this, and btnSaveAccount_Click resets it just before its
    ''' own validation pass. Because of that, an error left over from focus leaving a box earlier
    ''' cannot block a later save on its own.
    ''' </summary>
    Dim errors As Boolean = False  'flag to indicate error condition
    ''' <summary>
    ''' Each form instance has its own proxy, and every service call in the form goes through it. A
    ''' fault or communication failure from it is shown as a message and nothing more.
    ''' </summary>
    Dim recipeService As New PresentationServiceReference.UserServicesClient

    ''' <summary>
    ''' This is raised with "Account Updated" or "Account Error".
    ''' </summary>
    Public Event UpdateStatus(ByVal statusString As String)

    ''' <summary>
    ''' Fills the fields with the signed-in account. The password is stored hashed, so it is
    ''' typed again before a protected account is saved.
    ''' </summary>
    Private Sub frmEditAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim accounts As EntitiesLayer.RecipeHolderDatabaseDataSet.AccountsDataTable
            ' Only the current account id is passed with a real value; the other search arguments
            ' are left empty or Nothing.
            accounts = recipeService.searchAccountProfile(modGlobals.CurrentAccountID, "", "", "", Nothing, Nothing)

            ' With no matching row, the fields keep whatever they held at design time and no error
            ' is shown.
            If accounts.Rows.Count > 0 Then
                With accounts(0)
                    txtFirstName.Text = .FirstName
                    txtLastName.Text = .LastName
                    ' These two columns are read only after their null checks, because reading a
                    ' null column through a typed DataSet row throws. FirstName and LastName are
                    ' read directly.
                    If Not .IsUserNameNull Then txtUserName.Text = .UserName
                    If Not .IsEMailNull Then txtEMail.Text = .EMail
                    ' Setting Checked to a value different from the current one raises
                    ' cbProtect_CheckedChanged. That handler enables or disables the user name,
                    ' password and e-mail fields to match the stored flag.
                    cbProtect.Checked = .isProtected
                End With
            End If

        Catch ex As ServiceModel.FaultException
            MessageBox.Show(ex.Message)
        Catch ex As ServiceModel.CommunicationException
            MessageBox.Show(ex.Message)
        Catch exc As Exception
            MessageBox.Show(exc.Message)
        End Try
    End Sub

    Private Sub cbProtect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbProtect.CheckedChanged
        ' the password protection fields are used only for a protected account
        txtUserName.Enabled = cbProtect.Checked
        txtPassword.Enabled = cbProtect.Checked
        lblUserName.Enabled = cbProtect.Checked
        lblPassword.Enabled = cbProtect.Checked
        lblEMail.Enabled = cbProtect.Checked
        txtEMail.Enabled = cbProtect.Checked
    End Sub

    Private Sub btnSaveAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAccount.Click
        Try
            ' Every field is checked here, so one valid field can't clear another's error.
            errors = False
            ' ValidateChildren raises Validating on the form's child controls, so fields the user
            ' never entered are checked as well. The user name and password handlers do nothing
            ' unless cbProtect is checked.
            Me.ValidateChildren()
            ' AndAlso stops before updateAccount when a field failed. If the service returns
            ' False, the code takes the same error branch as a validation failure. The password
            ' goes to the service exactly as typed.
            If errors = False AndAlso recipeService.updateAccount(txtFirstName.Text, txtLastName.Text, txtUserName.Text, txtPassword.Text, cbProtect.Checked, txtEMail.Text, modGlobals.CurrentAccountID) Then
                ' The status is raised before the message box, so the parent's status text is
                ' already updated while the box waits for the user.
                RaiseEvent UpdateStatus("Account Updated")
                MessageBox.Show("Account Updated.")
                Me.Close()
            Else
                RaiseEvent UpdateStatus("Account Error")
                MessageBox.Show("Account was not saved, there are errors", "Error in saving account", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As ServiceModel.FaultException
            MessageBox.Show(ex.Message)
        Catch ex As ServiceModel.CommunicationException
            MessageBox.Show(ex.Message)
        Catch exc As Exception
            MessageBox.Show(exc.Message)
        End Try
    End Sub

    Private Sub txtFirstName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFirstName.Validating
        ' A TextBox's Text is never Nothing, so both comparisons are safe even with Or evaluating
        ' both sides. An empty name or one of 51 characters is flagged; exactly 50 passes.
        If txtFirstName.Text = "" Or txtFirstName.Text.Length > 50 Then
            ErrorProvider1.SetError(txtFirstName, "First name field is required and must be less than 50 characters.")
            errors = True
        Else
            ' An empty message clears the error icon left by an earlier failed check.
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
        ' While protection is off, this field is not examined at all and cannot hold back the
        ' save, whatever it contains.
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
            ' The limit here is 32 rather than 50: a 33-character password is flagged, and 32
            ' characters pass.
            If txtPassword.Text = "" Or txtPassword.Text.Length > 32 Then
                ErrorProvider1.SetError(txtPassword, "Password field is required when Protect Account checkbox is checked and must be less than 32 characters.")
                errors = True
            Else
                ErrorProvider1.SetError(txtPassword, "")
            End If
        End If
    End Sub

    Private Sub btnExitForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitForm.Click
        Me.Close()
    End Sub
End Class
