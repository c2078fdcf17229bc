' Decides whether a SchoolHour may be deleted by running a list of checks against it. The
' repository's Delete creates this validator with itself as the repository, calls Validate, and
' throws with Message when the result is False. The check added here asks the repository whether
' any ChildSchools row points at the record's ID, so a schedule a child still uses is refused.
' Message only has meaning after Validate has returned False.
Imports CAREData.ModelValidation

Public Class SchoolHoursDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of SchoolHour)

    Public Message As String = ""
    Private repository As SchoolHoursRepository
    Private recordToValidate As SchoolHour

    Sub New(ByRef repository As SchoolHoursRepository)
        MyBase.New()

        'Set validation properties
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)

        'Set repository object
        Me.repository = repository

        'Add the validators
        Me.Validations.Add(New ValidateLinkedRecords("ChildID", Me.repository))

    End Sub

    ''' <summary>
    ''' Message holds the message of the last validation that failed.
    ''' </summary>
    Function Validate(ByRef recordToValidate As SchoolHour) As Boolean Implements ICustomEntityValidator(Of SchoolHour).Validate
        ' Reset on each call so a failure from an earlier record does not carry over. Every check
        ' still runs after one fails, so Message ends up holding the text of the last check that
        ' failed.
        IsValid = True

        Me.recordToValidate = recordToValidate

        For Each item As ValidationBase In Me.Validations

            If Not item.Validate(Me.recordToValidate) Then
                'Set the validator message
                Me.Message = item.Message

                'Set to IsValid to false
                Me.IsValid = False

            End If

        Next

        Return Me.IsValid

    End Function

    ''' <summary>
    ''' Checks for linked records
    ''' </summary>
    Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As SchoolHoursRepository

        Public Sub New(_field As String, ByRef repository As SchoolHoursRepository)
            ' The message starts empty and is filled in by Validate only when linked records are
            ' found.
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

            ' The untyped object is passed on as a SchoolHour. A True answer means the record is
            ' still referenced by at least one child, so the deletion is refused.
            If Me.CheckAttachedChildren(dataObject) Then
                Message = "One or more child(ren) is attached to this school schedule. The School Hours cannot be deleted."
                Return False
            Else
                Return True
            End If

        End Function

        Public Function CheckAttachedChildren(ByRef SchoolHours As SchoolHour) As Boolean
            Return repository.HasAttachedChildren(SchoolHours.ID)
        End Function

    End Class

End Class
