' Checks whether a Schedule falls inside a family's locked period. The nested
' ValidateLinkedRecords looks up the child's family and calls the Schedule_ValidateFamilyLock
' database procedure twice, once tagged "StartDate" and once "StopDate". It fails when either call
' reports the record invalid. The outer validator holds a list with this one validation, runs it,
' and copies any failure text into its own Message.
Imports CAREData.ModelValidation

Public Class FamilyLockBy8501Validator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Schedule)
    Public Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As ScheduleRepository
        Public CallerField As String
        Public Sub New(ByVal _field As String, ByRef repository As ScheduleRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
            CallerField = _field
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

            ' The outcome is stored in IsValid as well as returned, so the base state and the
            ' outer loop agree.
            IsValid = CheckDateLockedByFamily8501Lock(dataObject)
            Return IsValid
        End Function
        Public Function CheckDateLockedByFamily8501Lock(ByRef record As Schedule) As Boolean
            Dim CurrentChild As Child
            Dim IsVldStartDate As Schedule_ValidateFamilyLock_Result
            Dim IsVldStopDate As Schedule_ValidateFamilyLock_Result

            Dim result As Boolean = True
            ' A Nothing record skips both lookups and passes.
            If record IsNot Nothing Then
                CurrentChild = repository.CAREDataRepository.ChildRepository.Find(record.ChildID)
                ' Both calls send the same ID, family and date range, and differ only in the final
                ' tag, so each date is judged against the lock on its own.
                IsVldStartDate = repository.Entities.Schedule_ValidateFamilyLock(record.ID, CurrentChild.FamilyID, record.StartDate, record.StopDate, "StartDate").FirstOrDefault
                IsVldStopDate = repository.Entities.Schedule_ValidateFamilyLock(record.ID, CurrentChild.FamilyID, record.StartDate, record.StopDate, "StopDate").FirstOrDefault
                ' When both dates fail, the stop-date text is written second and is the one that
                ' remains.
                If IsVldStartDate.IsValid = False Then
                    result = False
                    ' ErrorMessage carries the lock date as text; removing "12:00:00 AM" leaves
                    ' only its date part in the message.
                    Message = "This family's information has been locked as of " & IsVldStartDate.ErrorMessage.ToString.Replace("12:00:00 AM", "") & ". If you need to edit this information, please contact a system administrator to unlock the family's record."
                End If
                If IsVldStopDate.IsValid = False Then
                    result = False
                    Message = "This family's information has been locked as of " & IsVldStopDate.ErrorMessage.ToString.Replace("12:00:00 AM", "") & ". If you need to edit this information, please contact a system administrator to unlock the family's record."
                End If

            End If

            Return result
        End Function

    End Class
    ''' <summary>
    ''' Holds the text of the last failing validation; Validate never clears it, so it keeps old
    ''' text after a later pass.
    ''' </summary>
    Public Message As String = ""

    Private repository As ScheduleRepository
    Private recordToValidate As Schedule
    Public Sub New(ByRef repository As ScheduleRepository)
        MyBase.IsValid = True
        Me.repository = repository

        MyBase.Validations = New List(Of ValidationBase)
        MyBase.Validations.Add(New ValidateLinkedRecords("ScheduleID", Me.repository))
    End Sub

    ''' <summary>
    ''' Runs every validation, and the last failure sets Message.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As Schedule) As Boolean Implements ICustomEntityValidator(Of Schedule).Validate
        ' Only IsValid is reset, so a reused validator does not keep an earlier failure.
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each validation In MyBase.Validations
            If Not validation.Validate(Me.recordToValidate) Then
                Message = validation.Message
                IsValid = False
            End If
        Next

        Return IsValid
    End Function
End Class
