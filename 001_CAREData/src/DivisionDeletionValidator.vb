' Decides whether a Division may be deleted by checking that no family is assigned to it. The
' nested ValidateLinkedRecords rule passes the record's ID to the repository's
' HasFamilywithDivision and fails with an explanatory message when a family is found. The outer
' Validate runs the rules and copies a failing rule's message into Message for the caller to
' report.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class DivisionDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Division)

    ''' <summary>
    ''' Filled with the failing rule's message during Validate.
    ''' </summary>
    Public Message As String = ""
    Public Class ValidateLinkedRecords
        Inherits ModelValidation.ValidationBase

        Private repository As DivisionRepository

        Public Sub New(_field As String, ByRef repository As DivisionRepository)
            ' The message starts empty and is only set inside Validate once a linked family is
            ' found.
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' The object is treated as a Division. The rule returns False when any family
            ' references it, and True otherwise.
            Dim record As Division = dataObject
            If CheckDivisions(record) Then
                Me.Message = "This division is assigned to one or more families. The division cannot be deleted."
                Return False
            End If
            Return True
        End Function

        Public Function CheckDivisions(ByRef record As Division) As Boolean
            Return repository.HasFamilywithDivision(record.ID)
        End Function
    End Class

    Public Sub New(ByRef repository As DivisionRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        ' The rule is labelled with the field name DivisionID.
        Validations.Add(New ValidateLinkedRecords("DivisionID", Me.repository))

    End Sub

    Private repository As DivisionRepository
    Private recordToValidate As Division
    Public Function Validate(ByRef recordToValidate As Division) As Boolean Implements ICustomEntityValidator(Of Division).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each v In Validations
            If Not v.Validate(Me.recordToValidate) Then
                ' When several rules fail, Message ends up holding the last one's text.
                Message = v.Message
                IsValid = False
            End If
        Next
        Return IsValid
    End Function
End Class
