''' <summary>
''' Checks a provider garnishment record before it is saved. The constructor builds a fixed list of
''' field rules: garnishment type, rate, total, start and stop dates, payee, and a rule that the
''' stop date is not before the start date. Validate then runs that list against one record and
''' reports a single pass or fail result. The IsValid flag and the last record checked are kept on
''' the instance, so one validator serves one record at a time.
''' </summary>
Public Class ProviderGarnishmentsValidator
   Inherits CAREData.ModelValidation.ValidatorBase
   Implements CAREData.ModelValidation.ICustomEntityValidator(Of CAREData.ProviderGarnishment)

   Private repository As ProviderGarnishmentsRepository
   Private entityRecord As ProviderGarnishment

   ''' <summary>
   ''' Each rule names a property by its string name, so renaming a field on ProviderGarnishment
   ''' means changing the matching string here too.
   ''' </summary>
   Sub New(ByRef repository As ProviderGarnishmentsRepository)
      Me.IsValid = True
      Me.Validations = New List(Of CAREData.ModelValidation.ValidationBase)
      Me.repository = repository

      Me.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmptyListItem("GarnishmentType", "You must select a garnishment type."))
      Me.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("GarnishmentRate", "You must enter a rate."))
      ' The total gets a currency-format rule and a separate not-empty rule, and both run on every
      ' call.
      Me.Validations.Add(New CAREData.ModelValidation.Validations.ValidateCurrency("GarnishmentTotal", "Garnishment total must be a numeric value."))
      Me.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("GarnishmentTotal", "You must enter a garnishment total."))
      Me.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "You must enter a valid start date."))
      Me.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StartDate", "You must enter a start date."))
      Me.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "You must enter a valid stop date."))
      Me.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StopDate", "You must enter a stop date."))
      Me.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmptyListItem("PayTo", "You must select a payee."))
      ' This cross-field rule compares two properties. A stop date equal to the start date passes.
      Me.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))

   End Sub

   ''' <summary>
   ''' Every rule runs even after one fails, so each failing rule is checked in one pass. The result
   ''' is only true when no rule failed.
   ''' </summary>
   Public Function Validate(ByRef recordToValidate As ProviderGarnishment) As Boolean Implements ModelValidation.ICustomEntityValidator(Of ProviderGarnishment).Validate
      ' IsValid is reset first so that a failure from an earlier record does not make this record
      ' fail.
      IsValid = True

      entityRecord = recordToValidate

      For Each validation In Me.Validations
         If Not validation.Validate(entityRecord) Then
            Me.IsValid = False
         End If
      Next

      Return Me.IsValid

   End Function

End Class
