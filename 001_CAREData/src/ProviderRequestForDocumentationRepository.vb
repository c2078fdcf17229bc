' Manages provider requests for documentation and the links between each request and its required
' documents. The constructor sets the permission object and messages, attaches a validator that
' checks the request's dates, stores the provider ID used for data restrictions, and then calls
' Initialize. Find and List check view rights and eagerly load each request's required-document
' links together with their documents. RequiredDocuments reads the assigned or unassigned
' documents through a database function. UpdateDocuments replaces a request's whole document set
' in a single save.
Imports System.Data.Entity.Core.Objects

Public Class ProviderRequestForDocumentationRepository
    Inherits EntityListRepository(Of ProviderRequestForDocumentation)


#Region "Validator"

    ''' <summary>
    ''' Public, and also installed as PrimaryValidator in the constructor.
    ''' </summary>
    Public ProviderRequestForDocumentationValidations As ProviderRequestForDocumentationValidator

#End Region

#Region "Initialization"

    ''' <summary>
    ''' Requires providerID if security is set up for criteria based on provider
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional providerID As Integer = 0)
        MyBase.New(EntityData, Username)
        ObjectName = "ProviderRequestDocumentationForm"
        CannotAddMessage = "You do not have permission to add a new request for documentation record."
        CannotDeleteMessage = "You do not have permission to delete request for documentation records."
        CannotEditMessage = "You do not have permission to edit request for documentation records."
        CannotViewMessage = "You do not have permission to view request for documentation records."

        ProviderRequestForDocumentationValidations = New ProviderRequestForDocumentationValidator(Me)

        PrimaryValidator = ProviderRequestForDocumentationValidations

        EntityGroup = " ProviderRequestsForDocumentation"

        ' Stored before Initialize is called; UpdateDocuments later passes it to the
        ' data-restriction check.
        UserProviderID = providerID
        Initialize()
    End Sub

#End Region

#Region "Required Methods"

    ''' <summary>
    ''' Returns a specified Provider Request for Documentation.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As ProviderRequestForDocumentation

        Dim pr As ProviderRequestForDocumentation

        If SecurityValidations.HasViewRights(CannotViewMessage) Then

            ' The Include path loads each request's link rows and, through them, the
            ' ProviderRequiredDocument records in the same query, so callers can read the
            ' documents without further loads.
            pr = (From c As ProviderRequestForDocumentation In Entities.ProviderRequestsForDocumentation.Include("ProviderRequestForDocumentationRequiredDocuments.ProviderRequiredDocument")
                  Where c.ID = id).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return pr
    End Function

    ''' <summary>
    ''' Returns a list of all Requests For Documentation
    ''' </summary>
    Public Overrides Function List(Optional providerID As Integer = 0) As List(Of ProviderRequestForDocumentation)

        Dim pr As List(Of ProviderRequestForDocumentation)

        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' With the default providerID of 0, only requests whose provider ID is 0 match. The
            ' newest creation date comes first, and requests created on the same date are ordered
            ' by the later effective date first.
            pr = (From c As ProviderRequestForDocumentation In Entities.ProviderRequestsForDocumentation.Include("ProviderRequestForDocumentationRequiredDocuments.ProviderRequiredDocument")
                  Where c.Provider.ID = providerID
                  Order By c.CreationDate Descending, c.EffectiveDate Descending).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return pr
    End Function

    Public Function RequiredDocuments(providerRequestForDocumentationID As Integer, assigned As Boolean) As List(Of ProviderRequiredDocument)
        Dim docs As List(Of ProviderRequiredDocument)

        ' The second argument to the database function is 1 for documents already assigned to the
        ' request and 0 for the rest; either list is sorted by name.
        If assigned Then
            docs = Entities.ProviderRequestForDocumentation_RequiredDocumentList(providerRequestForDocumentationID, 1).OrderBy(Function(c) c.Name).ToList()
        Else
            docs = Entities.ProviderRequestForDocumentation_RequiredDocumentList(providerRequestForDocumentationID, 0).OrderBy(Function(c) c.Name).ToList()
        End If

        Return docs
    End Function

    Public Function UpdateDocuments(providerRequestForDocumentationID As Integer, ByVal documentIDs As String()) As Boolean
        ' The query is deferred, so it runs only when the loop below enumerates it, after the
        ' rights check has passed.
        Dim prd = (From c As ProviderRequestForDocumentationRequiredDocument In Entities.ProviderRequestForDocumentationRequiredDocuments
                        Where c.ProviderRequestForDocumentationID = providerRequestForDocumentationID)

        ' This checks "Add" data-restriction rights for the stored UserProviderID rather than the
        ' object-level edit rights; on failure nothing is deleted or added.
        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 1, UserProviderID) Then
            ' All existing links are marked for deletion first, so the saved result holds exactly
            ' the IDs passed in. For example, links {2,5} with documentIDs {"5","7"} end as {5,7},
            ' with 5 removed and re-added.
            For Each x As ProviderRequestForDocumentationRequiredDocument In prd
                Entities.DeleteObject(x)
            Next

            ' An empty array deletes every link and adds none.
            If documentIDs.Count > 0 Then
                For Each x As String In documentIDs
                    ' Each string becomes the ProviderRequiredDocumentID of a new link row for
                    ' this request.
                    Dim newPrd As New ProviderRequestForDocumentationRequiredDocument With {.ProviderRequiredDocumentID = x, .ProviderRequestForDocumentationID = providerRequestForDocumentationID}
                    Entities.ProviderRequestForDocumentationRequiredDocuments.AddObject(newPrd)
                Next
            End If

            ' The deletes and inserts are committed together in this one call, made directly on
            ' the context.
            Entities.SaveChanges()
            Return True
        Else
            Throw New ModelValidation.ModelValidationException("You do not have permission to add data for this provider.")
        End If
    End Function

#End Region

End Class
