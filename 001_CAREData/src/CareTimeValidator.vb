' Checks that a care time's start and stop hours are numeric, using rules built once in the
' constructor. Validate resets IsValid, runs both rules without stopping early and returns False
' if either fails.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class CareTimeValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of CareTime)

    Private repository As CareTimeRepository
    Private entityRecord As CareTime

    Public Sub New(ByRef repository As CareTimeRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository


        Validations.Add(New ValidateNumeric("HoursStart", "Starting hours must be a numeric value."))
        Validations.Add(New ValidateNumeric("HoursStop", "Stoping hours must be a numeric value."))
    End Sub


    Public Function Validate(ByRef recordToValidate As CareTime) As Boolean Implements ICustomEntityValidator(Of CareTime).Validate
        entityRecord = recordToValidate
        ' Reset so that a failure from an earlier call does not carry into this one.
        IsValid = True

        For Each v In Validations
            If Not v.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function


End Class
