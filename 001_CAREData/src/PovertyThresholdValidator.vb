' Checks a PovertyThreshold against a fixed rule list that the constructor builds once, where each
' rule names the property it reads and the message it reports. Validate stores the record, runs
' each rule against it and returns the combined result, which also stays in IsValid.
Imports CAREData.ModelValidation

Public Class PovertyThresholdValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of PovertyThreshold)


    Private repository As PovertyThresholdRepository
    Private entityRecord As PovertyThreshold

    Sub New(ByRef repository As PovertyThresholdRepository)
        MyBase.New()
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)()
        Me.repository = repository
        ' Four rules run in this order: FamilySize and Income must be present, Income must pass
        ' the currency check, and FamilySize must pass the numeric check.
        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("FamilySize", "You  must enter a family size."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Income", "You must enter an income."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateCurrency("Income", "Family size must be a numeric value."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateNumeric("FamilySize", "Family size must be a numeric value."))
    End Sub

    ''' <summary>
    ''' No rule stops the loop early. IsValid is set True at the start of each call and set False
    ''' here when a rule fails.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As PovertyThreshold) As Boolean Implements ICustomEntityValidator(Of PovertyThreshold).Validate

        Me.entityRecord = recordToValidate
        ' Without this reset, a False left by an earlier record would make every later record fail
        ' too.
        Me.IsValid = True

        For Each validation In Me.Validations
            If Not validation.Validate(Me.entityRecord) Then
                Me.IsValid = False
            End If
        Next

        Return Me.IsValid
    End Function


End Class
