' Checks an SMSTemplate against the rules in Validations, which start out requiring a non-empty
' TemplateType and Text.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class SMSTemplateValidator : Inherits ValidatorBase : Implements ICustomEntityValidator(Of SMSTemplate)

  Dim repository As SMSTemplateRepository
  Dim entityRecord As SMSTemplate
  Public IsValid As Boolean = True
  Public Validations As New List(Of ValidationBase)

  Public Sub New(ByRef repository As SMSTemplateRepository)
    Me.repository = repository
    Validations.Add(New ValidateNotEmpty("TemplateType", "You must enter a Template Type."))
    Validations.Add(New ValidateNotEmpty("Text", "You must enter  NOA Text."))

  End Sub
  Public Function Validate(ByRef recordToValidate As SMSTemplate) As Boolean Implements ICustomEntityValidator(Of SMSTemplate).Validate
    ' IsValid is reset on each call so an earlier failure does not carry over. The loop evaluates
    ' every rule rather than stopping at the first failure.
    IsValid = True
    entityRecord = recordToValidate
    For Each validation In Validations
      If Not validation.Validate(entityRecord) Then
        IsValid = False
      End If
    Next
    Return IsValid
  End Function
End Class
