' Holds two validators for child statuses. One runs on save and requires a name. The other runs
' before deletion and refuses when any child status entry still points at the record. The deletion
' validator runs its nested ValidateLinkedRecords rule, which asks the owning repository whether
' linked rows exist. It copies the failing rule's message into Message so the repository can throw
' it. Both reset IsValid at the start of each Validate call and run every rule in their list.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class ChildStatusValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ChildStatus)

    Private repository As ChildStatusRepository
    Private entityRecord As ChildStatus

    Public Sub New(ByRef repository As ChildStatusRepository)
        MyBase.New()
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateNotEmpty(NameOf(ChildStatus.Name), "You must enter a name."))
    End Sub


    Public Function Validate(ByRef recordToValidate As ChildStatus) As Boolean Implements ICustomEntityValidator(Of ChildStatus).Validate
        IsValid = True
        Me.entityRecord = recordToValidate

        For Each validation As ValidationBase In Validations
            If Not validation.Validate(entityRecord) Then IsValid = False
        Next

        Return IsValid

    End Function
End Class

Public Class ChildStatusDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ChildStatus)

    Public Message As String

    Private repository As ChildStatusRepository
    Private recordToValidate As ChildStatus

    Public Sub New(ByRef repository As ChildStatusRepository)
        MyBase.New()
        IsValid = True
        Message = ""
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateLinkedRecords("ChildStatusID", Me.repository))
    End Sub


    Public Function Validate(ByRef recordToValidate As ChildStatus) As Boolean Implements ICustomEntityValidator(Of ChildStatus).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each validation As ValidationBase In Validations
            ' When several rules fail, Message ends up holding the last failing rule's text.
            If Not validation.Validate(Me.recordToValidate) Then
                Message = validation.Message
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

    Public Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As ChildStatusRepository
        Public Sub New(_field As String, ByRef repository As ChildStatusRepository)
            ' Starts with an empty message; Validate fills it only when deletion is refused.
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' The argument is treated as a ChildStatus; only its ID is read.
            Dim [record] As ChildStatus = dataObject

            If (CheckChildStatuss([record])) Then
                Message = "This Child Status is assigned to one or more children. The Child Status cannot be deleted."
                Return False
            Else
                Return True
            End If

        End Function

        Public Function CheckChildStatuss(ByRef [record] As ChildStatus) As Boolean
            ' Example: a status with ID 4 used by any child status entry makes this True, so
            ' Validate returns False.
            Return repository.HasChildwithChildStatus([record].ID)
        End Function
    End Class

End Class
