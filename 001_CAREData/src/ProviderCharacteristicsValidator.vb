' Checks the format of a provider's characteristics fields: the update and license dates, the age
' bounds in years and months, and a from and to time for each weekday. The constructor builds the
' rule list once. Validate runs every rule against the given provider and returns false if any of
' them fails. IsValid is reset at the start of each call, so one validator instance can be reused
' for many records.
Imports CAREData.ModelValidation.Validations

Public Class ProviderCharacteristicsValidator
  Inherits ModelValidation.ValidatorBase
  Implements ModelValidation.ICustomEntityValidator(Of Provider)

  Private repository As ProviderRepository
  ''' <summary>
  ''' Holds the record most recently passed to Validate; each call overwrites it.
  ''' </summary>
  Private recordToValidate As Provider

  Public Sub New(ByRef repository As ProviderRepository)

    IsValid = True

    Validations = New List(Of ModelValidation.ValidationBase)

    Me.repository = repository

    Validations.Add(New ValidateDate("DateUpdated", "You must enter a valid updated date."))
    Validations.Add(New ValidateDate("LicenseDate", "You must enter a valid license date."))
    ' Each age part is checked on its own for integer format; these rules do not compare the from
    ' and to values.
    Validations.Add(New ValidateInteger("AgesFrom", "You must enter a number."))
    Validations.Add(New ValidateInteger("AgesFromMonths", "You must enter a number."))
    Validations.Add(New ValidateInteger("AgesTo", "You must enter a number."))
    Validations.Add(New ValidateInteger("AgesToMonths", "You must enter a number."))

    ' Fourteen time rules, one from and one to for each weekday, each checking only the format of
    ' its own field.
    Validations.Add(New ValidateTime("MondayHoursFrom", "You must enter a valid time."))
    Validations.Add(New ValidateTime("MondayHoursTo", "You must enter a valid time."))
    Validations.Add(New ValidateTime("TuesdayHoursFrom", "You must enter a valid time."))
    Validations.Add(New ValidateTime("TuesdayHoursTo", "You must enter a valid time."))
    Validations.Add(New ValidateTime("WednesdayHoursFrom", "You must enter a valid time."))
    Validations.Add(New ValidateTime("WednesdayHoursTo", "You must enter a valid time."))
    Validations.Add(New ValidateTime("ThursdayHoursFrom", "You must enter a valid time."))
    Validations.Add(New ValidateTime("ThursdayHoursTo", "You must enter a valid time."))
    Validations.Add(New ValidateTime("FridayHoursFrom", "You must enter a valid time."))
    Validations.Add(New ValidateTime("FridayHoursTo", "You must enter a valid time."))
    Validations.Add(New ValidateTime("SaturdayHoursFrom", "You must enter a valid time."))
    Validations.Add(New ValidateTime("SaturdayHoursTo", "You must enter a valid time."))
    Validations.Add(New ValidateTime("SundayHoursFrom", "You must enter a valid time."))
    Validations.Add(New ValidateTime("SundayHoursTo", "You must enter a valid time."))

  End Sub

  Public Function Validate(ByRef recordToValidate As Provider) As Boolean Implements ModelValidation.ICustomEntityValidator(Of Provider).Validate
    ' Resetting here keeps a failure on an earlier record from making this record look invalid.
    IsValid = True

    Me.recordToValidate = recordToValidate

    ' All rules are evaluated with no short-circuit.
    For Each v In Validations
      ' Each rule receives the whole provider and reads its own field by the name it was given at
      ' construction.
      If Not CType(v, ModelValidation.ValidationBase).Validate(Me.recordToValidate) Then
        IsValid = False
      End If
    Next

    Return IsValid

  End Function

End Class
