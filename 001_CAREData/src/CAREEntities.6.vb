' Exposes a set of database function imports on the CAREEntities object context as typed methods.
' Each method turns its optional arguments into named ObjectParameter objects, sending a database
' null when an argument is absent, and then hands them to ObjectContext.ExecuteFunction under the
' import's name. Methods declared with a result element type return an ObjectResult holding that
' import's output, while the two save methods and Schedule_SyncRateBook return the integer that
' the non-generic ExecuteFunction reports. The methods keep no state of their own beyond the
' context itself, and none depends on another having been called first.
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Infrastructure

Partial Public Class CAREEntities
    Inherits ObjectContext

    ''' <summary>
    ''' Runs the AttendanceEntryChildList import with six filters and returns its output as
    ''' AttendanceEntryChildListItem objects. An argument left as Nothing is still sent, as a typed
    ''' parameter with no value, so the import always receives all six names.
    ''' </summary>
    Public Function AttendanceEntryChildList(criProviderID As Nullable(Of Integer), criClassroomID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date), criAttendanceEntered As Nullable(Of Byte), criUserID As Nullable(Of Integer)) As ObjectResult(Of AttendanceEntryChildListItem)

        ' Every argument in this class follows the same pattern. A present value is wrapped as is,
        ' and because a boxed Nullable holds its underlying value, the parameter is typed Integer
        ' either way. For example, criProviderID = 42 sends 42, while Nothing sends a null of type
        ' Integer.
        Dim criProviderIDParameter As ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            ' The Type overload creates a parameter with no value, which is sent as a database
            ' null while still telling ExecuteFunction the parameter's type.
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Integer))
        End If

        Dim criClassroomIDParameter As ObjectParameter
        If criClassroomID.HasValue Then
            criClassroomIDParameter = New ObjectParameter("criClassroomID", criClassroomID)
        Else
            criClassroomIDParameter = New ObjectParameter("criClassroomID", GetType(Integer))
        End If

        Dim criStartDateParameter As ObjectParameter
        If criStartDate.HasValue Then
            criStartDateParameter = New ObjectParameter("criStartDate", criStartDate)
        Else
            criStartDateParameter = New ObjectParameter("criStartDate", GetType(Date))
        End If

        Dim criStopDateParameter As ObjectParameter
        If criStopDate.HasValue Then
            criStopDateParameter = New ObjectParameter("criStopDate", criStopDate)
        Else
            criStopDateParameter = New ObjectParameter("criStopDate", GetType(Date))
        End If

        ' criAttendanceEntered is carried as a Byte. Nothing sends a null Byte rather than 0, so a
        ' missing value and a zero value reach the database as different inputs.
        Dim criAttendanceEnteredParameter As ObjectParameter
        If criAttendanceEntered.HasValue Then
            criAttendanceEnteredParameter = New ObjectParameter("criAttendanceEntered", criAttendanceEntered)
        Else
            criAttendanceEnteredParameter = New ObjectParameter("criAttendanceEntered", GetType(Byte))
        End If

        Dim criUserIDParameter As ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
        End If

        ' ExecuteFunction runs the import at this call and returns an ObjectResult. An
        ' ObjectResult can be enumerated only once, so a caller that needs the rows twice must
        ' first copy them, for example into a list.
        Return MyBase.ExecuteFunction(Of AttendanceEntryChildListItem)("AttendanceEntryChildList", criProviderIDParameter, criClassroomIDParameter, criStartDateParameter, criStopDateParameter, criAttendanceEnteredParameter, criUserIDParameter)
    End Function

    ''' <summary>
    ''' Runs GetScheduleOtherRates for a schedule and schedule detail, a care time code, a payment
    ''' type and an action byte, returning ScheduleOtherRatesItem rows.
    ''' </summary>
    Public Function GetScheduleOtherRates(criScheduleID As Nullable(Of Integer), criScheduleDetailID As Nullable(Of Integer), criCareTimeCode As String, criPaymentTypeID As Nullable(Of Byte), criAction As Nullable(Of Byte)) As ObjectResult(Of ScheduleOtherRatesItem)

        Dim criScheduleIDParameter As ObjectParameter
        If criScheduleID.HasValue Then
            criScheduleIDParameter = New ObjectParameter("criScheduleID", criScheduleID)
        Else
            criScheduleIDParameter = New ObjectParameter("criScheduleID", GetType(Integer))
        End If

        Dim criScheduleDetailIDParameter As ObjectParameter
        If criScheduleDetailID.HasValue Then
            criScheduleDetailIDParameter = New ObjectParameter("criScheduleDetailID", criScheduleDetailID)
        Else
            criScheduleDetailIDParameter = New ObjectParameter("criScheduleDetailID", GetType(Integer))
        End If

        Dim criCareTimeCodeParameter As ObjectParameter
        ' Strings are tested with IsNot Nothing instead of HasValue because String is a reference
        ' type. Only Nothing becomes a database null; any other string is sent exactly as given.
        If criCareTimeCode IsNot Nothing Then
            criCareTimeCodeParameter = New ObjectParameter("criCareTimeCode", criCareTimeCode)
        Else
            criCareTimeCodeParameter = New ObjectParameter("criCareTimeCode", GetType(String))
        End If

        Dim criPaymentTypeIDParameter As ObjectParameter
        If criPaymentTypeID.HasValue Then
            criPaymentTypeIDParameter = New ObjectParameter("criPaymentTypeID", criPaymentTypeID)
        Else
            ' A missing payment type is sent as a null Byte, matching the Byte type a present
            ' value would have.
            criPaymentTypeIDParameter = New ObjectParameter("criPaymentTypeID", GetType(Byte))
        End If

        Dim criActionParameter As ObjectParameter
        If criAction.HasValue Then
            criActionParameter = New ObjectParameter("criAction", criAction)
        Else
            criActionParameter = New ObjectParameter("criAction", GetType(Byte))
        End If

        ' The strings given to each ObjectParameter are the names the import's parameters are
        ' matched by. Renaming a method argument is harmless, but changing one of these strings
        ' would stop it lining up with the import.
        Return MyBase.ExecuteFunction(Of ScheduleOtherRatesItem)("GetScheduleOtherRates", criScheduleIDParameter, criScheduleDetailIDParameter, criCareTimeCodeParameter, criPaymentTypeIDParameter, criActionParameter)
    End Function

    ''' <summary>
    ''' A single-filter wrapper. Calling it with Nothing still sends criProviderID, as a null
    ''' Integer, rather than omitting it.
    ''' </summary>
    Public Function ProviderCaseNumberHistory(criProviderID As Nullable(Of Integer)) As ObjectResult(Of ProviderCaseNumberHistoryItem)

        Dim criProviderIDParameter As ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of ProviderCaseNumberHistoryItem)("ProviderCaseNumberHistory", criProviderIDParameter)
    End Function

    ''' <summary>
    ''' Combines one numeric filter and three string filters for the SearchProviderTrustline import
    ''' and returns SearchProviderTrustLineResult rows. Each string independently becomes null when
    ''' passed as Nothing.
    ''' </summary>
    Public Function SearchProviderTrustline(criProviderID As Nullable(Of Integer), criSecondaryID As String, criProviderName As String, criCaseNumber As String) As ObjectResult(Of SearchProviderTrustLineResult)

        Dim criProviderIDParameter As ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Integer))
        End If

        ' Each of the three string filters below gets its own null check, so any mix of supplied
        ' and omitted text filters is sent, with omitted ones as null Strings.
        Dim criSecondaryIDParameter As ObjectParameter
        If criSecondaryID IsNot Nothing Then
            criSecondaryIDParameter = New ObjectParameter("criSecondaryID", criSecondaryID)
        Else
            criSecondaryIDParameter = New ObjectParameter("criSecondaryID", GetType(String))
        End If

        Dim criProviderNameParameter As ObjectParameter
        If criProviderName IsNot Nothing Then
            criProviderNameParameter = New ObjectParameter("criProviderName", criProviderName)
        Else
            criProviderNameParameter = New ObjectParameter("criProviderName", GetType(String))
        End If

        Dim criCaseNumberParameter As ObjectParameter
        If criCaseNumber IsNot Nothing Then
            criCaseNumberParameter = New ObjectParameter("criCaseNumber", criCaseNumber)
        Else
            criCaseNumberParameter = New ObjectParameter("criCaseNumber", GetType(String))
        End If

        ' All four parameters are always passed, in declaration order, whether or not they carry
        ' values.
        Return MyBase.ExecuteFunction(Of SearchProviderTrustLineResult)("SearchProviderTrustline", criProviderIDParameter, criSecondaryIDParameter, criProviderNameParameter, criCaseNumberParameter)
    End Function

    ''' <summary>
    ''' The widest wrapper here: nine optional filters across family, child, division, program,
    ''' program group, specialist, provider and a date range. It returns
    ''' FamilyFeeAdjustment_Families rows.
    ''' </summary>
    Public Function FamilyFeeAdjustment_FamilyList(criFamilyID As Nullable(Of Integer), criChildID As Nullable(Of Integer), criDvisionID As Nullable(Of Integer), criProgramID As Nullable(Of Integer), criProgramGroupID As Nullable(Of Integer), criSpecialistID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date)) As ObjectResult(Of FamilyFeeAdjustment_Families)

        Dim criFamilyIDParameter As ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New ObjectParameter("criFamilyID", GetType(Integer))
        End If

        Dim criChildIDParameter As ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New ObjectParameter("criChildID", GetType(Integer))
        End If

        ' The parameter name is spelled criDvisionID, and that exact string is what
        ' ExecuteFunction passes on, so a spelling change here would no longer match the import's
        ' parameter.
        Dim criDvisionIDParameter As ObjectParameter
        If criDvisionID.HasValue Then
            criDvisionIDParameter = New ObjectParameter("criDvisionID", criDvisionID)
        Else
            criDvisionIDParameter = New ObjectParameter("criDvisionID", GetType(Integer))
        End If

        Dim criProgramIDParameter As ObjectParameter
        If criProgramID.HasValue Then
            criProgramIDParameter = New ObjectParameter("criProgramID", criProgramID)
        Else
            criProgramIDParameter = New ObjectParameter("criProgramID", GetType(Integer))
        End If

        Dim criProgramGroupIDParameter As ObjectParameter
        If criProgramGroupID.HasValue Then
            criProgramGroupIDParameter = New ObjectParameter("criProgramGroupID", criProgramGroupID)
        Else
            criProgramGroupIDParameter = New ObjectParameter("criProgramGroupID", GetType(Integer))
        End If

        Dim criSpecialistIDParameter As ObjectParameter
        If criSpecialistID.HasValue Then
            criSpecialistIDParameter = New ObjectParameter("criSpecialistID", criSpecialistID)
        Else
            criSpecialistIDParameter = New ObjectParameter("criSpecialistID", GetType(Integer))
        End If

        Dim criProviderIDParameter As ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Integer))
        End If

        ' As in the other date ranges in this class, start and stop are checked separately. A
        ' caller can therefore send one bound and leave the other null.
        Dim criStartDateParameter As ObjectParameter
        If criStartDate.HasValue Then
            criStartDateParameter = New ObjectParameter("criStartDate", criStartDate)
        Else
            criStartDateParameter = New ObjectParameter("criStartDate", GetType(Date))
        End If

        Dim criStopDateParameter As ObjectParameter
        If criStopDate.HasValue Then
            criStopDateParameter = New ObjectParameter("criStopDate", criStopDate)
        Else
            criStopDateParameter = New ObjectParameter("criStopDate", GetType(Date))
        End If

        ' The nine parameters are passed in the same order the method declares them.
        Return MyBase.ExecuteFunction(Of FamilyFeeAdjustment_Families)("FamilyFeeAdjustment_FamilyList", criFamilyIDParameter, criChildIDParameter, criDvisionIDParameter, criProgramIDParameter, criProgramGroupIDParameter, criSpecialistIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter)
    End Function

    ''' <summary>
    ''' Looks employers up by a numeric ID, a text value, or both. Either may be Nothing, and each
    ''' is then sent as a typed null.
    ''' </summary>
    Public Function SearchEmployer(criEmployerID As Nullable(Of Integer), criEmployer As String) As ObjectResult(Of SearchEmployerResult)

        Dim criEmployerIDParameter As ObjectParameter
        If criEmployerID.HasValue Then
            criEmployerIDParameter = New ObjectParameter("criEmployerID", criEmployerID)
        Else
            criEmployerIDParameter = New ObjectParameter("criEmployerID", GetType(Integer))
        End If

        Dim criEmployerParameter As ObjectParameter
        If criEmployer IsNot Nothing Then
            criEmployerParameter = New ObjectParameter("criEmployer", criEmployer)
        Else
            criEmployerParameter = New ObjectParameter("criEmployer", GetType(String))
        End If

        ' Returns SearchEmployerResult rows through a single-use ObjectResult, as the other
        ' row-returning methods do.
        Return MyBase.ExecuteFunction(Of SearchEmployerResult)("SearchEmployer", criEmployerIDParameter, criEmployerParameter)
    End Function

    ''' <summary>
    ''' Lists FamilyNOAChildProvider_ChildrenListing_Item rows for a FamilyNOA record. The user ID
    ''' is passed alongside it as an ordinary parameter.
    ''' </summary>
    Public Function FamilyNOAChildProvider_ChildrenListing(criUserID As Nullable(Of Integer), criFamilyNOAID As Nullable(Of Integer)) As ObjectResult(Of FamilyNOAChildProvider_ChildrenListing_Item)

        Dim criUserIDParameter As ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
        End If

        Dim criFamilyNOAIDParameter As ObjectParameter
        If criFamilyNOAID.HasValue Then
            criFamilyNOAIDParameter = New ObjectParameter("criFamilyNOAID", criFamilyNOAID)
        Else
            criFamilyNOAIDParameter = New ObjectParameter("criFamilyNOAID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of FamilyNOAChildProvider_ChildrenListing_Item)("FamilyNOAChildProvider_ChildrenListing", criUserIDParameter, criFamilyNOAIDParameter)
    End Function

    ''' <summary>
    ''' Returns an Integer rather than rows. The non-generic ExecuteFunction runs the import as a
    ''' command and yields the affected-row count it reports.
    ''' </summary>
    Public Function FamilyNOAChildProvider_Save(criFamilyNOAID As Nullable(Of Integer), criUserID As Nullable(Of Integer)) As Integer

        Dim criFamilyNOAIDParameter As ObjectParameter
        If criFamilyNOAID.HasValue Then
            criFamilyNOAIDParameter = New ObjectParameter("criFamilyNOAID", criFamilyNOAID)
        Else
            criFamilyNOAIDParameter = New ObjectParameter("criFamilyNOAID", GetType(Integer))
        End If

        Dim criUserIDParameter As ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
        End If

        ' No result set is read here; the integer from ExecuteFunction is returned unchanged to
        ' the caller.
        Return MyBase.ExecuteFunction("FamilyNOAChildProvider_Save", criFamilyNOAIDParameter, criUserIDParameter)
    End Function

    ''' <summary>
    ''' Same argument shape as FamilyNOAChildProvider_Save but a different import. Each call runs on
    ''' its own, and nothing in this method ties the two saves together.
    ''' </summary>
    Public Function FamilyNOAChildSchedule_Save(criFamilyNOAID As Nullable(Of Integer), criUserID As Nullable(Of Integer)) As Integer

        Dim criFamilyNOAIDParameter As ObjectParameter
        If criFamilyNOAID.HasValue Then
            criFamilyNOAIDParameter = New ObjectParameter("criFamilyNOAID", criFamilyNOAID)
        Else
            criFamilyNOAIDParameter = New ObjectParameter("criFamilyNOAID", GetType(Integer))
        End If

        Dim criUserIDParameter As ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction("FamilyNOAChildSchedule_Save", criFamilyNOAIDParameter, criUserIDParameter)
    End Function

    ''' <summary>
    ''' Lists schedule items for a FamilyNOA record. A third argument controls whether closed
    ''' schedules are requested.
    ''' </summary>
    Public Function FamilyNOAChildSchedule_ScheduleListing(criUserID As Nullable(Of Integer), criFamilyNOAID As Nullable(Of Integer), criIncludeClosedSchedules As Nullable(Of Boolean)) As ObjectResult(Of FamilyNOAChildSchedule_ScheduleListing_Item)

        Dim criUserIDParameter As ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
        End If

        Dim criFamilyNOAIDParameter As ObjectParameter
        If criFamilyNOAID.HasValue Then
            criFamilyNOAIDParameter = New ObjectParameter("criFamilyNOAID", criFamilyNOAID)
        Else
            criFamilyNOAIDParameter = New ObjectParameter("criFamilyNOAID", GetType(Integer))
        End If

        Dim criIncludeClosedSchedulesParameter As ObjectParameter
        ' A Boolean Nothing sends a null Boolean, which reaches the database as a different input
        ' from False.
        If criIncludeClosedSchedules.HasValue Then
            criIncludeClosedSchedulesParameter = New ObjectParameter("criIncludeClosedSchedules", criIncludeClosedSchedules)
        Else
            criIncludeClosedSchedulesParameter = New ObjectParameter("criIncludeClosedSchedules", GetType(Boolean))
        End If

        ' The rows come back as FamilyNOAChildSchedule_ScheduleListing_Item objects in an
        ' ObjectResult.
        Return MyBase.ExecuteFunction(Of FamilyNOAChildSchedule_ScheduleListing_Item)("FamilyNOAChildSchedule_ScheduleListing", criUserIDParameter, criFamilyNOAIDParameter, criIncludeClosedSchedulesParameter)
    End Function

    ''' <summary>
    ''' Returns Nullable(Of Byte) values rather than entity rows, so a returned element can itself
    ''' be null and the sequence can be empty. A caller reading one value must handle both cases.
    ''' </summary>
    Public Function Schedule_ValidateSiblingDiscount(criChildID As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of Byte))

        Dim criChildIDParameter As ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New ObjectParameter("criChildID", GetType(Integer))
        End If

        ' The generic argument is the scalar Nullable(Of Byte), so each result row is read as that
        ' single value.
        Return MyBase.ExecuteFunction(Of Nullable(Of Byte))("Schedule_ValidateSiblingDiscount", criChildIDParameter)
    End Function

    ''' <summary>
    ''' Returns nullable Integer values for a classroom and child pair. As with the other scalar
    ''' results, a caller must handle an empty sequence as well as a null element.
    ''' </summary>
    Public Function Schedule_MaxEnrollmentClassroom(criClassroomID As Nullable(Of Integer), criChildID As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of Integer))

        Dim criClassroomIDParameter As ObjectParameter
        If criClassroomID.HasValue Then
            criClassroomIDParameter = New ObjectParameter("criClassroomID", criClassroomID)
        Else
            criClassroomIDParameter = New ObjectParameter("criClassroomID", GetType(Integer))
        End If

        Dim criChildIDParameter As ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New ObjectParameter("criChildID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("Schedule_MaxEnrollmentClassroom", criClassroomIDParameter, criChildIDParameter)
    End Function

    ''' <summary>
    ''' Same shape as Schedule_MaxEnrollmentClassroom, but keyed by provider instead of classroom,
    ''' and calling a different import.
    ''' </summary>
    Public Function Schedule_MaxEnrollmentProvider(criProviderID As Nullable(Of Integer), criChildID As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of Integer))

        Dim criProviderIDParameter As ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Integer))
        End If

        Dim criChildIDParameter As ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New ObjectParameter("criChildID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("Schedule_MaxEnrollmentProvider", criProviderIDParameter, criChildIDParameter)
    End Function

    ''' <summary>
    ''' Checks a child and provider over a date range. The criCheckOptions byte is passed through to
    ''' the import, and the result is a sequence of nullable Integer values.
    ''' </summary>
    Public Function Schedule_AttendanceHistoryDateConflict(criChildID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date), criCheckOptions As Nullable(Of Byte)) As ObjectResult(Of Nullable(Of Integer))

        Dim criChildIDParameter As ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New ObjectParameter("criChildID", GetType(Integer))
        End If

        Dim criProviderIDParameter As ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Integer))
        End If

        Dim criStartDateParameter As ObjectParameter
        If criStartDate.HasValue Then
            criStartDateParameter = New ObjectParameter("criStartDate", criStartDate)
        Else
            criStartDateParameter = New ObjectParameter("criStartDate", GetType(Date))
        End If

        Dim criStopDateParameter As ObjectParameter
        If criStopDate.HasValue Then
            criStopDateParameter = New ObjectParameter("criStopDate", criStopDate)
        Else
            criStopDateParameter = New ObjectParameter("criStopDate", GetType(Date))
        End If

        ' criCheckOptions is sent as a Byte, and as a null Byte when absent, so the method never
        ' substitutes a default of its own.
        Dim criCheckOptionsParameter As ObjectParameter
        If criCheckOptions.HasValue Then
            criCheckOptionsParameter = New ObjectParameter("criCheckOptions", criCheckOptions)
        Else
            criCheckOptionsParameter = New ObjectParameter("criCheckOptions", GetType(Byte))
        End If

        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("Schedule_AttendanceHistoryDateConflict", criChildIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter, criCheckOptionsParameter)
    End Function

    ''' <summary>
    ''' Takes the same three arguments as Schedule_SyncRateBook but returns nullable Integer values
    ''' instead of an affected-row count.
    ''' </summary>
    Public Function Schedule_SyncRateBook_RMRValidate(criScheduleID As Nullable(Of Integer), criChildAge As Nullable(Of Decimal), criEffectiveDate As Nullable(Of Date)) As ObjectResult(Of Nullable(Of Integer))

        Dim criScheduleIDParameter As ObjectParameter
        If criScheduleID.HasValue Then
            criScheduleIDParameter = New ObjectParameter("criScheduleID", criScheduleID)
        Else
            criScheduleIDParameter = New ObjectParameter("criScheduleID", GetType(Integer))
        End If

        ' Child age is a Decimal, so a fractional value such as 2.5 passes through unchanged.
        ' Nothing sends a null Decimal.
        Dim criChildAgeParameter As ObjectParameter
        If criChildAge.HasValue Then
            criChildAgeParameter = New ObjectParameter("criChildAge", criChildAge)
        Else
            criChildAgeParameter = New ObjectParameter("criChildAge", GetType(Decimal))
        End If

        Dim criEffectiveDateParameter As ObjectParameter
        If criEffectiveDate.HasValue Then
            criEffectiveDateParameter = New ObjectParameter("criEffectiveDate", criEffectiveDate)
        Else
            criEffectiveDateParameter = New ObjectParameter("criEffectiveDate", GetType(Date))
        End If

        ' The scalar results come back through an ObjectResult, which can be read only once.
        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("Schedule_SyncRateBook_RMRValidate", criScheduleIDParameter, criChildAgeParameter, criEffectiveDateParameter)
    End Function

    ''' <summary>
    ''' Runs Schedule_SyncRateBook as a command with the same schedule, age and effective-date
    ''' arguments as the validate call above. It returns the integer reported by the non-generic
    ''' ExecuteFunction.
    ''' </summary>
    Public Function Schedule_SyncRateBook(criScheduleID As Nullable(Of Integer), criChildAge As Nullable(Of Decimal), criEffectiveDate As Nullable(Of Date)) As Integer

        Dim criScheduleIDParameter As ObjectParameter
        If criScheduleID.HasValue Then
            criScheduleIDParameter = New ObjectParameter("criScheduleID", criScheduleID)
        Else
            criScheduleIDParameter = New ObjectParameter("criScheduleID", GetType(Integer))
        End If

        Dim criChildAgeParameter As ObjectParameter
        If criChildAge.HasValue Then
            criChildAgeParameter = New ObjectParameter("criChildAge", criChildAge)
        Else
            criChildAgeParameter = New ObjectParameter("criChildAge", GetType(Decimal))
        End If

        Dim criEffectiveDateParameter As ObjectParameter
        If criEffectiveDate.HasValue Then
            criEffectiveDateParameter = New ObjectParameter("criEffectiveDate", criEffectiveDate)
        Else
            ' An absent effective date is sent as a null Date, exactly as in the validate method,
            ' so both imports receive identical inputs for the same arguments.
            criEffectiveDateParameter = New ObjectParameter("criEffectiveDate", GetType(Date))
        End If

        ' Unlike Schedule_SyncRateBook_RMRValidate, this call reads no result set and returns only
        ' the integer from ExecuteFunction.
        Return MyBase.ExecuteFunction("Schedule_SyncRateBook", criScheduleIDParameter, criChildAgeParameter, criEffectiveDateParameter)
    End Function

End Class
