' Repository for FamilyNOACategory records, built on EntityListRepository. The constructor sets
' the form name, permission messages, primary validator and entity group, then calls Initialize.
' Find and List check view rights first and throw a ModelValidationException carrying the security
' error summary when they are denied.
Imports System.Data
Imports CAREData.ModelValidation
Imports System.Data.Entity.Core.Objects
Imports System.Linq.Expressions


Public Class FamilyNOACategoryRepository
    Inherits EntityListRepository(Of FamilyNOACategory)

    Public FamilyNOACategoryValidator As FamilyNOACategoryValidator

    ''' <summary>
    ''' Initialize is called only after ObjectName, the messages, the validator and EntityGroup have
    ''' been assigned.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupNOACategoryForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        FamilyNOACategoryValidator = New FamilyNOACategoryValidator(Me)

        PrimaryValidator = FamilyNOACategoryValidator

        EntityGroup = "FamilyNOACategories"

        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As FamilyNOACategory
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' FirstOrDefault returns Nothing when no category has this ID; it does not throw.
            Return Entities.FamilyNOACategories.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of FamilyNOACategory)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Returns every category sorted by Name.
            Return Entities.FamilyNOACategories.OrderBy(Function(n) n.Name).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class
