' Validates a ProviderATSLogin by running each registered rule against it and reporting failure if
' any rule fails. Two rules are registered: Login must not be empty, and Login must not already
' belong to another record, which is checked through the repository.
Imports CAREData.ModelValidation

Public Class ProviderATSLoginValidator : Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderATSLogin)

    Private repository As ProviderATSLoginRepository
    Private ProviderATSLogin As ProviderATSLogin

    Sub New(ByRef repository As ProviderATSLoginRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Login", "You must enter a login."))
        ' This rule holds the repository so it can query existing logins.
        Validations.Add(New ValidateUniqueATSLogin("Login", "This login already exists. Please enter a different login.", Me.repository))
    End Sub

    Public Function Validate(ByRef ATSLoginToValidate As ProviderATSLogin) As Boolean Implements ICustomEntityValidator(Of ProviderATSLogin).Validate
        ' Resets the flag so a failure from an earlier call does not carry over.
        IsValid = True
        Me.ProviderATSLogin = ATSLoginToValidate
        ' There is no early exit, so every rule runs and can record its own error, even after one
        ' has failed.
        For Each validation In Validations
            If Not validation.Validate(Me.ProviderATSLogin) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

    Public Class ValidateUniqueATSLogin : Inherits CAREData.ModelValidation.ValidationBase

        Private repository As ProviderATSLoginRepository

        Sub New(_field As String, _errorMessage As String, ByRef repository As ProviderATSLoginRepository)
            MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' The untyped dataObject is passed into CheckATSLogin's typed parameter by implicit
            ' conversion.
            IsValid = CheckATSLogin(dataObject)
            Return IsValid
        End Function
        Public Function CheckATSLogin(ByRef ProviderATSLogin As ProviderATSLogin) As Boolean
            ' Returns True when the login is unique. The record's own ID is passed so the record
            ' is excluded from the search.
            Return Not repository.DoesProviderATSLoginExist(ProviderATSLogin.Login, ProviderATSLogin.ID)
        End Function
    End Class


End Class
