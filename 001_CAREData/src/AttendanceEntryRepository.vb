''' <summary>
''' Manages child-care attendance records: single entries, their per-day time-in/out details, and
''' range, bulk and daily operations that stored procedures carry out. Each Create, Update, Delete
''' and Submit call checks family-level and provider-level data restrictions through the
''' SecurityValidator built in the constructor. Create, Update and Delete then also check
''' object-level rights. The first failed check throws a ModelValidationException with its own
''' message. Read methods load entries with child, provider, care time and payment type, add any
''' matching absence type, and wrap them in AttendanceEntryDisplay rows that are later passed back
''' to Save or SaveDay. Many methods overwrite the inherited UserFamilyID and UserProviderID fields,
''' so those fields hold only the last caller's values.
''' </summary>
Public Class AttendanceEntryRepository
    Inherits SecureRecordRepository(Of AttendanceEntry)
    ''' <summary>
    ''' Created on first use by ValidateBestInterest or ValidateUnexcused and kept for later calls
    ''' on the same instance.
    ''' </summary>
    Dim ChildAbsenceRepository As ChildAbsenceRepository
    ''' <summary>
    ''' The order matters: Rights must be loaded before the SecurityValidator is built because it
    ''' receives them, and both validators are registered in the inherited Validators collection.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)

        ' A second repository on the same EntityData and username; it supplies system options, the
        ' child repository and the connection some procedure calls use.
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "AttendanceEntryForm"

        CannotAddMessage = "You do not have permission to add a new attendance entry record."

        CannotDeleteMessage = "You do not have permission to delete attendance entry records."

        CannotEditMessage = "You do not have permission to edit attendance entry records."

        CannotViewMessage = "You do not have permission to view attendance entry records."


        ' ObjectName is the key for the rights lookup, so it must be set before this line.
        Rights = SecurityRepository.FindObjectRights(ObjectName)

        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")

        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")

        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub


    ''' <summary>
    ''' Requires AttendanceEntry.Child to be set, because its FamilyID is read before any check.
    ''' Checks run family level, then provider level, then the object add right, and the record is
    ''' saved at once.
    ''' </summary>
    Overrides Function Create(AttendanceEntry As AttendanceEntry) As AttendanceEntry
        UserProviderID = AttendanceEntry.ProviderID
        UserFamilyID = AttendanceEntry.Child.FamilyID
        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", SecurityValidations.ChildLevel, UserFamilyID) Then
            If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", SecurityValidations.ProviderLevel, UserProviderID) Then
                If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
                    ' The insert is written immediately by SaveChanges, so any other pending
                    ' changes on Entities are saved with it.
                    Entities.AddToAttendanceEntries(AttendanceEntry)

                    Entities.SaveChanges()

                    Return AttendanceEntry
                Else
                    Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to add this provider.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException("You do not have permission to add this family.")
        End If
    End Function

    ''' <summary>
    ''' The entry passed in is used only for its family, provider and ID; the row actually deleted
    ''' is fetched again by ID.
    ''' </summary>
    Overrides Function Delete(ByVal AttendanceEntry As AttendanceEntry) As Boolean
        UserProviderID = AttendanceEntry.ProviderID
        UserFamilyID = AttendanceEntry.Child.FamilyID

        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", SecurityValidations.ChildLevel, UserFamilyID) Then
            If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", SecurityValidations.ProviderLevel, UserProviderID) Then
                If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
                    ' Find also requires view rights, so a user with delete but not view rights
                    ' gets its exception here.
                    Dim deleteAttendanceEntry As AttendanceEntry = Find(AttendanceEntry.ID)
                    Entities.DeleteObject(deleteAttendanceEntry)
                    ' SaveChanges returns the number of affected objects, which converts to True
                    ' when it is non-zero.
                    Return Entities.SaveChanges
                Else
                    Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to delete this provider.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException("You do not have permission to delete this family.")
        End If
    End Function

    ''' <summary>
    ''' Only the object add right is checked; no family or provider restriction applies to a blank
    ''' entry.
    ''' </summary>
    Overrides Function [New]() As AttendanceEntry
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New AttendanceEntry
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Edit rights are checked here and Find then also requires view rights, so both are needed.
    ''' </summary>
    Overrides Function Edit(ByVal id As Integer) As AttendanceEntry
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Return Find(id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Builds an unsaved entry prefilled with a child and a provider. Both IDs must exist or be
    ''' set: First throws for an unknown child, and providerID.Value throws when it is Nothing.
    ''' </summary>
    Overloads Function [New](childID As Integer?, providerID As Integer?) As AttendanceEntry
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then

            Dim AttendanceEntry As New AttendanceEntry
            AttendanceEntry.Child = (From c In Entities.Children Where c.ID = childID Select c).First
            ' The provider is not loaded: a stub holding only the ID is attached to the
            ' "Providers" set, so the new entry can reference it without another query.
            Dim provider As New Provider With {.ID = providerID.Value}
            Entities.AttachTo("Providers", provider)
            AttendanceEntry.Provider = provider

            Return AttendanceEntry
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Only changes that Entities already tracks are saved; the entry is not attached here, so it
    ''' must come from this repository's context, for example through Edit or Find.
    ''' </summary>
    Overrides Function Update(ByVal AttendanceEntry As AttendanceEntry) As AttendanceEntry
        UserProviderID = AttendanceEntry.ProviderID
        UserFamilyID = AttendanceEntry.Child.FamilyID

        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", SecurityValidations.ChildLevel, UserFamilyID) Then
            If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", SecurityValidations.ProviderLevel, UserProviderID) Then
                If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
                    Entities.SaveChanges()
                    Return AttendanceEntry
                Else
                    Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to edit this provider.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException("You do not have permission to edit this family.")
        End If
    End Function

    ''' <summary>
    ''' Both NewDetail overloads check only the add right and return an unsaved detail that is not
    ''' added to Entities.
    ''' </summary>
    Function NewDetail() As AttendanceEntryDetail
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New AttendanceEntryDetail
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Function NewDetail(attendanceID As Integer) As AttendanceEntryDetail
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Return New AttendanceEntryDetail With {.AttendanceID = attendanceID}
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' An id of 0 (Integer Nothing) returns a fresh unsaved AttendanceEntry rather than a database
    ''' row; an unknown non-zero id returns Nothing.
    ''' </summary>
    Overrides Function Find(ByVal id As Integer) As AttendanceEntry
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            If id = Nothing Then
                Return New AttendanceEntry
            Else
                Return (From s In Entities.AttendanceEntries Where s.ID = id Select s).FirstOrDefault
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Combines object-level rights with the user's data restrictions for the child's family and
    ''' for the provider. Each flag stays True only when every applicable check allows it.
    ''' </summary>
    Function ReturnSecurityRights(ChildID As Integer?, ProviderID As Integer?) As SecurityRight
        Dim objectRights As SecurityRight = SecurityRepository.FindObjectRights(ObjectName)
        Dim child As Child = (From e In Entities.Children Where e.ID = ChildID).FirstOrDefault
        ' A missing child gives family 0, and a 0 family skips the family checks below, as does a
        ' provider of 0.
        UserFamilyID = If(child Is Nothing, 0, child.FamilyID)
        UserProviderID = Utilities.DefaultIfEmpty(ProviderID, 0)

        If Not UserFamilyID = Nothing Then
            Dim canView As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", SecurityValidations.ChildLevel, UserFamilyID)
            Dim canAdd As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", SecurityValidations.ChildLevel, UserFamilyID)
            Dim canEdit As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", SecurityValidations.ChildLevel, UserFamilyID)
            Dim canDelete As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", SecurityValidations.ChildLevel, UserFamilyID)

            ' For example, object rights with CanEdit True and a family check denying "Edit" leave
            ' CanEdit False, while the other three flags keep their own results.
            objectRights.CanView = objectRights.CanView And canView
            objectRights.CanAdd = objectRights.CanAdd And canAdd
            objectRights.CanEdit = objectRights.CanEdit And canEdit
            objectRights.CanDelete = objectRights.CanDelete And canDelete
        End If
        If Not UserProviderID = Nothing Then
            Dim canView As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", SecurityValidations.ProviderLevel, UserProviderID)
            Dim canAdd As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", SecurityValidations.ProviderLevel, UserProviderID)
            Dim canEdit As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", SecurityValidations.ProviderLevel, UserProviderID)
            Dim canDelete As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", SecurityValidations.ProviderLevel, UserProviderID)

            objectRights.CanView = objectRights.CanView And canView
            objectRights.CanAdd = objectRights.CanAdd And canAdd
            objectRights.CanEdit = objectRights.CanEdit And canEdit
            objectRights.CanDelete = objectRights.CanDelete And canDelete
        End If
        Return objectRights
    End Function

    ''' <summary>
    ''' Lists one child's entries in an inclusive date range across all providers, ordered by date.
    ''' Each row carries only classroom-bearing details and the type of any absence covering that
    ''' day.
    ''' </summary>
    Function ReturnDetailSummary(childID As Integer?, startDate As Date?, stopDate As Date?, Optional ClassroomID As Integer = 0) As List(Of AttendanceEntryDisplay)
        Dim query = From att In Entities.AttendanceEntries.Include("Child").Include("Provider").Include("CareTime").Include("PaymentType") _
                      Where att.Child.ID = childID _
                      And att.AttendanceDate <= stopDate And att.AttendanceDate >= startDate Select New With {.AttendanceEntry = att, .AttendanceEntryDetails = att.AttendanceEntryDetails}

        Dim attList = New List(Of AttendanceEntryDisplay)
        For Each a In query
            Dim attendance = a.AttendanceEntry
            ' The absence lookup runs once per entry with details; entries without details always
            ' get absence type 0.
            If a.AttendanceEntryDetails.Count > 0 Then
                ' Details with no classroom are dropped; if nothing remains, the else branch below
                ' treats the day as having no care.
                Dim details = a.AttendanceEntryDetails.Where(Function(e) e.ClassroomID.HasValue).ToList
                Dim absence = (From c In Entities.ChildAbsences Where c.ChildID = attendance.ChildID And c.StartDate <= attendance.AttendanceDate And c.StopDate >= attendance.AttendanceDate).FirstOrDefault
                Dim absenceTypeID As Integer = 0
                If absence IsNot Nothing Then
                    absenceTypeID = absence.AbsenceTypeID
                End If

                If details.Count > 0 Then
                    ' With a classroom given, the list may become empty, but the row is still
                    ' added with its absence type.
                    If ClassroomID > 0 Then
                        details = details.Where(Function(e) e.ClassroomID = ClassroomID).ToList
                    End If
                    attList.Add(New AttendanceEntryDisplay(a.AttendanceEntry, details, absenceTypeID))
                Else
                    ' These resets change the queried entity objects themselves, so the displayed
                    ' day shows no care time and no total hours.
                    a.AttendanceEntry.CareTimeID = 0
                    a.AttendanceEntry.TotalHours = Nothing
                    attList.Add(New AttendanceEntryDisplay(a.AttendanceEntry, New List(Of AttendanceEntryDetail), 0))
                End If
            Else
                attList.Add(New AttendanceEntryDisplay(a.AttendanceEntry, New List(Of AttendanceEntryDetail), 0))
            End If
        Next
        ' The query has no ORDER BY, so sorting happens here in memory.
        Return attList.OrderBy(Function(e) e.Attendance.AttendanceDate).ToList

    End Function
    ''' <summary>
    ''' Lists a provider's entries in an inclusive date range, for one child or, when childID is
    ''' Nothing, for all of that provider's children. Each row has IsEnrolledDay set, its details
    ''' filtered by classroom, and the type of any absence covering that day.
    ''' </summary>
    Function ReturnDetail(childID As Integer?, providerID As Integer?, startDate As Date?, stopDate As Date?, Optional ClassroomID As Integer = 0) As List(Of AttendanceEntryDisplay)
        ' A Nothing ID makes the comparison Nothing, which If treats as False; a childID of 0 or
        ' below is neither specified nor Nothing, so it yields an empty list.
        Dim ChildSpecified As Boolean? = If(childID > 0, True, False)
        Dim ProviderSpecified As Boolean? = If(providerID > 0, True, False)
        Dim datesSpecified As Boolean?
        ' Without a child (bulk entry by provider or classroom), the days of the provider's children.
        If ProviderSpecified And (ChildSpecified Or childID Is Nothing) Then
            datesSpecified = If(startDate Is Nothing, False, If(stopDate Is Nothing, False, True))
        Else
            datesSpecified = False
        End If
        If datesSpecified Then


            ' childID Nothing matches every child of the provider; both date bounds are inclusive.
            Dim query = From att In Entities.AttendanceEntries.Include("Child").Include("Provider").Include("CareTime").Include("PaymentType") _
                          Where (att.Child.ID = childID Or childID Is Nothing) And att.Provider.ID = providerID And att.AttendanceDate <= stopDate And att.AttendanceDate >= startDate Select New With {.AttendanceEntry = att, .AttendanceEntryDetails = att.AttendanceEntryDetails}

            Dim attList = New List(Of AttendanceEntryDisplay)
            For Each a In query
                ' With a classroom chosen, only details that have a classroom are considered, and
                ' days with none are shown as not enrolled with care time and hours cleared.
                If ClassroomID > 0 Then
                    If a.AttendanceEntryDetails.Count > 0 Then
                        Dim details = a.AttendanceEntryDetails.Where(Function(e) e.ClassroomID.HasValue).ToList
                        a.AttendanceEntry.IsEnrolledDay = True

                        Dim absence = (From c In Entities.ChildAbsences Where c.ChildID = a.AttendanceEntry.ChildID And c.StartDate <= a.AttendanceEntry.AttendanceDate And c.StopDate >= a.AttendanceEntry.AttendanceDate).FirstOrDefault
                        Dim absenceTypeID As Integer = 0
                        If absence IsNot Nothing Then
                            absenceTypeID = absence.AbsenceTypeID
                        End If

                        If details.Count > 0 Then
                            ' Keeps only details for the chosen classroom; the list can end up
                            ' empty while IsEnrolledDay stays True.
                            details = details.Where(Function(e) e.ClassroomID = ClassroomID).ToList
                            attList.Add(New AttendanceEntryDisplay(a.AttendanceEntry, details, absenceTypeID))
                        Else
                            a.AttendanceEntry.CareTimeID = 0
                            a.AttendanceEntry.TotalHours = Nothing
                            a.AttendanceEntry.IsEnrolledDay = False

                            attList.Add(New AttendanceEntryDisplay(a.AttendanceEntry, New List(Of AttendanceEntryDetail), 0))
                        End If
                    Else
                        ' A day with no details at all is listed as not enrolled and gets absence
                        ' type 0 without an absence lookup.
                        a.AttendanceEntry.IsEnrolledDay = False
                        attList.Add(New AttendanceEntryDisplay(a.AttendanceEntry, New List(Of AttendanceEntryDetail), 0))

                    End If
                Else
                    Dim details As List(Of AttendanceEntryDetail)
                    If a.AttendanceEntryDetails.Count > 0 Then
                        ' With ClassroomID 0 the second test is always true, so every detail is
                        ' kept, including those with no classroom.
                        details = a.AttendanceEntryDetails.Where(Function(e) e.ClassroomID = ClassroomID Or ClassroomID = 0).ToList
                        a.AttendanceEntry.IsEnrolledDay = True
                    Else
                        a.AttendanceEntry.IsEnrolledDay = False
                        details = New List(Of AttendanceEntryDetail)
                    End If
                    Dim absence = (From c In Entities.ChildAbsences Where c.ChildID = a.AttendanceEntry.ChildID And c.StartDate <= a.AttendanceEntry.AttendanceDate And c.StopDate >= a.AttendanceEntry.AttendanceDate).FirstOrDefault
                    Dim absenceTypeID As Integer = 0
                    If absence IsNot Nothing Then
                        absenceTypeID = absence.AbsenceTypeID
                    End If

                    attList.Add(New AttendanceEntryDisplay(a.AttendanceEntry, details, absenceTypeID))
                End If

            Next
            Return attList.OrderBy(Function(e) e.Attendance.AttendanceDate).ToList
        Else

            ' Without a provider, or without both dates, no query runs.
            Return New List(Of AttendanceEntryDisplay)
        End If
    End Function

    ''' <summary>
    ''' Single-day version of ReturnDetail, returning rows in query order without sorting. Unlike
    ''' ReturnDetail, when a classroom is chosen, entries with no detail for that classroom are left
    ''' out entirely instead of listed as not enrolled.
    ''' </summary>
    Function ReturnDetail_Daily(ChildID As Integer?, ProviderID As Integer?, ClassroomID As Integer?, AttendanceDate As Date?) As List(Of AttendanceEntryDisplay)
        ' Nothing becomes 0, so later comparisons mean "all classrooms" rather than propagating
        ' Nothing.
        ClassroomID = If(Not ClassroomID.HasValue, 0, ClassroomID)
        Dim ProviderSpecified As Boolean? = If(ProviderID > 0, True, False)
        Dim datesSpecified As Boolean?

        ' Rows are returned only when the provider is positive and a date is given; the child is
        ' optional.
        datesSpecified = If(ProviderSpecified, If(AttendanceDate Is Nothing, False, True), False)
        If datesSpecified Then
            ' The classroom filter is applied inside the projection, so the details counted below
            ' already match the classroom (or all of them when it is 0).
            Dim query = From att In Entities.AttendanceEntries.Include("Child").Include("Provider").Include("CareTime").Include("PaymentType") _
                        Where (att.Child.ID = ChildID Or ChildID Is Nothing) _
                             And att.Provider.ID = ProviderID And att.AttendanceDate = AttendanceDate _
                         Select New With {.ChildFirstName = att.Child.FirstName, .ChildLastName = att.Child.LastName, .AttendanceEntry = att, .AttendanceEntryDetails = att.AttendanceEntryDetails.Where(Function(e) e.ClassroomID = ClassroomID Or ClassroomID = 0)}

            Dim attList = New List(Of AttendanceEntryDisplay)
            For Each check In query


                ' Child names from the projection are copied onto the entity so the display row
                ' can show them.
                Dim att As AttendanceEntry = check.AttendanceEntry
                att.ChildFirstName = check.ChildFirstName
                att.ChildLastName = check.ChildLastName
                Dim details As List(Of AttendanceEntryDetail)

                ' The filter here repeats the one already applied in the query, so it keeps the
                ' same details.
                If ClassroomID > 0 Then
                    If check.AttendanceEntryDetails.Count > 0 Then
                        details = check.AttendanceEntryDetails.Where(Function(e) e.ClassroomID = ClassroomID Or ClassroomID = 0).ToList
                        att.IsEnrolledDay = True
                        Dim absence = (From c In Entities.ChildAbsences Where c.ChildID = att.ChildID And c.StartDate <= att.AttendanceDate And c.StopDate >= att.AttendanceDate).FirstOrDefault
                        Dim absenceTypeID As Integer = 0
                        If absence IsNot Nothing Then
                            absenceTypeID = absence.AbsenceTypeID
                        End If
                        attList.Add(New AttendanceEntryDisplay(att, details, absenceTypeID))
                    End If
                Else
                    ' With no classroom chosen, every entry is listed, and those without details
                    ' are marked not enrolled.
                    If check.AttendanceEntryDetails.Count > 0 Then
                        details = check.AttendanceEntryDetails.Where(Function(e) e.ClassroomID = ClassroomID Or ClassroomID = 0).ToList
                        att.IsEnrolledDay = True
                    Else
                        att.IsEnrolledDay = False
                        details = New List(Of AttendanceEntryDetail)
                    End If
                    Dim absence = (From c In Entities.ChildAbsences Where c.ChildID = att.ChildID And c.StartDate <= att.AttendanceDate And c.StopDate >= att.AttendanceDate).FirstOrDefault
                    Dim absenceTypeID As Integer = 0
                    If absence IsNot Nothing Then
                        absenceTypeID = absence.AbsenceTypeID
                    End If
                    attList.Add(New AttendanceEntryDisplay(att, details, absenceTypeID))
                End If
            Next
            Return attList
        Else

            Return New List(Of AttendanceEntryDisplay)
        End If
    End Function

    ''' <summary>
    ''' Returns "First Last" for a positive ID, and an empty string for Nothing, non-positive or
    ''' unknown IDs.
    ''' </summary>
    Function ChildName(childID As Integer?) As String
        If childID > 0 Then
            Return If((From c In Entities.Children Where c.ID = childID Select c.FirstName & " " & c.LastName).FirstOrDefault, "")
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Same rules as ChildName, returning the provider's Name.
    ''' </summary>
    Function ProviderName(providerID As Integer?) As String
        If providerID > 0 Then
            Return If((From c In Entities.Providers Where c.ID = providerID Select c.Name).FirstOrDefault, "")
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Lists providers that have a schedule for the child overlapping the date range, or an empty
    ''' list unless a positive child and both dates are given.
    ''' </summary>
    Function Providers(childID As Integer?, startDate As Date?, stopDate As Date?) As List(Of Provider)
        Dim provList As New List(Of Provider)
        Dim ChildSpecified As Boolean? = If(childID > 0, True, False)
        Dim datesSpecified As Boolean? = If(startDate Is Nothing, False, If(stopDate Is Nothing, False, True))

        If ChildSpecified And datesSpecified Then
            ' A schedule overlaps when it starts by stopDate and ends on or after startDate; a
            ' missing start or stop date counts as open-ended. Distinct collapses several
            ' schedules with one provider, then names are sorted.
            Dim prov = (From p In Entities.Providers Join s In Entities.Schedules On p.ID Equals s.Provider.ID
             Where s.Child.ID = childID And (s.StartDate <= stopDate Or s.StartDate Is Nothing) And (s.StopDate >= startDate Or s.StopDate Is Nothing) Select p.ID, p.Name).Distinct.OrderBy(Function(n) n.Name).ToList
            For Each newProv In prov
                ' New unattached Provider objects holding only ID and Name are returned, not
                ' tracked entities.
                provList.Add(New Provider With {.ID = newProv.ID, .Name = newProv.Name})
            Next
        End If
        Return provList
    End Function

    Function PaymentTypes() As List(Of PaymentType)
        Return (From pt In Entities.PaymentTypes Select pt).ToList

    End Function

    Function CareTimes() As List(Of CareTime)
        Return (From ct In Entities.CareTimes Select ct).OrderBy(Function(c) c.Code).ToList
    End Function

    ''' <summary>
    ''' Finds the care-time band whose half-open range [HoursStart, HoursStop) holds Hours. With
    ''' bands 0–5 and 5–10, Hours 5 picks the second band; no match returns 0.
    ''' </summary>
    Function ResetCareTimeID(Hours As Decimal) As Integer
        Return (From ct In Entities.CareTimes Where ct.HoursStart <= Hours And ct.HoursStop > Hours Select ct.ID).FirstOrDefault
    End Function

    ''' <summary>
    ''' Inactive absence types are excluded, sorted by name.
    ''' </summary>
    Function AbsenceTypes() As List(Of AbsenceType)
        Return (From ab In Entities.AbsenceTypes Where ab.Inactive = False Select ab Order By ab.Name).ToList
    End Function

    Function Programs() As List(Of Program)
        Return (From p In Entities.Programs Select p Order By p.Name).ToList
    End Function

    ''' <summary>
    ''' A Nothing provider gives an empty list without a query.
    ''' </summary>
    Function Classrooms(providerID As Integer?) As List(Of Classroom)
        If providerID Is Nothing Then
            Return New List(Of Classroom)
        Else
            Return (From c In Entities.Classrooms Where c.Provider.ID = providerID Select c Order By c.Name).ToList
        End If
    End Function

    ''' <summary>
    ''' Runs the range default-attendance procedure after the division check for "Schedule"; True
    ''' means the procedure returned 0.
    ''' </summary>
    Function Calculate(childID As Integer?, providerID As Integer?, startDate As Date?, stopDate As Date?) As Boolean
        Dim procedureParameters(4) As SqlClient.SqlParameter
        procedureParameters(0) = New SqlClient.SqlParameter("@criChildID", childID)
        procedureParameters(1) = New SqlClient.SqlParameter("@criProviderID", providerID)
        procedureParameters(2) = New SqlClient.SqlParameter("@criStartDate", startDate)
        procedureParameters(3) = New SqlClient.SqlParameter("@criStopDate", stopDate)
        procedureParameters(4) = New SqlClient.SqlParameter("@criUserID", UserID)

        ' A division failure throws rather than returning False, so False only comes from the
        ' procedure's result.
        If ValidateDivision(childID, providerID, startDate, stopDate, 0, "Schedule") Then
            Dim databaseMethods As New DatabaseUtilities(Entities.Connection)
            Return databaseMethods.ExecuteProcedure("sfrmAttendanceEntry_DefaultAttendance", procedureParameters) = 0

        Else
            Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
        End If
    End Function

    ''' <summary>
    ''' Same flow as Calculate but for a classroom instead of a child; the division check gets
    ''' Nothing as the child.
    ''' </summary>
    Function CalculateBulk(ClassroomID As Integer?, ProviderID As Integer?, StartDate As Date?, StopDate As Date?) As Boolean
        Dim procedureParameters(4) As SqlClient.SqlParameter
        procedureParameters(0) = New SqlClient.SqlParameter("@criClassroomID", ClassroomID)
        procedureParameters(1) = New SqlClient.SqlParameter("@criProviderID", ProviderID)
        procedureParameters(2) = New SqlClient.SqlParameter("@criStartDate", StartDate)
        procedureParameters(3) = New SqlClient.SqlParameter("@criStopDate", StopDate)
        procedureParameters(4) = New SqlClient.SqlParameter("@criUserID", UserID)

        If ValidateDivision(Nothing, ProviderID, StartDate, StopDate, ClassroomID, "Schedule") Then
            Dim databaseMethods As New DatabaseUtilities(Entities.Connection)
            Return databaseMethods.ExecuteProcedure("sfrmAttendanceEntryBulk_DefaultAttendance", procedureParameters) = 0
        Else
            Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
        End If
    End Function

    ''' <summary>
    ''' Single-day form of Calculate: the same date is passed as start and stop to the division
    ''' check.
    ''' </summary>
    Function CalculateDaily(childID As Integer?, providerID As Integer?, classroomID As Integer?, attendanceDate As Date?) As Boolean
        Dim procedureParameters(4) As SqlClient.SqlParameter
        ' The child goes through DefaultIfEmpty with 0 before reaching the procedure.
        procedureParameters(0) = New SqlClient.SqlParameter("@criChildID", Global.CAREData.Utilities.DefaultIfEmpty(childID, 0))
        procedureParameters(1) = New SqlClient.SqlParameter("@criProviderID", providerID)
        ' A classroom of 0 is sent as DBNull.
        procedureParameters(2) = New SqlClient.SqlParameter("@criClassroomID", If(classroomID = 0, DBNull.Value, classroomID))
        procedureParameters(3) = New SqlClient.SqlParameter("@criAttendanceDate", attendanceDate)
        procedureParameters(4) = New SqlClient.SqlParameter("@criUserID", UserID)

        If ValidateDivision(childID, providerID, attendanceDate, attendanceDate, classroomID, "Schedule") Then
            Dim databaseMethods As New DatabaseUtilities(Entities.Connection)
            Return databaseMethods.ExecuteProcedure("sfrmAttendanceEntryDaily_DefaultAttendance", procedureParameters) = 0
        Else
            Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
        End If
    End Function

    ''' <summary>
    ''' No rights or division checks run before clearing, and no user ID is passed. Unlike the
    ''' Calculate methods, True here means a non-zero procedure result.
    ''' </summary>
    Function Clear(childID As Integer?, providerID As Integer?, startDate As Date?, stopDate As Date?) As Boolean
        Dim procedureParameters(3) As SqlClient.SqlParameter
        procedureParameters(0) = New SqlClient.SqlParameter("@criChildID", childID)
        procedureParameters(1) = New SqlClient.SqlParameter("@criProviderID", providerID)
        procedureParameters(2) = New SqlClient.SqlParameter("@criStartDate", startDate)
        procedureParameters(3) = New SqlClient.SqlParameter("@criStopDate", stopDate)
        Dim databaseMethods As New DatabaseUtilities(Entities.Connection)
        Return databaseMethods.ExecuteProcedure("sfrmAttendanceEntry_ClearAttendance", procedureParameters) <> 0
    End Function

    ''' <summary>
    ''' Bulk counterpart of Clear, keyed by classroom and provider, with the same unchecked call and
    ''' non-zero success rule.
    ''' </summary>
    Function ClearBulk(ProviderID As Integer?, ClassroomID As Integer?, StartDate As Date?, StopDate As Date?) As Boolean
        Dim procedureParameters(3) As SqlClient.SqlParameter
        procedureParameters(0) = New SqlClient.SqlParameter("@criClassroomID", ClassroomID)
        procedureParameters(1) = New SqlClient.SqlParameter("@criProviderID", ProviderID)
        procedureParameters(2) = New SqlClient.SqlParameter("@criStartDate", StartDate)
        procedureParameters(3) = New SqlClient.SqlParameter("@criStopDate", StopDate)

        Dim databaseMethods As New DatabaseUtilities(Entities.Connection)
        Return databaseMethods.ExecuteProcedure("sfrmAttendanceEntry_ClearBulkAttendance", procedureParameters) <> 0
    End Function

    ''' <summary>
    ''' Daily counterpart of Clear; unlike CalculateDaily, the child and classroom are passed
    ''' without conversion to 0 or DBNull.
    ''' </summary>
    Function ClearDaily(ChildID As Integer?, ProviderID As Integer?, ClassroomID As Integer?, AttendanceDate As Date?) As Boolean
        Dim procedureParameters(3) As SqlClient.SqlParameter
        procedureParameters(0) = New SqlClient.SqlParameter("@criChildID", ChildID)
        procedureParameters(1) = New SqlClient.SqlParameter("@criProviderID", ProviderID)
        procedureParameters(2) = New SqlClient.SqlParameter("@criClassroomID", ClassroomID)
        procedureParameters(3) = New SqlClient.SqlParameter("@criAttendanceDate", AttendanceDate)
        Dim databaseMethods As New DatabaseUtilities(Entities.Connection)
        Return databaseMethods.ExecuteProcedure("sfrmAttendanceEntryDaily_ClearAttendance", procedureParameters) <> 0
    End Function

    ''' <summary>
    ''' Asks the history procedure whether attendance already exists for the child, provider and
    ''' range; its result is returned as a Boolean.
    ''' </summary>
    Function CheckDuplicateAttendance(childID As Integer, providerID As Integer, startDate As Date, stopDate As Date, Optional classroomID As Integer = 0) As Boolean
        Dim procedureParameters As New List(Of SqlClient.SqlParameter)
        procedureParameters.Add(New SqlClient.SqlParameter("@criChildID", childID))
        ' 0 (Integer Nothing) for the classroom is sent as DBNull.
        procedureParameters.Add(New SqlClient.SqlParameter("@criClassroomID", If(classroomID = Nothing, DBNull.Value, classroomID)))
        procedureParameters.Add(New SqlClient.SqlParameter("@criProviderID", providerID))
        procedureParameters.Add(New SqlClient.SqlParameter("@criStartDate", startDate))
        procedureParameters.Add(New SqlClient.SqlParameter("@criStopDate", stopDate))
        Dim databaseMethods As New DatabaseUtilities(CAREDataRepository.Entities.Connection)
        Return databaseMethods.ExecuteProcedure("sfrmAttendanceEntry_History", True, procedureParameters.ToArray)
    End Function
    ''' <summary>
    ''' Daily history check; a 0 child or classroom is sent as DBNull.
    ''' </summary>
    Function CheckDuplicateAttendanceDaily(childID As Integer, providerID As Integer, classroomID As Integer, startDate As Date, stopDate As Date) As Boolean
        Dim procedureParameters As New List(Of SqlClient.SqlParameter)
        procedureParameters.Add(New SqlClient.SqlParameter("@criChildID", If(childID = Nothing, DBNull.Value, childID)))
        procedureParameters.Add(New SqlClient.SqlParameter("@criProviderID", providerID))
        procedureParameters.Add(New SqlClient.SqlParameter("@criClassroomID", If(classroomID = Nothing, DBNull.Value, classroomID)))
        procedureParameters.Add(New SqlClient.SqlParameter("@criStartDate", startDate))
        procedureParameters.Add(New SqlClient.SqlParameter("@criStopDate", stopDate))
        Dim databaseMethods As New DatabaseUtilities(CAREDataRepository.Entities.Connection)
        Return databaseMethods.ExecuteProcedure("sfrmAttendanceEntryDaily_History", True, procedureParameters.ToArray)
    End Function
    ''' <summary>
    ''' Bulk history check; unlike the other two, it passes the classroom as is, adds
    ''' AttendanceEntered and the user ID, and returns the procedure's result as an Integer.
    ''' </summary>
    Function CheckDuplicateBulkAttendance(providerID As Integer, classroomID As Integer, startDate As Date, stopDate As Date, AttendanceEntered As Integer) As Integer
        Dim procedureParameters As New List(Of SqlClient.SqlParameter)
        procedureParameters.Add(New SqlClient.SqlParameter("@criProviderID", providerID))
        procedureParameters.Add(New SqlClient.SqlParameter("@criClassroomID", classroomID))
        procedureParameters.Add(New SqlClient.SqlParameter("@criStartDate", startDate))
        procedureParameters.Add(New SqlClient.SqlParameter("@criStopDate", stopDate))
        procedureParameters.Add(New SqlClient.SqlParameter("@criAttendanceEntered", AttendanceEntered))
        procedureParameters.Add(New SqlClient.SqlParameter("@criUserID", UserID))
        Dim databaseMethods As New DatabaseUtilities(CAREDataRepository.Entities.Connection)
        Return databaseMethods.ExecuteProcedure("sfrmAttendanceEntryBulk_History", True, procedureParameters.ToArray)
    End Function
    ''' <summary>
    ''' Counts the provider's entries in the inclusive date range; ToList loads the rows before
    ''' counting them in memory.
    ''' </summary>
    Function CheckBlankAttendance(providerID As Integer, startDate As Date, stopDate As Date) As Integer
        Return (From e In Entities.AttendanceEntries Where e.Provider.ID = providerID And e.AttendanceDate <= stopDate And e.AttendanceDate >= startDate).ToList.Count
    End Function
    ''' <summary>
    ''' Runs the same procedure as CalculateDaily, but without the division check or user ID, and it
    ''' reports True on a non-zero result.
    ''' </summary>
    Function DefaultAttednace_Daily(ChildID As Integer?, ProviderID As Integer?, ClassroomID As Integer?, AttendanceDate As Date?) As Boolean
        Dim procedureParameters As New List(Of SqlClient.SqlParameter)
        procedureParameters.Add(New SqlClient.SqlParameter("@criChildID", ChildID))
        procedureParameters.Add(New SqlClient.SqlParameter("@criProviderID", ProviderID))
        procedureParameters.Add(New SqlClient.SqlParameter("@criClassroomID", If(ClassroomID = 0, DBNull.Value, ClassroomID)))
        procedureParameters.Add(New SqlClient.SqlParameter("@criAttendanceDate", AttendanceDate))
        Dim databaseMethods As New DatabaseUtilities(CAREDataRepository.Entities.Connection)
        Return databaseMethods.ExecuteProcedure("sfrmAttendanceEntryDaily_DefaultAttendance", True, procedureParameters.ToArray) <> 0
    End Function

    ''' <summary>
    ''' Submits one day's attendance. Checks run family restriction, provider restriction, lock
    ''' state, division ("Attendance"), then the procedure. True means it returned 0.
    ''' </summary>
    Function Submit_Daily(ChildID As Integer?, ProviderID As Integer?, ClassroomID As Integer?, AttendanceDate As Date?) As Boolean
        Dim thisChild As Child = (From e In Entities.Children Where e.ID = ChildID).FirstOrDefault
        ' An unknown child gives family 0, which is passed to the family check.
        UserFamilyID = If(thisChild Is Nothing, 0, thisChild.FamilyID)

        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", SecurityValidations.ChildLevel, If(thisChild Is Nothing, 0, UserFamilyID)) Then
            If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", SecurityValidations.ProviderLevel, ProviderID) Then
                ' ValidateLockFamily returns -1 or 0, and 0 is treated as locked, so submission
                ' continues only on -1.
                If Not ValidateLockFamily(ChildID, ProviderID, AttendanceDate, AttendanceDate, ClassroomID) = 0 Then

                    Dim procedureParameters As New List(Of SqlClient.SqlParameter)
                    procedureParameters.Add(New SqlClient.SqlParameter("@criChildID", Global.CAREData.Utilities.DefaultIfEmpty(ChildID, 0)))
                    procedureParameters.Add(New SqlClient.SqlParameter("@criProviderID", ProviderID))
                    procedureParameters.Add(New SqlClient.SqlParameter("@criClassroomID", If(ClassroomID = 0, DBNull.Value, ClassroomID)))
                    procedureParameters.Add(New SqlClient.SqlParameter("@criAttendanceDate", AttendanceDate))
                    procedureParameters.Add(New SqlClient.SqlParameter("@criUserID", UserID))

                    ' The parameters are built before the division check, but they are used only
                    ' if it passes.
                    If ValidateDivision(ChildID, ProviderID, AttendanceDate, AttendanceDate, ClassroomID, "Attendance") Then
                        Dim databaseMethods As New DatabaseUtilities(Entities.Connection)
                        Return databaseMethods.ExecuteProcedure("sfrmAttendanceEntryDaily_SubmitAttendance", procedureParameters.ToArray) = 0
                    Else
                        Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
                    End If
                Else
                    Throw New ModelValidation.ModelValidationException("This family's information has been locked. If you need to submit this information, please contact a system administrator to unlock the family's record.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to submit data for this provider.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException("You do not have permission to submit data for this family.")
        End If

    End Function

    ''' <summary>
    ''' Range form of Submit_Daily with the same check order. classroomID is used only by the lock
    ''' and division checks and is not sent to the submit procedure.
    ''' </summary>
    Function Submit(childID As Integer, providerID As Integer, startDate As Date, stopDate As Date, Optional classroomID As Integer = 0) As Boolean
        Dim thisChild = (From e In Entities.Children Where e.ID = childID).FirstOrDefault
        UserFamilyID = If(thisChild Is Nothing, 0, thisChild.FamilyID)

        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", SecurityValidations.ChildLevel, If(thisChild Is Nothing, 0, UserFamilyID)) Then
            If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", SecurityValidations.ProviderLevel, Utilities.DefaultIfEmpty(providerID, 0)) Then
                If Not (ValidateLockFamily(childID, providerID, startDate, stopDate, classroomID)) = 0 Then
                    Dim procedureParameters As New List(Of SqlClient.SqlParameter)
                    procedureParameters.Add(New SqlClient.SqlParameter("@criChildID", childID))
                    procedureParameters.Add(New SqlClient.SqlParameter("@criProviderID", providerID))
                    procedureParameters.Add(New SqlClient.SqlParameter("@criStartDate", startDate))
                    procedureParameters.Add(New SqlClient.SqlParameter("@criStopDate", stopDate))
                    procedureParameters.Add(New SqlClient.SqlParameter("@criUserID", UserID))
                    If ValidateDivision(childID, providerID, startDate, stopDate, classroomID, "Attendance") Then
                        Dim databaseMethods As New DatabaseUtilities(Entities.Connection)
                        Return databaseMethods.ExecuteProcedure("sfrmAttendanceEntry_SubmitAttendance", procedureParameters.ToArray) = 0
                    Else
                        Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
                    End If
                Else
                    Throw New ModelValidation.ModelValidationException("This family's information has been locked. If you need to submit this information, please contact a system administrator to unlock the family's record.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to submit data for this provider.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException("You do not have permission to submit data for this family.")
        End If

    End Function

    ''' <summary>
    ''' Submits a provider's classroom over a range. No family check applies because no child is
    ''' given; the lock check receives Nothing, which becomes 0 and then DBNull.
    ''' </summary>
    Function SubmitBulk(ClassroomID As Integer?, providerID As Integer, startDate As Date, stopDate As Date) As Boolean
        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", SecurityValidations.ProviderLevel, providerID) Then
            If Not ValidateLockFamily(Nothing, providerID, startDate, stopDate, ClassroomID) = 0 Then
                Dim procedureParameters As New List(Of SqlClient.SqlParameter)
                procedureParameters.Add(New SqlClient.SqlParameter("@criProviderID", providerID))
                procedureParameters.Add(New SqlClient.SqlParameter("@criClassroomID", ClassroomID))
                procedureParameters.Add(New SqlClient.SqlParameter("@criStartDate", startDate))
                procedureParameters.Add(New SqlClient.SqlParameter("@criStopDate", stopDate))
                procedureParameters.Add(New SqlClient.SqlParameter("@criUserID", UserID))

                If ValidateDivision(Nothing, providerID, startDate, stopDate, ClassroomID, "Attendance") Then
                    Dim databaseMethods As New DatabaseUtilities(Entities.Connection)
                    Return databaseMethods.ExecuteProcedure("sfrmAttendanceEntry_SubmitBulkAttendance", procedureParameters.ToArray) = 0
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("This family's information has been locked. If you need to submit this information, please contact a system administrator to unlock the family's record.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for this provider.")
        End If
    End Function


    ''' <summary>
    ''' Loads one entry with its related rows and all its details. First throws when attendanceID is
    ''' unknown. The AbsenceTypeID on the returned display is left unset.
    ''' </summary>
    Function ReturnDay(attendanceID As Integer) As AttendanceEntryDisplay
        Dim query = From att In Entities.AttendanceEntries.Include("Child").Include("Provider").Include("CareTime").Include("PaymentType") _
                        Where att.ID = attendanceID Select New With {.AttendanceEntry = att, .AttendanceEntryDetails = att.AttendanceEntryDetails}
        ' Running the query here loads the entry and its details together.
        Dim data = query.First

        Dim details As List(Of AttendanceEntryDetail)
        If data.AttendanceEntryDetails.Count > 0 Then
            details = data.AttendanceEntryDetails.ToList
        Else
            details = New List(Of AttendanceEntryDetail)
        End If

        Dim item As New AttendanceEntryDisplay
        item.Attendance = data.AttendanceEntry
        item.AttendanceDetailList = details

        Return item
    End Function

    ''' <summary>
    ''' Applies the edits, saves, then reloads the day so the caller sees stored values, including
    ''' IDs given to new details.
    ''' </summary>
    Function SaveDay(attendanceDisplay As AttendanceEntryDisplay) As AttendanceEntryDisplay
        UpdateDay(attendanceDisplay)
        SaveChanges()
        Return ReturnDay(attendanceDisplay.Attendance.ID)
    End Function
    ''' <summary>
    ''' All days are updated before a single SaveChanges, so every change is written in that one
    ''' call; the method always returns True when nothing throws.
    ''' </summary>
    Function Save(attendanceList As List(Of AttendanceEntryDisplay)) As Boolean
        For Each attendance In attendanceList
            UpdateDay(attendance)
        Next
        SaveChanges()
        Return True
    End Function

    ''' <summary>
    ''' Copies one edited display row onto the stored entry and its details. Details missing from
    ''' the incoming list are deleted, matching IDs are updated, and incoming details with negative
    ''' IDs are added. Nothing is saved here.
    ''' </summary>
    Private Function UpdateDay(attendanceDisplay As AttendanceEntryDisplay) As Boolean
        Dim attendanceDB = ReturnDay(attendanceDisplay.Attendance.ID)
        Dim attendance = attendanceDB.Attendance
        Dim attendanceDetailList = attendanceDB.AttendanceDetailList
        Dim attendanceDisplayNew = attendanceDisplay.Attendance
        Dim attendanceDetailListData = attendanceDisplay.AttendanceDetailList
        ' The absence runs through its own procedure at once, before and apart from the
        ' SaveChanges that later writes the entry.
        SaveAbsence(attendance.ChildID, attendance.AttendanceDate, attendanceDisplay.AbsenceTypeID)

        attendance.TotalHours = attendanceDisplayNew.TotalHours
        attendance.Breakfast = attendanceDisplayNew.Breakfast
        attendance.Lunch = attendanceDisplayNew.Lunch
        attendance.Snack = attendanceDisplayNew.Snack
        attendance.Dinner = attendanceDisplayNew.Dinner
        ' A CareTimeID of 0 clears the care time; a non-zero ID that does not exist makes First
        ' throw.
        If attendanceDisplayNew.CareTimeID <> Nothing Then
            attendance.CareTime = (From p In Entities.CareTimes Where p.ID = attendanceDisplayNew.CareTimeID).First
        Else
            attendance.CareTime = Nothing
        End If

        ' Incoming details are matched to stored ones by ID. For example, stored IDs 3 and 4 with
        ' incoming 4 and -1 delete 3, update 4 and add -1 below.
        For Each detail In attendanceDetailList
            Dim detailID = detail.ID
            Dim d = (From l In attendanceDetailListData Where l.ID = detailID).FirstOrDefault
            ' A program or classroom ID that no longer exists clears the reference instead of
            ' failing.
            If d Is Nothing Then
                Entities.DeleteObject(detail)
            Else
                detail.TimeIn = d.TimeIn
                detail.TimeOut = d.TimeOut
                detail.Hours = d.Hours
                If d.ProgramID.HasValue Then
                    Dim p = (From e In Entities.Programs Where e.ID = d.ProgramID).FirstOrDefault
                    If p IsNot Nothing Then
                        detail.Program = p
                        detail.ProgramID = p.ID
                    Else
                        detail.Program = Nothing
                    End If
                Else
                    detail.Program = Nothing
                End If

                If d.ClassroomID.HasValue Then
                    Dim c = (From e In Entities.Classrooms Where e.ID = d.ClassroomID).FirstOrDefault
                    If c IsNot Nothing Then
                        detail.Classroom = c
                        detail.ClassroomID = c.ID
                    Else
                        detail.Classroom = Nothing
                    End If
                Else
                    detail.Classroom = Nothing
                End If
            End If
        Next

        ' Incoming details with a zero or positive ID that are not among the stored ones are
        ' ignored.
        For Each detail In attendanceDetailListData
            If detail.ID < 0 Then
                detail.AttendanceEntry = attendance
                Entities.AddToAttendanceEntryDetails(detail)
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' Decides whether attendance may be entered on an absence day. A type of 0 or below returns
    ''' True. Otherwise the result is the provider's AbsenceCharge flag And one of four system
    ''' options.
    ''' </summary>
    Function AbsenceEnableAttendance(absenceTypeID As Short, providerID As Integer) As Boolean
        Dim provider = (From p In Entities.Providers.Include("ProviderType") Where p.ID = providerID).FirstOrDefault
        If provider IsNot Nothing Then
            ' When the provider or absence type is not found, no Return is reached, so the
            ' function yields Boolean's default, False.
            If absenceTypeID > 0 Then
                Dim absence = (From a In Entities.AbsenceTypes Where a.ID = absenceTypeID).FirstOrDefault
                If absence IsNot Nothing Then
                    ' The provider type's Exempt flag and the absence's Excused flag choose the
                    ' option. For example, an exempt provider with an unexcused absence reads
                    ' AttendancePayUnexcusedAbsencesExempt.
                    Dim exemptProvider As Boolean = provider.ProviderType.Exempt
                    Dim payableAbsence = provider.AbsenceCharge
                    If exemptProvider Then
                        If absence.Excused Then
                            Return payableAbsence And CBool(CAREDataRepository.GetSystemOption("AttendancePayExcusedAbsencesExempt"))
                        Else
                            Return payableAbsence And CBool(CAREDataRepository.GetSystemOption("AttendancePayUnexcusedAbsencesExempt"))
                        End If
                    Else
                        If absence.Excused Then
                            Return payableAbsence And CBool(CAREDataRepository.GetSystemOption("AttendancePayExcusedAbsencesLicensed"))
                        Else
                            Return payableAbsence And CBool(CAREDataRepository.GetSystemOption("AttendancePayUnexcusedAbsencesLicensed"))
                        End If
                    End If
                End If
            Else
                Return True
            End If
        End If
    End Function
    ''' <summary>
    ''' Records or changes the child's absence for one day through a procedure; UpdateDay ignores
    ''' its result.
    ''' </summary>
    Private Function SaveAbsence(childID As Integer, absenceDate As Date, absenceTypeID As Short) As Boolean
        Dim procedureParameters(2) As SqlClient.SqlParameter
        procedureParameters(0) = New SqlClient.SqlParameter("@criChildID", childID)
        procedureParameters(1) = New SqlClient.SqlParameter("@criAbsenceDate", absenceDate)
        procedureParameters(2) = New SqlClient.SqlParameter("@criAbsenceTypeID", absenceTypeID)
        Dim databaseMethods As New DatabaseUtilities(Entities.Connection)
        Return databaseMethods.ExecuteProcedure("sfrmAttendanceEntry_Absence", procedureParameters) <> 0
    End Function

    ''' <summary>
    ''' Returns -1 when the lock procedure's result is true and 0 otherwise. Callers treat 0 as
    ''' locked and stop with the locked-family message.
    ''' </summary>
    Function ValidateLockFamily(ChildID As Integer, providerID As Integer, startDate As Date, stopDate As Date, classroomID As Integer) As Integer
        Dim procedureParameters As New List(Of SqlClient.SqlParameter)
        ' A 0 child or classroom (including Nothing passed by SubmitBulk) is sent as DBNull.
        procedureParameters.Add(New SqlClient.SqlParameter("@criChildID", If(ChildID = Nothing, DBNull.Value, ChildID)))
        procedureParameters.Add(New SqlClient.SqlParameter("@criClassroomID", If(classroomID = Nothing, DBNull.Value, classroomID)))
        procedureParameters.Add(New SqlClient.SqlParameter("@criProviderID", providerID))
        procedureParameters.Add(New SqlClient.SqlParameter("@criStartDate", startDate))
        procedureParameters.Add(New SqlClient.SqlParameter("@criStopDate", stopDate))

        Dim databaseMethods As New DatabaseUtilities(CAREDataRepository.Entities.Connection)
        ' This uses the connection of the CAREDataRepository built in the constructor.
        Return If(databaseMethods.ExecuteProcedure("sfrmAttendanceEntry_ValidateLockFamily", True, procedureParameters.ToArray), -1, 0)
    End Function

    ''' <summary>
    ''' scheduleOrAttendance is "Schedule" from the Calculate methods and "Attendance" from the
    ''' Submit methods; Nothing IDs are sent through DefaultIfEmpty with 0.
    ''' </summary>
    Function ValidateDivision(childID As Integer?, providerID As Integer?, startDate As Date, stopDate As Date, classroomID As Integer?, scheduleOrAttendance As String) As Boolean
        Dim procedureParameters As New List(Of SqlClient.SqlParameter)
        procedureParameters.Add(New SqlClient.SqlParameter("@criScheduleOrAttendance", scheduleOrAttendance))
        procedureParameters.Add(New SqlClient.SqlParameter("@criChildID", Global.CAREData.Utilities.DefaultIfEmpty(childID, 0)))
        procedureParameters.Add(New SqlClient.SqlParameter("@criProviderID", Global.CAREData.Utilities.DefaultIfEmpty(providerID, 0)))
        procedureParameters.Add(New SqlClient.SqlParameter("@criClassroomID", Global.CAREData.Utilities.DefaultIfEmpty(classroomID, 0)))
        procedureParameters.Add(New SqlClient.SqlParameter("@criStartDate", startDate))
        procedureParameters.Add(New SqlClient.SqlParameter("@criStopDate", stopDate))
        procedureParameters.Add(New SqlClient.SqlParameter("@criUserID", UserID))

        Dim databaseMethods As New DatabaseUtilities(Entities.Connection)
        ' Only a procedure result of exactly 1 passes the check.
        If databaseMethods.ExecuteProcedure("sfrmAttendanceEntry_ValidateDivision", True, procedureParameters.ToArray) = 1 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns the flagged dates as one string, each followed by three spaces; an empty string
    ''' means no day was flagged.
    ''' </summary>
    Function ValidateAttendance(childID As Integer, providerID As Integer, startDate As Date, stopDate As Date, classroomID As Integer?) As String
        Dim validationString As String = ""
        Dim data = Entities.AttendanceEntryValidate(childID, providerID, startDate, stopDate, UserID, classroomID).ToList
        If data.Count > 0 Then
            For Each d In data
                ' For example, two flagged rows give both short dates, each followed by three
                ' spaces, in the order returned.
                validationString = validationString & d.AttendanceDate.ToShortDateString() & "   "
            Next
        End If
        Return validationString
    End Function

    ''' <summary>
    ''' Same format as ValidateAttendance, but it starts with the no-program message when any day is
    ''' returned.
    ''' </summary>
    Function ValidateProgram(childID As Integer, providerID As Integer, startDate As Date, stopDate As Date, classroomID As Integer?, view As Integer?) As String
        Dim validationString As String = ""
        Dim data = Entities.AttendanceEntry_ValidateProgram(childID, providerID, startDate, stopDate, classroomID, view).ToList
        If data.Count > 0 Then
            validationString = "No program is entered for following days: "
            For Each d In data
                validationString = validationString & d.Value.ToShortDateString() & "   "
            Next
        End If
        Return validationString
    End Function

    ''' <summary>
    ''' Returns three strings in a fixed order: whether the absence is approved ("True" or "False"),
    ''' the system maximum of best-interest days and the counted total. Callers index this list by
    ''' position.
    ''' </summary>
    Function ValidateBestInterest(ChildID As Integer, AbsenceTypeID As Integer, AbsenceDate As Date?, View As Integer) As List(Of String)
        Dim absence = (From e In Entities.AbsenceTypes Where e.ID = AbsenceTypeID).FirstOrDefault
        Dim maxSystemBestInterestDays As Integer
        Dim totalBestInterestDays As Integer
        Dim approve As Boolean = True
        Dim ret As New List(Of String)
        ' The repository is created once per instance and reused by the next call.
        If ChildAbsenceRepository Is Nothing Then
            ChildAbsenceRepository = CAREDataRepository.ChildAbsenceRepository(0)
        End If
        maxSystemBestInterestDays = ChildAbsenceRepository.MaxBestInterestSysOpt()
        ' The count and comparison run only for a type whose trimmed code is "BI" and when the
        ' MaximumBestInterestDays option is set; otherwise approval stays True and the total stays
        ' 0.
        If absence IsNot Nothing AndAlso Trim(absence.Code) = "BI" AndAlso Not IsNothing(DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("MaximumBestInterestDays"), Nothing)) Then
            totalBestInterestDays = (Entities.AttendanceEntry_ValidateBestInterest(ChildID, AbsenceDate, AbsenceTypeID, View)).FirstOrDefault
            ' The limit is inclusive: with a maximum of 10, a total of 10 is approved and 12
            ' returns "False", "10", "12".
            If totalBestInterestDays > maxSystemBestInterestDays Then
                approve = False
            End If
        End If
        ' Boolean and Integer values are converted to String as they are added.
        ret.Add(approve)
        ret.Add(maxSystemBestInterestDays)
        ret.Add(totalBestInterestDays)
        Return ret
    End Function

    ''' <summary>
    ''' Same three-item result and rules as ValidateBestInterest, for the "UP" code, the
    ''' MaximumUnexcusedDays option and the unexcused-day count.
    ''' </summary>
    Function ValidateUnexcused(ChildID As Integer, AbsenceTypeID As Integer, AbsenceDate As Date?) As List(Of String)
        Dim absence = (From e In Entities.AbsenceTypes Where e.ID = AbsenceTypeID).FirstOrDefault
        Dim maxUnexcusedDays As Integer
        Dim total As Integer
        Dim approve As Boolean = True
        Dim ret As New List(Of String)
        If ChildAbsenceRepository Is Nothing Then
            ChildAbsenceRepository = CAREDataRepository.ChildAbsenceRepository(0)
        End If
        maxUnexcusedDays = ChildAbsenceRepository.MaxUnexcusedDaysSysOpt()
        If absence IsNot Nothing AndAlso Trim(absence.Code) = "UP" AndAlso Not IsNothing(DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("MaximumUnexcusedDays"), Nothing)) Then
            total = (Entities.AttendanceEntry_ValidateUnexcused(ChildID, AbsenceDate, AbsenceTypeID)).FirstOrDefault
            If total > maxUnexcusedDays Then
                approve = False
            End If
        End If
        ret.Add(approve)
        ret.Add(maxUnexcusedDays)
        ret.Add(total)
        Return ret
    End Function


    ''' <summary>
    ''' Returns 1 when the action passes the family check and, if a provider is given, the provider
    ''' check; otherwise 0.
    ''' </summary>
    Function ValidateRights(ChildID As Integer?, ProviderID As Integer?, Action As String) As Integer
        Dim child As Child = CAREDataRepository.ChildRepository(0).Find(ChildID)

        Dim providerOK As Boolean = True
        Dim childOK As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, Action, SecurityValidations.ChildLevel, If(child IsNot Nothing, child.FamilyID, 0))
        ' A Nothing or 0 provider is not checked and counts as allowed.
        If ProviderID IsNot Nothing AndAlso Not ProviderID = 0 Then
            providerOK = SecurityValidations.CheckUserDataRestrictionRights(UserID, Action, SecurityValidations.ProviderLevel, ProviderID)
        End If

        If childOK And providerOK Then
            Return 1
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' A missing option goes through DefaultIfEmpty as Nothing and becomes Date's default value on
    ''' return.
    ''' </summary>
    Function AccountingClosingDateOption() As Date
        Dim databaseMethods As New DatabaseUtilities(Entities.Connection)
        Return Utilities.DefaultIfEmpty(databaseMethods.GetSystemOption("AccountClosingDate"), Nothing)
    End Function

    ''' <summary>
    ''' A missing option becomes Nothing, which returns as 0.
    ''' </summary>
    Function LimitBestInterestOption() As Byte
        Dim databaseMethods As New DatabaseUtilities(Entities.Connection)
        Return Utilities.DefaultIfEmpty(databaseMethods.GetSystemOption("LimitationOnPaymentWhenChildExceedsBIDays"), Nothing)
    End Function

End Class
