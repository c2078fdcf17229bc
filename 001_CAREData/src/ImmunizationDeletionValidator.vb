' Blocks deletion of an Immunization that children still reference. The constructor registers one
' server-scoped check, ValidateLinkedRecords, which asks the repository whether any
' ChildImmunizations row points at the record's ID. Validate runs every registered check against
' the record and copies a failing check's Message into the public Message field. The repository's
' Delete then throws that text as its exception message.
Imports CAREData.ModelValidation
Public Class ImmunizationDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Immunization)
    Private repository As ImmunizationRepository
    Private recordToValidate As Immunization
    Public Message As String = ""

    Public Sub New(ByRef repository As ImmunizationRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateLinkedRecords("ImmunizationID", repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As Immunization) As Boolean Implements ICustomEntityValidator(Of Immunization).Validate
        ' IsValid is reset on each call so a result from an earlier record does not carry over to
        ' this one.
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each validation In Validations
            If Not validation.Validate(Me.recordToValidate) Then
                ' Message keeps the text of the last failing check; with only one check
                ' registered, that is the linked-record message.
                Message = validation.Message
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

    Public Class ValidateLinkedRecords
        Inherits ValidationBase
        Private repository As ImmunizationRepository
        Public Sub New(ByVal _field As String, ByRef repository As ImmunizationRepository)
            MyBase.New(_field, "", ModelValidation.ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

            ' Returns False, which refuses the deletion, as soon as at least one child
            ' immunization row has this record's ID.
            If CheckImmunizations(dataObject) Then
                Message = "A child in the system is assigned this Immunization. The immunization cannot be deleted."
                Return False
            Else
                Return True
            End If
        End Function

        Public Function CheckImmunizations(ByRef record As Immunization) As Boolean
            Return repository.HasChildWithImmunization(record.ID)
        End Function
    End Class
End Class
