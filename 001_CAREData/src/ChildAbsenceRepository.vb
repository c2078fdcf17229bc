''' <summary>
''' Stores and looks up child absence records through the shared Entities context, guarded by
''' security checks, and provides day counts and limit checks used when absences are validated. The
''' constructor starts from the form-level rights and narrows them by the division and family of the
''' given child. It stores the result on SecurityValidations and registers the security,
''' custom-property and absence validators. List, Find, New, Edit and the counting methods first ask
''' SecurityValidations for the matching right and throw ModelValidationException with its
''' ErrorSummary when refused. Create, Update and Delete also check the division and family of the
''' record's child before SaveChanges, and Create and Update run both property validators first.
''' </summary>
Public Class ChildAbsenceRepository
    Inherits SecureRecordRepository(Of ChildAbsence)

    ''' <summary>
    ''' Absence-specific validator, built with this repository; Create and Update call it after the
    ''' custom-property validator passes, and it is also the last entry in Validators.
    ''' </summary>
    Public ChildAbsenceValidations As ChildAbsenceValidator


#Region "Public Methods"
    ''' <summary>
    ''' When childID is 0 or matches no child, SetFamilyDivisionID leaves familyDivisionID and
    ''' UserFamilyID as they were, so the division and family narrowing below runs only if they are
    ''' already nonzero.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String, Optional childID As Integer = 0)
        MyBase.New(EntityData, Username)
        'Define the form (object) for securiy control
        ObjectName = "ChildAbsenceForm"
        ' Built on the same EntityData and Username, and handed to both validators created in this
        ' constructor.
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.CustomPropertiesValidations = New Global.CAREData.ModelValidation.CustomPropertiesValidator(Me.CAREDataRepository, ObjectName, "")

        ChildAbsenceValidations = New ChildAbsenceValidator(Me)

        'Define the warning messages associated with security
        CannotAddMessage = "You do not have permission to add a new child absence record."
        CannotDeleteMessage = "You do not have permission to delete child absence records."
        CannotEditMessage = "You do not have permission to edit child absence records."
        CannotViewMessage = "You do not have permission to view child absence records."
        ' Rights begins as the form-level grant for ObjectName; every later step combines a right
        ' with And, so it can only remove a right, never add one.
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New Global.CAREData.ModelValidation.SecurityValidator(Me.CAREDataRepository, ObjectName, Rights, "")
        ' Has to run before the two If blocks below, because it sets familyDivisionID and
        ' UserFamilyID, which they test.
        SetFamilyDivisionID(childID)
        If familyDivisionID <> 0 Then
            ' Example: CanView True for the form but the division check for "View" returns False,
            ' so CanView becomes False.
            Rights.CanView = Rights.CanView And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "View")
            Rights.CanAdd = Rights.CanAdd And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add")
            Rights.CanEdit = Rights.CanEdit And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Edit")
            Rights.CanDelete = Rights.CanDelete And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete")
        End If

        If UserFamilyID <> 0 Then
            ' All four restriction results are computed before any right is changed, so the same
            ' values feed both the And steps and the message check below.
            Dim canView = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, UserFamilyID)
            Dim canAdd = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
            Dim canEdit = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)
            Dim canDelete = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)

            Rights.CanView = Rights.CanView And canView
            Rights.CanAdd = Rights.CanAdd And canAdd
            Rights.CanEdit = Rights.CanEdit And canEdit
            Rights.CanDelete = Rights.CanDelete And canDelete
            ' One denied action is enough to set the summary, even when the other three were
            ' granted.
            If Not canView Or Not canAdd Or Not canEdit Or Not canDelete Then
                SecurityValidations.ErrorSummary = "Security rights for this form have not been granted."
            End If
        End If

        ' Assigned only after all narrowing, so HasViewRights, HasAddRights and the others test
        ' the final combined rights.
        SecurityValidations.SecurityRights = Rights

        ' Order of registration: security first, then custom properties, then absence rules.
        Me.Validators.Add(SecurityValidations)
        Me.Validators.Add(CustomPropertiesValidations)
        Me.Validators.Add(ChildAbsenceValidations)
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and the first failure throws: add right, division of the
    ''' record's child, family restriction, custom properties, absence rules; only then is the
    ''' record added and saved.
    ''' </summary>
    Public Overrides Function Create(ByVal record As ChildAbsence) As ChildAbsence

        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then

            ' GetFamilyDivisionID returns 0 when record.ChildID matches no child, and that 0 is
            ' passed on to the division check.
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(record.ChildID), "Add") Then
                ' This uses the family of record.ChildID, or UserFamilyID when that child is not found.
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, GetFamilyID(record.ChildID)) Then
                    ' A custom-property failure throws that validator's own ErrorSummary, while an
                    ' absence-rule failure throws the general message below.
                    If CustomPropertiesValidations.Validate(record) Then
                        If ChildAbsenceValidations.Validate(record) Then
                            Entities.ChildAbsences.AddObject(record)
                            SaveChanges()
                            ' Re-reads the saved row by its new ID with AbsenceType loaded; Find
                            ' applies the view-right check, so it throws when the user may add but
                            ' not view.
                            Return Find(record.ID)
                        Else
                            Throw New CAREData.ModelValidation.ModelValidationException("There was a problem trying to add the absence.  Please review the errors below:")

                        End If
                    Else
                        Throw New CAREData.ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)

                    End If
                Else
                    Throw New CAREData.ModelValidation.ModelValidationException("You do not have permission to add this family.")
                End If
            Else
                'Add rights for family is outside of user's division
                Throw New CAREData.ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        End If
    End Function

    ''' <summary>
    ''' Same rights sequence as Create, but no property validators run before removal; DeleteObject
    ''' requires a record tracked by this context, such as one returned by Find.
    ''' </summary>
    Public Overrides Function Delete(record As ChildAbsence) As Boolean

        'Check to make sure the current user has delete rights to the family.
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(record.ChildID), "Delete") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, GetFamilyID(record.ChildID)) Then

                    Entities.DeleteObject(record)
                    SaveChanges()
                    Return True
                Else
                    Throw New CAREData.ModelValidation.ModelValidationException("You do not have permission to delete this family.")
                End If
            Else
                'Delete rights for family is outside of user's division
                Throw New CAREData.ModelValidation.ModelValidationException("You do not have permission to delete data for families outside of your division.")
            End If
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        End If

    End Function

    ''' <summary>
    ''' Returns the child's absences whose type is not inactive, newest StartDate first, with
    ''' AbsenceType loaded on each row.
    ''' </summary>
    Public Function List(ByVal childID As Integer) As List(Of ChildAbsence)

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then

            Return (From absence In Entities.ChildAbsences.Include("AbsenceType")
                    Where absence.ChildID = childID And absence.AbsenceType.Inactive = False
                    Select absence
                    Order By absence.StartDate Descending).ToList
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        End If
    End Function
    ''' <summary>
    ''' Keeps absences that overlap the range StartDate to StopDate; a null bound makes the
    ''' comparison Nothing, which If treats as False, so a null or default bound adds no filter.
    ''' </summary>
    Public Function List(ByVal childID As Integer, StartDate As Nullable(Of DateTime), StopDate As Nullable(Of DateTime)) As List(Of ChildAbsence)

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then

            Dim query As IQueryable(Of ChildAbsence)
            query = (From s In Entities.ChildAbsences.Include("AbsenceType")
                     Where s.AbsenceType.Inactive = False
                     Select s)
            query = query.Where(Function(s) s.ChildID = childID)
            If StartDate <> New DateTime Then
                ' Overlap test: an absence stopping before StartDate is dropped. Example: range
                ' starts on the 10th, absence runs the 5th to the 8th, so 10 <= 8 fails and it is
                ' excluded.
                query = query.Where(Function(s) StartDate <= s.StopDate)
            End If
            If StopDate <> New DateTime Then
                query = query.Where(Function(s) StopDate >= s.StartDate)
            End If

            ' Ordering is applied after the optional filters, so it holds whichever of them ran.
            query = (From s In query
                     Order By s.StartDate Descending)

            Return query.ToList

        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        End If
    End Function


    ''' <summary>
    ''' Returns an unsaved, unattached record; nothing reaches the database until Create.
    ''' </summary>
    Public Overrides Function [New]() As ChildAbsence
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New ChildAbsence
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        End If
    End Function

    ''' <summary>
    ''' Needs the edit right here and the view right inside Find; returns Nothing when no absence
    ''' has that ID.
    ''' </summary>
    Public Overrides Function Edit(id As Integer) As ChildAbsence
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Return Me.Find(id)
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        End If
    End Function

    ''' <summary>
    ''' Same as the parameterless New, with ChildID preset so later Create checks find the child's
    ''' division and family.
    ''' </summary>
    Public Overloads Function [New](ByVal ChildID As Integer) As ChildAbsence
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then

            Return New ChildAbsence With {.ChildID = ChildID}

        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Same check order as Create, but no AddObject: SaveChanges only writes changes the context is
    ''' tracking, so the record needs to come from this repository, for example through Edit or
    ''' Find.
    ''' </summary>
    Public Overrides Function Update(ByVal record As ChildAbsence) As ChildAbsence

        'Check to make sure the current user has edit rights tot he family.
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(record.ChildID), "Edit") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, GetFamilyID(record.ChildID)) Then

                    If CustomPropertiesValidations.Validate(record) Then

                        If ChildAbsenceValidations.Validate(record) Then
                            SaveChanges()
                            ' Reloads the saved row through Find, which again requires the view
                            ' right.
                            Return Find(record.ID)
                        Else
                            Throw New CAREData.ModelValidation.ModelValidationException("There was a problem trying to edit the absence.  Please review the errors below:")

                        End If
                    Else
                        Throw New CAREData.ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                    End If
                Else
                    Throw New CAREData.ModelValidation.ModelValidationException("You do not have permission to edit data for this family.")
                End If
            Else
                'Edit rights for family is outside of user's division
                Throw New CAREData.ModelValidation.ModelValidationException("You do not have permission to edit data for families outside of your division.")

            End If
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        End If
    End Function

    ''' <summary>
    ''' Reads Total from the first row that the TimeSheetEntry_AbsenceCount entity function returns
    ''' for the child and date range; no SecurityValidations check is made here.
    ''' </summary>
    Public Function CountAbsences_ProviderPaymentEntry(childID As Integer, ByVal startDate As DateTime, stopDate As DateTime) As Integer
        Return Entities.TimeSheetEntry_AbsenceCount(childID, startDate, stopDate).FirstOrDefault.Total
    End Function
    ''' <summary>
    ''' Runs the stored procedure with the child ID as its only parameter and returns the column
    ''' named by FieldName, so the caller chooses which count it gets.
    ''' </summary>
    Public Function CountAbsences(childID As Integer, FieldName As String) As Integer
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Dim exec As New DatabaseUtilities(Entities.Connection)

            ' Params(0) declares a one-element array, matching the single @criChildID parameter.
            Dim Params(0) As SqlClient.SqlParameter
            Params(0) = New SqlClient.SqlParameter("@criChildID", childID)
            Return exec.ExecuteProcedureReturnField("sfrmChild_AbsenceCount", FieldName, Params)
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        End If
    End Function

    ''' <summary>
    ''' Counts absence days of type ID 2 for the child, limited to the projection window from system
    ''' options; each row adds its inclusive length in days.
    ''' </summary>
    Public Function CountExcused(ByVal childID As Integer) As Integer
        Dim LORIStartValue As Integer

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Nothing converted to Date gives the default date, which the checks below treat as no
            ' bound.
            Dim ProjectionStart As Date = DefaultIfEmpty((New DatabaseUtilities(Entities.Connection).GetSystemOption("ProjectionStart")), Nothing)
            Dim ProjectionStop As Date = DefaultIfEmpty((New DatabaseUtilities(Entities.Connection).GetSystemOption("ProjectionStop")), Nothing)

            Dim query = Entities.ChildAbsences _
        .Where(Function(absence) absence.ChildID = childID And CInt(absence.AbsenceTypeID) = 2)


            ' Same overlap rule as the dated List: keep absences touching the window, skipping a
            ' bound left at the default date.
            If ProjectionStart <> New Date Then
                query = query.Where(Function(s) ProjectionStart <= s.StopDate)
            End If
            If ProjectionStop <> New Date Then
                query = query.Where(Function(s) ProjectionStop >= s.StartDate)
            End If

            LORIStartValue = 0
            Dim AbsenceDays As Integer = 0
            For Each row In query
                ' DateDiff gives the whole days between start and stop, and the +1 below makes the
                ' count inclusive. Example: start and stop two days apart gives 2, plus 1 = 3; a
                ' one-day absence gives 0 + 1 = 1.
                AbsenceDays = DateDiff(DateInterval.Day, row.StartDate, row.StopDate)
                LORIStartValue += 1

                LORIStartValue = LORIStartValue + AbsenceDays
            Next
            Return LORIStartValue
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Same computation as CountExcused, but for absence type ID 3.
    ''' </summary>
    Public Function CountUnExcused(ByVal childID As Integer) As Integer
        Dim LORIStartValue As Integer

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Dim ProjectionStart As Date = DefaultIfEmpty((New DatabaseUtilities(Entities.Connection).GetSystemOption("ProjectionStart")), Nothing)
            Dim ProjectionStop As Date = DefaultIfEmpty((New DatabaseUtilities(Entities.Connection).GetSystemOption("ProjectionStop")), Nothing)

            Dim query = Entities.ChildAbsences _
        .Where(Function(absence) absence.ChildID = childID And CInt(absence.AbsenceTypeID) = 3)


            If ProjectionStart <> New Date Then
                query = query.Where(Function(s) ProjectionStart <= s.StopDate)
            End If
            If ProjectionStop <> New Date Then
                query = query.Where(Function(s) ProjectionStop >= s.StartDate)
            End If

            LORIStartValue = 0
            Dim AbsenceDays As Integer = 0
            For Each row In query
                AbsenceDays = DateDiff(DateInterval.Day, row.StartDate, row.StopDate)
                LORIStartValue += 1

                LORIStartValue = LORIStartValue + AbsenceDays
            Next
            Return LORIStartValue
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Same computation as CountExcused, but for absence type ID 1.
    ''' </summary>
    Public Function CountPaid(ByVal childID As Integer) As Integer
        Dim LORIStartValue As Integer

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Dim ProjectionStart As Date = DefaultIfEmpty((New DatabaseUtilities(Entities.Connection).GetSystemOption("ProjectionStart")), Nothing)
            Dim ProjectionStop As Date = DefaultIfEmpty((New DatabaseUtilities(Entities.Connection).GetSystemOption("ProjectionStop")), Nothing)

            Dim query = Entities.ChildAbsences _
        .Where(Function(absence) absence.ChildID = childID And CInt(absence.AbsenceTypeID) = 1)


            If ProjectionStart <> New Date Then
                query = query.Where(Function(s) ProjectionStart <= s.StopDate)
            End If
            If ProjectionStop <> New Date Then
                query = query.Where(Function(s) ProjectionStop >= s.StartDate)
            End If

            LORIStartValue = 0
            Dim AbsenceDays As Integer = 0
            For Each row In query
                AbsenceDays = DateDiff(DateInterval.Day, row.StartDate, row.StopDate)
                LORIStartValue += 1

                LORIStartValue = LORIStartValue + AbsenceDays
            Next
            Return LORIStartValue
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Same computation as CountExcused, but for absence type ID 4.
    ''' </summary>
    Public Function CountBestInterest(ByVal childID As Integer) As Integer
        Dim LORIStartValue As Integer

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Dim ProjectionStart As Date = DefaultIfEmpty((New DatabaseUtilities(Entities.Connection).GetSystemOption("ProjectionStart")), Nothing)
            Dim ProjectionStop As Date = DefaultIfEmpty((New DatabaseUtilities(Entities.Connection).GetSystemOption("ProjectionStop")), Nothing)

            Dim query = Entities.ChildAbsences _
        .Where(Function(absence) absence.ChildID = childID And CInt(absence.AbsenceTypeID) = 4)


            If ProjectionStart <> New Date Then
                query = query.Where(Function(s) ProjectionStart <= s.StopDate)
            End If
            If ProjectionStop <> New Date Then
                query = query.Where(Function(s) ProjectionStop >= s.StartDate)
            End If

            LORIStartValue = 0
            Dim AbsenceDays As Integer = 0
            For Each row In query
                AbsenceDays = DateDiff(DateInterval.Day, row.StartDate, row.StopDate)
                LORIStartValue += 1

                LORIStartValue = LORIStartValue + AbsenceDays
            Next
            Return LORIStartValue
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Returns the absence with AbsenceType loaded, or Nothing when no row has that ID.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As ChildAbsence
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return (From absence In Entities.ChildAbsences.Include("AbsenceType")
                    Where absence.ID = id
                    Select absence).FirstOrDefault
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        End If
    End Function
