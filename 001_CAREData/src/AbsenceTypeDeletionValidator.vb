''' <summary>
''' Guards deletion of an AbsenceType: the repository's Delete builds this validator, and Validate
''' runs each registered check, copying a failing check's Message and returning False. The single
''' check, ValidateLinkedRecords, asks the repository whether any ChildAbsence row points at the
''' record's ID and refuses the deletion if so.
''' </summary>
Public Class AbsenceTypeDeletionValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of AbsenceType)

    ''' <summary>
    ''' Holds the message of the most recent failing check; Delete puts it into the exception it
    ''' throws.
    ''' </summary>
    Public Message As String = ""

    Sub New(ByRef repository As AbsenceTypeRepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateLinkedRecords("AbsenceTypeID", Me.repository))
    End Sub

    Private repository As AbsenceTypeRepository
    Private recordToValidate As AbsenceType

    Public Function Validate(ByRef recordToValidate As AbsenceType) As Boolean Implements ModelValidation.ICustomEntityValidator(Of AbsenceType).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        For Each Validation As ModelValidation.ValidationBase In Validations
            ' Every check runs even after a failure, so with several failing checks the last one's
            ' message wins.
            If Not Validation.Validate(Me.recordToValidate) Then
                Message = Validation.Message
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

    Public Class ValidateLinkedRecords
        Inherits ModelValidation.ValidationBase

        Private repository As AbsenceTypeRepository

        Public Sub New(_field As String, ByRef repository As AbsenceTypeRepository)
            MyBase.New(_field, "", ModelValidation.ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            If CheckAbsenceTypes(dataObject) Then
                Message = "This Absence Type is assigned to one or more attendance entries. The Absence Type cannot be deleted."
                Return False
            Else
                Return True
            End If
        End Function

        Function CheckAbsenceTypes(ByRef record As AbsenceType) As Boolean
            ' Looks up by the record's ID; for example, an absence type with ID 4 and any
            ' ChildAbsence row whose AbsenceTypeID is 4 makes Validate return False.
            Return repository.HasAttendancewithAbsenceType(record.ID)
        End Function

    End Class
End Class
