''' <summary>
''' Gives access to provider NOA template rows in the shared CAREEntities context. The constructor
''' sets the inherited object name, permission-denied messages and entity group, installs a
''' ProviderNOATemplateValidator bound to this repository as the primary validator, and calls the
''' base Initialize last. Find and List check view rights first and throw a ModelValidationException
''' with the security error summary on failure. List applies no OrderBy, so rows come back in
''' whatever order the query yields, and Find returns Nothing for an unknown ID.
''' </summary>
Public Class ProviderNOATemplateRepository
    Inherits EntityListRepository(Of ProviderNOATemplate)

    Public ProviderNOATemplateValidator As ProviderNOATemplateValidator

    Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.ObjectName = "SetupProviderNOATemplateForm"
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."

        Me.ProviderNOATemplateValidator = New ProviderNOATemplateValidator(Me)
        Me.PrimaryValidator = Me.ProviderNOATemplateValidator
        Me.EntityGroup = "ProviderNOATemplates"
        MyBase.Initialize()
    End Sub


    Public Overrides Function Find(id As Integer) As ProviderNOATemplate
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.ProviderNOATemplates.Where(Function(i) i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = Nothing) As List(Of ProviderNOATemplate)

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.ProviderNOATemplates.ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

End Class
