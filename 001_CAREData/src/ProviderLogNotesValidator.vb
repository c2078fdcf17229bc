''' <summary>
''' Checks that a provider log entry has a provider and a log date that is present and valid. The
''' constructor builds the rule list once, and Validate runs every rule against the given record,
''' then returns one combined result.
''' </summary>
Public Class ProviderLogNotesValidator
   Inherits CAREData.ModelValidation.ValidatorBase
   Implements CAREData.ModelValidation.ICustomEntityValidator(Of CAREData.ProviderLog)

   Private repository As ProviderLogNotesRepository
   Private recordToValidate As ProviderLog

   Sub New(ByRef repository As ProviderLogNotesRepository)
      Me.IsValid = True
      Me.Validations = New List(Of CAREData.ModelValidation.ValidationBase)
      Me.repository = repository
      ' A log date that is both blank and badly formed can fail both date rules in the same call.
      Me.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("ProviderID", "You must select a provider."))
      Me.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("LogDate", "You must enter a log date."))
      Me.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("LogDate", "You must enter a valid log date."))
   End Sub

   ''' <summary>
   ''' There is no early exit, so every rule is checked. IsValid is reset at the start so that an
   ''' earlier failure does not carry over to this record.
   ''' </summary>
   Public Function Validate(ByRef recordToValidate As ProviderLog) As Boolean Implements ModelValidation.ICustomEntityValidator(Of ProviderLog).Validate
      IsValid = True

      Me.recordToValidate = recordToValidate

      For Each validation In Me.Validations
         If Not validation.Validate(Me.recordToValidate) Then
            Me.IsValid = False
         End If
      Next

      Return Me.IsValid

   End Function


End Class