#End Region

#Region "Private Methods"
    ''' <summary>
    ''' Returns the division of the child's family, or 0 when no child has that ID.
    ''' </summary>
    Private Function GetFamilyDivisionID(childID As Integer) As Integer

        Dim child As Child = (From c In Entities.Children.Include("Family") Where c.ID = childID).FirstOrDefault
        If child IsNot Nothing Then
            Return child.Family.DivisionID
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Returns the child's family ID, or UserFamilyID when the child is not found.
    ''' </summary>
    Private Function GetFamilyID(childID As Integer) As Integer
        Dim child As Child = (From c In Entities.Children Where c.ID = childID).FirstOrDefault
        If child IsNot Nothing Then
            Return child.FamilyID
        Else
            Return UserFamilyID
        End If
    End Function
    ''' <summary>
    ''' Sets both fields only when the child exists; otherwise they keep their earlier values, which
    ''' the constructor relies on for its 0 tests.
    ''' </summary>
    Private Sub SetFamilyDivisionID(childID As Integer)

        Dim child As Child = (From c In Entities.Children.Include("Family") Where c.ID = childID).FirstOrDefault
        If child IsNot Nothing Then
            familyDivisionID = child.Family.DivisionID
            UserFamilyID = child.FamilyID
        End If
    End Sub
