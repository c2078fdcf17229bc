''' <summary>
''' Decides whether a family ATS login may be saved. The login must be non-empty and must not be
''' used by any other login record, which is checked by asking the repository passed in. Validate
''' runs each registered validation against the record and reports True only if all of them pass.
''' </summary>
Public Class FamilyATSLoginValidator
    Inherits CAREData.ModelValidation.ValidatorBase
    Implements CAREData.ModelValidation.ICustomEntityValidator(Of FamilyATSLogin)

    Private repository As FamilyATSLoginRepository

    Public Sub New(ByRef repository As FamilyATSLoginRepository)
        Me.IsValid = True
        Me.Validations = New List(Of CAREData.ModelValidation.ValidationBase)
        Me.repository = repository

        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Login", "You must enter a login."))
        Me.Validations.Add(New ValidateUniqueATSLogin("Login", "This login already exists. Please enter a different login.", Me.repository))

    End Sub

    Private FamilyATSLogin As FamilyATSLogin
    ''' <summary>
    ''' IsValid is reset first so that a failure from an earlier call does not carry over.
    ''' </summary>
    Public Function Validate(ByRef ATSLoginToValidate As FamilyATSLogin) As Boolean Implements ModelValidation.ICustomEntityValidator(Of FamilyATSLogin).Validate
        Me.FamilyATSLogin = ATSLoginToValidate
        Me.IsValid = True

        For Each validation As CAREData.ModelValidation.ValidationBase In Me.Validations
            ' There is no early exit, so every validation runs even after one fails.
            If Not validation.Validate(Me.FamilyATSLogin) Then Me.IsValid = False
        Next

        Return Me.IsValid
    End Function


    Public Class ValidateUniqueATSLogin
        Inherits ModelValidation.ValidationBase
        Private repository As FamilyATSLoginRepository

        Public Sub New(_field As String, _errorMessage As String, ByRef repository As FamilyATSLoginRepository)
            MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' DirectCast throws if dataObject is some other type than FamilyATSLogin.
            Dim _dataObj As FamilyATSLogin = DirectCast(dataObject, FamilyATSLogin)
            Me.IsValid = CheckATSLogin(_dataObj)
            dataObject = _dataObj

            Return Me.IsValid
        End Function

        Public Function CheckATSLogin(ByRef familyATSLogin As FamilyATSLogin) As Boolean
            ' Passes the record's own ID so that only other records with the same login count as a
            ' clash.
            Return Not Me.repository.DoesFamilyATSLoginExist(familyATSLogin.Login, familyATSLogin.ID)
        End Function
    End Class

End Class
