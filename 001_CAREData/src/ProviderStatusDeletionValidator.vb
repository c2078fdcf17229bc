' Guards deletion of a provider status. One server-scoped check asks the owning repository whether
' any provider status entry still uses the status, and Validate runs the registered checks on the
' record. The text of a failing check lands in Message, which the repository's Delete throws as
' the error.
Imports CAREData.ModelValidation

Public Class ProviderStatusDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderStatus)
    Public Message As String = ""

    Private Repository As ProviderStatusRepository
    Private recordToValidate As ProviderStatus

    Public Sub New(ByRef repository As ProviderStatusRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.Repository = repository
        Validations.Add(New ValidateLinkedRecords("ProviderStatusID", Me.Repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As ProviderStatus) As Boolean Implements ICustomEntityValidator(Of ProviderStatus).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        For Each validation In Validations
            ' When several checks fail, Message ends up holding the last one's text. Only one
            ' check is registered here.
            If Not validation.Validate(Me.recordToValidate) Then
                Message = validation.Message
                IsValid = False
            End If
        Next
        Return IsValid
    End Function


    Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As CAREData.ProviderStatusRepository

        Public Sub New(_field As String, ByRef repository As ProviderStatusRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim valid As Boolean
            If CheckProviderStatuss(dataObject) Then
                Message = "This Provider Status is assigned to one or more providers. The Provider Status cannot be deleted."
                valid = False
            Else
                valid = True
            End If
            Return valid
        End Function

        ''' <summary>
        ''' Passes the record's ID to the repository. True means at least one entry refers to it,
        ''' which blocks the deletion.
        ''' </summary>
        Function CheckProviderStatuss(ByRef record As ProviderStatus) As Boolean
            Return repository.HasProviderwithProviderStatus(record.ID)
        End Function

    End Class


End Class
