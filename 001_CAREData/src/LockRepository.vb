' Manages lock records in Entities.Locks, each tying an Item string to a user ID. The constructor
' loads rights for "SecurityForm", builds security and custom-property validators from them, and
' registers both. Find and List check view rights first and throw ModelValidationException with
' the validator's error summary when the check fails. The other lookups and changes query or save
' directly. AddLock saves before re-reading, and ClearLock deletes locks one item at a time.
Imports CAREData.ModelValidation

Public Class LockRepository
    Inherits EntityListRepository(Of Lock)
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SecurityForm"
        CannotAddMessage = "You do not have permission to add a new user groups."
        CannotDeleteMessage = "You do not have permission to delete user groups."
        CannotEditMessage = "You do not have permission to edit user groups."
        CannotViewMessage = "You do not have permission to view user groups."

        'Need to create these new validators and load them into the list of validators
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        ' Rights must be loaded before this line because the security validator is built from
        ' them.
        SecurityValidations = New SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New CustomPropertiesValidator(CAREDataRepository, ObjectName, "")

        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub

    Public Overrides Function Find(id As Integer) As Lock
        Dim Result As Lock

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Result = Entities.Locks.Where(Function(i) i.Item = id).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return Result
    End Function
    Public Function FindLock(Item As String) As Lock
        ' Returns Nothing when no lock exists for Item. If several rows share Item, the first one
        ' the query yields is returned.
        Return Entities.Locks.Where(Function(i) i.Item = Item).FirstOrDefault
    End Function
    Public Function FindLockByUser(UserID As Integer) As List(Of Lock)
        Return Entities.Locks.Where(Function(i) i.UserID = UserID).ToList
    End Function
    Public Overrides Function List(Optional Id As Integer = 0) As List(Of Lock)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.Locks.ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function AddLock(Item As String)
        Dim NewLock As Lock = New Lock With {
            .Item = Item,
            .Locked = True,
            .UserID = UserID
            }
        ' Saved immediately so that the FindLock on the next lines can read the new row back.
        Entities.AddToLocks(NewLock)
        Entities.SaveChanges()
        Return FindLock(Item)
    End Function
    Public Sub ClearLock(userID As Integer)
        ' The user's locks are copied into a list first. Each DeleteLock then runs its own lookup
        ' and save.
        Dim Locks As List(Of Lock) = FindLockByUser(userID)
        For Each LockItem In Locks
            DeleteLock(LockItem.Item)
        Next
    End Sub
    Public Function DeleteLock(Item As String) As Boolean
        Dim DeleteTarget As Lock = FindLock(Item)
        ' An Item with no lock is ignored and nothing is saved.
        If DeleteTarget IsNot Nothing Then
            Entities.DeleteObject(DeleteTarget)
            SaveChanges()
        End If
    End Function
    Public Function IsLocked(Item As String) As Boolean
        ' A row whose Locked is False counts as unlocked.
        Return Entities.Locks.Where(Function(e) e.Item = Item And e.Locked = True).FirstOrDefault IsNot Nothing
    End Function
    Public Function WhoLocked(Item As String) As String
        Dim Result = (From e In Entities.Locks
                      Join u In Entities.Users On e.UserID Equals u.ID
                      Where e.Item = Item
                      Select Name = u.FirstName & " " & u.LastName).FirstOrDefault
        ' Returns an empty string when no lock for Item joins to a user.
        Return If(Result Is Nothing, "", Result)
    End Function
    Public Function LockingUserID(Item As String) As Integer
        Dim Result = (From e In Entities.Locks
                      Join u In Entities.Users On e.UserID Equals u.ID
                      Where e.Item = Item
                      Select ID = u.ID).FirstOrDefault
        ' When nothing matches, the Integer FirstOrDefault yields 0, so a missing lock reads as
        ' user ID 0.
        Return Result
    End Function
End Class
