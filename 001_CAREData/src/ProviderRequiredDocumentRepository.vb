Public Class ProviderRequiredDocumentRepository
    Inherits EntityListRepository(Of ProviderRequiredDocument)
    Public ProviderRequiredDocumentValidator As ProviderRequiredDocumentValidator

    ''' <summary>
    ''' Constructor
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)

        ' Instantiate the core concrete class that provides management of 
        ' core entity type meta-data within the database.
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupProviderRequiredDocumentForm"
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."

        ProviderRequiredDocumentValidator = New ProviderRequiredDocumentValidator(Me)
        PrimaryValidator = ProviderRequiredDocumentValidator

        EntityGroup = "ProviderRequiredDocuments"
        Me.Initialize()

    End Sub

    ''' <summary>
    ''' Find a specific entry
    ''' </summary>
    ''' <param name="id">Primary Key ID of the entry to return.</param>
    Public Overrides Function Find(ByVal id As Integer) As ProviderRequiredDocument
        Dim entity As ProviderRequiredDocument
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            entity = Entities.ProviderRequiredDocuments.Where(Function(i) i.ID = id).FirstOrDefault
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return entity
    End Function

    ''' <summary>
    ''' List all entries
    ''' </summary>
    ''' <param name="id">Not used in this context.</param>
    Public Overrides Function List(Optional ByVal id As Integer = 0) As System.Collections.Generic.List(Of ProviderRequiredDocument)
        Dim items As List(Of ProviderRequiredDocument)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            items = Entities.ProviderRequiredDocuments.OrderBy(Function(n) n.Name).ToList
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return items
    End Function

End Class
