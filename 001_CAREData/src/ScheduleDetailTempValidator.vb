' Checks a temporary schedule-detail record before it is saved. The constructor registers a fixed
' list of rule objects, and Validate runs every one against the record and records any failure.
' Numeric rules cover the hour, rate and co-pay fields. The nested server-side rules use the
' shared repository, chiefly to ask whether the record's days and times clash with existing
' detail. Rules are built once, so one instance can validate many records in turn.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.ValidationExtensions
Imports CAREData.ModelValidation.Validations

Public Class ScheduleDetailTempValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ScheduleDetailTemp)

    Private repository As ScheduleDetailTempRepository
    ''' <summary>
    ''' Validate writes this only when a rule fails, so read it only after Validate has returned
    ''' False.
    ''' </summary>
    Public message As String
    Private scheduleDetail As ScheduleDetailTemp

    Public Sub New(ByRef repository As ScheduleDetailTempRepository)
        ' Initialize base properties
        MyBase.IsValid = True

        ' Setup validations
        Validations = New List(Of ValidationBase)
        ' This must be assigned before the nested rules below are built, because their
        ' constructors capture Me.repository.
        Me.repository = repository

        ' Each numeric rule names the entity property it inspects and the text reported when that
        ' property is not numeric.
        Validations.Add(New ValidateNumeric("Hours", "You must enter a numeric value for the hours field."))
        Validations.Add(New ValidateNumeric("WeeklyHours", "You must enter a numeric value for the weekly hours field."))
        Validations.Add(New ValidateNumeric("FullFeeRate", "You must enter a numeric value for the rate field."))
        Validations.Add(New ValidateNumeric("FullTimeRate", "You must enter a numeric value for full time rate field."))
        Validations.Add(New ValidateNumeric("PartTimeRate", "You must enter a numeric value for part time rate field."))
        Validations.Add(New ValidateNumeric("PartTimeCoPay", "You must enter a numeric value for part time Co-Pay field."))
        Validations.Add(New ValidateNumeric("FullTimeCoPay", "You must enter a numeric value for full time Co-Pay field."))

        Validations.Add(New ValidateChildProgram("ProgramID", "", Me.repository))
        Validations.Add(New ValidateTimeOverlap("StartTime", "Overlapping Days and/ or times have been entered. Please review the schedule detail.", Me.repository))

    End Sub

    Public Function Validate(ByRef entityToValidate As ScheduleDetailTemp) As Boolean Implements ICustomEntityValidator(Of ScheduleDetailTemp).Validate
        ' Reset on each call, so a failure from an earlier record does not carry over to this one.
        IsValid = True
        scheduleDetail = entityToValidate

        ' Every rule runs even after one fails, so the last failure wins. If both Hours and
        ' StartTime fail, message ends as the overlap text, because that rule was added later.
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(scheduleDetail) Then
                IsValid = False
                message = validation.Message
            End If
        Next

        Return IsValid
    End Function

    ''' <summary>
    ''' Reads the ProgramSource system option and converts it to an integer. The conversion throws
    ''' if the option is not numeric; otherwise the record passes.
    ''' </summary>
    Public Class ValidateChildProgram
        Inherits ValidationBase

        Private repository As ScheduleDetailTempRepository

        Public Sub New(_field As String, _errorMessage As String, ByRef repository As ScheduleDetailTempRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.repository = repository
        End Sub
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            IsValid = CheckChildProgram(dataObject)
            Return IsValid
        End Function

        Public Function CheckChildProgram(ByRef record As Object) As Boolean
            Dim programSource As Integer = CInt(repository.CAREDataRepository.GetSystemOption("ProgramSource").ToString())
            Return True
        End Function
    End Class

    Public Class ValidateTimeOverlap
        Inherits ValidationBase

        Private repository As ScheduleDetailTempRepository

        Public Sub New(_field As String, _errorMessage As String, ByRef repository As ScheduleDetailTempRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.repository = repository
        End Sub
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            IsValid = CheckTimeOveralp(dataObject)
            Return IsValid
        End Function

        Public Function CheckTimeOveralp(ByRef record As Object) As Boolean
            ' TimeOverlap reports True when a clash exists, so the result is negated: no overlap
            ' means valid.
            Return Not repository.TimeOverlap(record)
        End Function
    End Class

    ''' <summary>
    ''' Fails when any rate is entered but no rate type is chosen, and sets its own message in place
    ''' of the constructor text.
    ''' </summary>
    Public Class ValidateRateTypeNotEmpty
        Inherits ValidationBase

        Private repository As ScheduleDetailTempRepository

        Public Sub New(_field As String, _errorMessage As String, ByRef repository As ScheduleDetailTempRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.repository = repository
        End Sub
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            IsValid = CheckRateTypeNotEmpty(dataObject)
            Return IsValid
        End Function

        Public Function CheckRateTypeNotEmpty(ByRef record As ScheduleDetailTemp) As Boolean

            Dim _record As ScheduleDetailTemp = record
            Dim _RateTypeID = _record.RateTypeID

            Dim _check As Boolean
            Dim _modelIsValid As Boolean

            _modelIsValid = True
            ' And does not short-circuit, so all three rates are read. For example, FullTimeRate =
            ' 25 with the other two Nothing gives _check = True; if RateTypeID is Nothing as well,
            ' the record is invalid.
            If ((_record.FullTimeRate Is Nothing And _record.PartTimeRate Is Nothing And _record.FullFeeRate Is Nothing)) Then
                _check = False
            Else
                _check = True
            End If

            If ((_RateTypeID Is Nothing And _check)) Then
                MyBase.Message = "Please select rate type for rate entered."
                _modelIsValid = False
            End If


            Return _modelIsValid
        End Function
        End Class
    End Class
