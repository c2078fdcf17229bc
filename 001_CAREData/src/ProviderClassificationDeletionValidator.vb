' Decides whether a provider classification may be deleted.
' ProviderClassificationRepository.Delete adds one of these to Validators for the call, runs
' Validate, throws its Message on failure, and removes it again in a Finally block. The nested
' ValidateLinkedRecords rule blocks the delete while any provider's ClassificationID matches the
' classification's ID.
Imports CAREData.ModelValidation


Public Class ProviderClassificationDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderClassification)

    Public Message As String = ""
    Private repository As ProviderClassificationRepository
    Private recordToValidate As ProviderClassification

    Public Sub New(ByRef repository As ProviderClassificationRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)

        Me.repository = repository

        Validations.Add(New ValidateLinkedRecords("ProviderClassificationID", Me.repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As ProviderClassification) As Boolean Implements ICustomEntityValidator(Of ProviderClassification).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each validation As ValidationBase In Validations
            If validation.Validate(Me.recordToValidate) = False Then
                ' Only the last failing rule's message survives; there is one rule here, so this
                ' is always the linked-provider message.
                Message = validation.Message
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

    Public Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As ProviderClassificationRepository

        Public Sub New(ByVal _field As String, ByRef repository As ProviderClassificationRepository)
            ' The base message is empty; Validate fills in Message only when a provider is found.
            MyBase.New(_field, "", ValidationScope.Server)

            Me.repository = repository
        End Sub

        ''' <summary>
        ''' Passing Nothing leaves classification as Nothing, and classification.ID then throws a
        ''' NullReferenceException.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            'cast the data object
            Dim classification As ProviderClassification = dataObject

            'validate the field
            If CheckProviderClassifications(classification) Then
                Message = "A provider in the system is assigned this classification. The  provider classification cannot be deleted."
                Return False
            End If

            Return True
        End Function

        Public Function CheckProviderClassifications(ByRef classification As ProviderClassification) As Boolean
            ' Asks the repository whether Providers has any row with this ClassificationID; for
            ' example, two providers with ClassificationID 5 make this True for ID 5, and deletion
            ' is refused.
            Return repository.HasProviderWithClassification(classification.ID)
        End Function
    End Class
End Class
