' Checks that a provider non-operational day type has both a Name and a Code before it is saved.
' The constructor registers the two not-empty checks, and Validate runs each one against the
' record, returning False if either fails.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class ProviderNonOperationalDayTypeValidator
    Inherits ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of ProviderNonOperationalDayType)

    Sub New(ByRef repository As ProviderNonOperationalDayTypeRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository 'this is so you can make database calls
        With Validations
            .Add(New ValidateNotEmpty("Name", "You must enter a name."))
            .Add(New ValidateNotEmpty("Code", "You must enter a code."))
        End With
    End Sub

    Private repository As ProviderNonOperationalDayTypeRepository
    Private entityRecord As ProviderNonOperationalDayType ' <<-- this is a record for multi-record validation 

    Public Function Validate(ByRef recordToValidate As ProviderNonOperationalDayType) As Boolean Implements ModelValidation.ICustomEntityValidator(Of ProviderNonOperationalDayType).Validate
        IsValid = True
        entityRecord = recordToValidate
        ' Every check runs even after an earlier one fails. No message is gathered here; the
        ' caller gets only the combined result.
        For Each validation In Validations
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class
