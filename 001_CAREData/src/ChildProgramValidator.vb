' Validates a ChildProgram against a fixed set of field rules plus a server-side check that its
' dates do not overlap another program of the same child. Validate runs every rule in turn and
' reports failure if any rule fails. The nested OverlappingPrograms rule asks the owning
' ChildProgramRepository for conflicting records.
Imports CAREData.ModelValidation

Public Class ChildProgramValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ChildProgram)

    Private repository As ChildProgramRepository
    Private ChildProgram As ChildProgram
    Public Sub New(ByRef repository As ChildProgramRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        ' Rules run in the order they are added, and the overlap rule comes last.
        Validations.Add(New Validations.ValidateDate("StartDate", "The start date you entered is invalid."))
        Validations.Add(New Validations.ValidateDate("StopDate", "The stop date you entered is invalid."))
        Validations.Add(New Validations.ValidateNotEmpty("StartDate", "A start date is required."))
        Validations.Add(New Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
        Validations.Add(New Validations.ValidateNotEmptyListItem("ProgramID", "An program name is required."))
        ' The message is left empty here because CheckProgramOverlap sets it only when a conflict
        ' is found.
        Validations.Add(New OverlappingPrograms("StartDate", "", Me.repository))
    End Sub

    Public Function Validate(ByRef childAbsenceToValidate As ChildProgram) As Boolean Implements ICustomEntityValidator(Of ChildProgram).Validate
        ChildProgram = childAbsenceToValidate
        IsValid = True
        ' The loop does not stop at the first failure, so every failing rule records its own
        ' result and message.
        For Each v In Validations
            If Not v.Validate(Me.ChildProgram) Then
                Me.IsValid = False
            End If
        Next
        Return IsValid
    End Function

    Class OverlappingPrograms
        Inherits ValidationBase
        Private ChildProgramRepository As ChildProgramRepository

        Sub New(_field As String, _errorMessage As String, ByRef childProgramRepository As ChildProgramRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.ChildProgramRepository = childProgramRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' The result is stored in IsValid as well as returned, so callers can read it from
            ' either.
            IsValid = CheckProgramOverlap(dataObject)
            Return IsValid
        End Function

        Public Function CheckProgramOverlap(ByRef childPrg As ChildProgram) As Boolean
            'Make sure that child programs don't overlap
            Dim test = True
            Dim overlapPrograms = ChildProgramRepository.FindOverlappingPrograms(childPrg)
            ' Any other program of the same child whose dates intersect this one fails the rule;
            ' zero matches passes it.
            If overlapPrograms.Count > 0 Then
                Message = "Current Program overlaps existing Program. Child may not have concurrent programs. Current Program must be terminated before adding a new program within the same date range."
                test = False
            End If
            Return test
        End Function

    End Class

End Class
