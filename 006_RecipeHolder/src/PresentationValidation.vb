Imports System.Text.RegularExpressions

''' <summary>
''' The PresentationValidationComponent class will be used within
'''  the presentation layer to validate what the user has enter
'''  and notifies them if invalid information is used.
''' </summary>
Public Class PresentationValidation

    ' field semi-property that allows components to see the
    '  state of the validation class to properly display
    '  errors to the user.
    Private _validateAddRecipeForm As New ValidateAddRecipeForm

    ' property for _validateAddRecipeForm.
    Public Property ValidateAddRecipeFormInstance() As ValidateAddRecipeForm
        Get
            ' Callers read the error state from this instance after a validateRecipeData call, so
            ' they must keep using the same object.
            Return _validateAddRecipeForm
        End Get
        Set(ByVal value As ValidateAddRecipeForm)
            ' Replacing the instance leaves any reference to the old one out of date, and later
            ' errors will not show through it.
            _validateAddRecipeForm = value
        End Set
    End Property

    ''' <summary>
    ''' Verifies if a string is a valid email address.  Email Address is considered
    '''   valid if it contains 1 "@", at least 1 "." after the "@", at least 2 characters
    '''   after the last "." and it conforms to RFC822.
    ''' </summary>
    ''' <param name="emailAddress">string representation of an email address</param>
    ''' <returns>Boolean value</returns>
    ''' <remarks>true - variable has a valid email address
    '''          false - variable does not have valid email address</remarks>
    Public Shared Function validEMailAddress(ByVal emailAddress As String) As Boolean
        ' Regex.IsMatch throws ArgumentNullException when emailAddress is Nothing, so a null
        ' address raises an exception rather than returning False.
        If System.Text.RegularExpressions.Regex.IsMatch(emailAddress, _
            "^([a-zA-Z0-9_\-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([a-zA-Z0-9\-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$") = True Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Verifies if a string is a valid user name. 1 to 50 characters, no other special
    '''  requirements.
    ''' </summary>
    ''' <param name="userName">string representation of user name</param>
    ''' <returns>Boolean value</returns>
    ''' <remarks>true - variable has a valid user name
    '''          false - variable does not have valid user name</remarks>
    Public Shared Function validUserName(ByVal userName As String) As Boolean
        ' Nothing and "" both fail here. A 50 character name passes and a 51 character name fails.
        If (Not String.IsNullOrEmpty(userName)) AndAlso _
            userName.Length >= 1 AndAlso userName.Length <= 50 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Verifies if a string is a valid password. 1 to 32 characters, no other special
    '''  requirements.
    ''' </summary>
    ''' <param name="password">string representation of a password</param>
    ''' <returns>Boolean value</returns>
    ''' <remarks>true - variable has a valid password
    '''          false - variable does not have valid password</remarks>
    Public Shared Function validPassword(ByVal password As String) As Boolean
        ' Nothing and "" both fail here. A 32 character password passes and a 33 character
        ' password fails.
        If (Not String.IsNullOrEmpty(password)) AndAlso _
            password.Length >= 1 AndAlso password.Length <= 32 Then
            Return True
        Else
            Return False
        End If
    End Function

    '''<summary>
    ''' Class to contain validation methods specifically for adding recipes
    '''  and updating recipes.
    '''</summary>
    Public Class ValidateAddRecipeForm

        ''' <summary>
        ''' enumeration to indicate what kind of error has
        '''  occured.
        ''' </summary>
        Public Enum ErrorTypes
            ''' <summary>
            ''' Type is the first member, so it holds 0 and is the default of any unset ErrorTypes
            ''' value. That is why the constructor sets NoErrors explicitly.
            ''' </summary>
            Type
            Bounds
            FilePathError
            NoErrors
            Null
            WroungFieldName
        End Enum

        ''' <summary>
        ''' enumeration to indicate what field caused the error. This
        '''  is important because the control type needs to know
        '''  if an error has occured.
        '''</summary>
        Public Enum FieldNames
            ''' <summary>
            ''' RecipeName is the default of an unset FieldNames value, so the constructor sets None
            ''' explicitly.
            ''' </summary>
            RecipeName
            RecipePreparation
            RecipeDirections
            RecipeCookTime
            RecipePhoto
            RecipeTemperature
            None
            NutritionCalories
            NutritionCaloriesFromFat
            NutritionTotalFat
            NutritionSaturatedFat
            NutritionTransFat
            NutritionCholesteral
            NutritionSodium
            NutritionTotalCarbohydrates
            NutritionDietaryFiber
            NutritionSugar
            NutritionProtein
            NutritionVitaminA
            NutritionVitaminC
            NutritionCalcium
            NutritionIron
            RecipeIngredientAmount
            IngredientsName
            FoodTypesName
            CourseTypesName
            CuisineTypesName
            UnitMeasurementsName
        End Enum

        ' field to hold the current state of an error.  Default value
        '  is NoErrors. Control type will check the state of this
        '  variable to determine how to represent the issue.
        Private _errorType As ErrorTypes

        ' field that holds the current field that has an in error state.
        '  If this field is equal to None then the form should stop checking
        '  field data and complete the validation.
        Private _errorField As FieldNames

        ' Allows control to pass an error message back to the user.  By default
        '  there are no error messages.
        Private _errorMessage As String

        ''' <summary>
        ''' switches the current state of the form
        ''' </summary>
        Public Property CurrentErrorType() As ErrorTypes
            Get
                Return _errorType
            End Get
            Set(ByVal value As ErrorTypes)
                _errorType = value
            End Set
        End Property

        ''' <summary>
        ''' switches the group of fields that should be validated.
        ''' </summary>
        Public Property CurrentErrorField() As FieldNames
            Get
                Return _errorField
            End Get
            Set(ByVal value As FieldNames)
                _errorField = value
            End Set
        End Property

        ''' <summary>
        ''' Will assign an error message to the field that has an error.
        ''' </summary>
        Public Property CurrentErrorMessage() As String
            Get
                Return _errorMessage
            End Get
            Set(ByVal value As String)
                _errorMessage = value
            End Set
        End Property

        ''' <summary>
        ''' sets the initial values of each field in the error class.
        ''' </summary>
        Public Sub New()
            ' set the current state to default as no error occured.
            CurrentErrorType = ErrorTypes.NoErrors

            ' Set current error field to none because no error has occured yet.
            CurrentErrorField = FieldNames.None

            ' set an empty string as the error message by default.
            CurrentErrorMessage = ""

        End Sub

        ''' <summary>
        ''' This function detects what keydown has been press and
        '''  determines if the key corresponds to a numeric key.  Also,
        '''  controls that only one "/" is in text box.
        ''' </summary>
        ''' <param name="sender">How the function will be identified</param>
        ''' <param name="e">the event args passed through binding to the control</param>
        Public Sub validateIngredientAmount(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
            ' The handler only works on a TextBox. Any other sender makes the cast throw.
            Dim controlText As TextBox = CType(sender, TextBox)

            ' Keys outside this set are swallowed by setting Handled. Text that arrives by paste
            ' raises no KeyPress and is not checked here.
            If (e.KeyChar >= "0" And e.KeyChar <= "9") _
                Or (e.KeyChar = Microsoft.VisualBasic.vbBack) _
                Or e.KeyChar = "/" Then
                ' A second "/" is swallowed when the box already contains one. For example, after
                ' typing "1/2", pressing "/" again adds nothing.
                If e.KeyChar = "/" And controlText.Text.Contains("/") Then
                    controlText.Text.Replace("/", "")
                    e.Handled = True
                End If
            Else
                e.Handled = True
            End If
        End Sub

        ''' <summary>
        ''' This function detects what keydown has been press and
        '''  determines if the key corresponds to a numeric key.
        ''' </summary>
        ''' <param name="sender">How the function will be identified</param>
        ''' <param name="e">the event args passed through binding to the control</param>
        Public Sub textboxOnlyDigits(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
            Dim controlText As TextBox = CType(sender, TextBox)

            ' Only digits and backspace get through, so "." and "-" cannot be typed. Decimals and
            ' negative numbers are blocked at the keyboard.
            If (e.KeyChar >= "0" And e.KeyChar <= "9") Or e.KeyChar = vbBack Then
            Else ' there is a invalid digit in the key press
                e.Handled = True
            End If
        End Sub

        ''' <summary>
        ''' The validateFormData method takes in what textbox field it is checking and
        '''  performs differerent validations to make sure that it fits within its constraints.
        ''' </summary>
        ''' <param name="fieldName">An enumeration of all the fields that can be checked in the add recipe form</param>
        ''' <param name="valueToCheck">A string property that holds the information within the textbox</param>
        ''' <param name="isRequired">A boolean value that determines if the textbox value must be filled in</param>
        ''' <returns>Boolean value
        '''   True - Value is valid
        '''   False - Value is invalid</returns>
        Public Function validateRecipeData(ByVal fieldName As FieldNames, ByVal valueToCheck As String, Optional ByVal isRequired As Boolean = True) As Boolean
            ' TryParse needs this as its output slot. The range checks below convert the string
            ' again rather than reading this value.
            Dim tempIntCheck As Integer = 0

            ' set the current error field to the field being checked
            _errorField = fieldName

            ' need to set the current error type back to default
            _errorType = ErrorTypes.NoErrors

            ' check to see if required fields are field.
            If isRequired Then
                ' When isRequired is False, an empty value skips this check and goes on to the
                ' field rules. Some of those rules still reject it: Directions fails with Bounds,
                ' and the numeric fields fail with Type.
                If String.IsNullOrEmpty(valueToCheck) Then
                    ' create error here
                    _errorType = ErrorTypes.Null
                    Return False
                End If
            End If

            ' verify that all fields are within their maximums and minimums.
            If fieldName = fieldName.RecipeDirections Then
                ' An empty optional value still fails here because the minimum length is 1. Both 1
                ' and 3000 characters pass.
                If ((valueToCheck.Length >= 1 AndAlso valueToCheck.Length <= 3000)) Then
                    Return True
                Else
                    ' create error here
                    _errorType = ErrorTypes.Bounds
                    Return False
                End If
            ElseIf fieldName = fieldName.RecipeName _
                Or fieldName = fieldName.IngredientsName Or fieldName = fieldName.FoodTypesName _
                Or fieldName = fieldName.CourseTypesName Or fieldName = fieldName.CuisineTypesName _
                Or fieldName = fieldName.UnitMeasurementsName Then
                ' All six name fields share the 1-50 character limit.
                If ((valueToCheck.Length >= 1 AndAlso valueToCheck.Length <= 50)) Then
                    Return True
                Else
                    ' create error here
                    _errorType = ErrorTypes.Bounds
                    Return False
                End If
            ElseIf fieldName = fieldName.RecipePhoto Then
                ' An empty path is accepted. A non-empty path must name an existing file at the
                ' moment of the check.
                If ((Not String.IsNullOrEmpty(valueToCheck) AndAlso Not System.IO.File.Exists(valueToCheck))) Then
                    ' create error here
                    _errorType = ErrorTypes.FilePathError
                    Return False
                Else
                    Return True
                End If
            ElseIf fieldName = fieldName.RecipePreparation Then
                ' Preparation is the only numeric field where an empty value counts as valid, even
                ' when it is not required.
                If String.IsNullOrEmpty(valueToCheck) Then
                    Return True
                ElseIf Integer.TryParse(valueToCheck, tempIntCheck) Then
                    ' The range is inclusive: 0 and 100000 pass, while 100001 and -1 fail with
                    ' Bounds.
                    If ((CType(valueToCheck, Integer) >= 0 AndAlso CType(valueToCheck, Integer) <= 100000)) Then
                        Return True
                    Else
                        ' create error here
                        _errorType = ErrorTypes.Bounds
                        Return False
                    End If
                Else
                    ' create error here
                    _errorType = ErrorTypes.Type
                    Return False
                End If
            ElseIf fieldName = fieldName.RecipeCookTime Then
                ' An empty cook time fails with Type even when it is not required.
                If Integer.TryParse(valueToCheck, tempIntCheck) Then
                    If ((CType(valueToCheck, Integer) >= 0 AndAlso CType(valueToCheck, Integer) <= 100000)) Then
                        Return True
                    Else
                        ' create error here
                        _errorType = ErrorTypes.Bounds
                        Return False
                    End If
                Else
                    ' create error here
                    _errorType = ErrorTypes.Type
                    Return False
                End If
            ElseIf fieldName = fieldName.RecipeTemperature Then
                If Integer.TryParse(valueToCheck, tempIntCheck) Then
                    ' The range is inclusive, from 0 to 2000.
                    If ((CType(valueToCheck, Integer) >= 0 AndAlso CType(valueToCheck, Integer) <= 2000)) Then
                        Return True
                    Else
                        ' create error here
                        _errorType = ErrorTypes.Bounds
                        Return False
                    End If
                Else
                    ' create error here
                    _errorType = ErrorTypes.Type
                    Return False
                End If
                ' all int types have the same bounds
            ElseIf fieldName = fieldName.NutritionVitaminA Or fieldName = fieldName.NutritionVitaminC _
                Or fieldName = fieldName.NutritionCalcium Or fieldName = fieldName.NutritionIron Then
                If Integer.TryParse(valueToCheck, tempIntCheck) Then
                    ' The four percent-style fields accept whole numbers only. For example, "12.5"
                    ' fails with Type.
                    If ((CType(valueToCheck, Integer) >= 0 AndAlso CType(valueToCheck, Integer) <= 999999)) Then
                        Return True
                    Else
                        ' create error here
                        _errorType = ErrorTypes.Bounds
                        Return False
                    End If
                Else
                    ' create error here
                    _errorType = ErrorTypes.Type
                    Return False
                End If
            ElseIf fieldName = fieldName.NutritionCalories Or fieldName = fieldName.NutritionCaloriesFromFat _
                Or fieldName = fieldName.NutritionTotalFat Or fieldName = fieldName.NutritionSaturatedFat _
                Or fieldName = fieldName.NutritionTransFat Or fieldName = fieldName.NutritionCholesteral _
                Or fieldName = fieldName.NutritionSodium Or fieldName = fieldName.NutritionTotalCarbohydrates _
                Or fieldName = fieldName.NutritionDietaryFiber Or fieldName = fieldName.NutritionSugar _
                Or fieldName = fieldName.NutritionProtein Then
                Dim tempDoubleCheck As Double = Nothing
                ' These fields accept fractions, so "12.5" passes. The range 0 to 999999 is
                ' inclusive.
                If Double.TryParse(valueToCheck, tempDoubleCheck) Then
                    If ((CType(valueToCheck, Double) >= 0 AndAlso CType(valueToCheck, Double) <= 999999)) Then
                        Return True
                    Else
                        ' create error here
                        _errorType = ErrorTypes.Bounds
                        Return False
                    End If
                Else
                    ' create error here
                    _errorType = ErrorTypes.Type
                    Return False
                End If
            ElseIf fieldName = fieldName.RecipeIngredientAmount Then
                Dim tempDecimalCheck As Decimal = 0
                ' A value that does not convert to Decimal returns False with a Type error.
                If Not Decimal.TryParse(valueToCheck, tempDecimalCheck) Then
                    ' create error here
                    _errorType = ErrorTypes.Type
                    Return False
                ElseIf ((CType(valueToCheck, Decimal) >= 0 AndAlso CType(valueToCheck, Decimal) <= 5000000000.0)) Then
                    Return True
                Else
                    ' create error here
                    _errorType = ErrorTypes.Bounds
                    Return False
                End If
            Else
                ' This covers FieldNames.None and any field not listed above.
                _errorType = ErrorTypes.WroungFieldName
                Return False
            End If
        End Function

    End Class

End Class
