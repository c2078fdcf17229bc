' Checks a zip code group before it is saved; the repository installs it as its primary validator.
Imports System.Data.Entity
Imports log4net
Imports CAREData.ModelValidation

Public Class zipcodeGroupValidator
    Inherits ValidatorBase

    Implements ICustomEntityValidator(Of ZipcodeGroup)
    Private repository As zipcodeGroupRepository
    Private entityRecord As ZipcodeGroup
    Public Sub New(ByRef repository As zipcodeGroupRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository

        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Name", "You must enter a name."))

    End Sub

    ''' <summary>
    ''' Runs every check without stopping at the first failure and returns False if any failed;
    ''' unlike the deletion validator, this class copies no check's message onto itself.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As ZipcodeGroup) As Boolean Implements ICustomEntityValidator(Of ZipcodeGroup).Validate
        IsValid = True
        Me.entityRecord = recordToValidate
        For Each thisValidation In Me.Validations
            If Not thisValidation.Validate(Me.entityRecord) Then
                Me.IsValid = False
            End If
        Next
        Return Me.IsValid
    End Function
End Class
