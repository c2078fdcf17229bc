' Manages document records attached to a provider. Find, List and ListByQuery require view rights.
' List and ListByQuery read the system option "DocumentCategorySortOrder" through
' GetCategorySortOrder: a value above 0 orders documents by category name and then newest date
' first; otherwise they are ordered by date only. ListByQuery then filters the loaded list in
' memory using a comma-separated query. Create does not use the base class. It checks add rights,
' then the custom property checks, then the provider data restriction, then the primary validator,
' before it stamps the entry fields, saves, and reloads the record through Find.
Imports CAREData.ModelValidation
Imports System.Data.Entity
Imports System.Data.Entity.Core.EntityClient

Public Class ProviderLaserficheDocumentRepository
    Inherits EntityListRepository(Of ProviderDocument)

    Public ProviderDocumentValidations As ProviderLaserficheDocumentValidator

    Sub New(ByRef EntityData As CAREEntities, Username As String, Optional ByVal providerID As Integer = 0)

        MyBase.New(EntityData, Username)

        ObjectName = "ProviderDocumentForm"

        CannotAddMessage = "You do not have permission to add a new provider document record."
        CannotDeleteMessage = "You do not have permission to delete provider document records."
        CannotEditMessage = "You do not have permission to edit provider document records."
        CannotViewMessage = "You do not have permission to view provider document records."

        ProviderDocumentValidations = New ProviderLaserficheDocumentValidator(Me)
        PrimaryValidator = ProviderDocumentValidations
        EntityGroup = "ProviderDocuments"

        UserProviderID = providerID

        Initialize()

    End Sub

    Public Overrides Function Find(ByVal id As Integer) As ProviderDocument
        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        Else
            Return (From e In Entities.ProviderDocuments.Include("DocumentCategory")
                    Where e.ID = id
                    Select e).FirstOrDefault()
        End If
    End Function

    ''' <summary>
    '''     Returns all Documents associated with the Provider
    ''' </summary>
    ''' <returns>Returns a List of Documents for provider reports</returns>
    Public Overrides Function List(Optional ByVal providerId As Integer = 0) As List(Of ProviderDocument)
        ' The option is read from the database before the rights check, so this read happens even
        ' when view rights are then refused.
        Dim SortOrder = GetCategorySortOrder()

        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        Else
            If SortOrder > 0 Then
                ' Category names are ordered untrimmed here, while ListByQuery trims them first,
                ' so the two lists can order names with surrounding spaces differently.
                Return (From e In Entities.ProviderDocuments.Include("DocumentCategory")
                        Where e.Provider.ID = providerId).OrderBy(Function(e) e.DocumentCategory.Name).ThenByDescending(Function(e) e.Date).ToList()
            Else
                Return (From e In Entities.ProviderDocuments.Include("DocumentCategory")
                        Where e.Provider.ID = providerId).OrderByDescending(Function(e) e.Date).ToList()
            End If
        End If

    End Function

    Public Function ListByQuery(ByVal parentId As Integer, ByVal query As String) As List(Of ProviderDocument)
        Dim Data As New List(Of ProviderDocument)

        Dim SortOrder = GetCategorySortOrder()

        If Not SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        Else
            If SortOrder > 0 Then
                Data = (From e In Entities.ProviderDocuments.Include("DocumentCategory").Include("Provider")
                        Where e.ProviderID = parentId).OrderBy(Function(e) e.DocumentCategory.Name.Trim()).ThenByDescending(Function(e) e.Date).ToList()
            Else
                Data = (From e In Entities.ProviderDocuments.Include("DocumentCategory").Include("Provider")
                        Where e.ProviderID = parentId).OrderByDescending(Function(e) e.Date).ToList()
            End If

            ' query return results.
            If query <> "" Then
                ' The query must hold at least two commas, because parts 1 and 2 are indexed
                ' directly. Extra parts are ignored. For example, ",Med,lease" skips the date
                ' filter, keeps categories containing "med", then keeps descriptions containing
                ' "lease".
                Dim queries As String() = query.Split(","c)

                If queries(0) <> "" Then
                    ' Matches against the date's string form, which depends on the current
                    ' culture's date format.
                    Data = Data.Where(Function(e) e.Date.ToString.Contains(queries(0))).ToList()
                End If
                If queries(1) <> "" Then
                    ' Both sides are lowercased, so the category match ignores case.
                    Data = Data.Where(Function(e) e.DocumentCategory.Name.ToLower.Contains(queries(1).ToLower)).ToList()
                End If
                If queries(2) <> "" Then
                    Data = Data.Where(Function(e) e.Description.ToLower.Contains(queries(2).ToLower())).ToList()
                End If
            End If

            Return Data
        End If

    End Function

    Public Overrides Function Create(ByVal record As ProviderDocument) As ProviderDocument
        ' Declared as Object so that EntryUserID and EntryDate can be set by late binding. The
        ' reflection checks below set them only when the property exists.
        Dim entity As Object = New Object
        entity = record

        If Not SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        ElseIf CustomPropertiesValidations.Validate(entity) Then
            ' The restriction is checked against the provider ID given to the constructor, not the
            ' ProviderID on the record.
            If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", DataRestrictionCode.Provider, UserProviderID) Then
                If Not PrimaryValidator.Validate(record) Then
                    ' Any failure of the primary validator is reported with this file-upload
                    ' message, whichever check failed.
                    Throw New ModelValidationException("You did not select a file to upload, so the record was not saved.")
                Else
                    If entity.GetType().GetProperty("EntryUserID") IsNot Nothing Then
                        entity.EntryUserID = UserID
                    End If

                    If entity.GetType().GetProperty("EntryDate") IsNot Nothing Then
                        entity.EntryDate = Date.Now
                    End If

                    Entities.AddToProviderDocuments(entity)
                    SaveChanges()

                    ' Reloads the saved record so that DocumentCategory comes back loaded. Find
                    ' repeats the view-rights check, so it can throw after the record has already
                    ' been saved.
                    Return Find(entity.ID)
                End If
            Else
                Throw New ModelValidationException("You do not have permission to add data for this provider.")
            End If
        Else
            Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
        End If
    End Function

    Public Function GetCategorySortOrder() As Integer
        ' Reuses the context's connection, cast to EntityConnection, for the system-option lookup.
        Dim connection As EntityConnection = Entities.Connection
        ' An empty option is replaced by 0, which selects the date-only ordering in List and
        ' ListByQuery.
        Dim dbUtilities As New DatabaseUtilities(connection)

        ' check sort option
        Return Utilities.DefaultIfEmpty(dbUtilities.GetSystemOption("DocumentCategorySortOrder"), 0)
    End Function
End Class
