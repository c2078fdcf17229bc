''' <summary>
''' Guards creating, reading, updating and deleting user groups behind the current user's rights on
''' the SecurityForm object. The constructor loads those rights once and builds a security validator
''' and a custom-properties validator around them. Each operation except Find asks the security
''' validator first and throws a ModelValidationException with its error summary when the right is
''' missing. Changes go through the shared entity context: New hands out a detached group that
''' Create attaches, and Edit returns a tracked group whose changes Update saves.
''' </summary>
Public Class GroupRepository
    Inherits SecureRecordRepository(Of Group)

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SecurityForm"
        CannotAddMessage = "You do not have permission to add a new user groups."
        CannotDeleteMessage = "You do not have permission to delete user groups."
        CannotEditMessage = "You do not have permission to edit user groups."
        CannotViewMessage = "You do not have permission to view user groups."

        ' Rights must be loaded before the next line runs, because the SecurityValidator receives
        ' them as an argument.
        Rights = SecurityRepository.FindObjectRights(ObjectName)

        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")

        ' Both validators join the base class's Validators collection; the security validator also
        ' stays in its own field because the operations below call it directly.
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub

    Public Overrides Function Create(ByVal group As Group) As Group
        ' A group not yet attached to the context is added before pending changes are saved.
        If (SecurityValidations.HasAddRights(CannotAddMessage, 0)) Then
            If group.EntityState = System.Data.Entity.EntityState.Detached Then
                Entities.Groups.AddObject(group)
            End If
            Entities.SaveChanges()
            Return group
        End If
        Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
    End Function

    Public Overrides Function Delete(ByVal group As Group) As Boolean
        If (SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0)) Then
            Entities.Groups.DeleteObject(group)
            ' SaveChanges returns the number of affected rows, which converts to Boolean: 0 gives
            ' False and any other count gives True. It also saves any other changes pending in the
            ' context.
            Return Entities.SaveChanges()
        End If
        Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
    End Function

    Public Overrides Function Edit(ByVal id As Integer) As Group
        If (SecurityValidations.HasEditRights(CannotEditMessage, 0)) Then
            Return Find(id)
        End If
        Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
    End Function

    Public Overrides Function [New]() As Group
        If (SecurityValidations.HasAddRights(CannotAddMessage, 0)) Then
            ' The new group is not attached to the context; Create adds it before saving.
            Return New Group()
        End If
        Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
    End Function

    Public Function List() As List(Of Group)
        If (SecurityValidations.HasViewRights(CannotViewMessage, 0)) Then
            Dim g = (From e In Entities.Groups Order By e.Name).ToList()
            Return g
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Update(ByVal group As Group) As Group
        If (SecurityValidations.HasEditRights(CannotEditMessage, 0)) Then
            ' Nothing is copied from group, so the save only persists changes the context already
            ' tracks; group must be the instance obtained from Edit or Find. The saved group is
            ' then re-read by its ID.
            Entities.SaveChanges()
            Return Find(group.ID)
        End If
        Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
    End Function

    Public Overrides Function Find(ByVal id As Integer) As Group
        ' No rights check is made here; returns Nothing when no group has this ID.
        Return (From e In Entities.Groups Where e.ID = id).FirstOrDefault()
    End Function

    Public Function FindByGuid(ByVal id As Guid) As Group
        If (SecurityValidations.HasViewRights(CannotViewMessage, 0)) Then
            If (Rights.CanView) Then
                Return Nothing
            Else
                Throw New CannotViewException(CannotViewMessage)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class
