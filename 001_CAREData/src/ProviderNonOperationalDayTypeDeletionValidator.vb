' Blocks deletion of a provider non-operational day type while any provider non-operational day
' still refers to it. The constructor registers one server-scope check, ValidateLinkedRecords, and
' shares the repository with it. Validate runs every registered check against the record, clears
' IsValid if any check fails, and gathers the failure messages.
Imports CAREData.ModelValidation

Public Class ProviderNonOperationalDayTypeDeletionValidator
    Inherits ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of ProviderNonOperationalDayType)

    Public Message As String

    Sub New(ByRef repository As ProviderNonOperationalDayTypeRepository)
        IsValid = True
        Message = ""
        Validations = New List(Of ValidationBase)
        Me.repository = repository 'this is so you can make database calls
        With Validations
            .Add(New ValidateLinkedRecords("ProviderNonOperationalDayTypeID", Me.repository))  ' add in a validation for every field that may cause a problem with deletion
        End With
    End Sub

    Public Function Validate(ByRef recordToValidate As ProviderNonOperationalDayType) As Boolean Implements ModelValidation.ICustomEntityValidator(Of ProviderNonOperationalDayType).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each validation In Validations
            If Not validation.Validate(Me.recordToValidate) Then
                ' Message is set empty only in the constructor, so each failing run adds its text
                ' after whatever earlier runs on the same instance left there.
                Message += validation.Message
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

    Private repository As ProviderNonOperationalDayTypeRepository
    Private recordToValidate As ProviderNonOperationalDayType

    Public Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As ProviderNonOperationalDayTypeRepository
        Public Sub New(_field As String, ByRef repository As ProviderNonOperationalDayTypeRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        ''' <summary>
        ''' Returns False and sets a fixed message when the repository reports a provider still
        ''' using this record's ID. Until then the message stays blank, as passed to the base
        ''' constructor.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            If CheckProviderNonOperationalDayTypes(dataObject) Then
                Message = "This provider non-operational day type is assigned to one or more provider non-operational days. The type cannot be deleted."
                Return False
            End If
            Return True
        End Function

        Public Function CheckProviderNonOperationalDayTypes(ByRef record As ProviderNonOperationalDayType) As Boolean
            Return repository.HasProviderWithProviderNonOperationalDayType(record.ID)
        End Function

    End Class

End Class
