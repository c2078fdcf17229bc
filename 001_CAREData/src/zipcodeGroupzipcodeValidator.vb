' Validates a zip-to-group row, currently only the format of its ZipCode field, and is created by
' the zip row repository as its primary validator.
Imports System.Data.Entity
Imports log4net
Imports CAREData.ModelValidation

Public Class zipcodeGroupzipcodeValidator
    Inherits ValidatorBase

    Implements ICustomEntityValidator(Of ZipcodeGroupZip)
    Private repository As zipcodeGroupzipcodeRepository
    Private entityRecord As ZipcodeGroupZip
    Public Sub New(ByRef repository As zipcodeGroupzipcodeRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository

        ' The check is bound to the ZipCode field by name and carries the message shown when it
        ' fails.
        Me.Validations.Add(New ModelValidation.Validations.ValidateZipCode("ZipCode", "You must enter a 5 or 9 digit zipcode."))

    End Sub

    ''' <summary>
    ''' IsValid is reset first and every check runs; a single failing check makes the result False.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As ZipcodeGroupZip) As Boolean Implements ICustomEntityValidator(Of ZipcodeGroupZip).Validate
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
