''' <summary>
''' Validates a FamilyFeeSchedule against two rules fixed in the constructor: family size must be
''' numeric, and the rate type ID must not be empty. Validate resets IsValid to True, runs both
''' rules on the record without stopping early, and returns False if either rule fails.
''' </summary>
Public Class FamilyFeeScheduleValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of FamilyFeeSchedule)

    ' The current repository class.
    Private repository As FamilyFeeScheduleRepository

    ' The current record used for validation.
    Private entityRecord As FamilyFeeSchedule

    Public Sub New(ByRef repository As FamilyFeeScheduleRepository)
        MyBase.New()
        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository

        Me.Validations.Add(New ModelValidation.Validations.ValidateNumeric("FamilySize",
                                                                           "Family size must be a numeric value."))

        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("RateTypeID",
                                                                            "You must select a rate type."))
    End Sub

    Public Function Validate(ByRef recordToValidate As FamilyFeeSchedule) As Boolean _
           Implements ModelValidation.ICustomEntityValidator(Of FamilyFeeSchedule).Validate

        Me.entityRecord = recordToValidate
        ' Resetting here keeps a failure from a previously validated record from carrying over to
        ' this one.
        Me.IsValid = True
        For Each validation In Validations
            If Not validation.Validate(Me.entityRecord) Then
                Me.IsValid = False
            End If
        Next
        Return Me.IsValid
    End Function

End Class
