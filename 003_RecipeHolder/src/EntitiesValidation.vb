Namespace Global.EntitiesLayer

    ''' <summary>
    ''' Validation of the entity values before the data access layer sends them to the database.
    ''' </summary>
    Public Class EntitiesValidation

        ''' <summary>
        ''' A user name of 1 to 50 characters and a password of 1 to 32 characters, the same limits
        ''' as the presentation layer's validUserName and validPassword.
        ''' </summary>
        Public Shared Function validUser(ByVal userName As String, ByVal password As String) As Boolean
            Return (Not String.IsNullOrEmpty(userName)) AndAlso userName.Length <= 50 AndAlso _
                (Not String.IsNullOrEmpty(password)) AndAlso password.Length <= 32
        End Function

    End Class

End Namespace
