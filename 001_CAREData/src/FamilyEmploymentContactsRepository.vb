' Stores and reads family employment contact records, with each operation gated by the user's
' rights on the "FamilyEmploymentForm" object. The constructor sets the permission messages,
' attaches the phone validator as the primary validator and then calls Initialize. Find and List
' check view rights before querying and load each contact's employment, family and contact type
' with it. Create checks add rights and then hands off to the two-argument base overload.
' ReturnSecurityRights narrows the form-level rights by the data restriction rules for the family
' behind a given employment.
Imports CAREData.ModelValidation

Public Class FamilyEmploymentContactsRepository
    Inherits EntityListRepository(Of FamilyEmploymentContact)

    Public FamilyEmploymentContactsValidator As FamilyEmploymentContactsValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        ObjectName = "FamilyEmploymentForm"

        CannotAddMessage = "You do not have permission to add a new family employment contacts record."
        CannotDeleteMessage = "You do not have permission to delete family employment contacts records."
        CannotEditMessage = "You do not have permission to edit family employment contacts records."
        CannotViewMessage = "You do not have permission to view family employment contacts records."

        ' The validator is built with this repository and registered as PrimaryValidator before
        ' Initialize runs.
        FamilyEmploymentContactsValidator = New FamilyEmploymentContactsValidator(Me)
        PrimaryValidator = FamilyEmploymentContactsValidator
        EntityGroup = "FamilyEmploymentContacts"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As FamilyEmploymentContact
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The "FamilyEmployment.Family" path loads both the employment and its family.
            ' FirstOrDefault returns Nothing when no contact has this ID.
            Return Entities.FamilyEmploymentContacts.Include("FamilyEmployment.Family").Include("ContactType").Where(Function(e) e.ID = id).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of FamilyEmploymentContact)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The id here is the parent FamilyEmploymentID, not a contact ID. With the default of
            ' 0, only contacts whose FamilyEmploymentID is 0 are returned.
            Return Entities.FamilyEmploymentContacts.Include("FamilyEmployment.Family").Include("ContactType").Where(Function(e) e.FamilyEmploymentID = id).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Create(ByVal record As FamilyEmploymentContact) As FamilyEmploymentContact
        Dim returnRecord As New FamilyEmploymentContact
        ' Adding is gated by the add-rights check, reported with the add message.
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' The empty record created above is replaced by whatever the two-argument overload
            ' returns.
            returnRecord = Create(record, True)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return returnRecord
    End Function

    Public Function ReturnSecurityRights(FamilyEmploymentID As System.Nullable(Of Integer)) As SecurityRight
        ' Starts from the rights granted on the form as a whole, which the family checks below can
        ' only remove.
        Dim RecordLevelSecurityRight As SecurityRight = SecurityRepository.FindObjectRights("FamilyEmploymentForm")

        ' Any contact under the employment is enough to reach its family. If the employment has no
        ' contacts, UserFamilyID becomes 0 and the form-level rights are returned unchanged.
        ' UserFamilyID is a member, so the value is also left set on the repository.
        Dim FamContact = Entities.FamilyEmploymentContacts.Include("FamilyEmployment").Where(Function(e) e.FamilyEmploymentID = FamilyEmploymentID).FirstOrDefault
        UserFamilyID = If(FamContact IsNot Nothing, FamContact.FamilyEmployment.FamilyID, 0)
        If UserFamilyID <> 0 Then
            Dim canView As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, UserFamilyID)
            Dim canAdd As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
            Dim canEdit As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)
            Dim canDelete As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)

            ' Each right survives only if both levels allow it; for example, form CanEdit True
            ' with family canEdit False gives False.
            RecordLevelSecurityRight.CanView = RecordLevelSecurityRight.CanView And canView
            RecordLevelSecurityRight.CanAdd = RecordLevelSecurityRight.CanAdd And canAdd
            RecordLevelSecurityRight.CanEdit = RecordLevelSecurityRight.CanEdit And canEdit
            RecordLevelSecurityRight.CanDelete = RecordLevelSecurityRight.CanDelete And canDelete
        End If
        Return RecordLevelSecurityRight
    End Function

End Class
