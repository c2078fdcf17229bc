' Stores and retrieves documents attached to a provider through the Entity Framework context held
' by the base repository. Every read and write first asks SecurityValidations for the matching
' right and throws a ModelValidationException carrying its error summary when the right is
' missing. The two list methods read a system option that decides whether documents are grouped by
' category name before being ordered newest first. Create runs three gates in a fixed order:
' custom properties, provider data restriction, then ProviderDocumentValidator. After those gates
' it stamps entry fields, saves, and reloads the record through Find.
Imports System.Data.Entity.Core.Objects
Imports System.IO
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class ProviderDocumentRepository
    Inherits EntityListRepository(Of ProviderDocument)

    Public ProviderDocumentValidations As ProviderDocumentValidator

    ''' <summary>
    ''' Messages, validator, entity group and provider ID are all assigned before Initialize is
    ''' called, so they are already set when the base setup runs.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional providerID As Integer = 0)
        MyBase.New(EntityData, Username)
        Me.ObjectName = "ProviderDocumentForm"
        Me.CannotAddMessage = "You do not have permission to add a new provider document record."
        Me.CannotDeleteMessage = "You do not have permission to delete provider document records."
        Me.CannotEditMessage = "You do not have permission to edit provider document records."
        Me.CannotViewMessage = "You do not have permission to view provider document records."
        ProviderDocumentValidations = New ProviderDocumentValidator(Me)
        Me.PrimaryValidator = ProviderDocumentValidations
        Me.EntityGroup = "ProviderDocuments"
        ' Defaults to 0 and is later passed to the data restriction check in Create.
        Me.UserProviderID = providerID

        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As ProviderDocument
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Loads DocumentCategory eagerly so callers can read the category with the record, and
            ' returns Nothing when no row has the ID.
            Return (From e In Entities.ProviderDocuments.Include("DocumentCategory")
                    Where e.ID = id Select e).FirstOrDefault()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional providerId As Integer = 0) As List(Of ProviderDocument)
        Dim result As List(Of ProviderDocument)
        ' The option is read before the rights check, so the database lookup happens even for a
        ' caller who is then refused.
        Dim categorySortOrder = GetCategorySortOrder()
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Any positive option groups by category name ascending, then newest first within each
            ' category; zero or a negative value orders by date alone.
            If categorySortOrder > 0 Then
                result = (From e In Entities.ProviderDocuments.Include("DocumentCategory")
                         Where e.Provider.ID = providerId
                         Order By e.DocumentCategory.Name Ascending, e.Date Descending
                         Select e).ToList()

            Else
                result = (From e In Entities.ProviderDocuments.Include("DocumentCategory")
                         Where e.Provider.ID = providerId
                         Order By e.Date Descending
                         Select e).ToList()
            End If

        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return result
    End Function

    ''' <summary>
    ''' Query is a comma-separated triple of date text, category text and description text; for
    ''' example ",lease," keeps only documents whose category name contains "lease".
    ''' </summary>
    Public Function ListByQuery(parentId As Integer, query As String) As List(Of ProviderDocument)
        Dim result As List(Of ProviderDocument) = New List(Of ProviderDocument)
        Dim categorySortOrder = GetCategorySortOrder()
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            If categorySortOrder > 0 Then
                ' Unlike List, this trims category names before sorting and also loads the
                ' Provider.
                result = (From e In Entities.ProviderDocuments.Include("DocumentCategory").Include("Provider")
                         Where e.ProviderID = parentId
                         Order By e.DocumentCategory.Name.Trim() Ascending, e.Date Descending
                         Select e).ToList()

            Else
                result = (From e In Entities.ProviderDocuments.Include("DocumentCategory").Include("Provider")
                         Where e.ProviderID = parentId
                         Order By e.Date Descending
                         Select e).ToList()
            End If

            ' Filters run in memory on the already sorted list, and Where keeps that order.
            If query <> "" Then
                Dim SearchValues As String() = query.Split(","c)
                ' Matches against the date's string form, so the result depends on how the current
                ' culture formats dates, and the match is case-sensitive.
                If SearchValues(0) <> "" Then _
                    result = result.Where(Function(e) e.Date.ToString().Contains(SearchValues(0))).ToList()

                ' Category and description matches lower-case both sides, so they ignore case.
                If SearchValues(1) <> "" Then _
                    result = result.Where(Function(e) e.DocumentCategory.Name.ToLower().Contains(SearchValues(1).ToLower())).ToList()

                If SearchValues(2) <> "" Then _
                    result = result.Where(Function(e) e.Description.ToLower().Contains(SearchValues(2).ToLower())).ToList()
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return result
    End Function


    Public Overrides Function Create(record As ProviderDocument) As ProviderDocument
        Dim result As ProviderDocument

        ' Holding the record as Object lets EntryUserID, EntryDate and ID be read and set
        ' late-bound.
        Dim entity As New Object
        entity = record

        If SecurityValidations.HasAddRights(CannotAddMessage) Then

            If CustomPropertiesValidations.Validate(entity) Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 1, UserProviderID) Then
                    If PrimaryValidator.Validate(record) Then
                        ' Reflection checks that the property exists before setting it, so a type
                        ' without entry fields is still saved.
                        If Not entity.GetType().GetProperty("EntryUserID") Is Nothing Then entity.EntryUserID = UserID
                        If Not entity.GetType().GetProperty("EntryDate") Is Nothing Then entity.EntryDate = DateTime.Now
                        Entities.AddToProviderDocuments(entity)

                        SaveChanges()
                        ' Reloading through Find returns the record with its category and repeats
                        ' the view-rights check after the save has already happened.
                        result = Find(entity.ID)
                    Else
                        Throw New ModelValidation.ModelValidationException(
                                "You did not select a file to upload, so the record was not saved.")
                    End If
                Else
                    Throw New ModelValidation.ModelValidationException(
                        "You do not have permission to add data for this provider.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If

        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return result
    End Function

    Public Function GetCategorySortOrder() As Integer
        Dim Data As New DatabaseUtilities(Entities.Connection)
        ' Reads the option through a helper built on the context's connection, passing 0 as the
        ' fallback to DefaultIfEmpty.
        Dim result = Utilities.DefaultIfEmpty(Data.GetSystemOption("DocumentCategorySortOrder"), 0)
        Return result
    End Function

End Class

''' <summary>
''' Holds three checks: a valid date, a file path and a category.
''' </summary>
Public Class ProviderDocumentValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderDocument)


    Private repository As ProviderDocumentRepository
    Private ProviderDocument As ProviderDocument
    Public Sub New(ByRef repository As ProviderDocumentRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository

        Me.Validations.Add(New Validations.ValidateDateAndTime("Date", "You must enter a valid date."))
        ' The unqualified name resolves to the nested class below, which inspects FilePath
        ' whatever field name is given.
        Me.Validations.Add(New ValidateNotEmpty("FileUpload1", "You must upload a file."))
        Me.Validations.Add(New Validations.ValidateNotEmpty("DocumentCategoryID", "You must select a category for document."))
    End Sub


    ''' <summary>
    ''' Runs every validation without stopping early.
    ''' </summary>
    Public Function Validate(ByRef entityToValidate As ProviderDocument) As Boolean Implements ICustomEntityValidator(Of ProviderDocument).Validate
        ' Resetting IsValid keeps an earlier failure from carrying over, and the loop does not
        ' stop early, so each validation records its own outcome.
        IsValid = True
        Me.ProviderDocument = entityToValidate
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(Me.ProviderDocument) Then IsValid = False
        Next
        Return IsValid
    End Function

    Public Class ValidateNotEmpty
        Inherits ValidationBase

        Public Sub New(ByVal _field As String, ByVal _errorMessage As String)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' The object must expose a FilePath member, because it is read late-bound.
            Dim value As Object = dataObject.FilePath

            ' A path that is Nothing or an empty string fails.
            If Not value Is Nothing And value <> "" Then
                IsValid = True
            Else
                IsValid = False
            End If
            Return IsValid
        End Function

    End Class

End Class
