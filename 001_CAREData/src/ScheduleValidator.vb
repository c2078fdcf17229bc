' Validates a Schedule before it is saved by running a fixed list of field checks built once in
' the ScheduleValidator constructor. Simple checks come from the ModelValidation library. Nested
' classes add checks that query the ScheduleRepository, its Entities context or the
' ChildSpecialNeedRepository. Validate hands the same schedule to every check in the order the
' checks were added, and the schedule is valid only if every check passes. Each nested check
' stores its outcome in its own IsValid, and some also change their Field or Message, so the
' failure can be reported against a specific field.
Imports System.Linq.Expressions

Public Class ScheduleValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of Schedule)

    ''' <summary>
    ''' Shared with every repository-backed check added in the constructor, so all of them read from
    ''' the same repository instance.
    ''' </summary>
    Private repository As ScheduleRepository
    Private childSpecialNeedRepository As ChildSpecialNeedRepository
    ''' <summary>
    ''' Holds the schedule from the most recent Validate call; it is replaced on every call.
    ''' </summary>
    Private scheduleEntity As Schedule

    ''' <summary>
    ''' The list of checks is fixed here, so a change to StartDateLocked after construction has no
    ''' effect on an existing validator.
    ''' </summary>
    Public Sub New(ByRef repository As ScheduleRepository, ByRef childSpecialNeedRepository As ChildSpecialNeedRepository)
        MyBase.New()
        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        Me.childSpecialNeedRepository = childSpecialNeedRepository

        'ChildID
        Me.Validations.Add(New ModelValidation.Validations.ValidateGreaterThanZero("ChildID", "You must assign a child."))

        'ProviderID
        Me.Validations.Add(New ModelValidation.Validations.ValidateGreaterThanZero("ProviderID", "You must assign a provider."))

        'StartDate
        If repository.StartDateLocked = 0 Then
            ' These two StartDate checks are only added when StartDateLocked is 0, so for any
            ' other value an invalid start date or a start after the stop date is not reported by
            ' them.
            Me.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate", "You must enter a valid start Date."))
            Me.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop Date must be On Or after start Date."))
        End If

        'StopDate
        Me.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate", "You must enter a valid stop Date."))

        'Family locks can't override scheduler
        Me.Validations.Add(New ValidateFamilyLockBy8501("StartDate", Me.repository))
        ' One family-lock check is added per date field, because the field name is sent to the
        ' stored procedure and decides which date it tests.
        Me.Validations.Add(New ValidateFamilyLockBy8501("StopDate", Me.repository))
        ' Although this check is registered on StopDate, it moves its own Field to StartDate when
        ' the start date is the one out of range.
        Me.Validations.Add(New ValidateScheduleWithinCertificationDates("StopDate", "Schedule start And Stop dates must be within the family's certification date range.", Me.repository))

        'Provider must be active
        Me.Validations.Add(
            New ValidateInactiveProvider("ProviderID", "The provider you have selected is inactive.  You cannot assign this provider.", Me.repository)
        )

        ' Provider lookups return True when no provider matches the ID, so a zero or missing
        ' ProviderID is reported by the ValidateGreaterThanZero check above rather than here.
        Me.Validations.Add(
            New ValidateProviderCategory("ProviderID", "The provider you have selected is a vendor. You cannot assign this provider.", Me.repository)
        )

        'Start date must be after child's birth date
        Me.Validations.Add(New ValidateStartDateAfterChildDOB("StartDate", "Schedule start date must be after the child's birth date.", Me.repository))

        'At least one sibling must not receive a discount
        Me.Validations.Add(New ValidateSiblingDiscount("SiblingDiscount", "At least one child in the family must NOT receive a sibling discount.", Me.repository))

        'Special Needs Only check box if checked, a special need must be current
        Me.Validations.Add(New ValidateAllowSpecialNeedsRMR("SpecialNeedsRMRMultiplier", "The child must have a special need entry chosen before checking Special Needs - RMR Multiplier.", Me.repository, Me.childSpecialNeedRepository))

        ' Added last, so its repository queries run after every other check on each Validate call.
        Me.Validations.Add(New ValidateRequireRefNumber("ReferenceNumber", "A Reference Number must be entered.", Me.repository))

    End Sub

    ''' <summary>
    ''' Every check runs even after one fails, so each one's IsValid and message are current and all
    ''' errors can be shown together.
    ''' </summary>
    Public Function Validate(ByRef entityToValidate As Schedule) As Boolean Implements ModelValidation.ICustomEntityValidator(Of Schedule).Validate
        ' Reset first so a failure from an earlier call does not carry over to this entity.
        IsValid = True
        Me.scheduleEntity = entityToValidate

        For Each validation As ModelValidation.ValidationBase In Me.Validations
            If Not validation.Validate(Me.scheduleEntity) Then Me.IsValid = False
        Next

        Return Me.IsValid
    End Function

    ''' <summary>
    ''' Applies only when the special-needs RMR multiplier box is set on the schedule.
    ''' </summary>
    Public Class ValidateAllowSpecialNeedsRMR
        Inherits ModelValidation.ValidationBase
        Private scheduleRepository As ScheduleRepository
        Private childSpecialNeedRepository As ChildSpecialNeedRepository

        Public Sub New(_field As String, _errorMessage As String, ByRef scheduleRepository As ScheduleRepository, ByRef childSpecialNeedRepository As ChildSpecialNeedRepository)
            MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Server)
            Me.scheduleRepository = scheduleRepository
            Me.childSpecialNeedRepository = childSpecialNeedRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            IsValid = AllowSpecialNeed(dataObject)
            Return IsValid
        End Function

        ''' <summary>
        ''' Sets the checkbox against the child's special-need entries. With the box set and no
        ''' entries the result is False. With the box clear the result is True whatever the entries
        ''' are.
        ''' </summary>
        Function AllowSpecialNeed(schedule As Schedule) As Boolean
            ' Queried on every call, even when the box is clear and the answer is not used.
            Dim hasSpecialNeeds As Boolean = childSpecialNeedRepository.HasSpecialNeeds(schedule.ChildID)

            Return If(schedule.SpecialNeedsRMRMultiplier, If(hasSpecialNeeds = True, True, False), True)

        End Function
    End Class

    ''' <summary>
    ''' Blocks an inactive provider only when the repository's alert option asks for a block.
    ''' </summary>
    Public Class ValidateInactiveProvider
        Inherits ModelValidation.ValidationBase
        Private scheduleRepository As ScheduleRepository

        Public Sub New(_field As String, _errorMessage As String, ByRef scheduleRepository As ScheduleRepository)
            MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Server)
            Me.scheduleRepository = scheduleRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            IsValid = HasInactiveProvider(dataObject)
            Return IsValid
        End Function

        ''' <summary>
        ''' Two conditions must both hold to fail: the overlap query returns a non-empty message,
        ''' and InactiveProviderOpt returns 2. For example, a message with option 1 passes, and an
        ''' empty message always passes because the option is never read.
        ''' </summary>
        Function HasInactiveProvider(schedule As Schedule) As Boolean
            Dim inactive_msg As String
            Dim InactiveStatus As Integer = 0
            'Check for overlap
            inactive_msg = Me.scheduleRepository.ValidateInactiveProvider(schedule.ProviderID, schedule.StartDate, schedule.StopDate, 0)

            ' The option query is skipped when there is no overlap, leaving InactiveStatus at 0,
            ' which passes.
            If inactive_msg <> "" Then
                'Overlap, now check the Alert Inactive Provider option

                InactiveStatus = Me.scheduleRepository.InactiveProviderOpt()
            End If


            Return If(InactiveStatus <> 2, True, False)

        End Function
    End Class

    ''' <summary>
    ''' Fails schedules whose provider's Category is anything other than 0 or 1.
    ''' </summary>
    Public Class ValidateProviderCategory
        Inherits ModelValidation.ValidationBase
        Private scheduleRepository As ScheduleRepository

        Public Sub New(_field As String, _errorMessage As String, ByRef scheduleRepository As ScheduleRepository)
            MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Server)
            Me.scheduleRepository = scheduleRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            IsValid = IsProviderVendor(dataObject)
            Return IsValid
        End Function

        Function IsProviderVendor(Schedule As Schedule) As Boolean
            ' Provider is looked up by ID in the Providers set, and no match gives Nothing.
            dim provider as Provider = Me.ScheduleRepository.Entities.Providers.FirstOrDefault(Function(e) e.ID = Schedule.ProviderID)
            ' Only categories 1 and 0, or no provider found, pass. Any other category reaches the end of the function,
            ' and a Visual Basic function with no Return gives False, so the schedule fails.
            If provider Is Nothing OrElse (provider.Category = 1 Or provider.Category = 0) Then
                Return True
            End If
        End Function

    End Class

    ''' <summary>
    ''' Requires both schedule dates to fall inside the child's certification dates, but only when
    ''' the repository option is on and certification dates exist for the child.
    ''' </summary>
    Public Class ValidateScheduleWithinCertificationDates
        Inherits ModelValidation.ValidationBase
        Private scheduleRepository As ScheduleRepository

        Public Sub New(_field As String, _errorMessage As String, ByRef scheduleRepository As ScheduleRepository)
            MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Server)
            Me.scheduleRepository = scheduleRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            IsValid = RequireScheduleWithinCertificationDates(dataObject)
            Return IsValid
        End Function

        ''' <summary>
        ''' The branches are tried in order and only the first match sets Field and fails.
        ''' Comparisons against a missing date give Nothing, which If treats as False. For example,
        ''' a schedule with no start date fails on StartDate when the certification start date is
        ''' set. If the certification start date is missing, a start before it is not reported.
        ''' </summary>
        Public Function RequireScheduleWithinCertificationDates(ByRef schedule As Schedule) As Boolean
            Dim requireWithinCertDates As Boolean = scheduleRepository.ScheduleWithinCertificateDateOptionOn
            Dim certDates = scheduleRepository.ScheduleCertificationDates(schedule.ChildID)
            Dim valid As Boolean = True
            ' With the option off or no certification record, the schedule passes without any date
            ' comparison.
            If requireWithinCertDates AndAlso certDates IsNot Nothing Then

                'Schedule start on before cert start
                If (schedule.StartDate < certDates.CertStartDate OrElse Not schedule.StartDate.HasValue) AndAlso certDates.CertStartDate.HasValue Then
                    ' Field is not reset on a passing call, so it keeps the last field set here.
                    Me.Field = "StartDate"
                    valid = False
                    'Schedule start after cert stop
                ElseIf (schedule.StartDate > certDates.CertStopDate OrElse Not schedule.StartDate.HasValue) AndAlso certDates.CertStopDate.HasValue Then
                    Me.Field = "StartDate"
                    valid = False
                    'Schedule stop after cert stop
                ElseIf (schedule.StopDate > certDates.CertStopDate OrElse Not schedule.StopDate.HasValue) AndAlso certDates.CertStopDate.HasValue Then
                    Me.Field = "StopDate"
                    valid = False
                    'schedule stopdate before cert start
                ElseIf (schedule.StopDate < certDates.CertStartDate OrElse Not schedule.StartDate.HasValue) AndAlso certDates.CertStartDate.HasValue Then
                    Me.Field = "StopDate"
                    valid = False
                End If
            End If

            Return valid
        End Function

        ''' <summary>
        ''' Another form of the check that returns a single result without changing Field. AndAlso
        ''' binds tighter than OrElse, so each date passes if it is inside the range, if the
        ''' certification stop date is missing, or if the schedule date itself is missing.
        ''' </summary>
        Public Function RequireScheduleWithinCertificationDates_BothDateRange(ByRef schedule As Schedule) As Boolean
            Dim requireWithinCertDates As Boolean = scheduleRepository.ScheduleWithinCertificateDateOptionOn
            Dim certDates = scheduleRepository.ScheduleCertificationDates(schedule.ChildID)
            Dim valid As Boolean = True
            If requireWithinCertDates AndAlso certDates IsNot Nothing Then
                Dim startDateInRange As Boolean? = schedule.StartDate <= certDates.CertStopDate AndAlso schedule.StartDate >= certDates.CertStartDate OrElse certDates.CertStopDate Is Nothing OrElse schedule.StartDate Is Nothing
                Dim stopDateInRange As Boolean? = schedule.StopDate >= certDates.CertStartDate AndAlso schedule.StopDate <= certDates.CertStopDate OrElse certDates.CertStopDate Is Nothing OrElse schedule.StopDate Is Nothing

                ' An in-range value of Nothing counts as not True, so Not (…) makes the schedule
                ' fail.
                If Not (startDateInRange AndAlso stopDateInRange) Then

                    valid = False
                End If
            End If

            Return valid
        End Function
    End Class

    ''' <summary>
    ''' Limits sibling discounts for the child's family through a stored procedure.
    ''' </summary>
    Public Class ValidateSiblingDiscount
        Inherits ModelValidation.ValidationBase
        Private scheduleRepository As ScheduleRepository

        Public Sub New(_field As String, _errorMessage As String, ByRef scheduleRepository As ScheduleRepository)
            MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Server)
            Me.scheduleRepository = scheduleRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            IsValid = CheckSiblingDiscount(dataObject)
            Return IsValid
        End Function

        Public Function CheckSiblingDiscount(schedule As Schedule) As Boolean
            ' Takes the first value returned by the procedure for the child's ID.
            Dim count = scheduleRepository.Entities.Schedule_ValidateSiblingDiscount(schedule.ChildID).FirstOrDefault()

            'If the schedule has a sibling discount there shouldn't be another with discount
            Return If(schedule.SiblingDiscount, If(count = 0, True, False), True)

        End Function
    End Class

    ''' <summary>
    ''' Requires the schedule to start strictly after the child's birth date.
    ''' </summary>
    Public Class ValidateStartDateAfterChildDOB
        Inherits ModelValidation.ValidationBase
        Private scheduleRepository As ScheduleRepository

        Public Sub New(_field As String, _errorMessage As String, ByRef scheduleRepository As ScheduleRepository)
            MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Server)
            Me.scheduleRepository = scheduleRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            IsValid = RequireStartDateAfterChildDOB(dataObject)
            Return IsValid
        End Function

        ''' <summary>
        ''' Returns True when the start date is missing or the child is not found. Because the
        ''' comparison is strict, a start date equal to the birth date fails.
        ''' </summary>
        Public Function RequireStartDateAfterChildDOB(schedule As Schedule) As Boolean
            Dim child = scheduleRepository.Entities.Children.FirstOrDefault(Function(e) e.ID = schedule.ChildID)

            Return If(schedule.StartDate Is Nothing OrElse child Is Nothing, True, If(schedule.StartDate > child.BirthDate, True, False))

        End Function
    End Class

    ''' <summary>
    ''' Requires a reference number when the division the child's family belongs to has
    ''' ReferenceNumberRequired set.
    ''' </summary>
    Public Class ValidateRequireRefNumber
        Inherits ModelValidation.ValidationBase
        Private scheduleRepository As ScheduleRepository

        Public Sub New(_field As String, _errorMessage As String, ByRef scheduleRepository As ScheduleRepository)
            MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Server)
            Me.scheduleRepository = scheduleRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            IsValid = needRefNumber(dataObject)
            Return IsValid
        End Function

        ''' <summary>
        ''' The lookup goes from child to family to division by ID. A missing child passes at once,
        ''' so no further queries run.
        ''' </summary>
        Public Function needRefNumber(Schedule As Schedule) As Boolean
            Dim child = scheduleRepository.Entities.Children.FirstOrDefault(Function(e) e.ID = Schedule.ChildID)
            If child Is Nothing Then Return True
            Dim family = scheduleRepository.Entities.Families.FirstOrDefault(Function(e) e.ID = child.FamilyID)
            Dim refRequired As Boolean = scheduleRepository.Entities.Divisions.FirstOrDefault(Function(e) e.ID = family.DivisionID).ReferenceNumberRequired
            ' The payment result is fetched but does not enter the returned value.
            Dim PaymentSubmitted As Boolean = scheduleRepository.PaymentSubmittedForSched(Schedule.ID, Schedule.StopDate)
            Dim valid As Boolean = True

            ' Both an unset and an empty ReferenceNumber fail when the division requires one.
            If refRequired And (Schedule.ReferenceNumber Is Nothing Or Schedule.ReferenceNumber = "") Then
                valid = False
            End If

            Return valid
        End Function

    End Class

    ''' <summary>
    ''' Checks one schedule date against the family's lock through a stored procedure, with its
    ''' message filled in only on failure.
    ''' </summary>
    Public Class ValidateFamilyLockBy8501
        Inherits ModelValidation.ValidationBase

        Private repository As ScheduleRepository
        ''' <summary>
        ''' The field name the check was built for. It is passed to the procedure so each instance
        ''' tests only its own date.
        ''' </summary>
        Public CallerField As String

        Public Sub New(_field As String, ByRef repository As ScheduleRepository)
            MyBase.New(_field, "", ModelValidation.ValidationScope.Server)
            Me.repository = repository
            ' Starts empty because the real text depends on the lock date returned by the
            ' procedure.
            Me.Message = ""
            Me.CallerField = _field
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            IsValid = CheckDateLockedByFamily8501Lock(dataObject)
            Return IsValid
        End Function

        ''' <summary>
        ''' A null schedule or a child not found by ChildID passes without calling the procedure.
        ''' </summary>
        Public Function CheckDateLockedByFamily8501Lock(ByRef record As Schedule) As Boolean

            Dim schedule As Schedule = record
            Dim child As Child
            Dim _isValid As Boolean = True
            If schedule IsNot Nothing Then
                ' The child is fetched through the CAREDataRepository's ChildRepository(0) rather
                ' than the Entities context.
                child = Me.repository.CAREDataRepository.ChildRepository(0).Find(schedule.ChildID)
                If child Is Nothing Then Return _isValid
                Dim result = Me.repository.Entities.Schedule_ValidateFamilyLock(schedule.ID, child.FamilyID, schedule.StartDate, schedule.StopDate, CallerField).FirstOrDefault
                ' The procedure result is taken with FirstOrDefault and its IsValid decides the
                ' outcome.
                If Not result.IsValid Then
                    _isValid = False
                    ' Removing "12:00:00 AM" drops the midnight time from the date text the
                    ' procedure returns, so the message shows only the date. The message is only
                    ' rewritten on failure, so after a later pass it still holds the last
                    ' failure's text.
                    Me.Message = "This family's information has been locked as of " & result.ErrorMessage.ToString.Replace("12:00:00 AM", "") & ". If you need to edit this information, please contact a system administrator to unlock the family's record."
                End If
            End If

            Return _isValid

        End Function
    End Class
End Class
