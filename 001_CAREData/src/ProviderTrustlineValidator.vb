' Checks the dates on a provider's Trustline data and requires a result date once a result is
' chosen. Seven rules check the format of the date fields, and a custom rule ties
' TrustlineResultDate to TrustlineResultID. Validate runs all the rules and returns false if any
' fails, so a badly formed date and a missing result date can both be reported in one pass.
Imports CAREData.ModelValidation.Validations

Public Class ProviderTrustlineValidator

  Inherits ModelValidation.ValidatorBase
  Implements ModelValidation.ICustomEntityValidator(Of Provider)

  Private repository As ProviderRepository
  Private recordToValidate As Provider

  Public Sub New(ByRef repository As ProviderRepository)

    IsValid = True

    Validations = New List(Of ModelValidation.ValidationBase)

    Me.repository = repository

    Validations.Add(New ValidateDate("DatePacketGiven", "You must enter a valid date."))
    Validations.Add(New ValidateDate("TrustlinePacketDueDate", "You must enter a valid date."))
    Validations.Add(New ValidateDate("TrustlineResultDate", "You must enter a valid date."))
    Validations.Add(New ValidateDate("TrustlineReAppDate", "You must enter a valid date."))
    Validations.Add(New ValidateDate("TrustlineReturnedForCorrectionDate", "You must enter a valid date."))
    Validations.Add(New ValidateDate("TrustlineForwardToDOJDate", "You must enter a valid date."))
    Validations.Add(New ValidateDate("TrustlineReturnedDate", "You must enter a valid date."))

    ' TrustlineResultDate is checked twice: once above for format, and here for presence when a
    ' result has been selected.
    Validations.Add(New ValidateTrustlineResultDate("TrustlineResultDate", "You must enter a trustline result date."))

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

  Public Class ValidateTrustlineResultDate
    Inherits ModelValidation.ValidationBase

    ''' <summary>
    ''' The rule takes no repository because it reads only fields on the record itself.
    ''' </summary>
    Public Sub New(_field As String, _errorMessage As String)
      MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Server)
    End Sub

    Public Overrides Function Validate(ByRef Optional dataObject As Object = Nothing) As Boolean
      IsValid = CheckTrustlineResultDate(dataObject)
      Return IsValid

    End Function

    Public Function CheckTrustlineResultDate(ByRef provider As Provider) As Boolean

      ' TrustlineResultID is nullable, so this comparison is itself nullable and is Nothing when
      ' no ID is set.
      Dim hasResultDate = provider.TrustlineResultID > 0
      ' The flag is True only when an ID is present and positive. For example, Nothing gives
      ' False, 0 gives False and 3 gives True.
      Dim isResultDateChanged = If(provider.TrustlineResultID.HasValue, hasResultDate, False)

      IsValid = True
      If isResultDateChanged Then
        ' Field is the name given at construction, here TrustlineResultDate; only a value of
        ' Nothing counts as missing.
        IsValid = GetValue(provider, Field) IsNot Nothing
      End If

      ' When no result is selected, the check passes.
      Return IsValid

    End Function

  End Class

End Class
