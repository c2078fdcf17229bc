' Validates a whole schedule with two server-side rules. One asks the database which required
' rates are missing for the schedule's care time. The other compares daily and weekly scheduled
' hours with configured maximums. Validate first loads a summary row for the schedule through a
' stored procedure and keeps it on the validator. The nested rules hold their parent validator so
' they can read that row and share its repository, which means they only work when run through
' Validate.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.ValidationExtensions

Public Class ScheduleDetailValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Schedule)

    ''' <summary>
    ''' Holds the message of the last rule that failed during the latest Validate call; it is
    ''' written only on failure.
    ''' </summary>
    Public Message As String
    Private repository As ScheduleDetailTempRepository
    Private currentSchedule As Schedule
    ''' <summary>
    ''' Reloaded at the start of each Validate call and read by ValidateFTPT through its validator
    ''' reference.
    ''' </summary>
    Protected scheduleData As DataRow

    Public Sub New(ByRef repository As ScheduleDetailTempRepository)
        ' Initialize base properties
        MyBase.IsValid = True

        ' Setup validations
        Validations = New List(Of ValidationBase)
        ' Must be set before the rules below are constructed, because their constructors copy
        ' validator.repository.
        Me.repository = repository

        ' Each rule receives this validator so it can reach the repository and the schedule row
        ' loaded by Validate.
        Validations.Add(New ValidateFTPT("ScheduleID", Me))
        Validations.Add(New ValidateMaxHours("ScheduleID", Me))

    End Sub

    Public Function Validate(ByRef Entity As Schedule) As Boolean Implements ICustomEntityValidator(Of Schedule).Validate
        IsValid = True
        ' The row is loaded before any rule runs, because ValidateFTPT reads it immediately.
        scheduleData = getScheduleData(Entity.ID)
        currentSchedule = Entity

        ' All rules run even after a failure, so Message ends as the text of the last failing
        ' rule.
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(currentSchedule) Then
                Message = validation.Message
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

    ''' <summary>
    ''' Calls the schedule-data procedure with the schedule ID and returns the first row of its
    ''' first table. Rows(0) throws when the procedure returns no rows. Disposing the DataSet does
    ''' not clear its tables, so the returned row stays readable.
    ''' </summary>
    Private Function getScheduleData(scheduleId As Integer) As DataRow
        Dim scheduleRow As DataRow
        Dim db As New DatabaseUtilities(repository.Entities.Connection)
        Dim params(0) As SqlClient.SqlParameter

        params(0) = New SqlClient.SqlParameter("@criScheduleID", scheduleId)
        Dim dsSchedule As DataSet = db.ExecuteProcedureReturnDataSet("sfrmScheduleDetail_ScheduleData", params)
        scheduleRow = dsSchedule.Tables(0).Rows(0)
        dsSchedule.Dispose()

        Return scheduleRow
    End Function

    ''' <summary>
    ''' Asks the database which payment, rate and care-time combinations of the schedule lack a
    ''' valid rate, and fails when any are reported.
    ''' </summary>
    Public Class ValidateFTPT
        Inherits ValidationBase

        Private repository As ScheduleDetailTempRepository
        Private validator As ScheduleDetailValidator

        Public Sub New(_field As String, ByRef validator As ScheduleDetailValidator)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = validator.repository
            Me.validator = validator
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Return checkFTPT(dataObject)
        End Function

        Public Function checkFTPT(ByRef entity As Schedule) As Boolean
            Dim db As New DatabaseUtilities(repository.Entities.Connection)
            Dim params(6) As SqlClient.SqlParameter
            Dim validationCount As Integer
            Dim messageHead As String = ""
            Dim MessageDetail As String = ""

            'get private service state
            Dim privateFullFee = validator.scheduleData.Item("PrivateFullFee")
            ' Only schedules whose PrivateFullFee value is 0 are checked; any other value passes
            ' immediately.
            If validator.scheduleData.Item("PrivateFullFee") = 0 Then

                params(0) = New SqlClient.SqlParameter("@criScheduleID", entity.ID)
                params(1) = New SqlClient.SqlParameter("@criChildID", entity.ChildID)
                ' Weekly hours are sent as 0, so the procedure works from the schedule identified
                ' by ID, child and dates.
                params(2) = New SqlClient.SqlParameter("@criWeeklyHoursRegular", 0)
                params(3) = New SqlClient.SqlParameter("@criWeeklyHoursVacation", 0)
                ' Dates are normalised to a date type, and empty values become DBNull so the
                ' procedure receives SQL NULL.
                params(4) = New SqlClient.SqlParameter("@criStartDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(entity.StartDate, Utilities.DataType.eDate), DBNull.Value))
                params(5) = New SqlClient.SqlParameter("@criStopDate", Utilities.DefaultIfEmpty(Utilities.FixDataType(entity.StopDate, Utilities.DataType.eDate), DBNull.Value))
                params(6) = New SqlClient.SqlParameter("@criUseCurrentDate", entity.UseCurrentDate)
                Dim dsValidate = db.ExecuteProcedureReturnDataSet("spValidateCareTime", params)

                ' Each returned row is one missing rate. It becomes one line of payment type, rate
                ' type, care time, days and time.
                For Each row As DataRow In dsValidate.Tables(0).Rows
                    validationCount += 1
                    MessageDetail += String.Format("{0} {1} {2} {3} {4}", row("PaymentType"), row("RateType"), row("CareTime"), row("ScheduleDays"), row("ScheduleTime")) + vbCrLf
                Next
                dsValidate.Dispose()

                ' One row gives the singular heading and two rows the plural. With three or more
                ' rows the heading stays empty, and only the detail lines are reported.
                Select Case validationCount
                    Case 1
                        messageHead = "Please enter a valid rate for: "
                    Case 2
                        messageHead = "Please enter a valid rates for: "
                    Case Else
                End Select
                ' Set even when no rows return, so a passing run leaves an empty message.
                Message = messageHead + MessageDetail

                If validationCount > 0 Then
                    Return False
                Else
                    Return True
                End If

            Else
                Return True
            End If
        End Function
    End Class

    ' Validation for max hours per day and per week.
    Public Class ValidateMaxHours
        Inherits ValidationBase

        Private repository As ScheduleDetailTempRepository
        Private validator As ScheduleDetailValidator

        Public Sub New(_field As String, ByRef validator As ScheduleDetailValidator)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = validator.repository
            Me.validator = validator
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Return checkMaxHours(dataObject)
        End Function

        Public Function checkMaxHours(ByRef entity As Schedule) As Boolean
            Dim db As New DatabaseUtilities(repository.Entities.Connection)
            Dim params(2) As SqlClient.SqlParameter
            Dim maxHoursPerDay, maxHoursPerWeek As Integer

            ' Cleared first because the result is decided solely by whether any check wrote a
            ' message.
            Message = ""
            ' A maximum of 0 or less skips that group of checks. For example, 0 per day with 40
            ' per week runs only the weekly procedures.
            maxHoursPerDay = repository.CAREDataRepository.GetSystemOption("ScheduleMaxHoursPerDay")
            maxHoursPerWeek = repository.CAREDataRepository.GetSystemOption("ScheduleMaxHoursPerWeek")

            ' The schedule ID in slot 0 is shared by all four procedure calls; slots 1 and 2 are
            ' replaced before each call.
            params(0) = New SqlClient.SqlParameter("@criScheduleID", entity.ID)

            ' Check max hours per day
            If maxHoursPerDay > 0 Then
                params(1) = New SqlClient.SqlParameter("@criMaxHours", maxHoursPerDay)
                ' Per the messages below, code 01 is the Regular schedule and 02 the Vacation
                ' schedule.
                params(2) = New SqlClient.SqlParameter("@PaymentTypeCode", "01")

                ' A positive return from the procedure is treated as the limit being exceeded.
                If db.ExecuteProcedure("sfrmSchedule_ValidateMaxHoursPerDay", True, params) > 0 Then
                    Message = String.Format("Daily hours on the Regular schedule must not exceed the set maximum of {0} hours", maxHoursPerDay) + vbCrLf
                End If
                params(2) = New SqlClient.SqlParameter("@PaymentTypeCode", "02")

                If db.ExecuteProcedure("sfrmSchedule_ValidateMaxHoursPerDay", True, params) > 0 Then
                    ' Message is replaced rather than appended, so later checks win. If the
                    ' regular daily and the vacation weekly limits both fail, only the weekly
                    ' vacation text remains.
                    Message = String.Format("Daily hours on the Vacation schedule must not exceed the set maximum of {0} hours", maxHoursPerDay) + vbCrLf
                End If
            End If

            If maxHoursPerWeek > 0 Then
                params(1) = New SqlClient.SqlParameter("@criMaxHours", maxHoursPerWeek)
                params(2) = New SqlClient.SqlParameter("@PaymentTypeCode", "01")

                ' Check max hours per week
                If db.ExecuteProcedure("sfrmSchedule_ValidateMaxHoursPerWeek", True, params) > 0 Then
                    Message = String.Format("Weekly hours on the Regular schedule must not exceed the set maximum of {0} hours", maxHoursPerWeek) + vbCrLf
                End If
                params(2) = New SqlClient.SqlParameter("@PaymentTypeCode", "02")
                If db.ExecuteProcedure("sfrmSchedule_ValidateMaxHoursPerWeek", True, params) > 0 Then
                    Message = String.Format("Weekly hours on the Vacation schedule must not exceed the set maximum of {0} hours", maxHoursPerWeek) + vbCrLf
                End If
            End If

            ' Valid only when no check wrote a message.
            Return Message.Length <= 0
        End Function
    End Class

    Public Class ValidateRMR
        Inherits ValidationBase

        Private repository As ScheduleDetailTempRepository
        Private validator As ScheduleDetailValidator

        Public Sub New(_field As String, ByRef validator As ScheduleDetailValidator)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = validator.repository
            Me.validator = validator
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Return CheckRMR(dataObject)
        End Function

        Public Function CheckRMR(ByRef entity As Schedule) As Boolean
            ' Reads the RMROverride system option as a string.
            Dim rmrOverride As String = repository.CAREDataRepository.GetSystemOption("RMROverride")
        End Function

    End Class


End Class
