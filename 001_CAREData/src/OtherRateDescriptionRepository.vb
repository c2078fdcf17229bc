' Reads other rate description records through the shared CAREEntities context and checks view
' rights before each guarded read. The constructor fills the inherited repository settings: the
' form object name, the four permission-denied messages, a validator that holds this repository as
' its owner, and the entity group. It then calls the base Initialize. Find and List throw instead
' of querying when the rights check fails.
Imports System.Data.Entity.Core.Objects

Public Class OtherRateDescriptionRepository
    Inherits EntityListRepository(Of OtherRateDescription)

    Public OtherRateDescriptionValidator As OtherRateDescriptionValidator

    Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.ObjectName = "SetupOtherRateTypeForm"
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."

        Me.OtherRateDescriptionValidator = New OtherRateDescriptionValidator(Me)
        Me.PrimaryValidator = Me.OtherRateDescriptionValidator
        Me.EntityGroup = "OtherRateDescriptions"
        ' Runs after every assignment above, so the object name, messages, primary validator and
        ' entity group are already set when the base class initializes.
        MyBase.Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As OtherRateDescription
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' FirstOrDefault returns Nothing when no row has this ID. A caller without view rights
            ' gets a ModelValidationException carrying the security error summary instead.
            Return Entities.OtherRateDescriptions.Where(Function(i) i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = Nothing) As List(Of OtherRateDescription)


        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.OtherRateDescriptions.OrderBy(Function(n) n.Name).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Function SearchResult(Optional id As Integer = Nothing) As List(Of OtherRateDescription)


        ' Sorts by ID rather than by Name as List does, and queries without calling HasViewRights
        ' first.
        Return Entities.OtherRateDescriptions.OrderBy(Function(e) e.ID).ToList

    End Function

End Class
