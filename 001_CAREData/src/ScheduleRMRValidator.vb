' Checks a Schedule's rate book entries against the Regional Market Rate (RMR). The nested
' ValidateScheduleRMR works out the child's age at a reference date. It passes the schedule ID,
' that age and the date to a repository check, which returns a numeric state. It then turns the
' state into pass or fail, honouring a system override for excess rates. The outer validator runs
' this single validation and copies any failure text into Message.
Imports CAREData.ModelValidation

Public Class ScheduleRMRValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Schedule)
    Public Class ValidateScheduleRMR
        Inherits ValidationBase

        Private scheduleRepository As ScheduleRepository
        Private ChildRepository As ChildRepository

        Public Sub New(ByVal _field As String, ByRef scheduleRepository As ScheduleRepository, ByRef ChildRepository As ChildRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.scheduleRepository = scheduleRepository
            Me.ChildRepository = ChildRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' Every branch of the Select assigns result, so its False default is never returned as
            ' is.
            Dim result As Boolean
            Dim CalcDate As Date
            Dim age As Single
            Dim RMRState As Integer
            ' The override is read on every call, before the rate check, but matters only for
            ' state 2.
            Dim OverrideRMR As Boolean = scheduleRepository.OverrideRMR()

            ' Age is taken at the start date, or the stop date when there is none, or today when
            ' neither is set, matching the date the rates are taken at.
            age = Utilities.CalculateAge(Me.ChildRepository.Find(dataObject.ChildID).BirthDate, IIf(IsNothing(dataObject.StartDate), IIf(IsNothing(dataObject.StopDate), Date.Today, dataObject.StopDate), dataObject.StartDate))

            ' CalcDate uses the same start, stop, today fallback as the age, so the age and the
            ' rate lookup refer to one date.
            If Not IsNothing(dataObject.StartDate) Then
                CalcDate = dataObject.StartDate
            ElseIf Not IsNothing(dataObject.StopDate) Then
                CalcDate = dataObject.StopDate
            Else
                CalcDate = Date.Today
            End If

            ' The repository returns 1 when an entry lacks an RMR setup and 2 when an entry
            ' exceeds it; any other value passes.
            RMRState = scheduleRepository.ValidateRMRByScheduleSyncRateBook(dataObject.ID, age, CalcDate)

            ' Example: state 2 with the override on returns True and leaves Message as it was;
            ' state 1 fails even when the override is on.
            Select Case RMRState
                Case 1
                    Message = "One or more rate book detail entries do not have a Regional Market Rate setup."
                    result = False
                Case 2
                    If Not OverrideRMR Then
                        Message = "This schedule has one or more rate book detail entries in excess of the Regional Market Rate."
                        result = False
                    Else
                        result = True
                    End If
                Case Else
                    result = True
            End Select

            Return result
        End Function
    End Class

    Public Message As String = ""
    Private repository As ScheduleRepository
    Private ChildRepository As ChildRepository
    Private recordToValidate As Schedule
    Public Sub New(ByRef repository As ScheduleRepository, ByRef ChildRepository As ChildRepository)
        MyBase.IsValid = True
        Me.repository = repository
        Me.ChildRepository = ChildRepository

        MyBase.Validations = New List(Of ValidationBase)
        MyBase.Validations.Add(New ValidateScheduleRMR("ScheduleID", Me.repository, Me.ChildRepository))
    End Sub

    ''' <summary>
    ''' Runs every validation, and the last failure sets Message.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As Schedule) As Boolean Implements ICustomEntityValidator(Of Schedule).Validate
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
