' Provides access to family NOA template records, with reads gated by a view-rights check. The
' constructor sets the permission messages, the field validator and the entity group name before
' it calls Initialize(). Find and List both eager-load the category, type and program of each
' template. When the rights check fails, both throw a ModelValidationException carrying the
' security summary instead of returning data.
Imports System.Data.Entity
Public Class FamilyNOATemplateRepository
    Inherits EntityListRepository(Of FamilyNOATemplate)

    Public FamilyNOATemplateValidator As FamilyNOATemplateValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)

        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupNOATemplateForm"

        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        FamilyNOATemplateValidator = New FamilyNOATemplateValidator(Me)
        PrimaryValidator = FamilyNOATemplateValidator

        EntityGroup = "FamilyNOATemplates"

        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As FamilyNOATemplate
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns Nothing when no template has the given ID, and the three Include calls load
            ' the related rows in the same query.
            Return Entities.FamilyNOATemplates.Include("FamilyNOACategory").Include("FamilyNOAType").Include("Program").FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional ByVal id As Integer = Nothing) As List(Of FamilyNOATemplate)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Sorts by type ID, then category name, then template type, then program ID, so
            ' templates of one type stay together and are grouped by category inside it.
            Return Entities.FamilyNOATemplates.Include("FamilyNOACategory").Include("FamilyNOAType").Include("Program").OrderBy(Function(e) e.FamilyNOATypeID).ThenBy(Function(e) e.FamilyNOACategory.Name).ThenBy(Function(e) e.TemplateType).ThenBy(Function(e) e.ProgramID).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function


End Class
