''' <summary>
''' Validates a service need schedule before it is saved. The constructor registers one date check
''' on EffectiveDate. Validate resets IsValid, keeps the entity, runs every rule without stopping at
''' the first failure and returns False if any rule fails. The schedule repository installs this
''' validator as its PrimaryValidator.
''' </summary>
Public Class FamilyServiceNeedScheduleValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of FamilyServiceNeedSchedule)

    Dim repository As FamilyServiceNeedScheduleRepository
    Dim FamilyServiceNeedSchedule As FamilyServiceNeedSchedule

    Public Sub New(ByRef repository As FamilyServiceNeedScheduleRepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository

        Validations.Add(New ModelValidation.Validations.ValidateDate("EffectiveDate", "You must enter a valid date."))

    End Sub

    Public Function Validate(ByRef casenoteToValidate As FamilyServiceNeedSchedule) As Boolean Implements ModelValidation.ICustomEntityValidator(Of FamilyServiceNeedSchedule).Validate
        IsValid = True
        Me.FamilyServiceNeedSchedule = casenoteToValidate

        For Each b In Validations
            If Not b.Validate(Me.FamilyServiceNeedSchedule) Then IsValid = False
        Next
        Return IsValid
    End Function
End Class