#End Region

#Region "Helper Methods"
    ''' <summary>
    ''' Despite the parameter name, looks up an absence type by Code and returns its ID as a Byte;
    ''' FirstOrDefault yields 0 when no type has that code.
    ''' </summary>
    Public Function AbstypeIDToCode(Code As String) As Byte

        Return (From e In Entities.AbsenceTypes
                    Where e.Code = Code
                    Select e.ID).FirstOrDefault
    End Function
    ''' <summary>
    ''' Returns False only when the type's trimmed Code is "BI", the MaximumBestInterestDays option
    ''' holds a value, and the counted days exceed that maximum; every other case returns True.
    ''' </summary>
    Public Function ValidateBestInterest(ByVal ChildAbsenceTypeID As Integer, ByVal ChildID As Integer, ByVal AbsenceTypeID As Integer, ByVal StartDate As Nullable(Of Date), ByVal StopDate As Nullable(Of Date)) As Boolean
        Dim AbsenceCount, MaxBestInterestDays As Integer
        Dim AbsencesType As AbsenceType = (From e In Entities.AbsenceTypes
                        Where CInt(e.ID) = AbsenceTypeID).FirstOrDefault
        MaxBestInterestDays = MaxBestInterestSysOpt()
        Dim IsValid = True

        ' AndAlso stops at the first failing test, so the count query runs only for a found type
        ' with code "BI" and a set option.
        If CBool(AbsencesType IsNot Nothing) AndAlso Trim(AbsencesType.Code) = "BI" AndAlso IsNothing(DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("MaximumBestInterestDays"), Nothing)) = False Then
            ' Arguments are passed in the entity function's own order, with AbsenceTypeID last;
            ' FirstOrDefault.Value takes the first result row's value.
            AbsenceCount = Entities.ChildAbsence_ValidateBestInterest(ChildAbsenceTypeID, ChildID, StartDate, StopDate, AbsenceTypeID).FirstOrDefault.Value
            ' Strictly greater: with a maximum of 10, a count of 10 stays valid and 11 does not.
            If AbsenceCount > MaxBestInterestDays Then
                IsValid = False
            End If
        End If

        Return IsValid
    End Function
    ''' <summary>
    ''' Same rule as ValidateBestInterest, for code "UP" and the MaximumUnexcusedDays option,
    ''' counted by ChildAbsence_ValidateUnexcused.
    ''' </summary>
    Public Function ValidateUnexcused(ByVal ChildAbsenceTypeID As Integer, ByVal ChildID As Integer, ByVal AbsenceTypeID As Integer, ByVal StartDate As Nullable(Of Date), ByVal StopDate As Nullable(Of Date)) As Boolean
        Dim AbsenceCount, MaxUnexcusedDays As Integer
        Dim AbsencesType As AbsenceType = (From e In Entities.AbsenceTypes
                        Where CInt(e.ID) = AbsenceTypeID).FirstOrDefault
        MaxUnexcusedDays = MaxUnexcusedDaysSysOpt()
        Dim IsValid = True

        ' The count is compared with MaxUnexcusedDays only when the option holds a value, so an
        ' empty option never makes a record invalid.
        If CBool(AbsencesType IsNot Nothing) AndAlso Trim(AbsencesType.Code) = "UP" AndAlso IsNothing(DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("MaximumUnexcusedDays"), Nothing)) = False Then
            AbsenceCount = Entities.ChildAbsence_ValidateUnexcused(ChildAbsenceTypeID, ChildID, StartDate, StopDate, AbsenceTypeID).FirstOrDefault.Value

            If AbsenceCount > MaxUnexcusedDays Then
                IsValid = False
            End If
        End If

        Return IsValid
    End Function
    ''' <summary>
    ''' Reads MaximumBestInterestDays and converts it with CInt, using 0 as the default passed to
    ''' DefaultIfEmpty.
    ''' </summary>
    Public Function MaxBestInterestSysOpt() As Integer
        Dim exec As New DatabaseUtilities(Entities.Connection)

        Return CInt(DefaultIfEmpty(exec.GetSystemOption("MaximumBestInterestDays"), 0))

    End Function
    ''' <summary>
    ''' Reads MaximumUnexcusedDays the same way, with 0 as the default passed to DefaultIfEmpty.
    ''' </summary>
    Public Function MaxUnexcusedDaysSysOpt() As Integer
        Dim exec As New DatabaseUtilities(Entities.Connection)

        Return CInt(DefaultIfEmpty(exec.GetSystemOption("MaximumUnexcusedDays"), 0))

    End Function
    ''' <summary>
    ''' Returns the LimitationOnPaymentWhenChildExceedsBIDays option through DefaultIfEmpty,
    ''' converted implicitly to Byte on return.
    ''' </summary>
    Public Function LimitBestInterestOption() As Byte
        Dim exec As New DatabaseUtilities(Entities.Connection)

        Return (DefaultIfEmpty(exec.GetSystemOption("LimitationOnPaymentWhenChildExceedsBIDays"), Nothing))
    End Function
#End Region
End Class
