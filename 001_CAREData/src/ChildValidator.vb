' Deletion and save-time validators for Child records. Each fills a list of ValidationBase rules
' in its constructor and runs the whole list from Validate, clearing IsValid when any rule fails
' without stopping at the first failure. Several rules query the ChildRepository handed to the
' constructor: linked history for deletion, duplicate GEARS IDs, lock dates, a stored procedure on
' the term date, and a certification stop flag. GeneralValidator picks some rules from the
' repository's FamilyLocked value and the user's BirthDate rights at construction, so an instance
' reflects those values as they were when it was built.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Public Class ChildDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Child)

    ''' <summary>
    ''' Holds the message of the last failing rule after Validate; it is reset to empty on each run,
    ''' so a passing child leaves it blank.
    ''' </summary>
    Public Message As String = ""
    Private repository As ChildRepository
    Private recordToValidate As Child
    Public Sub New(ByRef repository As ChildRepository)
        MyBase.New()
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        ' The single rule registered here does every linked-record check itself and stops at the
        ' first hit, so only one reason reaches Message.
        Me.Validations.Add(New ValidateLinkedRecords("ChildID", repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As Child) As Boolean Implements ICustomEntityValidator(Of Child).Validate
        Me.recordToValidate = recordToValidate
        Me.IsValid = True
        Message = ""
        For Each validation As ValidationBase In Me.Validations
            If Not validation.Validate(Me.recordToValidate) Then
                ' With several failing rules, a later rule's message overwrites an earlier one.
                Message = validation.Message
                Me.IsValid = False
            End If
        Next

        Return IsValid
    End Function

    ''' <summary>
    ''' Blocks deletion while history is found for the child; the field name given to the
    ''' constructor is not read by the checks, each of which passes Child.ID to the repository.
    ''' </summary>
    Public Class ValidateLinkedRecords
        Inherits ValidationBase
        Private repository As ChildRepository
        Public Sub New(ByVal _field As String, ByRef repository As ChildRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim _child = CType(dataObject, Child)
            ' The checks run in a fixed order: attendance, payments, archived payments, family
            ' fees, archived family fees. Because of the ElseIf chain, a child with both
            ' attendance and payment records is reported only for attendance, and no repository
            ' query is made for the remaining kinds.
            If Me.CheckAttendanceHistoryItems(_child) Then
                Me.Message = "This Child has attendance records in the system. The Child cannot be deleted."
                Return False
            ElseIf Me.CheckChildPaymentHistoryItems(_child) Then
                Me.Message = "This Child has payments in the system. The Child cannot be deleted."
                Return False
            ElseIf Me.CheckChildPaymentHistoryArchiveItems(_child) Then
                Me.Message = "This Child has archived payments in the system. The Child cannot be deleted."
                Return False
            ElseIf Me.CheckChildFeeHistoryItems(_child) Then
                Me.Message = "This Child has Family fees in the system. The Child cannot be deleted."
                Return False
            ElseIf Me.CheckChildFeeHistoryArchivedItems(_child) Then
                Me.Message = "This Child has archived Family fees in the system. The Child cannot be deleted."
                Return False
            Else
                Return True
            End If

        End Function

        Public Function CheckAttendanceHistoryItems(ByRef Child As Child) As Boolean
            Return Me.repository.HasAttendanceHistoryItems(Child.ID)
        End Function

        Public Function CheckChildFeeHistoryItems(ByRef Child As Child) As Boolean
            Return Me.repository.HasFamilyFeeHistoryItems(Child.ID)
        End Function

        Public Function CheckChildFeeHistoryArchivedItems(ByRef Child As Child) As Boolean
            Return Me.repository.HasFamilyFeeHistoryArchivedItems(Child.ID)
        End Function

        Public Function CheckChildPaymentHistoryItems(ByRef Child As Child) As Boolean
            Return Me.repository.HasProviderPaymentHistoryItems(Child.ID)
        End Function

        Public Function CheckChildPaymentHistoryArchiveItems(ByRef Child As Child) As Boolean
            Return Me.repository.HasProviderPaymentHistoryArchiveItems(Child.ID)
        End Function

    End Class

End Class

''' <summary>
''' Holds one rule: the physician phone number must pass ValidatePhone.
''' </summary>
Public Class EmergencyContactInfoValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Child)
    Private repository As ChildRepository
    Private Child As Child

    Public Sub New(ByRef repository As ChildRepository)
        MyBase.New()
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        Me.Validations.Add(New ValidatePhone("PhysicianPhoneNumber", "A valid phone number is required. Please enter a 10-digit phone number starting with area code."))
    End Sub

    Public Function Validate(ByRef familyToValidate As Child) As Boolean Implements ICustomEntityValidator(Of Child).Validate
        IsValid = True
        Me.Child = familyToValidate
        For Each validation In Me.Validations
            If Not validation.Validate(Me.Child) Then
                Me.IsValid = False
            End If
        Next

        Return Me.IsValid
    End Function

End Class

''' <summary>
''' Main save validator for a child. A validator built while FamilyLocked is non-zero has no
''' birth-date or enrollment-date rules at all, because those rules are chosen in the constructor.
''' </summary>
Public Class GeneralValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Child)
    Private repository As ChildRepository
    Private Child As Child
    Public Sub New(ByRef repository As ChildRepository)
        MyBase.New()
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        ' The rights found for the BirthDate object decide below whether the birth-date rules are
        ' added.
        Dim _birthDateRights = repository.SecurityRepository.FindObjectRights("BirthDate")

        Me.Validations.Add(New ValidateGreaterThanZero("FamilyID", "You must select a family."))

        Me.Validations.Add(New ValidateDuplicateGEARID("GEARSClientID", "", repository))
        Me.Validations.Add(New ValidateSSN("SSN", "A valid SSN is required."))

        ' Birth-date rules need both edit rights and an unlocked family; a user without edit
        ' rights, or a locked family, gets no birth-date checks, including the required-value one.
        If _birthDateRights.CanEdit And repository.FamilyLocked = 0 Then
            Me.Validations.Add(New ValidateDate("BirthDate", "The birth date entered is invalid."))
            Me.Validations.Add(New ValidateFutureDate("BirthDate", "The birth date cannot be a future date.", repository))
            Me.Validations.Add(New ValidateNotEmpty("BirthDate", "The child record requires a Birth Date."))
        End If

        ' Enrollment rules depend only on the lock, not on the BirthDate rights.
        If repository.FamilyLocked = 0 Then
            Me.Validations.Add(New ValidateDate("FirstEnrolled", "The enrollment date entered is invalid."))
            Me.Validations.Add(New ValidateEnrollmentDateRange("FirstEnrolled", "BirthDate", "The enrollment date cannot occur before the birth date.", repository))
        End If

        ' These three TermDate rules query the database or repository on every Validate call,
        ' whether or not the term date changed.
        Me.Validations.Add(New ValidateTermDateCascade("TermDate", "The child Termination Date cannot occur after payments made for this child.", repository))
        Me.Validations.Add(New ValidateTermDateLock("TermDate", "", repository))
        Me.Validations.Add(New AllowTermGreaterThanCertStop("TermDate", "The Child Termination Date cannot occur after the Family Certification Stop Date.", repository))

        ' These two rules are added unconditionally, so on a locked family the term date is still
        ' checked for format and against FirstEnrolled.
        Me.Validations.Add(New ValidateDate("TermDate", "A valid termination date is required."))
        Me.Validations.Add(New ValidateDateRange("FirstEnrolled", "TermDate", "The child Termination Date cannot occur before the child First Enrolled Date."))
    End Sub

    Public Function Validate(ByRef childToValidate As Child) As Boolean Implements ICustomEntityValidator(Of Child).Validate
        ' Reset at the start of each call so that a reused instance does not keep a failure from
        ' an earlier child.
        IsValid = True
        Me.Child = childToValidate
        For Each validation In Me.Validations
            If Not validation.Validate(Me.Child) Then
                Me.IsValid = False
            End If
        Next

        Return Me.IsValid
    End Function

    ''' <summary>
    ''' Rejects a GEARS client ID when either repository duplicate lookup returns a match; the
    ''' message is built at validation time, which is why the constructor receives an empty string.
    ''' </summary>
    Public Class ValidateDuplicateGEARID
        Inherits ValidationBase
        Private childRepository As ChildRepository

        Public Sub New(ByVal _field As String, ByVal _errorMessage As String, ByRef childRepository As ChildRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.childRepository = childRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Me.IsValid = Me.CheckGEARID(dataObject)
            Return Me.IsValid
        End Function

        Public Function CheckGEARID(ByRef child As Child) As Boolean
            Dim _isValid As Boolean = True
            ' Both lookups run every time, even when the child lookup has already found a match.
            Dim _Duplicates = Me.childRepository.FindDuplicateGEARID(child)
            Dim _familyDuplicates = Me.childRepository.FindDuplicateFamilyGEARID(child)
            ' A child match takes precedence over a family match, and only the first entry of the
            ' matching list appears in the message.
            If _Duplicates.Count > 0 Then
                ' The message embeds the match's ID and name in a (link)[child:ID:name] token.
                Me.Message = String.Format("Another child was found with the same GEARS ID: (link)[child:{0}:{1}]", _Duplicates(0).ID, _Duplicates(0).ChildName)
                _isValid = False
            ElseIf _familyDuplicates.Count > 0 Then
                Me.Message = String.Format("Another family was found with the same GEARS ID: (link)[family:{0}:{1}]", _familyDuplicates(0).ID, _familyDuplicates(0).PrimaryName)
                _isValid = False
            End If
            Return _isValid
        End Function
    End Class

    ''' <summary>
    ''' Client-scoped rule that rejects a FirstEnrolled earlier than BirthDate.
    ''' </summary>
    Public Class ValidateEnrollmentDateRange
        Inherits ValidationRangeBase
        Private childRepository As ChildRepository

        Public Sub New(ByVal _field As String, ByVal _comparisonField As String, ByVal _errorMessage As String, ByRef childRepository As ChildRepository)
            MyBase.New(_field, _comparisonField, _errorMessage, ValidationScope.Client)
            Me.childRepository = childRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Me.IsValid = Me.CheckEnrollmentDateAfterDOB(dataObject)
            Return Me.IsValid
        End Function

        Public Function CheckEnrollmentDateAfterDOB(ByRef child As Child) As Boolean
            Dim _isValid As Boolean = True
            ' A missing birth date cannot be compared, so the rule passes instead of failing.
            If Not child.BirthDate.HasValue Then
                Return _isValid
            End If
            Dim _DOB = child.BirthDate.Value
            Dim _FirstEnrolled = child.FirstEnrolled
            ' Only a strictly earlier date fails: enrolling on the birth date itself passes, while
            ' enrolling one day before it fails.
            If _FirstEnrolled < _DOB Then
                _isValid = False
            End If
            Return _isValid
        End Function
    End Class

    Public Class ValidateTermDateCascade
        Inherits ValidationBase
        Private childRepository As ChildRepository

        Public Sub New(ByVal _field As String, ByVal _errorMessage As String, ByRef childRepository As ChildRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.childRepository = childRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Me.IsValid = Me.CheckTermDateCascade(dataObject)
            Return Me.IsValid
        End Function

        Public Function CheckTermDateCascade(ByRef child As Child) As Boolean
            Dim _isValid As Boolean = True
            ' The stored procedure runs on the connection of the repository's entity context, with
            ' the child's ID and term date as parameters.
            Dim _dbUtils As New DatabaseUtilities(childRepository.Entities.Connection)
            Dim _params As New List(Of SqlClient.SqlParameter)
            _params.Add(New SqlClient.SqlParameter("@criChildID", child.ID))
            ' DBNull.Value is the fallback handed to DefaultIfEmpty for the term date parameter.
            _params.Add(New SqlClient.SqlParameter("@criTermDate", CAREData.Utilities.DefaultIfEmpty(child.TermDate, DBNull.Value)))
            Dim _result = _dbUtils.ExecuteProcedure("sfrmChild_ValidateTermDateCascade", True, _params.ToArray)
            ' Only a result above 1 fails; results of 0 and 1 both pass, and 2 or more fails.
            If _result > 1 Then
                _isValid = False
            End If
            Return _isValid
        End Function

    End Class

    ''' <summary>
    ''' Rejects a term date that falls before the family's lock date from the 8501 queue; the
    ''' message is composed during the check, so the constructor receives an empty one.
    ''' </summary>
    Public Class ValidateTermDateLock
        Inherits ValidationBase
        Private childRepository As ChildRepository
        Public Sub New(ByVal _field As String, ByVal _errorMessage As String, ByRef childRepository As ChildRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.childRepository = childRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Me.IsValid = Me.CheckDateLockedByFamily8501Lock(dataObject)
            Return Me.IsValid
        End Function

        Public Function CheckDateLockedByFamily8501Lock(ByRef record As Child) As Boolean
            Dim _familyChild = record
            Dim _IsValid As Boolean = True
            If _familyChild IsNot Nothing Then
                ' Queue entries are listed by FamilyID, so the same lock dates apply to any child
                ' with that FamilyID.
                Dim _LockDates = Me.childRepository.CAREDataRepository._8501QueueRepository.List(_familyChild.FamilyID)
                If _LockDates.Count > 0 Then
                    ' Despite the variable name, Max picks the latest EffectiveDate, so with
                    ' entries on two dates the later one becomes the lock date.
                    Dim _minDate = _LockDates.Max(Function(e) e.EffectiveDate)
                    ' A null EffectiveDate becomes DateTime.MinValue here.
                    Dim _lockDate = _minDate.GetValueOrDefault()
                    _lockDate = Utilities.ReplaceValue(_lockDate, DateTime.MinValue, Nothing)
                    ' A term date on the lock date itself passes; only a date strictly before it
                    ' fails.
                    If _familyChild.TermDate < _lockDate Then
                        _IsValid = False
                        ' Strips the midnight time text so that the message shows only the date
                        ' when ToString renders midnight as 12:00:00 AM.
                        Me.Message = "This family's information has been locked as of " & _lockDate.ToString.Replace("12:00:00 AM", "")
                        Me.Message = Me.Message & ". If you need to edit this information, please contact a system administrator to unlock the family's record."
                    End If
                End If
            End If
            Return _IsValid
        End Function

    End Class

    Public Class AllowTermGreaterThanCertStop
        Inherits ValidationBase
        Private childRepository As ChildRepository

        Public Sub New(ByVal _field As String, ByVal _errorMessage As String, ByRef childRepository As ChildRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.childRepository = childRepository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Me.IsValid = Me.CheckAllowTermGreaterThanCertStop(dataObject)
            Return Me.IsValid
        End Function

        Public Function CheckAllowTermGreaterThanCertStop(ByRef child As Child) As Boolean
            Dim _childID = child.ID
            ' Only the child's ID is passed to the repository; the TermDate on the object being
            ' validated is not read here.
            Dim _allowTermGreaterThanCertStop = Me.childRepository.AllowTermGreaterThanCertStop(_childID)
            Dim _isValid As Boolean = True
            ' Fails only when the repository returns exactly 1; 0 or any other value passes.
            If _allowTermGreaterThanCertStop = 1 Then
                _isValid = False
            End If
            Return _isValid
        End Function
    End Class

    ''' <summary>
    ''' Rejects a date later than today; the repository passed in is stored but the check does not
    ''' read it.
    ''' </summary>
    Public Class ValidateFutureDate
        Inherits ValidationBase
        Private ChildRepository As ChildRepository
        Public Sub New(ByVal _field As String, ByVal _errorMessage As String, ByRef childRepository As ChildRepository)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me.ChildRepository = childRepository
            Me.Message = _errorMessage
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Me.IsValid = Me.CheckDates(dataObject)
            Return Me.IsValid
        End Function

        ''' <summary>
        ''' Validate that dates are today or in the past
        ''' </summary>
        ''' <returns>True if all dates are today or in the past</returns>
        Public Function CheckDates(ByRef record As Object) As Boolean
            Dim _isValid As Boolean = True
            ' The field value is read as a string and parsed with CDate; a Nothing value passes,
            ' leaving emptiness to other rules.
            Dim _dateValue As String = Me.GetValue(record, Me.Field)
            If _dateValue IsNot Nothing Then
                ' DateTime.Today is midnight, so tomorrow's date fails, and a value on today's
                ' date fails too if it carries a later time of day.
                If CDate(_dateValue) > DateTime.Today Then
                    _isValid = False
                End If
            End If
            Return _isValid
        End Function
    End Class

End Class
