' Checks a provider's basic contact data: a non-empty name, the phone, cell and fax formats, a
' selected provider type, the street and mailing zip codes, and that no other provider uses the
' same email address. Validate runs all the rules and returns false if any fails. Only the email
' rule goes to the repository, and it does so on each call.
Imports CAREData.ModelValidation.Validations

Public Class ProviderValidator

  Inherits ModelValidation.ValidatorBase
  Implements ModelValidation.ICustomEntityValidator(Of Provider)

  Private repository As ProviderRepository
  Private recordToValidate As Provider

  Public Sub New(ByRef repository As ProviderRepository)

    IsValid = True

    Validations = New List(Of ModelValidation.ValidationBase)

    Me.repository = repository

    Validations.Add(New ValidateNotEmpty("Name", "You must enter a provider name."))
    Validations.Add(New ValidatePhone("Phone", "You must enter a valid phone number."))
    Validations.Add(New ValidatePhone("CellPhone", "You must enter a valid cell phone number."))
    Validations.Add(New ValidatePhone("Fax", "You must enter a valid fax number."))

    Validations.Add(New ValidateNotEmptyListItem("ProviderTypeID", "You must select a provider type."))
    ' The street and mailing zip codes are checked by separate rules, so each can fail with its
    ' own message.
    Validations.Add(New ValidateZipCode("ZipCode", "You must enter a 5 or 9 digit zipcode."))
    Validations.Add(New ValidateZipCode("MailZipCode", "You must enter a 5 or 9 digit zipcode."))


    ' The empty message is intentional, because CheckEmailAddress composes one that names the
    ' conflicting provider.
    Validations.Add(New ValidateDuplicateEmail("Email", "", Me.repository))

  End Sub

  Public Function Validate(ByRef recordToValidate As Provider) As Boolean Implements ModelValidation.ICustomEntityValidator(Of Provider).Validate
    IsValid = True

    Me.recordToValidate = recordToValidate

    For Each v In Validations
      If Not CType(v, ModelValidation.ValidationBase).Validate(Me.recordToValidate) Then
        IsValid = False
      End If
    Next

    Return IsValid

  End Function

  ''' <summary>
  ''' A server-scope rule that fails when the repository finds another provider with this record's
  ''' email address.
  ''' </summary>
  Public Class ValidateDuplicateEmail
    Inherits ModelValidation.ValidationBase

    Private providerRepository As ProviderRepository

    Public Sub New(_field As String, _errorMessage As String, ByRef providerRepository As ProviderRepository)
      MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Server)

      Me.providerRepository = providerRepository

    End Sub


    Public Overrides Function Validate(ByRef Optional dataObject As Object = Nothing) As Boolean

      IsValid = CheckEmailAddress(dataObject)
      Return IsValid

    End Function

    Public Function CheckEmailAddress(ByRef provider As Provider) As Boolean
      Dim results As Boolean = True

      ' The record's own ID is passed with the email; if several providers match, only the first
      ' one in the result is reported.
      Dim duplicates As List(Of Provider) = Me.providerRepository.
                                        FindDuplicateEmailAddresses(provider.Email, provider.ID)
      If duplicates.Count > 0 Then
        ' For example, a match with ID 7 named Oak Tree produces the token (link)[family:7:Oak
        ' Tree].
        Message = String.Format("Another provider was found with the same E-mail as this provider: (link)[family:{0}:{1}]", duplicates(0).ID, duplicates(0).Name)
        results = False
      End If

      Return results

    End Function

  End Class

End Class
