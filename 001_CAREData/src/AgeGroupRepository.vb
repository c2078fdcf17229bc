' Gives permission-checked access to the AgeGroups entity set through the shared
' EntityListRepository base, registered under the object name SetupAgeGroupForm. The constructor
' fills in the base repository's denial messages, primary validator and entity group name, then
' calls Initialize. Find and List each check view rights before querying. When rights are missing
' they throw a ModelValidationException that carries the security error summary.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Security.Principal

Public Class AgeGroupRepository
    Inherits EntityListRepository(Of AgeGroup)


    Public AgeGroupValidator As AgeGroupValidator


    ''' <summary>
    ''' Every setting is assigned before Initialize runs at the end of the constructor.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupAgeGroupForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        ' The validator is handed this repository instance, so it can only be built after the base
        ' constructor has run.
        AgeGroupValidator = New AgeGroupValidator(Me)
        PrimaryValidator = AgeGroupValidator
        EntityGroup = "AgeGroups"

        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As AgeGroup
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        Else
            ' Returns Nothing when no age group has the given ID.
            Return Entities.AgeGroups.FirstOrDefault(Function(i) i.ID = id)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of AgeGroup)
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        Else
            ' Returns every age group sorted by Code, not by Name.
            Return Entities.AgeGroups.OrderBy(Function(n) n.Code).ToList
        End If
    End Function
End Class
