' Gives permission-checked access to family school contacts, set up with its own refusal messages,
' a validator and the object name used for security lookups. Find and List load contacts together
' with their school, family and contact type. When the user lacks view rights, both throw a
' ModelValidationException carrying the security error summary. ReturnSecurityRights narrows the
' form-level rights using per-family data restriction checks for the family that owns a school's
' contacts.
Imports CAREData.ModelValidation

Public Class FamilySchoolContactRepository
    Inherits EntityListRepository(Of FamilySchoolContact)
    Public FamilySchoolContactValidator As FamilySchoolContactValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        Me.ObjectName = "FamilySchoolForm"
        CannotAddMessage = "You do not have permission to add a new family school contact record."
        CannotDeleteMessage = "You do not have permission to delete family school contact records."
        CannotEditMessage = "You do not have permission to edit family school contact records."
        CannotViewMessage = "You do not have permission to view family school contact records."
        ' The validator is given this repository and then made the primary validator. Initialize()
        ' is called last, after ObjectName and EntityGroup are set.
        Me.FamilySchoolContactValidator = New FamilySchoolContactValidator(Me)
        PrimaryValidator = FamilySchoolContactValidator
        Me.EntityGroup = "FamilySchoolContact"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As FamilySchoolContact
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns Nothing when no contact has this ID.
            Return Entities.FamilySchoolContacts.Include("FamilySchool.Family").Include("ContactType").Where(Function(e) e.ID = id).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function
    Public Overrides Function List(Optional id As Integer = 0) As System.Collections.Generic.List(Of FamilySchoolContact)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Here id is a FamilySchoolID, not a contact ID. With the default of 0, only contacts
            ' whose FamilySchoolID is 0 are returned.
            Return Entities.FamilySchoolContacts.Include("FamilySchool.Family").Include("ContactType").Where(Function(e) e.FamilySchoolID = id).ToList()

        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Function ReturnSecurityRights(FamilySchoolID As Integer?) As SecurityRight
        Dim thisRight As SecurityRight = SecurityRepository.FindObjectRights("FamilySchoolForm")
        ' The family is reached through the first contact found for the school. If the school has
        ' no contacts, UserFamilyID becomes 0.
        Dim FamilySchoolContact As FamilySchoolContact = Entities.FamilySchoolContacts.Include("FamilySchool").Where(Function(e) e.FamilySchoolID = FamilySchoolID).FirstOrDefault
        UserFamilyID = If(FamilySchoolContact IsNot Nothing, FamilySchoolContact.FamilySchool.FamilyID, 0)
        ' With UserFamilyID 0, the form-level rights are returned unchanged. Otherwise each right
        ' is kept only if the family restriction also allows it; for example, CanEdit True
        ' combined with canEdit False gives False.
        If UserFamilyID <> 0 Then
            Dim canView As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, UserFamilyID)
            Dim canAdd As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
            Dim canEdit As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)
            Dim canDelete As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)
            thisRight.CanView = thisRight.CanView And canView
            thisRight.CanAdd = thisRight.CanAdd And canAdd
            thisRight.CanEdit = thisRight.CanEdit And canEdit
            thisRight.CanDelete = thisRight.CanDelete And canDelete
        End If

        Return thisRight
    End Function
End Class
