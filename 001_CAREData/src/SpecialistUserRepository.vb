' Repository for SpecialistUser records, which link a Specialist to a User. The constructor sets
' the form name, permission messages, primary validator and entity group, then calls Initialize.
' Find and List throw a ModelValidationException when view rights are denied. Otherwise they
' eagerly load both related records.
Imports System.Data
Imports CAREData.ModelValidation
Imports System.Data.Entity.Core.Objects
Imports System.Linq.Expressions


Public Class SpecialistUserRepository
    Inherits EntityListRepository(Of SpecialistUser)

    Public SpecialistUserValidator As SpecialistUserValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupSpecialistUserForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        SpecialistUserValidator = New SpecialistUserValidator(Me)

        PrimaryValidator = SpecialistUserValidator

        EntityGroup = "SpecialistUsers"

        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As SpecialistUser
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Both Specialist and User are loaded with the record. The result is Nothing if the ID
            ' is not found.
            Return Entities.SpecialistUsers.Include("Specialist").Include("User").FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of SpecialistUser)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Sorted by the linked specialist's last name, then first name. Rows for the same
            ' specialist keep the order the database returns.
            Return Entities.SpecialistUsers.Include("Specialist").Include("User").OrderBy(Function(n) n.Specialist.LastName).ThenBy(Function(n) n.Specialist.FirstName).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class
