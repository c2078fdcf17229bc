' Exposes database function imports of the Entity Framework model as typed methods on the
' CAREEntities object context. Every method follows the same path. Each argument becomes a named
' ObjectParameter, and a missing value becomes a typed null. The inherited ExecuteFunction then
' runs the import whose name is given as the string literal. Methods declared to return
' ObjectResult hand back rows or scalars mapped to the named type, and those declared as Integer
' return the affected-row count that ExecuteFunction reports. The methods keep no state of their
' own between calls beyond the context itself, so they can be called in any order.
Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits ObjectContext

    ''' <summary>
    ''' Runs the ProviderPaymentEntry_lstDetail_Multiple import with ten criteria and maps each
    ''' returned row to ProviderPaymentEntry_Item. An argument left as Nothing is still sent, as a
    ''' typed null, so the import always receives all ten parameters; whether a null criterion
    ''' narrows or widens the result is decided by the database function, not here. The returned
    ''' ObjectResult can be enumerated only once, so a caller needing the rows twice should copy
    ''' them into a list first.
    ''' </summary>
    Public Function ProviderPaymentEntry_lstDetail_Multiple(ByVal criDivisionID As Nullable(Of Integer), ByVal criChildID As Nullable(Of Integer), ByVal criProviderID As Nullable(Of Integer), ByVal criProviderAPID As String, ByVal criProgramID As Nullable(Of Integer), ByVal criStartDate As Nullable(Of DateTime), ByVal criStopDate As Nullable(Of DateTime), ByVal criUserID As Nullable(Of Integer), ByVal criSpecialistID As Nullable(Of Integer), ByVal criIncludeAttendance As Nullable(Of Byte)) As ObjectResult(Of ProviderPaymentEntry_Item)
        Dim criDivisionIDParameter As ObjectParameter
        ' HasValue chooses between sending the value and sending a null of the declared type.
        ' ObjectParameter(name, Type) leaves Value empty but fixes the parameter's type so the
        ' provider can still bind it. Example: criDivisionID = 5 yields a parameter holding 5,
        ' while Nothing yields an Integer parameter with a null value.
        If criDivisionID.HasValue Then
            criDivisionIDParameter = New ObjectParameter("criDivisionID", criDivisionID)
        Else
            criDivisionIDParameter = New ObjectParameter("criDivisionID", GetType(Integer))
        End If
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
        Dim criProviderAPIDParameter As ObjectParameter
        ' Strings are tested with IsNot Nothing rather than HasValue, so an empty string is passed
        ' through as an empty string; only Nothing becomes a null String parameter.
        If criProviderAPID IsNot Nothing Then
            criProviderAPIDParameter = New ObjectParameter("criProviderAPID", criProviderAPID)
        Else
            criProviderAPIDParameter = New ObjectParameter("criProviderAPID", GetType(String))
        End If
        Dim criProgramIDParameter As ObjectParameter
        If criProgramID.HasValue Then
            criProgramIDParameter = New ObjectParameter("criProgramID", criProgramID)
        Else
            criProgramIDParameter = New ObjectParameter("criProgramID", GetType(Integer))
        End If
        Dim criStartDateParameter As ObjectParameter
        ' No check ties the two dates together: a criStartDate later than criStopDate is sent as
        ' given, and any time-of-day part is kept.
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
        Dim criUserIDParameter As ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
        End If
        Dim criSpecialistIDParameter As ObjectParameter
        If criSpecialistID.HasValue Then
            criSpecialistIDParameter = New ObjectParameter("criSpecialistID", criSpecialistID)
        Else
            criSpecialistIDParameter = New ObjectParameter("criSpecialistID", GetType(Integer))
        End If
        Dim criIncludeAttendanceParameter As ObjectParameter
        ' criIncludeAttendance is typed as Byte, so a missing value becomes a Byte-typed null
        ' rather than zero, and the import can tell "not given" from 0.
        If criIncludeAttendance.HasValue Then
            criIncludeAttendanceParameter = New ObjectParameter("criIncludeAttendance", criIncludeAttendance)
        Else
            criIncludeAttendanceParameter = New ObjectParameter("criIncludeAttendance", GetType(Byte))
        End If
        ' The literal must match the function import name in the model, and each parameter name
        ' above must match that import's parameters; if the import cannot be found,
        ' ExecuteFunction throws instead of running anything.
        Return MyBase.ExecuteFunction(Of ProviderPaymentEntry_Item)("ProviderPaymentEntry_lstDetail_Multiple", criDivisionIDParameter, criChildIDParameter, criProviderIDParameter, criProviderAPIDParameter, criProgramIDParameter, criStartDateParameter, criStopDateParameter, criUserIDParameter, criSpecialistIDParameter, criIncludeAttendanceParameter)
    End Function

    ''' <summary>
    ''' Sends the candidate start and stop ages, the effective date and the record's original ages
    ''' to the RateBookDetail_ValidateAge import, and maps its rows to
    ''' RateBookDetail_ValidateAge_Item. The method makes no comparisons itself: it neither checks
    ''' that criStartAge is below criStopAge nor compares the new values with the original ones. Any
    ''' such rule is applied by the database function and reported through the returned rows.
    ''' </summary>
    Public Function RateBookDetail_ValidateAge(ByVal criRateBookDetailID As Nullable(Of Integer), ByVal criEffectiveDate As Nullable(Of DateTime), ByVal criStartAge As Nullable(Of Decimal), ByVal criStopAge As Nullable(Of Decimal), ByVal criStartAgeOriginal As Nullable(Of Decimal), ByVal criStopAgeOriginal As Nullable(Of Decimal)) As ObjectResult(Of RateBookDetail_ValidateAge_Item)
        Dim criRateBookDetailIDParameter As ObjectParameter
        ' A missing criRateBookDetailID is sent as a null Integer parameter, and what the import
        ' does with a null ID is left to the import.
        If criRateBookDetailID.HasValue Then
            criRateBookDetailIDParameter = New ObjectParameter("criRateBookDetailID", criRateBookDetailID)
        Else
            criRateBookDetailIDParameter = New ObjectParameter("criRateBookDetailID", GetType(Integer))
        End If
        Dim criEffectiveDateParameter As ObjectParameter
        If criEffectiveDate.HasValue Then
            criEffectiveDateParameter = New ObjectParameter("criEffectiveDate", criEffectiveDate)
        Else
            criEffectiveDateParameter = New ObjectParameter("criEffectiveDate", GetType(DateTime))
        End If
        Dim criStartAgeParameter As ObjectParameter
        ' Ages are Decimal, so a fractional value such as 2.5 is passed exactly; a missing age
        ' becomes a null Decimal parameter, not zero.
        If criStartAge.HasValue Then
            criStartAgeParameter = New ObjectParameter("criStartAge", criStartAge)
        Else
            criStartAgeParameter = New ObjectParameter("criStartAge", GetType(Decimal))
        End If
        Dim criStopAgeParameter As ObjectParameter
        If criStopAge.HasValue Then
            criStopAgeParameter = New ObjectParameter("criStopAge", criStopAge)
        Else
            criStopAgeParameter = New ObjectParameter("criStopAge", GetType(Decimal))
        End If
        Dim criStartAgeOriginalParameter As ObjectParameter
        ' Passing Nothing for an original age sends a null; the new age is not copied in as a
        ' substitute.
        If criStartAgeOriginal.HasValue Then
            criStartAgeOriginalParameter = New ObjectParameter("criStartAgeOriginal", criStartAgeOriginal)
        Else
            criStartAgeOriginalParameter = New ObjectParameter("criStartAgeOriginal", GetType(Decimal))
        End If
        Dim criStopAgeOriginalParameter As ObjectParameter
        If criStopAgeOriginal.HasValue Then
            criStopAgeOriginalParameter = New ObjectParameter("criStopAgeOriginal", criStopAgeOriginal)
        Else
            criStopAgeOriginalParameter = New ObjectParameter("criStopAgeOriginal", GetType(Decimal))
        End If
        ' Rows are materialized as the ObjectResult is enumerated, so the command's reader stays
        ' open until enumeration finishes or the result is disposed.
        Return MyBase.ExecuteFunction(Of RateBookDetail_ValidateAge_Item)("RateBookDetail_ValidateAge", criRateBookDetailIDParameter, criEffectiveDateParameter, criStartAgeParameter, criStopAgeParameter, criStartAgeOriginalParameter, criStopAgeOriginalParameter)
    End Function

    ''' <summary>
    ''' Runs spGenerateAutoSchedule for one schedule ID and returns the Integer from the non-generic
    ''' ExecuteFunction, which is the affected-row count rather than any value the procedure
    ''' selects. No result rows are mapped here, and criDebug is forwarded as a plain Integer
    ''' without interpretation.
    ''' </summary>
    Public Function spGenerateAutoSchedule(ByVal criScheduleID As Nullable(Of Integer), ByVal criDebug As Nullable(Of Integer)) As Integer
        Dim criScheduleIDParameter As ObjectParameter
        If criScheduleID.HasValue Then
            criScheduleIDParameter = New ObjectParameter("criScheduleID", criScheduleID)
        Else
            criScheduleIDParameter = New ObjectParameter("criScheduleID", GetType(Integer))
        End If
        Dim criDebugParameter As ObjectParameter
        ' As with every criterion here, Nothing is not replaced by a default such as 0; the import
        ' receives a null Integer and decides what that means.
        If criDebug.HasValue Then
            criDebugParameter = New ObjectParameter("criDebug", criDebug)
        Else
            criDebugParameter = New ObjectParameter("criDebug", GetType(Integer))
        End If
        ' The non-generic overload runs the command at once and hands back only the row count, so
        ' there is no result to enumerate or dispose.
        Return MyBase.ExecuteFunction("spGenerateAutoSchedule", criScheduleIDParameter, criDebugParameter)
    End Function

    ''' <summary>
    ''' Returns rows for one payment plan, mapped to FamilyPaymentPlan_lstDetail_Result. A Nothing
    ''' plan ID does not short-circuit to an empty result; the import still runs, with a null
    ''' Integer parameter.
    ''' </summary>
    Public Function FamilyPaymentPlan_lstDetail(ByVal criPaymentPlanID As Nullable(Of Integer)) As ObjectResult(Of FamilyPaymentPlan_lstDetail_Result)
        Dim criPaymentPlanIDParameter As ObjectParameter
        If criPaymentPlanID.HasValue Then
            criPaymentPlanIDParameter = New ObjectParameter("criPaymentPlanID", criPaymentPlanID)
        Else
            criPaymentPlanIDParameter = New ObjectParameter("criPaymentPlanID", GetType(Integer))
        End If
        Return MyBase.ExecuteFunction(Of FamilyPaymentPlan_lstDetail_Result)("FamilyPaymentPlan_lstDetail", criPaymentPlanIDParameter)
    End Function

    ''' <summary>
    ''' Takes seven criteria, the ProviderPaymentEntry_lstDetail_Multiple set without
    ''' criProviderAPID, criSpecialistID and criIncludeAttendance, and returns a single-column
    ''' result typed Nullable(Of Byte). An empty result yields no element at all, which is different
    ''' from an element that is Nothing because the column was null.
    ''' </summary>
    Public Function ProviderPaymentEntry_OnHoldProviderSubmission(ByVal criDivisionID As Nullable(Of Integer), ByVal criChildID As Nullable(Of Integer), ByVal criProviderID As Nullable(Of Integer), ByVal criProgramID As Nullable(Of Integer), ByVal criStartDate As Nullable(Of DateTime), ByVal criStopDate As Nullable(Of DateTime), ByVal criUserID As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of Byte))
        Dim criDivisionIDParameter As ObjectParameter
        If criDivisionID.HasValue Then
            criDivisionIDParameter = New ObjectParameter("criDivisionID", criDivisionID)
        Else
            criDivisionIDParameter = New ObjectParameter("criDivisionID", GetType(Integer))
        End If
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
        Dim criProgramIDParameter As ObjectParameter
        If criProgramID.HasValue Then
            criProgramIDParameter = New ObjectParameter("criProgramID", criProgramID)
        Else
            criProgramIDParameter = New ObjectParameter("criProgramID", GetType(Integer))
        End If
        Dim criStartDateParameter As ObjectParameter
        ' The dates are passed unchanged here too, so both methods that take these criteria see
        ' identical date values for identical arguments.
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
        Dim criUserIDParameter As ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
        End If
        ' Using Nullable(Of Byte) as the element type lets Entity Framework materialize a database
        ' null as Nothing instead of failing on it, as it would for a plain Byte.
        Return MyBase.ExecuteFunction(Of Nullable(Of Byte))("ProviderPaymentEntry_OnHoldProviderSubmission", criDivisionIDParameter, criChildIDParameter, criProviderIDParameter, criProgramIDParameter, criStartDateParameter, criStopDateParameter, criUserIDParameter)
    End Function

    ''' <summary>
    ''' Runs the sFamilyNOADelete_Audit import with a family NOA ID and a user ID, and returns the
    ''' affected-row count. It takes the same two parameters as FamilyNOADelete_Audit below and
    ''' differs only in the import name it calls, so the two give the same outcome only if both
    ''' imports behave the same.
    ''' </summary>
    Public Function sFamilyNOADelete_Audit(ByVal criFamilyNOAID As Nullable(Of Integer), ByVal criUserID As Nullable(Of Integer)) As Integer
        Dim criFamilyNOAIDParameter As ObjectParameter
        If criFamilyNOAID.HasValue Then
            criFamilyNOAIDParameter = New ObjectParameter("criFamilyNOAID", criFamilyNOAID)
        Else
            criFamilyNOAIDParameter = New ObjectParameter("criFamilyNOAID", GetType(Integer))
        End If
        Dim criUserIDParameter As ObjectParameter
        ' A Nothing user ID does not stop the call; the import still runs, with a null Integer for
        ' criUserID.
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
        End If
        Return MyBase.ExecuteFunction("sFamilyNOADelete_Audit", criFamilyNOAIDParameter, criUserIDParameter)
    End Function

    ''' <summary>
    ''' Same parameters and Integer return as sFamilyNOADelete_Audit, but runs the
    ''' FamilyNOADelete_Audit import. Renaming either import in the model breaks only the method
    ''' whose literal names it.
    ''' </summary>
    Public Function FamilyNOADelete_Audit(ByVal criFamilyNOAID As Nullable(Of Integer), ByVal criUserID As Nullable(Of Integer)) As Integer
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
        Return MyBase.ExecuteFunction("FamilyNOADelete_Audit", criFamilyNOAIDParameter, criUserIDParameter)
    End Function

    ''' <summary>
    ''' Runs spmFamilyATSLogin_Delete for one login ID and returns the affected-row count. With
    ''' Nothing, the import still runs and receives a null ID, so zero affected rows is a possible
    ''' result rather than an exception from this method.
    ''' </summary>
    Public Function spmFamilyATSLogin_Delete(ByVal criFamilyATSLoginID As Nullable(Of Integer)) As Integer
        Dim criFamilyATSLoginIDParameter As ObjectParameter
        If criFamilyATSLoginID.HasValue Then
            criFamilyATSLoginIDParameter = New ObjectParameter("criFamilyATSLoginID", criFamilyATSLoginID)
        Else
            criFamilyATSLoginIDParameter = New ObjectParameter("criFamilyATSLoginID", GetType(Integer))
        End If
        Return MyBase.ExecuteFunction("spmFamilyATSLogin_Delete", criFamilyATSLoginIDParameter)
    End Function

    ''' <summary>
    ''' Sends a family ID, login, password, PIN, confirmation image ID and names to
    ''' spmFamilyATSLogin_Insert, and returns its single Nullable(Of Integer) column, which arrives
    ''' as Nothing when the column is null. The strings are passed as given, with no trimming,
    ''' length or format check.
    ''' </summary>
    Public Function spmFamilyATSLogin_Insert(ByVal criFamilyID As Nullable(Of Integer), ByVal criATSLogin As String, ByVal criATSPassword As String, ByVal criPinCode As String, ByVal criConfirmationImageID As Nullable(Of Integer), ByVal criFirstName As String, ByVal criLastName As String) As ObjectResult(Of Nullable(Of Integer))
        Dim criFamilyIDParameter As ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New ObjectParameter("criFamilyID", GetType(Integer))
        End If
        Dim criATSLoginParameter As ObjectParameter
        ' An empty login string counts as present and is sent as an empty string; only Nothing is
        ' turned into a null String parameter, and the same holds for the password, PIN and names
        ' below.
        If criATSLogin IsNot Nothing Then
            criATSLoginParameter = New ObjectParameter("criATSLogin", criATSLogin)
        Else
            criATSLoginParameter = New ObjectParameter("criATSLogin", GetType(String))
        End If
        Dim criATSPasswordParameter As ObjectParameter
        If criATSPassword IsNot Nothing Then
            criATSPasswordParameter = New ObjectParameter("criATSPassword", criATSPassword)
        Else
            criATSPasswordParameter = New ObjectParameter("criATSPassword", GetType(String))
        End If
        Dim criPinCodeParameter As ObjectParameter
        If criPinCode IsNot Nothing Then
            criPinCodeParameter = New ObjectParameter("criPinCode", criPinCode)
        Else
            criPinCodeParameter = New ObjectParameter("criPinCode", GetType(String))
        End If
        Dim criConfirmationImageIDParameter As ObjectParameter
        ' criConfirmationImageID is the only non-string criterion after criFamilyID; a missing
        ' image ID is sent as a null Integer rather than 0.
        If criConfirmationImageID.HasValue Then
            criConfirmationImageIDParameter = New ObjectParameter("criConfirmationImageID", criConfirmationImageID)
        Else
            criConfirmationImageIDParameter = New ObjectParameter("criConfirmationImageID", GetType(Integer))
        End If
        Dim criFirstNameParameter As ObjectParameter
        If criFirstName IsNot Nothing Then
            criFirstNameParameter = New ObjectParameter("criFirstName", criFirstName)
        Else
            criFirstNameParameter = New ObjectParameter("criFirstName", GetType(String))
        End If
        Dim criLastNameParameter As ObjectParameter
        If criLastName IsNot Nothing Then
            criLastNameParameter = New ObjectParameter("criLastName", criLastName)
        Else
            criLastNameParameter = New ObjectParameter("criLastName", GetType(String))
        End If
        ' Here the VB argument order puts criPinCode and criConfirmationImageID before the names.
        ' Callers switching between this method and the update should check each signature, or use
        ' named arguments.
        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("spmFamilyATSLogin_Insert", criFamilyIDParameter, criATSLoginParameter, criATSPasswordParameter, criPinCodeParameter, criConfirmationImageIDParameter, criFirstNameParameter, criLastNameParameter)
    End Function

    ''' <summary>
    ''' Updates through spmFamilyATSLogin_Update and returns its single Nullable(Of Integer) column.
    ''' The argument order differs from spmFamilyATSLogin_Insert: criFamilyATSLoginID comes first,
    ''' and criFirstName and criLastName come before criPinCode and criConfirmationImageID. A
    ''' positional call copied from the insert would therefore pass values into the wrong arguments.
    ''' </summary>
    Public Function spmFamilyATSLogin_Update(ByVal criFamilyATSLoginID As Nullable(Of Integer), ByVal criFamilyID As Nullable(Of Integer), ByVal criATSLogin As String, ByVal criATSPassword As String, ByVal criFirstName As String, ByVal criLastName As String, ByVal criPinCode As String, ByVal criConfirmationImageID As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of Integer))
        Dim criFamilyATSLoginIDParameter As ObjectParameter
        ' A Nothing criFamilyATSLoginID is sent as a null Integer, and choosing which row, if any,
        ' to change is left to the import.
        If criFamilyATSLoginID.HasValue Then
            criFamilyATSLoginIDParameter = New ObjectParameter("criFamilyATSLoginID", criFamilyATSLoginID)
        Else
            criFamilyATSLoginIDParameter = New ObjectParameter("criFamilyATSLoginID", GetType(Integer))
        End If
        Dim criFamilyIDParameter As ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New ObjectParameter("criFamilyID", GetType(Integer))
        End If
        Dim criATSLoginParameter As ObjectParameter
        If criATSLogin IsNot Nothing Then
            criATSLoginParameter = New ObjectParameter("criATSLogin", criATSLogin)
        Else
            criATSLoginParameter = New ObjectParameter("criATSLogin", GetType(String))
        End If
        Dim criATSPasswordParameter As ObjectParameter
        If criATSPassword IsNot Nothing Then
            criATSPasswordParameter = New ObjectParameter("criATSPassword", criATSPassword)
        Else
            criATSPasswordParameter = New ObjectParameter("criATSPassword", GetType(String))
        End If
        Dim criFirstNameParameter As ObjectParameter
        If criFirstName IsNot Nothing Then
            criFirstNameParameter = New ObjectParameter("criFirstName", criFirstName)
        Else
            criFirstNameParameter = New ObjectParameter("criFirstName", GetType(String))
        End If
        Dim criLastNameParameter As ObjectParameter
        If criLastName IsNot Nothing Then
            criLastNameParameter = New ObjectParameter("criLastName", criLastName)
        Else
            criLastNameParameter = New ObjectParameter("criLastName", GetType(String))
        End If
        Dim criPinCodeParameter As ObjectParameter
        If criPinCode IsNot Nothing Then
            criPinCodeParameter = New ObjectParameter("criPinCode", criPinCode)
        Else
            criPinCodeParameter = New ObjectParameter("criPinCode", GetType(String))
        End If
        Dim criConfirmationImageIDParameter As ObjectParameter
        If criConfirmationImageID.HasValue Then
            criConfirmationImageIDParameter = New ObjectParameter("criConfirmationImageID", criConfirmationImageID)
        Else
            criConfirmationImageIDParameter = New ObjectParameter("criConfirmationImageID", GetType(Integer))
        End If
        ' The generic overload is used, unlike the provider update below, so whatever single value
        ' the procedure returns reaches the caller through the ObjectResult.
        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("spmFamilyATSLogin_Update", criFamilyATSLoginIDParameter, criFamilyIDParameter, criATSLoginParameter, criATSPasswordParameter, criFirstNameParameter, criLastNameParameter, criPinCodeParameter, criConfirmationImageIDParameter)
    End Function

    ''' <summary>
    ''' Provider counterpart of spmFamilyATSLogin_Delete: one login ID goes in and the affected-row
    ''' count comes out, and a Nothing ID still runs the import with a null Integer.
    ''' </summary>
    Public Function spmProviderATSLogin_Delete(ByVal criProviderATSLoginID As Nullable(Of Integer)) As Integer
        Dim criProviderATSLoginIDParameter As ObjectParameter
        If criProviderATSLoginID.HasValue Then
            criProviderATSLoginIDParameter = New ObjectParameter("criProviderATSLoginID", criProviderATSLoginID)
        Else
            criProviderATSLoginIDParameter = New ObjectParameter("criProviderATSLoginID", GetType(Integer))
        End If
        Return MyBase.ExecuteFunction("spmProviderATSLogin_Delete", criProviderATSLoginIDParameter)
    End Function

    ''' <summary>
    ''' Provider counterpart of the family insert, without the PIN or confirmation image. It returns
    ''' one Nullable(Of Integer) column, which arrives as Nothing when the column is null.
    ''' </summary>
    Public Function spmProviderATSLogin_Insert(ByVal criProviderID As Nullable(Of Integer), ByVal criATSLogin As String, ByVal criATSPassword As String, ByVal criFirstName As String, ByVal criLastName As String) As ObjectResult(Of Nullable(Of Integer))
        Dim criProviderIDParameter As ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Integer))
        End If
        Dim criATSLoginParameter As ObjectParameter
        If criATSLogin IsNot Nothing Then
            criATSLoginParameter = New ObjectParameter("criATSLogin", criATSLogin)
        Else
            criATSLoginParameter = New ObjectParameter("criATSLogin", GetType(String))
        End If
        Dim criATSPasswordParameter As ObjectParameter
        If criATSPassword IsNot Nothing Then
            criATSPasswordParameter = New ObjectParameter("criATSPassword", criATSPassword)
        Else
            criATSPasswordParameter = New ObjectParameter("criATSPassword", GetType(String))
        End If
        Dim criFirstNameParameter As ObjectParameter
        If criFirstName IsNot Nothing Then
            criFirstNameParameter = New ObjectParameter("criFirstName", criFirstName)
        Else
            criFirstNameParameter = New ObjectParameter("criFirstName", GetType(String))
        End If
        Dim criLastNameParameter As ObjectParameter
        If criLastName IsNot Nothing Then
            criLastNameParameter = New ObjectParameter("criLastName", criLastName)
        Else
            criLastNameParameter = New ObjectParameter("criLastName", GetType(String))
        End If
        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("spmProviderATSLogin_Insert", criProviderIDParameter, criATSLoginParameter, criATSPasswordParameter, criFirstNameParameter, criLastNameParameter)
    End Function

    ''' <summary>
    ''' Unlike spmFamilyATSLogin_Update, this update uses the non-generic ExecuteFunction and
    ''' returns only the affected-row count, so any value the procedure selects is not available to
    ''' the caller.
    ''' </summary>
    Public Function spmProviderATSLogin_Update(ByVal criProviderATSLoginID As Nullable(Of Integer), ByVal criProviderID As Nullable(Of Integer), ByVal criATSLogin As String, ByVal criATSPassword As String, ByVal criFirstName As String, ByVal criLastName As String) As Integer
        Dim criProviderATSLoginIDParameter As ObjectParameter
        If criProviderATSLoginID.HasValue Then
            criProviderATSLoginIDParameter = New ObjectParameter("criProviderATSLoginID", criProviderATSLoginID)
        Else
            criProviderATSLoginIDParameter = New ObjectParameter("criProviderATSLoginID", GetType(Integer))
        End If
        Dim criProviderIDParameter As ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Integer))
        End If
        Dim criATSLoginParameter As ObjectParameter
        If criATSLogin IsNot Nothing Then
            criATSLoginParameter = New ObjectParameter("criATSLogin", criATSLogin)
        Else
            criATSLoginParameter = New ObjectParameter("criATSLogin", GetType(String))
        End If
        Dim criATSPasswordParameter As ObjectParameter
        If criATSPassword IsNot Nothing Then
            criATSPasswordParameter = New ObjectParameter("criATSPassword", criATSPassword)
        Else
            criATSPasswordParameter = New ObjectParameter("criATSPassword", GetType(String))
        End If
        Dim criFirstNameParameter As ObjectParameter
        If criFirstName IsNot Nothing Then
            criFirstNameParameter = New ObjectParameter("criFirstName", criFirstName)
        Else
            criFirstNameParameter = New ObjectParameter("criFirstName", GetType(String))
        End If
        Dim criLastNameParameter As ObjectParameter
        If criLastName IsNot Nothing Then
            criLastNameParameter = New ObjectParameter("criLastName", criLastName)
        Else
            criLastNameParameter = New ObjectParameter("criLastName", GetType(String))
        End If
        ' Six parameters are sent, with no PIN or image values, matching this method's signature
        ' rather than the family update's.
        Return MyBase.ExecuteFunction("spmProviderATSLogin_Update", criProviderATSLoginIDParameter, criProviderIDParameter, criATSLoginParameter, criATSPasswordParameter, criFirstNameParameter, criLastNameParameter)
    End Function

    ''' <summary>
    ''' Returns rows from the sfrmAttendanceEntry_Classroom_lstChildren import for one classroom,
    ''' date range and user, mapped to sfrmAttendanceEntry_Classroom_lstChildren_Result. It takes
    ''' the same four criteria as AttendanceEntryClassroomChildList below. The two differ in the
    ''' import they call and in the type rows are mapped to, so their results cannot share one typed
    ''' collection.
    ''' </summary>
    Public Function sfrmAttendanceEntry_Classroom_lstChildren(ByVal criClassroomID As Nullable(Of Integer), ByVal criStartDate As Nullable(Of DateTime), ByVal criStopDate As Nullable(Of DateTime), ByVal criUserID As Nullable(Of Integer)) As ObjectResult(Of sfrmAttendanceEntry_Classroom_lstChildren_Result)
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
            criStartDateParameter = New ObjectParameter("criStartDate", GetType(DateTime))
        End If
        Dim criStopDateParameter As ObjectParameter
        ' A missing stop date is sent as a null DateTime rather than being defaulted to the start
        ' date or to today.
        If criStopDate.HasValue Then
            criStopDateParameter = New ObjectParameter("criStopDate", criStopDate)
        Else
            criStopDateParameter = New ObjectParameter("criStopDate", GetType(DateTime))
        End If
        Dim criUserIDParameter As ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
        End If
        Return MyBase.ExecuteFunction(Of sfrmAttendanceEntry_Classroom_lstChildren_Result)("sfrmAttendanceEntry_Classroom_lstChildren", criClassroomIDParameter, criStartDateParameter, criStopDateParameter, criUserIDParameter)
    End Function

    ''' <summary>
    ''' Same four criteria as the method above, but runs AttendanceEntryClassroomChildList and
    ''' materializes AttendanceEntryChildListItem. The import's result mapping must fit that type,
    ''' or materialization fails when the rows are read.
    ''' </summary>
    Public Function AttendanceEntryClassroomChildList(ByVal criClassroomID As Nullable(Of Integer), ByVal criStartDate As Nullable(Of DateTime), ByVal criStopDate As Nullable(Of DateTime), ByVal criUserID As Nullable(Of Integer)) As ObjectResult(Of AttendanceEntryChildListItem)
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
            criStartDateParameter = New ObjectParameter("criStartDate", GetType(DateTime))
        End If
        Dim criStopDateParameter As ObjectParameter
        If criStopDate.HasValue Then
            criStopDateParameter = New ObjectParameter("criStopDate", criStopDate)
        Else
            criStopDateParameter = New ObjectParameter("criStopDate", GetType(DateTime))
        End If
        Dim criUserIDParameter As ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
        End If
        Return MyBase.ExecuteFunction(Of AttendanceEntryChildListItem)("AttendanceEntryClassroomChildList", criClassroomIDParameter, criStartDateParameter, criStopDateParameter, criUserIDParameter)
    End Function

    ''' <summary>
    ''' Runs sfrmSchoolTrackVacation_Delete for one template school track vacation ID and returns
    ''' the affected-row count.
    ''' </summary>
    Public Function sfrmSchoolTrackVacation_Delete(ByVal criTemplateSchoolTrackVacationID As Nullable(Of Integer)) As Integer
        Dim criTemplateSchoolTrackVacationIDParameter As ObjectParameter
        If criTemplateSchoolTrackVacationID.HasValue Then
            criTemplateSchoolTrackVacationIDParameter = New ObjectParameter("criTemplateSchoolTrackVacationID", criTemplateSchoolTrackVacationID)
        Else
            criTemplateSchoolTrackVacationIDParameter = New ObjectParameter("criTemplateSchoolTrackVacationID", GetType(Integer))
        End If
        Return MyBase.ExecuteFunction("sfrmSchoolTrackVacation_Delete", criTemplateSchoolTrackVacationIDParameter)
    End Function

    ''' <summary>
    ''' Takes the same single ID as sfrmSchoolTrackVacation_Delete but runs
    ''' SchoolTrackVacation_BulkDelete. The returned count is whatever ExecuteFunction reports for
    ''' that import, so this method does not limit it to one row.
    ''' </summary>
    Public Function SchoolTrackVacation_BulkDelete(ByVal criTemplateSchoolTrackVacationID As Nullable(Of Integer)) As Integer
        Dim criTemplateSchoolTrackVacationIDParameter As ObjectParameter
        If criTemplateSchoolTrackVacationID.HasValue Then
            criTemplateSchoolTrackVacationIDParameter = New ObjectParameter("criTemplateSchoolTrackVacationID", criTemplateSchoolTrackVacationID)
        Else
            criTemplateSchoolTrackVacationIDParameter = New ObjectParameter("criTemplateSchoolTrackVacationID", GetType(Integer))
        End If
        Return MyBase.ExecuteFunction("SchoolTrackVacation_BulkDelete", criTemplateSchoolTrackVacationIDParameter)
    End Function
End Class
