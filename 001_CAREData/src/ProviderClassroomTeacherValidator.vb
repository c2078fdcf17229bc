' Validates a classroom teacher record: both names must be present, the start and stop dates must
' be valid and in order, and a classroom may have only one primary teacher. The constructor builds
' the rule list once. Validate runs every rule against the record and returns False if any rule
' fails. The primary-teacher rule queries the owning repository that was passed in.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREData.CustomValidations


Public Class ProviderClassroomTeacherValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ClassroomTeacher)

    Private repository As ProviderClassroomTeacherRepository
    ''' <summary>
    ''' Holds the last record passed to Validate.
    ''' </summary>
    Private Classroom As ClassroomTeacher

    Sub New(ByRef repository As ProviderClassroomTeacherRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository


        Validations.Add(New ValidateNotEmpty("FirstName", "You must enter a first name."))
        Validations.Add(New ValidateNotEmpty("LastName", "You must enter a last name."))

        Validations.Add(New ValidateDate("StartDate", "You must enter a valid date."))
        Validations.Add(New ValidateDate("StopDate", "You must enter a valid date."))
        Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
        Validations.Add(New ValidateUniquePrimaryTeacher("PrimaryTeacher", "This classroom has already been assigned a primary teacher.", Me.repository))
    End Sub

    ''' <summary>
    ''' Every rule runs even after a failure, so each bad field reports its message.
    ''' </summary>
    Public Function Validate(ByRef eligibilityToValidate As ClassroomTeacher) As Boolean Implements ICustomEntityValidator(Of ClassroomTeacher).Validate
        ' Reset per call so that an earlier record's failure does not leak into this result.
        IsValid = True

        Classroom = eligibilityToValidate

        For Each validation As ValidationBase In Validations
            If Not validation.Validate(Classroom) Then
                IsValid = False
            End If
        Next

        Return IsValid

    End Function

    Public Class ValidateUniquePrimaryTeacher
        Inherits ValidationBase

        Private repository As ProviderClassroomTeacherRepository

        Sub New(_field As String, _errorMessage As String, ByRef repository As ProviderClassroomTeacherRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)

            Me.repository = repository
        End Sub

        ''' <summary>
        ''' dataObject must be a ClassroomTeacher, since it goes to a parameter of that type.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            IsValid = CheckUniquePrimaryTeacher(dataObject)

            Return IsValid
        End Function


        ''' <summary>
        ''' For example, marking teacher 7 as primary where teacher 4 is already primary returns
        ''' False, while resaving teacher 4 passes; records that are not flagged primary always
        ''' pass.
        ''' </summary>
        Public Function CheckUniquePrimaryTeacher(ByRef teacher As ClassroomTeacher) As Boolean
            If teacher.PrimaryTeacher Then
                CheckUniquePrimaryTeacher = Not repository.HasExistingPrimaryTeacher(teacher.ClassroomID, teacher.ID)
            Else
                CheckUniquePrimaryTeacher = True
            End If
        End Function


    End Class

End Class
