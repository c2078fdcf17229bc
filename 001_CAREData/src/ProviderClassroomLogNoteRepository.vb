' Reads classroom log notes and works out a user's classroom-form rights for the provider that
' owns a classroom. The constructor sets the messages, validator, entity group and provider ID
' before calling Initialize. Find and List read only after the form view check passes, and
' otherwise throw with the security error summary. ReturnSecurityRights narrows both the shared
' Rights and the returned form rights by that provider's data-restriction checks.
Imports System.Linq
Imports System.Linq.Expressions
Imports CAREData.ModelValidation

Public Class ProviderClassroomLogNoteRepository
    Inherits EntityListRepository(Of ClassroomLogNote)

    Public ProviderClassroomLogNoteValidatons As ProviderClassroomLogNoteValidator

    Sub New(ByRef EntityData As CAREEntities, Username As String, Optional providerID As Integer = 0)
        MyBase.New(EntityData, Username)
        ' ReturnSecurityRights reaches the classroom repository through this instance, so it has
        ' to exist before that method runs.
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "ClassroomForm"

        CannotAddMessage = "You do not have permission to add a new log note record."
        CannotDeleteMessage = "You do not have permission to delete log note records."
        CannotEditMessage = "You do not have permission to edit log note records."
        CannotViewMessage = "You do not have permission to view log note records."

        ProviderClassroomLogNoteValidatons = New ProviderClassroomLogNoteValidator(Me)
        PrimaryValidator = ProviderClassroomLogNoteValidatons
        EntityGroup = "ClassroomLogNotes"
        UserProviderID = providerID
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As ClassroomLogNote
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return (From e In Entities.ClassroomLogNotes Where e.ID = id Select e).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional parentId As Integer = Nothing) As List(Of ClassroomLogNote)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Notes come back newest first; with parentId left at its default, Nothing becomes 0
            ' for an Integer, so only notes whose ClassroomID is 0 match.
            Return (From e In Entities.ClassroomLogNotes Where e.ClassroomID = parentId Select e Order By e.LogDate Descending).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Function ReturnSecurityRights(ClassroomID As Integer?) As SecurityRight
        Dim SecurityRight As SecurityRight
        Dim canView, canAdd, canEdit, canDelete As Boolean

        SecurityRight = SecurityRepository.FindObjectRights("ClassroomForm")

        Dim ProviderClassroomRepository As ProviderClassroomRepository = CAREDataRepository.ProviderClassroomRepository(0)
        ' ClassroomID must carry a value, because reading Value on an empty nullable throws; Find
        ' itself throws when the view check fails and gives Nothing when no row has that ID.
        Dim classroom As Classroom = ProviderClassroomRepository.Find(ClassroomID.Value)

        UserProviderID = If(classroom Is Nothing, 0, classroom.ProviderID)
        ' Comparing an Integer with Nothing tests against 0, so the narrowing below runs only when
        ' the classroom was found and has a nonzero provider; otherwise both rights sets are left
        ' as they were.
        If UserProviderID <> Nothing Then
            canView = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 1, UserProviderID)
            canAdd = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 1, UserProviderID)
            canEdit = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 1, UserProviderID)
            canDelete = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 1, UserProviderID)

            ' Each right is ANDed, so it can only be lowered here: with all form rights True and
            ' Delete refused for provider 5, CanDelete becomes False while the other three stay
            ' True.
            Rights.CanView = Rights.CanView And canView
            Rights.CanAdd = Rights.CanAdd And canAdd
            Rights.CanEdit = Rights.CanEdit And canEdit
            Rights.CanDelete = Rights.CanDelete And canDelete
            SecurityRight.CanView = SecurityRight.CanView And canView
            SecurityRight.CanAdd = SecurityRight.CanAdd And canAdd
            SecurityRight.CanEdit = SecurityRight.CanEdit And canEdit
            SecurityRight.CanDelete = SecurityRight.CanDelete And canDelete

            ' One refused action is enough to set the message, yet the method still returns the
            ' narrowed rights instead of throwing.
            If canView = False Or canAdd = False Or canEdit = False Or canDelete = False Then
                SecurityValidations.ErrorSummary = "Security rights for this form have not been granted."
            End If
        End If

        ' Provider results are applied to Rights and to the returned object.
        Return SecurityRight

    End Function


End Class
