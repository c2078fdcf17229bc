' Prevents deleting a school that is still assigned to children. Its single rule,
' ValidateLinkedRecords, asks SchoolRepository.HasChildrenInSchool about the school's ID. Validate
' runs that rule and, on failure, copies the rule's text into the public Message field so the
' caller can show it.
Imports CAREData.ModelValidation
Public Class SchoolDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of School)

    ''' <summary>
    ''' Written only when a rule fails and never cleared by Validate, so it may still hold text from
    ''' an earlier failing call.
    ''' </summary>
    Public Message As String = ""
    Private repository As SchoolRepository
    Private recordToValidate As School

    Public Sub New(ByRef repository As SchoolRepository)
        MyBase.New()
        Me.repository = repository

        Validations.Add(New ValidateLinkedRecords("SchoolID", Me.repository))
    End Sub

    Function Validate(ByRef recordToValidate As School) As Boolean Implements ICustomEntityValidator(Of School).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each Validation In Validations
            If Not Validation.Validate(Me.recordToValidate) Then
                Message = Validation.Message
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

    Public Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As SchoolRepository

        Public Sub New(_field As String, ByRef repository As SchoolRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        ''' <summary>
        ''' dataObject must be a School that is not Nothing, because CheckSchools reads its ID
        ''' directly.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            If CheckSchools(dataObject) Then
                ' A school with any linked child fails here; a school with none passes.
                Message = "This school has been assigned to one or more children. This school cannot be deleted."
                Return False
            End If

            Return True
        End Function

        Function CheckSchools(ByRef record As School) As Boolean
            Return repository.HasChildrenInSchool(record.ID)
        End Function
    End Class
End Class
