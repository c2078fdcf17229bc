' Extends the CAREEntities object context with typed wrappers for model function imports that run
' through ObjectContext.ExecuteFunction. Each wrapper follows one path: it turns each argument
' into a named ObjectParameter, sending a typed NULL when a Nullable is empty or a String is
' Nothing. It then passes the parameters to ExecuteFunction under the import's name and returns
' the ObjectResult. The command runs at that call, but rows are read as the caller enumerates the
' result, and that can happen only once. ProviderPaymentAlert_lstAlerts alone has a second
' overload, which lets the caller choose how returned entities merge with tracked ones.
Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits ObjectContext

    ''' <summary>
    ''' Sends a time window, a schedule ID, a schedule detail ID, a payment type and one flag per
    ''' weekday to Schedule_ValidateDaysTimeOverlap, and returns its nullable Integer results. Any
    ''' comparison between these values happens in the database, not in this method.
    ''' </summary>
    Public Function Schedule_ValidateDaysTimeOverlap(ByVal criScheduleID As Nullable(Of Integer), ByVal criStartTime As Nullable(Of DateTime), ByVal criStopTime As Nullable(Of DateTime), ByVal criScheduleDetailID As Nullable(Of Integer), ByVal criPaymentTypeID As Nullable(Of Integer), ByVal criSaturday As Nullable(Of Boolean), ByVal criSunday As Nullable(Of Boolean), ByVal criMonday As Nullable(Of Boolean), ByVal criTuesday As Nullable(Of Boolean), ByVal criWednesday As Nullable(Of Boolean), ByVal criThursday As Nullable(Of Boolean), ByVal criFriday As Nullable(Of Boolean)) As ObjectResult(Of Nullable(Of Integer))
        Dim criScheduleIDParameter As ObjectParameter
        ' HasValue picks the ObjectParameter constructor. With a value, the parameter carries it,
        ' so criScheduleID = 12 sends 12. Without one, the constructor taking GetType(Integer)
        ' builds a parameter of that type with a null value, so the import receives NULL rather
        ' than 0.
        If criScheduleID.HasValue Then
            criScheduleIDParameter = New ObjectParameter("criScheduleID", criScheduleID)
        Else
            criScheduleIDParameter = New ObjectParameter("criScheduleID", GetType(Integer))
        End If

        Dim criStartTimeParameter As ObjectParameter
        ' Start and stop are passed as full DateTime values, with no trimming to a time of day
        ' here. An empty Nullable becomes a NULL DateTime parameter.
        If criStartTime.HasValue Then
            criStartTimeParameter = New ObjectParameter("criStartTime", criStartTime)
        Else
            criStartTimeParameter = New ObjectParameter("criStartTime", GetType(DateTime))
        End If

        Dim criStopTimeParameter As ObjectParameter
        If criStopTime.HasValue Then
            criStopTimeParameter = New ObjectParameter("criStopTime", criStopTime)
        Else
            criStopTimeParameter = New ObjectParameter("criStopTime", GetType(DateTime))
        End If

        Dim criScheduleDetailIDParameter As ObjectParameter
        If criScheduleDetailID.HasValue Then
            criScheduleDetailIDParameter = New ObjectParameter("criScheduleDetailID", criScheduleDetailID)
        Else
            criScheduleDetailIDParameter = New ObjectParameter("criScheduleDetailID", GetType(Integer))
        End If

        Dim criPaymentTypeIDParameter As ObjectParameter
        If criPaymentTypeID.HasValue Then
            criPaymentTypeIDParameter = New ObjectParameter("criPaymentTypeID", criPaymentTypeID)
        Else
            criPaymentTypeIDParameter = New ObjectParameter("criPaymentTypeID", GetType(Integer))
        End If

        ' Each weekday flag has three states: True, False, or an empty Nullable, which is sent as
        ' a NULL Boolean rather than as False.
        Dim criSaturdayParameter As ObjectParameter
        If criSaturday.HasValue Then
            criSaturdayParameter = New ObjectParameter("criSaturday", criSaturday)
        Else
            criSaturdayParameter = New ObjectParameter("criSaturday", GetType(Boolean))
        End If

        Dim criSundayParameter As ObjectParameter
        If criSunday.HasValue Then
            criSundayParameter = New ObjectParameter("criSunday", criSunday)
        Else
            criSundayParameter = New ObjectParameter("criSunday", GetType(Boolean))
        End If

        Dim criMondayParameter As ObjectParameter
        If criMonday.HasValue Then
            criMondayParameter = New ObjectParameter("criMonday", criMonday)
        Else
            criMondayParameter = New ObjectParameter("criMonday", GetType(Boolean))
        End If

        Dim criTuesdayParameter As ObjectParameter
        If criTuesday.HasValue Then
            criTuesdayParameter = New ObjectParameter("criTuesday", criTuesday)
        Else
            criTuesdayParameter = New ObjectParameter("criTuesday", GetType(Boolean))
        End If

        Dim criWednesdayParameter As ObjectParameter
        If criWednesday.HasValue Then
            criWednesdayParameter = New ObjectParameter("criWednesday", criWednesday)
        Else
            criWednesdayParameter = New ObjectParameter("criWednesday", GetType(Boolean))
        End If

        Dim criThursdayParameter As ObjectParameter
        If criThursday.HasValue Then
            criThursdayParameter = New ObjectParameter("criThursday", criThursday)
        Else
            criThursdayParameter = New ObjectParameter("criThursday", GetType(Boolean))
        End If

        Dim criFridayParameter As ObjectParameter
        If criFriday.HasValue Then
            criFridayParameter = New ObjectParameter("criFriday", criFriday)
        Else
            criFridayParameter = New ObjectParameter("criFriday", GetType(Boolean))
        End If

        ' All twelve parameters go to the import in one call. Each ObjectParameter name must match
        ' a parameter of the Schedule_ValidateDaysTimeOverlap import, and ExecuteFunction throws
        ' if the import name is not in the model.
        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("Schedule_ValidateDaysTimeOverlap", criScheduleIDParameter, criStartTimeParameter, criStopTimeParameter, criScheduleDetailIDParameter, criPaymentTypeIDParameter, criSaturdayParameter, criSundayParameter, criMondayParameter, criTuesdayParameter, criWednesdayParameter, criThursdayParameter, criFridayParameter)
    End Function

    ''' <summary>
    ''' Passes a single schedule ID to Schedule_ValidateDistinctProgram and returns rows of
    ''' Schedule_ValidateDistinctProgram_Result. Nothing still sends the parameter, as a NULL
    ''' Integer, so the shape of the call never depends on the argument.
    ''' </summary>
    Public Function Schedule_ValidateDistinctProgram(ByVal criScheduleID As Nullable(Of Integer)) As ObjectResult(Of Schedule_ValidateDistinctProgram_Result)
        Dim criScheduleIDParameter As ObjectParameter
        If criScheduleID.HasValue Then
            criScheduleIDParameter = New ObjectParameter("criScheduleID", criScheduleID)
        Else
            criScheduleIDParameter = New ObjectParameter("criScheduleID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of Schedule_ValidateDistinctProgram_Result)("Schedule_ValidateDistinctProgram", criScheduleIDParameter)
    End Function

    ''' <summary>
    ''' Sends a child, a provider, a date range and a rate type code to TimeSheetEntry_ValidateUnits
    ''' and returns nullable Decimal values.
    ''' </summary>
    Public Function TimeSheetEntry_ValidateUnits(ByVal criChildID As Nullable(Of Integer), ByVal criProviderID As Nullable(Of Integer), ByVal criStartDate As Nullable(Of DateTime), ByVal criStopDate As Nullable(Of DateTime), ByVal criRateTypeCode As String) As ObjectResult(Of Nullable(Of Decimal))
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
            criStartDateParameter = New ObjectParameter("criStartDate", GetType(DateTime))
        End If

        Dim criStopDateParameter As ObjectParameter
        If criStopDate.HasValue Then
            criStopDateParameter = New ObjectParameter("criStopDate", criStopDate)
        Else
            criStopDateParameter = New ObjectParameter("criStopDate", GetType(DateTime))
        End If

        Dim criRateTypeCodeParameter As ObjectParameter
        ' String is already a reference type, so it is tested with IsNot Nothing instead of
        ' HasValue. Only Nothing becomes a NULL String parameter; any other string is sent as
        ' given.
        If criRateTypeCode IsNot Nothing Then
            criRateTypeCodeParameter = New ObjectParameter("criRateTypeCode", criRateTypeCode)
        Else
            criRateTypeCodeParameter = New ObjectParameter("criRateTypeCode", GetType(String))
        End If

        ' A NULL produced by the import arrives as an empty Nullable(Of Decimal) element, so
        ' callers must check HasValue before reading Value.
        Return MyBase.ExecuteFunction(Of Nullable(Of Decimal))("TimeSheetEntry_ValidateUnits", criChildIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter, criRateTypeCodeParameter)
    End Function

    ''' <summary>
    ''' Takes a family service need ID, a family ID, a date range, a called-field name and an is-new
    ''' flag. Of the two family-lock wrappers, only this one carries criIsNew.
    ''' </summary>
    Public Function sfrmFamilyServiceNeed_ValidateFamilyLock(ByVal criFamilyServiceNeedID As Nullable(Of Integer), ByVal criFamilyID As Nullable(Of Integer), ByVal criStartDate As Nullable(Of DateTime), ByVal criStopDate As Nullable(Of DateTime), ByVal criCalledField As String, ByVal criIsNew As Nullable(Of Boolean)) As ObjectResult(Of FamilyNeed_ValidateFamilyLock_Result)
        Dim criFamilyServiceNeedIDParameter As ObjectParameter
        If criFamilyServiceNeedID.HasValue Then
            criFamilyServiceNeedIDParameter = New ObjectParameter("criFamilyServiceNeedID", criFamilyServiceNeedID)
        Else
            criFamilyServiceNeedIDParameter = New ObjectParameter("criFamilyServiceNeedID", GetType(Integer))
        End If

        Dim criFamilyIDParameter As ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New ObjectParameter("criFamilyID", GetType(Integer))
        End If

        Dim criStartDateParameter As ObjectParameter
        If criStartDate.HasValue Then
            criStartDateParameter = New ObjectParameter("criStartDate", criStartDate)
        Else
            criStartDateParameter = New ObjectParameter("criStartDate", GetType(DateTime))
        End If

        Dim criStopDateParameter As ObjectParameter
        If criStopDate.HasValue Then
            criStopDateParameter = New ObjectParameter("criStopDate", criStopDate)
        Else
            criStopDateParameter = New ObjectParameter("criStopDate", GetType(DateTime))
        End If

        Dim criCalledFieldParameter As ObjectParameter
        If criCalledField IsNot Nothing Then
            criCalledFieldParameter = New ObjectParameter("criCalledField", criCalledField)
        Else
            criCalledFieldParameter = New ObjectParameter("criCalledField", GetType(String))
        End If

        Dim criIsNewParameter As ObjectParameter
        If criIsNew.HasValue Then
            criIsNewParameter = New ObjectParameter("criIsNew", criIsNew)
        Else
            criIsNewParameter = New ObjectParameter("criIsNew", GetType(Boolean))
        End If

        ' The string sfrmFamilyServiceNeed_ValidateFamilyLock passed here is what selects the
        ' import, so renaming the method alone does not change the call. Rows are materialized as
        ' FamilyNeed_ValidateFamilyLock_Result.
        Return MyBase.ExecuteFunction(Of FamilyNeed_ValidateFamilyLock_Result)("sfrmFamilyServiceNeed_ValidateFamilyLock", criFamilyServiceNeedIDParameter, criFamilyIDParameter, criStartDateParameter, criStopDateParameter, criCalledFieldParameter, criIsNewParameter)
    End Function

    ''' <summary>
    ''' Takes the same family-lock inputs as the wrapper above, but keyed by schedule ID instead of
    ''' family service need ID and without the is-new flag. Rows come back as
    ''' Schedule_ValidateFamilyLock_Result.
    ''' </summary>
    Public Function Schedule_ValidateFamilyLock(ByVal criScheduleID As Nullable(Of Integer), ByVal criFamilyID As Nullable(Of Integer), ByVal criStartDate As Nullable(Of DateTime), ByVal criStopDate As Nullable(Of DateTime), ByVal criCalledField As String) As ObjectResult(Of Schedule_ValidateFamilyLock_Result)
        Dim criScheduleIDParameter As ObjectParameter
        If criScheduleID.HasValue Then
            criScheduleIDParameter = New ObjectParameter("criScheduleID", criScheduleID)
        Else
            criScheduleIDParameter = New ObjectParameter("criScheduleID", GetType(Integer))
        End If

        Dim criFamilyIDParameter As ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New ObjectParameter("criFamilyID", GetType(Integer))
        End If

        Dim criStartDateParameter As ObjectParameter
        If criStartDate.HasValue Then
            criStartDateParameter = New ObjectParameter("criStartDate", criStartDate)
        Else
            criStartDateParameter = New ObjectParameter("criStartDate", GetType(DateTime))
        End If

        Dim criStopDateParameter As ObjectParameter
        If criStopDate.HasValue Then
            criStopDateParameter = New ObjectParameter("criStopDate", criStopDate)
        Else
            criStopDateParameter = New ObjectParameter("criStopDate", GetType(DateTime))
        End If

        Dim criCalledFieldParameter As ObjectParameter
        If criCalledField IsNot Nothing Then
            criCalledFieldParameter = New ObjectParameter("criCalledField", criCalledField)
        Else
            criCalledFieldParameter = New ObjectParameter("criCalledField", GetType(String))
        End If

        Return MyBase.ExecuteFunction(Of Schedule_ValidateFamilyLock_Result)("Schedule_ValidateFamilyLock", criScheduleIDParameter, criFamilyIDParameter, criStartDateParameter, criStopDateParameter, criCalledFieldParameter)
    End Function

    ''' <summary>
    ''' Returns ProviderDirectDepositNotificationItem rows for one provider ID. An empty
    ''' criProviderID is sent as NULL rather than being left out.
    ''' </summary>
    Public Function ProviderDirectDepositNotification(ByVal criProviderID As Nullable(Of Integer)) As ObjectResult(Of ProviderDirectDepositNotificationItem)
        Dim criProviderIDParameter As ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of ProviderDirectDepositNotificationItem)("ProviderDirectDepositNotification", criProviderIDParameter)
    End Function

    ''' <summary>
    ''' ExecuteFunction without a MergeOption uses MergeOption.AppendOnly. Any returned entity whose
    ''' key the context already tracks keeps its current in-memory values instead of taking the
    ''' values just read from the database.
    ''' </summary>
    Public Function ProviderPaymentAlert_lstAlerts(ByVal criProviderID As Nullable(Of Integer), ByVal criStartDate As Nullable(Of DateTime), ByVal criStopDate As Nullable(Of DateTime)) As ObjectResult(Of ProviderPaymentAlert)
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
            criStartDateParameter = New ObjectParameter("criStartDate", GetType(DateTime))
        End If

        Dim criStopDateParameter As ObjectParameter
        If criStopDate.HasValue Then
            criStopDateParameter = New ObjectParameter("criStopDate", criStopDate)
        Else
            criStopDateParameter = New ObjectParameter("criStopDate", GetType(DateTime))
        End If

        Return MyBase.ExecuteFunction(Of ProviderPaymentAlert)("ProviderPaymentAlert_lstAlerts", criProviderIDParameter, criStartDateParameter, criStopDateParameter)
    End Function

    ''' <summary>
    ''' Builds the same three parameters as the overload above and lets the caller pick the merge
    ''' behaviour. For example, MergeOption.OverwriteChanges replaces tracked values with the
    ''' returned ones, and MergeOption.NoTracking returns objects that are not attached to the
    ''' context.
    ''' </summary>
    Public Function ProviderPaymentAlert_lstAlerts(ByVal criProviderID As Nullable(Of Integer), ByVal criStartDate As Nullable(Of DateTime), ByVal criStopDate As Nullable(Of DateTime), ByVal mergeOption As MergeOption) As ObjectResult(Of ProviderPaymentAlert)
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
            criStartDateParameter = New ObjectParameter("criStartDate", GetType(DateTime))
        End If

        Dim criStopDateParameter As ObjectParameter
        If criStopDate.HasValue Then
            criStopDateParameter = New ObjectParameter("criStopDate", criStopDate)
        Else
            criStopDateParameter = New ObjectParameter("criStopDate", GetType(DateTime))
        End If

        ' mergeOption is a separate ExecuteFunction argument placed before the ObjectParameters.
        ' It controls how results are materialized and is not sent to the database.
        Return MyBase.ExecuteFunction(Of ProviderPaymentAlert)("ProviderPaymentAlert_lstAlerts", mergeOption, criProviderIDParameter, criStartDateParameter, criStopDateParameter)
    End Function

End Class
