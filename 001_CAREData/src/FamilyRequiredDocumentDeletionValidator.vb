' Decides whether a family required document may be deleted, using its one rule, the nested
' ValidateLinkedRecords, which asks the owning repository whether any NOA link row points at the
' record's ID. Validate runs the rule, copies a failing rule's message into Message and returns
' False. The repository turns that result into an exception.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Public Class FamilyRequiredDocumentDeletionValidator
    Inherits ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of FamilyRequiredDocument)

    ''' <summary>
    ''' Holds the message of the last rule that failed, and it is not cleared when a later call
    ''' passes.
    ''' </summary>
    Public Message As String = ""

    Private repository As FamilyRequiredDocumentRepository

    Private recordToValidate As FamilyRequiredDocument

    Public Sub New(ByRef repository As FamilyRequiredDocumentRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateLinkedRecords("FamilyRequiredDocumentID", Me.repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As FamilyRequiredDocument) As Boolean Implements ICustomEntityValidator(Of FamilyRequiredDocument).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each validation In Validations
            Dim validationAttempt = validation.Validate(Me.recordToValidate)
            If Not validationAttempt Then
                Message = validation.Message
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

    Public Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As FamilyRequiredDocumentRepository
        Public Sub New(ByVal _field As String, ByRef repository As FamilyRequiredDocumentRepository)
            ' Starts with an empty message, which Validate fills only when links are found.
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            If CheckFamilyRequiredDocuments(dataObject) Then
                Message = "This Family Required Document is assigned to one or more Family Requests for Documentation. The Family Required Document cannot be deleted."
                Return False
            End If

            Return True
        End Function

        Public Function CheckFamilyRequiredDocuments(ByRef record As FamilyRequiredDocument) As Boolean
            ' True when at least one link row uses this ID; for example, ID 7 with two rows in the
            ' link table gives True and blocks the deletion.
            Return repository.HasFamilyNoaWithFamilyRequiredDocument(record.ID)
        End Function
    End Class

End Class
