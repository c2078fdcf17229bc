' Guards deletion of a program group. The constructor registers one server-scoped check that asks
' the owning repository whether any program is still linked to the group. Validate runs the
' registered checks against the record. A failing check copies its text into Message, and the
' repository's Delete throws that text as the error.
Imports CAREData.ModelValidation

Public Class ProgramGroupDeletionValidator
        Inherits ValidatorBase
        Implements ICustomEntityValidator(Of ProgramGroup)
        ''' <summary>
        ''' Holds the text of the last failing check. It stays empty while every check passes, and
        ''' Validate never clears it between calls.
        ''' </summary>
        Public Message As String = ""

    Private Repository As ProgramGroupRepository
        Private recordToValidate As ProgramGroup

        Public Sub New(ByRef repository As ProgramGroupRepository)
            IsValid = True
            Validations = New List(Of ValidationBase)
            Me.Repository = repository
        Validations.Add(New ValidateLinkedRecords("ProgramGroupID", Me.Repository))

        End Sub

    Public Function Validate(ByRef recordToValidate As ProgramGroup) As Boolean Implements ICustomEntityValidator(Of ProgramGroup).Validate
        ' Reset at the start of each call, so a failure from an earlier call does not carry into
        ' this one.
        IsValid = True
        Me.recordToValidate = recordToValidate
        For Each validation In Validations
            If Not validation.Validate(Me.recordToValidate) Then
                Message = validation.Message
                IsValid = False
            End If
        Next
        Return IsValid
    End Function


    Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As CAREData.ProgramGroupRepository

        Public Sub New(_field As String, ByRef repository As ProgramGroupRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim valid As Boolean
            ' A True answer from the repository lookup means linked rows exist, so this check
            ' fails and sets the message users see.
            If CheckProgramGroups(dataObject) Then
                Message = "This Program Group has been assigned to one or more Programs. The program group cannot be deleted."
                valid = False
            Else
                valid = True
            End If
            Return valid
        End Function

        Function CheckProgramGroups(ByRef record As ProgramGroup) As Boolean
            ' Only the record's ID is sent to the repository, which counts ProgramGroupPrograms
            ' rows carrying that group ID.
            Return repository.HasProgramWithProgramGroup(record.ID)
        End Function

    End Class
End Class
