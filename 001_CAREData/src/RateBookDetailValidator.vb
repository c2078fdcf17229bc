''' <summary>
''' Checks a rate book detail with one registered validation, a date check on the
''' EffectiveDate_Criteria field that reports an invalid effective date. The constructor stores the
''' repository and builds the check list. Validate resets IsValid, keeps the record as entityRecord,
''' runs every registered check, and returns False if any of them fails.
''' </summary>
Public Class RateBookDetailValidator
	Inherits ModelValidation.ValidatorBase
       Implements ModelValidation.ICustomEntityValidator(Of RateBookDetail)


       Sub New(ByRef repository As RateBookDetailRepository)
           IsValid = True
           Validations = New List(Of ModelValidation.ValidationBase)
           Me.repository = repository 'this is so you can make database calls
           With Validations
               .Add(New ModelValidation.Validations.ValidateDate("EffectiveDate_Criteria", "The Effective Date entered is invalid."))
           End With
       End Sub

       Private repository As RateBookDetailRepository
       Private entityRecord As RateBookDetail ' <<-- this is a record for multi-record validation

       Public Function Validate(ByRef recordToValidate As RateBookDetail) As Boolean Implements ModelValidation.ICustomEntityValidator(Of RateBookDetail).Validate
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
