' Checks whether a classroom can be deleted by asking the classroom repository whether any
' dependent records still point at it. The constructor builds a rule list holding one rule,
' ValidateLinkedRecords, which shares the repository passed in. Validate runs each rule against
' the classroom and copies a failing rule's text into Message. The rule checks dependent records
' in a fixed order (attendance, then schedules, then log notes, then teachers) and reports the
' first kind it finds.
Imports CAREData.ModelValidation

Public Class ProviderClassroomDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Classroom)

    ''' <summary>
    ''' Holds the text for the caller to show after Validate returns False; it is copied from the
    ''' failing rule's own Message.
    ''' </summary>
    Public Message As String
    Private repository As ProviderClassroomRepository
    Private recordToValidate As Classroom

    Sub New(ByRef repository As ProviderClassroomRepository)
        IsValid = True
        Message = ""
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateLinkedRecords("ClassroomID", Me.repository))
    End Sub

    ''' <summary>
    ''' Every rule runs, and Message keeps the text of the last rule that failed.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As Classroom) As Boolean Implements ICustomEntityValidator(Of Classroom).Validate
        ' Reset on each call so that a failure from an earlier classroom does not carry over.
        IsValid = True

        Me.recordToValidate = recordToValidate

        For Each validation As ValidationBase In Validations
            If Not validation.Validate(Me.recordToValidate) Then
                Message = validation.Message
                IsValid = False
            End If
        Next

        Return IsValid

    End Function

    Public Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As ProviderClassroomRepository

        Public Sub New(ByVal _field As String, ByRef repository As ProviderClassroomRepository)
            ' No fixed error text is given to the base, because Validate writes Message for
            ' whichever linked-record case it finds.
            MyBase.New(_field, "", ValidationScope.Server)

            Me.repository = repository

        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' dataObject must be a Classroom, since it is handed to the Classroom-typed checks,
            ' which read its ID. Or, unlike OrElse, evaluates every operand, so all three
            ' attendance queries run even when the first finds rows. The branch order decides
            ' which message wins: a classroom with both schedules and teachers fails with the
            ' schedule text.
            If (CheckAttendanceHistoryItems(dataObject) Or CheckAttendanceHistoryDetailItems(dataObject) Or CheckAttendanceEntryDetail(dataObject)) Then
                Me.Message = "This Classroom has attendance records in the system. The Classroom cannot be deleted."
                Return False
            ElseIf (CheckSchedule(dataObject) Or CheckCertificateSchedule(dataObject)) Then
                Me.Message = "One or more schedules are assigned to this Classroom. The Classroom cannot be deleted."
                Return False
            ElseIf (CheckClassroomLogNote(dataObject)) Then
                Me.Message = "The classroom has one or more log notes and cannot be deleted."
                Return False
            ElseIf CheckClassroomTeachers(dataObject) Then
                Me.Message = "The classroom has one or more teachers assigned and cannot be deleted."
                Return False
            Else
                ' Reached only when none of the seven repository checks found linked records.
                Return True
            End If
        End Function

        ''' <summary>
        ''' Each Check function passes only the classroom's ID to the matching repository Has query
        ''' and returns that answer unchanged; True means linked rows exist and blocks deletion.
        ''' </summary>
        Public Function CheckAttendanceHistoryItems(ByRef Classroom As Classroom) As Boolean
            CheckAttendanceHistoryItems = repository.HasAttendanceHistoryItems(Classroom.ID)
        End Function

        Public Function CheckAttendanceEntryDetail(ByRef Classroom As Classroom) As Boolean
            CheckAttendanceEntryDetail = repository.HasAttendanceEntryDetail(Classroom.ID)
        End Function

        Public Function CheckAttendanceHistoryDetailItems(ByRef Classroom As Classroom) As Boolean
            CheckAttendanceHistoryDetailItems = repository.HasAttendanceHistoryDetailItems(Classroom.ID)
        End Function

        Public Function CheckSchedule(ByRef Classroom As Classroom) As Boolean
            CheckSchedule = repository.HasSchedule(Classroom.ID)
        End Function

        Public Function CheckCertificateSchedule(ByRef Classroom As Classroom) As Boolean
            CheckCertificateSchedule = repository.HasCertificateSchedule(Classroom.ID)
        End Function

        Public Function CheckClassroomLogNote(ByRef Classroom As Classroom) As Boolean
            CheckClassroomLogNote = repository.HasClassroomLogNotes(Classroom.ID)
        End Function

        Public Function CheckClassroomTeachers(ByRef Classroom As Classroom) As Boolean
            CheckClassroomTeachers = repository.HasClassroomTeacher(Classroom.ID)
        End Function

    End Class

End Class
