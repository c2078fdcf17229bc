' Manages termination reasons: it lists and finds them behind a view-rights check, and deletes one
' only when the user has delete rights and no family or child still references it. Delete builds a
' TerminationReasonDeletionValidator whose single ValidateLinkedRecords check calls back into the
' repository's HasFamilyWithTermReason and HasChildWithTermReason queries. A separate
' TerminationReasonValidator, registered as PrimaryValidator, requires a non-empty Name. Each
' refusal surfaces as a ModelValidationException whose text is either the security error summary
' or the linked-record message.
Imports CAREData.ModelValidation

Public Class TerminationReasonRepository
    Inherits EntityListRepository(Of TerminationReason)

    Public TerminationReasonValidator As TerminationReasonValidator

    Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupTerminationReasonForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        TerminationReasonValidator = New TerminationReasonValidator(Me)
        PrimaryValidator = TerminationReasonValidator
        EntityGroup = "TerminationReasons"
        ' Called only after every setting above is assigned, so Initialize sees them in place.
        Initialize()
    End Sub

    Public Overrides Function Find(ByVal id As Integer) As TerminationReason
        If SecurityValidations.HasViewRights(Me.CannotViewMessage) Then
            ' Returns Nothing, not an error, when no reason has the given ID.
            Return Entities.TerminationReasons.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional ByVal id As Integer = 0) As List(Of TerminationReason)
        If SecurityValidations.HasViewRights(Me.CannotViewMessage) Then
            Return (From i In Entities.TerminationReasons
                Order By i.Name
                Select i).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(ByVal record As TerminationReason) As Boolean
        ' A new deletion validator is built on each call, so its Message and IsValid start fresh
        ' for this record.
        Dim TerminationReasonValidator As New TerminationReasonDeletionValidator(Me)
        Me.Validators.Add(TerminationReasonValidator)
        ' Rights are checked before linked records, so a user without delete rights gets the
        ' security summary even for a reason that is in use.
        If SecurityValidations.HasDeleteRights(Me.CannotDeleteMessage) Then
            If TerminationReasonValidator.Validate(record) Then
                ' The object is only marked for deletion here; the row leaves the store when
                ' SaveChanges runs on the next line.
                Entities.DeleteObject(record)
                Return Entities.SaveChanges
            Else
                Throw New ModelValidation.ModelValidationException(TerminationReasonValidator.Message)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function


    Public Function HasFamilyWithTermReason(ByVal TermReasonID As Integer) As Boolean
        ' True when at least one family's TerminationReasonID equals the given ID. For ID 3 with
        ' two such families, the count is 2 and the result is True.
        Return (From e In Entities.Families
                Where e.TerminationReasonID = TermReasonID).ToList.Count > 0
    End Function

    Public Function HasChildWithTermReason(ByVal TermReasonID As Integer) As Boolean
        Return (From e In Entities.Children
                Where e.TerminationReasonID = TermReasonID).ToList.Count > 0
    End Function

End Class


Public Class TerminationReasonValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of TerminationReason)

    Dim repository As TerminationReasonRepository
    Private entityRecord As TerminationReason

    Public Sub New(ByRef repository As TerminationReasonRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Name", "You must enter a name."))
    End Sub

    Public Function Validate(ByRef recordToValidate As CAREData.TerminationReason) As Boolean Implements ICustomEntityValidator(Of CAREData.TerminationReason).Validate
        ' Reset so that a failure from a previous record does not leak into this result; every
        ' check then runs even if an earlier one failed.
        IsValid = True
        entityRecord = recordToValidate
        For Each vb As ModelValidation.ValidationBase In Me.Validations
            If Not vb.Validate(entityRecord) Then
                Me.IsValid = False
            End If
        Next
        Return Me.IsValid
    End Function


End Class

Public Class TerminationReasonDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of TerminationReason)

    Dim repository As TerminationReasonRepository
    Private recordToValidate As TerminationReason
    Public Message As String = ""
    Public Sub New(ByRef repository As TerminationReasonRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        Me.Validations.Add(New ValidateLinkedRecords("TerminationReasonID", Me.repository))
    End Sub
    Public Function Validate(ByRef recordToValidate As TerminationReason) As Boolean Implements ICustomEntityValidator(Of TerminationReason).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        For Each vb As ValidationBase In Me.Validations
            If Not vb.Validate(Me.recordToValidate) Then
                ' Only the message of the last failing check is kept; with the single
                ' linked-records check, that is its message.
                Me.Message = vb.Message
                Me.IsValid = False
            End If
        Next
        Return Me.IsValid
    End Function
    Public Class ValidateLinkedRecords
        Inherits ValidationBase
        Private repository As TerminationReasonRepository

        Public Sub New(ByVal _field As String, ByRef repository As TerminationReasonRepository)
            ' Marked with server scope, as the check needs the repository's data; Message is
            ' filled in by Validate when a link is found.
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' Families are checked before children. A reason used by both, say two families and
            ' one child, reports the family message, while one used only by a child gets the child
            ' message.
            If CheckFamilyTerminationReasons(dataObject) Then
                Me.Message = "This Termination Reason is assigned to one or more families. The Termination Reason cannot be deleted."
                Return False
            ElseIf CheckChildrenTerminationReasons(dataObject) Then
                Me.Message = "This Termination Reason is assigned to one or more child(ren). The Termination Reason cannot be deleted."
                Return False
            Else
                Return True
            End If
        End Function

        Public Function CheckFamilyTerminationReasons(ByRef record As TerminationReason) As Boolean
            ' Delegates to the repository, so the query runs against the same entity context that
            ' Delete later uses.
            Return repository.HasFamilyWithTermReason(record.ID)
        End Function

        Public Function CheckChildrenTerminationReasons(ByRef record As TerminationReason) As Boolean
            Return repository.HasChildWithTermReason(record.ID)
        End Function
    End Class
End Class
