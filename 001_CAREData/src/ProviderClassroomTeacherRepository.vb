' Stores and queries classroom teacher records through the shared entity-list repository, and
' gates reads on the form's view rights. The constructor sets the permission messages and an
' ObjectName that matches the form name later passed to FindObjectRights. It also sets up a
' ProviderClassroomTeacherValidator as PrimaryValidator, and that validator calls back into
' HasExistingPrimaryTeacher. ReturnSecurityRights narrows the form rights by the provider that
' owns a given classroom, and it updates both the repository's Rights and the object it returns.
Imports CAREData.ModelValidation

Public Class ProviderClassroomTeacherRepository
    Inherits EntityListRepository(Of ClassroomTeacher)

    Public ProviderClassroomTeacherValidations As ProviderClassroomTeacherValidator

    ''' <summary>
    ''' providerID defaults to Nothing, which for an Integer is 0; ReturnSecurityRights treats 0 as
    ''' no provider and skips the per-provider checks unless a classroom supplies one.
    ''' </summary>
    Sub New(ByRef EntityData As CAREEntities, Username As String, Optional providerID As Integer = Nothing)
        MyBase.New(EntityData, Username)

        ' ReturnSecurityRights reaches the classroom repository through this object.
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "ClassroomForm"

        CannotAddMessage = "You do not have permission to add a new teacher record."
        CannotDeleteMessage = "You do not have permission to delete teacher records."
        CannotEditMessage = "You do not have permission to edit teacher records."
        CannotViewMessage = "You do not have permission to view teacher records."

        ' The validator is given Me so that its primary-teacher rule can query this repository.
        ProviderClassroomTeacherValidations = New ProviderClassroomTeacherValidator(Me)

        MyBase.PrimaryValidator = ProviderClassroomTeacherValidations

        EntityGroup = "ClassroomTeachers"

        UserProviderID = providerID

        Initialize()
    End Sub

    ''' <summary>
    ''' Returns Nothing when no row has the ID, and throws instead of returning when the view right
    ''' is missing.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As ClassroomTeacher
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return (From e In Me.Entities.ClassroomTeachers
                    Where e.ID = id
                    Select e).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' parentId defaults to Nothing, that is 0, so a call with no argument returns only teachers
    ''' whose ClassroomID is 0.
    ''' </summary>
    Public Overrides Function List(Optional parentId As Integer = Nothing) As List(Of ClassroomTeacher)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return (From e In Me.Entities.ClassroomTeachers
                    Where e.ClassroomID = parentId
                    Select e).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The record's own ID is excluded, so resaving a teacher who is already primary does not clash
    ''' with itself; any other primary teacher in the classroom makes this True.
    ''' </summary>
    Public Function HasExistingPrimaryTeacher(ClassroomID As Integer, TeacherID As Integer) As Boolean
        HasExistingPrimaryTeacher = (From e In Me.Entities.ClassroomTeachers
                                     Where e.ClassroomID = ClassroomID And e.ID <> TeacherID And e.PrimaryTeacher = True
                                     Select e).ToList.Count > 0
    End Function
    Public Function ReturnSecurityRights(ClassroomID As Integer?) As SecurityRight
        Dim Classroom As Classroom
        Dim canView As Boolean
        Dim canAdd As Boolean
        Dim canEdit As Boolean
        Dim canDelete As Boolean

        ' Starts from the form-level rights; the steps below only And flags away and never grant
        ' one.
        ReturnSecurityRights = SecurityRepository.FindObjectRights("ClassroomForm")
        ' If no classroom is found, Classroom is Nothing and the constructor's provider ID is kept.
        If ClassroomID.HasValue Then
            Classroom = CAREDataRepository.ProviderClassroomRepository(0).Find(ClassroomID.Value)
        End If

        If Classroom IsNot Nothing Then
            ' The classroom's provider replaces the constructor's providerID and stays on the
            ' repository for later calls.
            UserProviderID = Classroom.ProviderID
        End If

        ' Compared with 0, so with no provider the form rights are returned as they stand.
        If UserProviderID <> Nothing Then
            canView = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 1, UserProviderID)
            canAdd = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 1, UserProviderID)
            canEdit = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 1, UserProviderID)
            canDelete = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 1, UserProviderID)
            ' Both Rights and the returned object are combined with the provider results; for
            ' example, form rights that allow Edit with a provider check that denies it leave
            ' CanEdit False in each.
            Rights.CanView = Rights.CanView And canView
            Rights.CanAdd = Rights.CanAdd And canAdd
            Rights.CanEdit = Rights.CanEdit And canEdit
            Rights.CanDelete = Rights.CanDelete And canDelete
            ReturnSecurityRights.CanView = ReturnSecurityRights.CanView And canView
            ReturnSecurityRights.CanAdd = ReturnSecurityRights.CanAdd And canAdd
            ReturnSecurityRights.CanEdit = ReturnSecurityRights.CanEdit And canEdit
            ReturnSecurityRights.CanDelete = ReturnSecurityRights.CanDelete And canDelete

            ' A single denied action sets the summary, even while other rights stay granted.
            If canView = False Or canAdd = False Or canEdit = False Or canDelete = False Then
                SecurityValidations.ErrorSummary = "Security rights for this form have not been granted."
            End If
        End If

    End Function
End Class
