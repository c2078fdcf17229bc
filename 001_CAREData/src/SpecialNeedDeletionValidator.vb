' Decides whether a SpecialNeed may be deleted. The nested ValidateLinkedRecords rule asks
' SpecialNeedRepository whether any ChildSpecialNeeds row references the record's ID. The outer
' validator runs its rules and copies a failing rule's text into its public Message.
' SpecialNeedRepository.Delete builds one of these for each deletion and throws with Message when
' Validate returns False.
Imports CAREData.ModelValidation

Public Class SpecialNeedDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of SpecialNeed)

    Public Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As SpecialNeedRepository
        Public Sub New(_field As String, ByRef repository As SpecialNeedRepository)
            ' The message starts empty and is set only when the check finds linked children.
            MyBase.New(_field, String.Empty, ValidationScope.Server)
            Me.repository = repository
        End Sub
        ''' <summary>
        ''' The argument is bound late to a SpecialNeed parameter, so it must be a SpecialNeed and
        ''' not Nothing, or reading its ID fails.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            If CheckSpecialNeeds(dataObject) Then
                Message = "This Special Need is assigned to one or more child(ren). The special need cannot be deleted."
                Return False
            End If
            Return True
        End Function
        Public Function CheckSpecialNeeds(ByRef record As SpecialNeed) As Boolean
            Return repository.HasChildWithSpecialNeed(record.ID)
        End Function
    End Class

    ''' <summary>
    ''' Holds the text of the last failing rule, and stays empty until a rule fails.
    ''' </summary>
    Public Message As String

    Private repository As SpecialNeedRepository
    Private recordToValidate As SpecialNeed
    Public Sub New(ByRef repository As SpecialNeedRepository)
        IsValid = True
        Message = ""
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateLinkedRecords("SpecialNeedID", Me.repository))
    End Sub
#Region "Public Methods"
    Public Overloads Function Validate(ByRef recordToValidate As SpecialNeed) As Boolean Implements ICustomEntityValidator(Of SpecialNeed).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        Dim Result As Boolean

        ' If several rules fail, Message ends up with the text of the last one.
        For Each Validation In Validations
            Result = Validation.Validate(Me.recordToValidate)
            If Not Result Then
                Message = Validation.Message
                IsValid = False
            End If
        Next

        Return IsValid
    End Function
#End Region

End Class
