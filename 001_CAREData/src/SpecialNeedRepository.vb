' Repository for SpecialNeed records. Find and List are guarded by view rights, as in the other
' list repositories. Delete adds two gates: delete rights, then a SpecialNeedDeletionValidator
' check. That check calls back into HasChildWithSpecialNeed to refuse removal while any child
' record still references the special need. Failures at either gate surface as
' ModelValidationException.
Imports System.Data
Imports CAREData.ModelValidation
Imports System.Data.Entity.Core.Objects
Imports System.Linq.Expressions


Public Class SpecialNeedRepository
    Inherits EntityListRepository(Of SpecialNeed)

    Public SpecialNeedValidator As SpecialNeedValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupSpecialNeedForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        SpecialNeedValidator = New SpecialNeedValidator(Me)

        PrimaryValidator = SpecialNeedValidator

        EntityGroup = "SpecialNeeds"

        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As SpecialNeed
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return Entities.SpecialNeeds.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of SpecialNeed)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Returns every special need sorted by Name.
            Return Entities.SpecialNeeds.OrderBy(Function(n) n.Name).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Delete rights are checked before the linked-record check. A user without rights therefore
    ''' gets the permission error and no children query runs.
    ''' </summary>
    Public Overrides Function Delete(ByVal record As SpecialNeed) As Boolean
        Dim validator As SpecialNeedDeletionValidator
        validator = New SpecialNeedDeletionValidator(Me)

        ' Each Delete call creates a fresh deletion validator and registers it in the base
        ' Validators collection.
        Validators.Add(validator)

        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            If validator.Validate(record) Then
                Entities.DeleteObject(record)
                ' SaveChanges returns a row count, which VB converts to Boolean. For example, 1
                ' deleted row gives True and 0 gives False.
                Return Entities.SaveChanges()
            Else
                Throw New ModelValidationException(validator.Message)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Returns True when at least one ChildSpecialNeeds row has this SpecialNeedID. For example, 0
    ''' rows gives False and 3 rows gives True.
    ''' </summary>
    Public Function HasChildWithSpecialNeed(ByVal SpecialNeedID As Integer) As Boolean
        Dim hasChild As Boolean = False
        Dim childCount As Integer = 0

        ' ToList loads every matching row into memory before counting.
        Dim specialNeedChildren = Entities.ChildSpecialNeeds.Where(Function(e) e.SpecialNeedID = SpecialNeedID).ToList()

        childCount = specialNeedChildren.Count
        If childCount >= 1 Then
            hasChild = True
        End If

        Return hasChild
    End Function

End Class
