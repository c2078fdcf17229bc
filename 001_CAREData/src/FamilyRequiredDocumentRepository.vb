' Manages family required document records, with view or delete rights checked before each read or
' removal. Deletion goes through FamilyRequiredDocumentDeletionValidator, which calls back into
' HasFamilyNoaWithFamilyRequiredDocument, so a document still linked to any NOA is refused. The
' field validator set in the constructor covers only the Name rule.
Imports System.Data.Entity
Public Class FamilyRequiredDocumentRepository
    Inherits EntityListRepository(Of FamilyRequiredDocument)

    Public FamilyRequiredDocumentValidator As FamilyRequiredDocumentValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)

        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupRequiredDocumentForm"

        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        FamilyRequiredDocumentValidator = New FamilyRequiredDocumentValidator(Me)
        PrimaryValidator = FamilyRequiredDocumentValidator

        EntityGroup = "FamilyRequiredDocuments"

        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As FamilyRequiredDocument
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Unlike the template repository, no related rows are loaded here, and Nothing comes
            ' back when the ID is absent.
            Return Entities.FamilyRequiredDocuments.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional ByVal id As Integer = Nothing) As List(Of FamilyRequiredDocument)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns every row in store order, with no sorting applied.
            Return Entities.FamilyRequiredDocuments.ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(ByVal record As FamilyRequiredDocument) As Boolean
        ' A new deletion validator is built on each call and appended to Validators before rights
        ' are checked.
        Dim FamilyRequiredDocumentDeletionValidator = New FamilyRequiredDocumentDeletionValidator(Me)

        'Add the incoming validator to our property of all validators for the repository
        Validators.Add(FamilyRequiredDocumentDeletionValidator)
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            If FamilyRequiredDocumentDeletionValidator.Validate(record) Then
                Entities.DeleteObject(record)
                ' SaveChanges returns the number of saved entries, and comparing with Nothing
                ' compares with zero, so one deleted row gives True and zero gives False.
                Return Entities.SaveChanges <> Nothing
            Else
                Throw New ModelValidation.ModelValidationException(FamilyRequiredDocumentDeletionValidator.Message)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function HasFamilyNoaWithFamilyRequiredDocument(FamilyRequiredDocumentID As Integer) As Boolean
        Dim search = Entities.tlnkFamilyNOARequiredDocuments.Where(Function(e) e.RequiredDocumentID = FamilyRequiredDocumentID)
        ' The matching link rows are loaded and then counted, and any count above zero means the
        ' document is still referenced.
        Return search.ToList.Count > 0
    End Function
End Class
