' Reads and deletes FamilyMember entities through the entity context. Each operation is gated by a
' view or delete rights check, which throws ModelValidationException with the security error
' summary when it refuses. The constructor sets the permission messages and installs a
' FamilyMemberValidator as the primary validator, then calls Initialize after that setup. Delete
' refuses any member still referenced by a family income, using HasIncomeWithFamilyMember through
' FamilyMemberDeletionValidator.
Imports System.Data.SqlClient
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.Entity.Core.Objects
Imports System

Public Class FamilyMemberRepository
    Inherits EntityListRepository(Of FamilyMember)

    Public FamilyMemberValidator As FamilyMemberValidator

    Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupFamilyMemberForm"

        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        FamilyMemberValidator = New FamilyMemberValidator(Me)

        PrimaryValidator = FamilyMemberValidator

        EntityGroup = "FamilyMembers"

        Initialize()

    End Sub


    Overrides Function Find(id As Integer) As FamilyMember
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns Nothing when no member has the given ID.
            Return Entities.FamilyMembers.Where(Function(i) i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Overrides Function List(Optional id As Integer = 0) As List(Of FamilyMember)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Ignores id and returns every family member ordered by Name, not only those of one
            ' family.
            Return Entities.FamilyMembers.OrderBy(Function(n) n.Name).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Overrides Function Delete(record As FamilyMember) As Boolean
        ' A new deletion validator is built on each call and appended to Validators before the
        ' rights check runs.
        Dim FamilyMemberDeletionValidator = New FamilyMemberDeletionValidator(Me)
        Validators.Add(FamilyMemberDeletionValidator)

        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            If FamilyMemberDeletionValidator.Validate(record) Then
                Entities.DeleteObject(record)
                ' The Integer count from SaveChanges becomes True when at least one entry was
                ' written.
                Return Entities.SaveChanges
            Else
                Throw New ModelValidationException(FamilyMemberDeletionValidator.Message)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function HasIncomeWithFamilyMember(ID As Integer) As Boolean
        Return Entities.FamilyIncomes.Where(Function(e) (e.FamilyMemberID = ID)).ToList.Count() > 0
    End Function

End Class
