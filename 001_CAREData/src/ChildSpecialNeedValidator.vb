' Validates a ChildSpecialNeed before saving by building a fixed list of rule objects in the
' constructor; Validate runs every rule against the entity and returns false if any fails. The
' nested DateRangeOverlap and ValidateFamilyLockBy8501 rules both need the
' ChildSpecialNeedRepository given to the constructor. DateRangeOverlap asks it whether the child
' already has the same special need on overlapping dates. ValidateFamilyLockBy8501 finds the
' child's family, takes the latest lock effective date from the _8501QueueRepository and rejects
' dates inside the locked period.
Imports CAREData.ModelValidation.Validations

Public Class ChildSpecialNeedValidator : Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of ChildSpecialNeed)

    'BEGIN CAREDATA SPECIFIC
    Private repository As ChildSpecialNeedRepository
    ''' <summary>
    ''' Rules are added in order, and the family-lock rule is added twice, once per date field,
    ''' because its CallerField chooses which date it compares.
    ''' </summary>
    Public Sub New(ByRef repository As ChildSpecialNeedRepository)
        Me.IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateDate("StartDate", "The start date you entered is invalid."))
        Validations.Add(New ValidateDate("StopDate", "The stop date you entered is invalid."))
        Me.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
        Me.Validations.Add(New ValidateNotEmptyListItem("SpecialNeedID", "You must select a special need."))
        Me.Validations.Add(New DateRangeOverlap("StartDate", "This special need type is already being applied during the date range entered. Please review the dates and/ or special need entered.", Me.repository))
        Validations.Add(New ValidateFamilyLockBy8501("StartDate", Me.repository))
        Validations.Add(New ValidateFamilyLockBy8501("StopDate", Me.repository))
    End Sub
    'END CAREDATA SPECIFIC

    Private ChildAbsence As ChildSpecialNeed
    Public Function Validate(ByRef childAbsenceToValidate As ChildSpecialNeed) As Boolean Implements ModelValidation.ICustomEntityValidator(Of ChildSpecialNeed).Validate
        IsValid = True
        Me.ChildAbsence = childAbsenceToValidate
        For Each v In Validations
            ' There is no early exit, so every rule runs and each failing rule can record its own
            ' message, even after an earlier failure.
            If Not v.Validate(Me.ChildAbsence) Then Me.IsValid = False
        Next
        Return Me.IsValid

    End Function

    Public Class DateRangeOverlap : Inherits ModelValidation.ValidationBase
        'BEGIN CAREDATA SPECIFIC
        Private repository As ChildSpecialNeedRepository

        Public Sub New(ByVal _field As String, ByVal _errorMessage As String, ByRef repository As ChildSpecialNeedRepository)
            MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Server)
            Me.repository = repository
        End Sub
        'END CAREDATA SPECIFIC.

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Me.IsValid = CheckDaterangeOveralp(dataObject)
            Return Me.IsValid
        End Function

        Public Function CheckDaterangeOveralp(ByRef record As Object) As Boolean
            Dim entity As ChildSpecialNeed = record
            ' The repository returns true when an overlap exists, so the result is negated: true
            ' here means the dates are acceptable.
            Return Not repository.DateRangeOverlap(entity.ChildID, entity.StartDate, entity.StopDate, entity.ID, entity.SpecialNeedID)
        End Function

    End Class

    Public Class ValidateFamilyLockBy8501
        Inherits ModelValidation.ValidationBase
        'BEGIN CAREDATA SPECIFIC
        Public CallerField As String
        Private repository As ChildSpecialNeedRepository
        Public Sub New(ByVal _field As String, ByRef repository As ChildSpecialNeedRepository)
            MyBase.New(_field, "", ModelValidation.ValidationScope.Server)
            Me.repository = repository
            ' The message stays empty unless a lock check fails, in which case it is filled in
            ' with the lock date.
            Me.Message = ""
            CallerField = _field
        End Sub
        'END CAREDATA SPECIFIC.

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Me.IsValid = CheckDateLockedByFamily8501Lock(dataObject)
            Return Me.IsValid
        End Function

        Public Function CheckDateLockedByFamily8501Lock(ByRef record As ChildSpecialNeed) As Boolean
            Dim specialNeed As ChildSpecialNeed = record
            Dim child As Child
            Dim isRecordValid As Boolean = True
            If specialNeed IsNot Nothing Then
                child = repository.CAREDataRepository.ChildRepository(0).Find(specialNeed.ChildID)
                Dim locks As List(Of FENVARIO8501Queue) = repository.CAREDataRepository._8501QueueRepository().List(child.FamilyID)
                If locks.Count > 0 Then
                    ' This is the latest effective date across the family's lock entries; if every
                    ' entry's date is null, Max yields Nothing and GetValueOrDefault turns that
                    ' into Date.MinValue.
                    Dim lockDate As Date = locks.Max(Function(e) e.EffectiveDate).GetValueOrDefault()
                    lockDate = Utilities.ReplaceValue(lockDate, Date.MinValue, Nothing)
                    Dim dbEntry As ChildSpecialNeed
                    ' For an existing record the stored date is also checked, so a date already
                    ' inside the locked period cannot be edited out of it.
                    If specialNeed.ID > 0 Then
                        dbEntry = repository.Find(specialNeed.ID)
                        Dim dtsource As DateTime? = If(CallerField = "StartDate", dbEntry.StartDate, dbEntry.StopDate)
                        ' And and AndAlso have equal precedence and evaluate left to right, so
                        ' this is only true for the StopDate rule when a stored date exists. Stop
                        ' dates fail when strictly before the lock date, and start dates fail when
                        ' on or before it: with a lock date of 1 March, a start of 1 March fails
                        ' while a stop of 1 March passes.
                        Dim lastDateSourceBeforeLockDate As Boolean? = CallerField = "StopDate" And dtsource IsNot Nothing AndAlso dtsource < lockDate
                        Dim firstDateSourceEqualToLockDate As Boolean? = CallerField = "StartDate" And dtsource IsNot Nothing AndAlso dtsource <= lockDate
                        If lastDateSourceBeforeLockDate Or
                            firstDateSourceEqualToLockDate Then
                            isRecordValid = False
                            ' Removing the midnight time text leaves only the date in the message,
                            ' when the current culture formats midnight that way.
                            Me.Message = "This family's information has been locked as of " + lockDate.ToString.Replace("12:00:00 AM", "") + ". If you need to edit this information, please contact a system administrator to unlock the family's record."
                        End If
                    End If

                    ' The incoming value goes through the same test, so a new or changed date
                    ' inside the lock is rejected even when there is no stored record.
                    Dim certSource As DateTime? = If(CallerField = "StartDate", specialNeed.StartDate, specialNeed.StopDate)
                    Dim lastCertDateSourceBeforeLockDate As Boolean? = CallerField = "StopDate" And certSource IsNot Nothing AndAlso certSource < lockDate
                    Dim firstCertDateSourceEqualToLockDate As Boolean? = CallerField = "StartDate" And certSource IsNot Nothing AndAlso certSource <= lockDate
                    If lastCertDateSourceBeforeLockDate Or
                        firstCertDateSourceEqualToLockDate Then
                        isRecordValid = False
                        Me.Message = "This family's information has been locked as of " + lockDate.ToString.Replace("12:00:00 AM", "") + ". If you need to edit this information, please contact a system administrator to unlock the family's record."
                    End If
                End If
            End If
            Return isRecordValid
        End Function

    End Class

End Class
