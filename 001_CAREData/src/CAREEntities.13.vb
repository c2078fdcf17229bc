' Exposes a set of stored-procedure function imports of the model as ordinary methods on the
' CAREEntities object context. Every method follows the same path. Each argument becomes a named
' ObjectParameter, and a missing argument becomes a parameter that carries only its CLR type, so
' the database receives a typed null. The parameters are then handed to ExecuteFunction together
' with the import's name. Methods declared with a result type return an ObjectResult sequence of
' rows or scalar values, while those returning Integer use the untyped ExecuteFunction and pass
' back its affected-row count. The methods share no state beyond the context and its connection,
' so they can be called in any order.
Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits ObjectContext

    ''' <summary>
    ''' Runs the SMSUtility_lstFamilyProvider import with seventeen filter arguments and returns its
    ''' rows as SMSUtility_lstFamilyProvider_Result objects. Any argument may be left as Nothing. It
    ''' then reaches the procedure as a null of the matching type instead of being dropped, so the
    ''' parameter list carries all seventeen names on every call.
    ''' </summary>
    Public Function SMSUtility_lstFamilyProvider(ByVal criObjectTypeID As Nullable(Of Integer), ByVal criObjectID As Nullable(Of Integer), ByVal criName As String, ByVal criZipCode As Nullable(Of Integer), ByVal criProvideTypeID As Nullable(Of Integer), ByVal criProviderID As Nullable(Of Integer), ByVal criSpecialist As String, ByVal criClassroom As String, ByVal criDivisionID As Nullable(Of Integer), ByVal criIncludeEmergencyContacts As Nullable(Of Byte), ByVal criProgramID As Nullable(Of Integer), ByVal criCountyID As Nullable(Of Integer), ByVal criLanguage As String, ByVal criCertStopDateFrom As Nullable(Of Date), ByVal criCertStopDateTo As Nullable(Of Date), ByVal criUserID As Nullable(Of Integer), ByVal criCalledFromUtility As Nullable(Of Byte)) As ObjectResult(Of SMSUtility_lstFamilyProvider_Result)

        ' Each nullable value-type argument is mapped the same way: HasValue chooses between a
        ' parameter carrying the value and one carrying only GetType(Integer). For example,
        ' criObjectTypeID = 3 yields criObjectTypeID with value 3, while Nothing yields
        ' criObjectTypeID typed as Integer with a null value.
        Dim criObjectTypeIDParameter As ObjectParameter
        If criObjectTypeID.HasValue Then
            criObjectTypeIDParameter = New ObjectParameter("criObjectTypeID", criObjectTypeID)
        Else
            ' The type-only constructor is used because a missing value has no type of its own.
            ' Passing the type keeps the parameter typed as Integer while its value stays null.
            criObjectTypeIDParameter = New ObjectParameter("criObjectTypeID", GetType(Integer))
        End If

        Dim criObjectIDParameter As ObjectParameter
        If criObjectID.HasValue Then
            criObjectIDParameter = New ObjectParameter("criObjectID", criObjectID)
        Else
            criObjectIDParameter = New ObjectParameter("criObjectID", GetType(Integer))
        End If

        ' String arguments are tested with IsNot Nothing instead of HasValue, since String is a
        ' reference type. Only Nothing becomes a typed null; any other string is sent exactly as
        ' given, with no trimming or conversion here.
        Dim criNameParameter As ObjectParameter
        If criName IsNot Nothing Then
            criNameParameter = New ObjectParameter("criName", criName)
        Else
            criNameParameter = New ObjectParameter("criName", GetType(String))
        End If

        ' The zip code is taken as a Nullable Integer, so it travels as a number. A value such as
        ' 02134 arrives as 2134 because an Integer keeps no leading zeros.
        Dim criZipCodeParameter As ObjectParameter
        If criZipCode.HasValue Then
            criZipCodeParameter = New ObjectParameter("criZipCode", criZipCode)
        Else
            criZipCodeParameter = New ObjectParameter("criZipCode", GetType(Integer))
        End If

        Dim criProvideTypeIDParameter As ObjectParameter
        If criProvideTypeID.HasValue Then
            criProvideTypeIDParameter = New ObjectParameter("criProvideTypeID", criProvideTypeID)
        Else
            criProvideTypeIDParameter = New ObjectParameter("criProvideTypeID", GetType(Integer))
        End If

        Dim criProviderIDParameter As ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Integer))
        End If

        Dim criSpecialistParameter As ObjectParameter
        If criSpecialist IsNot Nothing Then
            criSpecialistParameter = New ObjectParameter("criSpecialist", criSpecialist)
        Else
            criSpecialistParameter = New ObjectParameter("criSpecialist", GetType(String))
        End If

        Dim criClassroomParameter As ObjectParameter
        If criClassroom IsNot Nothing Then
            criClassroomParameter = New ObjectParameter("criClassroom", criClassroom)
        Else
            criClassroomParameter = New ObjectParameter("criClassroom", GetType(String))
        End If

        Dim criDivisionIDParameter As ObjectParameter
        If criDivisionID.HasValue Then
            criDivisionIDParameter = New ObjectParameter("criDivisionID", criDivisionID)
        Else
            criDivisionIDParameter = New ObjectParameter("criDivisionID", GetType(Integer))
        End If

        ' criIncludeEmergencyContacts is a Nullable Byte, so both branches use Byte. A caller
        ' passing 1 sends the byte 1, and Nothing sends a Byte-typed null.
        Dim criIncludeEmergencyContactsParameter As ObjectParameter
        If criIncludeEmergencyContacts.HasValue Then
            criIncludeEmergencyContactsParameter = New ObjectParameter("criIncludeEmergencyContacts", criIncludeEmergencyContacts)
        Else
            criIncludeEmergencyContactsParameter = New ObjectParameter("criIncludeEmergencyContacts", GetType(Byte))
        End If

        Dim criProgramIDParameter As ObjectParameter
        If criProgramID.HasValue Then
            criProgramIDParameter = New ObjectParameter("criProgramID", criProgramID)
        Else
            criProgramIDParameter = New ObjectParameter("criProgramID", GetType(Integer))
        End If

        Dim criCountyIDParameter As ObjectParameter
        If criCountyID.HasValue Then
            criCountyIDParameter = New ObjectParameter("criCountyID", criCountyID)
        Else
            criCountyIDParameter = New ObjectParameter("criCountyID", GetType(Integer))
        End If

        Dim criLanguageParameter As ObjectParameter
        If criLanguage IsNot Nothing Then
            criLanguageParameter = New ObjectParameter("criLanguage", criLanguage)
        Else
            criLanguageParameter = New ObjectParameter("criLanguage", GetType(String))
        End If

        ' criCertStopDateFrom and criCertStopDateTo are independent parameters: either, both or
        ' neither may be supplied. No ordering check between them is made before the call, so that
        ' rule is left to the procedure.
        Dim criCertStopDateFromParameter As ObjectParameter
        If criCertStopDateFrom.HasValue Then
            criCertStopDateFromParameter = New ObjectParameter("criCertStopDateFrom", criCertStopDateFrom)
        Else
            ' GetType(Date) is the Visual Basic name for System.DateTime, so a missing date
            ' arrives as a DateTime-typed null.
            criCertStopDateFromParameter = New ObjectParameter("criCertStopDateFrom", GetType(Date))
        End If

        Dim criCertStopDateToParameter As ObjectParameter
        If criCertStopDateTo.HasValue Then
            criCertStopDateToParameter = New ObjectParameter("criCertStopDateTo", criCertStopDateTo)
        Else
            criCertStopDateToParameter = New ObjectParameter("criCertStopDateTo", GetType(Date))
        End If

        Dim criUserIDParameter As ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
        End If

        ' criCalledFromUtility follows the same Byte pattern as criIncludeEmergencyContacts. Its
        ' value is passed through unchanged and is not interpreted by this method.
        Dim criCalledFromUtilityParameter As ObjectParameter
        If criCalledFromUtility.HasValue Then
            criCalledFromUtilityParameter = New ObjectParameter("criCalledFromUtility", criCalledFromUtility)
        Else
            criCalledFromUtilityParameter = New ObjectParameter("criCalledFromUtility", GetType(Byte))
        End If

        ' The generic ExecuteFunction runs the import named by the first string and materialises
        ' each row as SMSUtility_lstFamilyProvider_Result. The returned ObjectResult must be read
        ' while this context is alive and can be enumerated only once. Callers that need the rows
        ' twice should copy them first, for example with ToList.
        Return MyBase.ExecuteFunction(Of SMSUtility_lstFamilyProvider_Result)("SMSUtility_lstFamilyProvider", criObjectTypeIDParameter, criObjectIDParameter, criNameParameter, criZipCodeParameter, criProvideTypeIDParameter, criProviderIDParameter, criSpecialistParameter, criClassroomParameter, criDivisionIDParameter, criIncludeEmergencyContactsParameter, criProgramIDParameter, criCountyIDParameter, criLanguageParameter, criCertStopDateFromParameter, criCertStopDateToParameter, criUserIDParameter, criCalledFromUtilityParameter)
    End Function


    ''' <summary>
    ''' Wraps ChildEmergencyContact_lstContact with a single child id. When criChildID is Nothing
    ''' the procedure still runs, receiving an Integer-typed null for criChildID.
    ''' </summary>
    Public Function ChildEmergencyContact_lstContact(ByVal criChildID As Nullable(Of Integer)) As ObjectResult(Of ChildEmergencyContact_lstContact_Result)

        Dim criChildIDParameter As ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New ObjectParameter("criChildID", GetType(Integer))
        End If

        ' Rows come back as ChildEmergencyContact_lstContact_Result. When nothing matches, the
        ' caller sees an empty sequence, not Nothing.
        Return MyBase.ExecuteFunction(Of ChildEmergencyContact_lstContact_Result)("ChildEmergencyContact_lstContact", criChildIDParameter)
    End Function

    ''' <summary>
    ''' Looks up by an attendance id and an attendance detail id, either of which may be null, and
    ''' maps the rows onto TimeSheetEntry_subAttendance_Item. The import name string and the result
    ''' class are independent: the string must match the model's function import, while the class
    ''' defines how columns map to properties.
    ''' </summary>
    Public Function AttendanceHistoryDetail_TimeSheetEntry_Find(ByVal criAttendanceID As Nullable(Of Integer), ByVal criAttendanceDetailID As Nullable(Of Integer)) As ObjectResult(Of TimeSheetEntry_subAttendance_Item)

        Dim criAttendanceIDParameter As ObjectParameter
        If criAttendanceID.HasValue Then
            criAttendanceIDParameter = New ObjectParameter("criAttendanceID", criAttendanceID)
        Else
            criAttendanceIDParameter = New ObjectParameter("criAttendanceID", GetType(Integer))
        End If

        Dim criAttendanceDetailIDParameter As ObjectParameter
        If criAttendanceDetailID.HasValue Then
            criAttendanceDetailIDParameter = New ObjectParameter("criAttendanceDetailID", criAttendanceDetailID)
        Else
            criAttendanceDetailIDParameter = New ObjectParameter("criAttendanceDetailID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of TimeSheetEntry_subAttendance_Item)("AttendanceHistoryDetail_TimeSheetEntry_Find", criAttendanceIDParameter, criAttendanceDetailIDParameter)
    End Function

    ''' <summary>
    ''' Sends seven contact fields for one child to the UpdateFamilyEmergenecyContact import. The
    ''' name string must match the model's import character for character, so it is kept exactly as
    ''' written. The method returns an Integer instead of rows because it calls the untyped
    ''' ExecuteFunction.
    ''' </summary>
    Public Function UpdateFamilyEmergenecyContact(ByVal criChildID As Nullable(Of Integer), ByVal criParenttypeID As Nullable(Of Integer), ByVal criHomePhoneNumber As String, ByVal criCellPhoneNumber As String, ByVal criCellPhoneAddSMS As Nullable(Of Boolean), ByVal criWorkPhoneNumber As String, ByVal criExtension As String) As Integer

        Dim criChildIDParameter As ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New ObjectParameter("criChildID", GetType(Integer))
        End If

        Dim criParenttypeIDParameter As ObjectParameter
        If criParenttypeID.HasValue Then
            criParenttypeIDParameter = New ObjectParameter("criParenttypeID", criParenttypeID)
        Else
            criParenttypeIDParameter = New ObjectParameter("criParenttypeID", GetType(Integer))
        End If

        Dim criHomePhoneNumberParameter As ObjectParameter
        If criHomePhoneNumber IsNot Nothing Then
            criHomePhoneNumberParameter = New ObjectParameter("criHomePhoneNumber", criHomePhoneNumber)
        Else
            criHomePhoneNumberParameter = New ObjectParameter("criHomePhoneNumber", GetType(String))
        End If

        Dim criCellPhoneNumberParameter As ObjectParameter
        If criCellPhoneNumber IsNot Nothing Then
            criCellPhoneNumberParameter = New ObjectParameter("criCellPhoneNumber", criCellPhoneNumber)
        Else
            criCellPhoneNumberParameter = New ObjectParameter("criCellPhoneNumber", GetType(String))
        End If

        ' criCellPhoneAddSMS is the only Boolean argument in this file. True and False are sent as
        ' given, and Nothing sends a Boolean-typed null, not False.
        Dim criCellPhoneAddSMSParameter As ObjectParameter
        If criCellPhoneAddSMS.HasValue Then
            criCellPhoneAddSMSParameter = New ObjectParameter("criCellPhoneAddSMS", criCellPhoneAddSMS)
        Else
            criCellPhoneAddSMSParameter = New ObjectParameter("criCellPhoneAddSMS", GetType(Boolean))
        End If

        ' Phone numbers and the extension are strings, so characters such as dashes or spaces are
        ' passed through untouched.
        Dim criWorkPhoneNumberParameter As ObjectParameter
        If criWorkPhoneNumber IsNot Nothing Then
            criWorkPhoneNumberParameter = New ObjectParameter("criWorkPhoneNumber", criWorkPhoneNumber)
        Else
            criWorkPhoneNumberParameter = New ObjectParameter("criWorkPhoneNumber", GetType(String))
        End If

        Dim criExtensionParameter As ObjectParameter
        If criExtension IsNot Nothing Then
            criExtensionParameter = New ObjectParameter("criExtension", criExtension)
        Else
            criExtensionParameter = New ObjectParameter("criExtension", GetType(String))
        End If

        ' The untyped ExecuteFunction returns the affected-row count reported for the command, and
        ' that count is handed to the caller unchanged.
        Return MyBase.ExecuteFunction("UpdateFamilyEmergenecyContact", criChildIDParameter, criParenttypeIDParameter, criHomePhoneNumberParameter, criCellPhoneNumberParameter, criCellPhoneAddSMSParameter, criWorkPhoneNumberParameter, criExtensionParameter)
    End Function


    ''' <summary>
    ''' Lists FamilyCaseNote rows for a family, with criquery passed as a plain string alongside the
    ''' family id. This overload leaves the context's merge behaviour at its default.
    ''' </summary>
    Public Function Family_lstNotes(ByVal criFamilyID As Nullable(Of Integer), ByVal criquery As String) As ObjectResult(Of FamilyCaseNote)

        Dim criFamilyIDParameter As ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New ObjectParameter("criFamilyID", GetType(Integer))
        End If

        Dim criqueryParameter As ObjectParameter
        If criquery IsNot Nothing Then
            criqueryParameter = New ObjectParameter("criquery", criquery)
        Else
            criqueryParameter = New ObjectParameter("criquery", GetType(String))
        End If

        Return MyBase.ExecuteFunction(Of FamilyCaseNote)("Family_lstNotes", criFamilyIDParameter, criqueryParameter)
    End Function

    ''' <summary>
    ''' Makes the same call as the overload above but takes a MergeOption. ExecuteFunction uses it
    ''' to decide how returned FamilyCaseNote objects combine with ones the context already tracks.
    ''' For example, OverwriteChanges refreshes them from the database, and NoTracking leaves the
    ''' context untouched.
    ''' </summary>
    Public Function Family_lstNotes(ByVal criFamilyID As Nullable(Of Integer), ByVal criquery As String, ByVal mergeOption As MergeOption) As ObjectResult(Of FamilyCaseNote)

        Dim criFamilyIDParameter As ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New ObjectParameter("criFamilyID", GetType(Integer))
        End If

        Dim criqueryParameter As ObjectParameter
        If criquery IsNot Nothing Then
            criqueryParameter = New ObjectParameter("criquery", criquery)
        Else
            criqueryParameter = New ObjectParameter("criquery", GetType(String))
        End If

        ' The MergeOption goes between the import name and the parameters. Both overloads build
        ' identical parameters, so a change to one must be copied to the other.
        Return MyBase.ExecuteFunction(Of FamilyCaseNote)("Family_lstNotes", mergeOption, criFamilyIDParameter, criqueryParameter)
    End Function


    ''' <summary>
    ''' Lists ProviderLog rows for a provider, built exactly like Family_lstNotes: an id plus a
    ''' criquery string, each sent as a typed null when missing.
    ''' </summary>
    Public Function Provider_subLogNotes(ByVal criProviderID As Nullable(Of Integer), ByVal criquery As String) As ObjectResult(Of ProviderLog)

        Dim criProviderIDParameter As ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Integer))
        End If

        Dim criqueryParameter As ObjectParameter
        If criquery IsNot Nothing Then
            criqueryParameter = New ObjectParameter("criquery", criquery)
        Else
            criqueryParameter = New ObjectParameter("criquery", GetType(String))
        End If

        Return MyBase.ExecuteFunction(Of ProviderLog)("Provider_subLogNotes", criProviderIDParameter, criqueryParameter)
    End Function

    ''' <summary>
    ''' MergeOption variant of Provider_subLogNotes. With MergeOption.NoTracking, the returned
    ''' ProviderLog objects are not attached to this context, so later changes to them are not
    ''' picked up by SaveChanges.
    ''' </summary>
    Public Function Provider_subLogNotes(ByVal criProviderID As Nullable(Of Integer), ByVal criquery As String, ByVal mergeOption As MergeOption) As ObjectResult(Of ProviderLog)

        Dim criProviderIDParameter As ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Integer))
        End If

        Dim criqueryParameter As ObjectParameter
        If criquery IsNot Nothing Then
            criqueryParameter = New ObjectParameter("criquery", criquery)
        Else
            criqueryParameter = New ObjectParameter("criquery", GetType(String))
        End If

        ' The parameters mirror the two-argument overload above, so the two must be kept in step.
        Return MyBase.ExecuteFunction(Of ProviderLog)("Provider_subLogNotes", mergeOption, criProviderIDParameter, criqueryParameter)
    End Function


    ''' <summary>
    ''' Returns a sequence of nullable DateTime values instead of objects, so each row contributes
    ''' one date that may itself be null. A caller taking FirstOrDefault cannot tell an empty result
    ''' from a null first value.
    ''' </summary>
    Public Function Family_subFamilyFees_PaymentPlanDate(ByVal criFamilyID As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of DateTime))

        Dim criFamilyIDParameter As ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New ObjectParameter("criFamilyID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of Nullable(Of DateTime))("Family_subFamilyFees_PaymentPlanDate", criFamilyIDParameter)
    End Function


    ''' <summary>
    ''' Takes only a user id and returns DashboardSMSReminderNotification rows. A Nothing user id
    ''' still runs the procedure, with an Integer-typed null.
    ''' </summary>
    Public Function SMSReminderNotifications(ByVal criUserID As Nullable(Of Integer)) As ObjectResult(Of DashboardSMSReminderNotification)

        Dim criUserIDParameter As ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of DashboardSMSReminderNotification)("SMSReminderNotifications", criUserIDParameter)
    End Function

    ''' <summary>
    ''' Passes ten arguments to TimeSheetEntry_ValidateDivision and returns a sequence of nullable
    ''' Integer scalars instead of rows. The procedure decides what those numbers mean; this method
    ''' forwards them untouched.
    ''' </summary>
    Public Function TimeSheetEntry_ValidateDivision(ByVal criChildID As Nullable(Of Integer), ByVal criProviderID As Nullable(Of Integer), ByVal criProviderAPID As String, ByVal criStartDate As Nullable(Of Date), ByVal criStopDate As Nullable(Of Date), ByVal criControlNumber As String, ByVal criUserID As Nullable(Of Integer), ByVal criDivisionID As Nullable(Of Integer), ByVal criProgramID As Nullable(Of Integer), ByVal criScheduleOrPayment As String) As ObjectResult(Of Nullable(Of Integer))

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

        ' criProviderAPID, and criControlNumber further down, are strings, unlike the integer ids
        ' around them, so they are tested with IsNot Nothing.
        Dim criProviderAPIDParameter As ObjectParameter
        If criProviderAPID IsNot Nothing Then
            criProviderAPIDParameter = New ObjectParameter("criProviderAPID", criProviderAPID)
        Else
            criProviderAPIDParameter = New ObjectParameter("criProviderAPID", GetType(String))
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

        Dim criControlNumberParameter As ObjectParameter
        If criControlNumber IsNot Nothing Then
            criControlNumberParameter = New ObjectParameter("criControlNumber", criControlNumber)
        Else
            criControlNumberParameter = New ObjectParameter("criControlNumber", GetType(String))
        End If

        Dim criUserIDParameter As ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
        End If

        Dim criDivisionIDParameter As ObjectParameter
        If criDivisionID.HasValue Then
            criDivisionIDParameter = New ObjectParameter("criDivisionID", criDivisionID)
        Else
            criDivisionIDParameter = New ObjectParameter("criDivisionID", GetType(Integer))
        End If

        Dim criProgramIDParameter As ObjectParameter
        If criProgramID.HasValue Then
            criProgramIDParameter = New ObjectParameter("criProgramID", criProgramID)
        Else
            criProgramIDParameter = New ObjectParameter("criProgramID", GetType(Integer))
        End If

        ' criScheduleOrPayment is a free string. No check here limits it to particular values, so
        ' whatever text the caller gives reaches the procedure.
        Dim criScheduleOrPaymentParameter As ObjectParameter
        If criScheduleOrPayment IsNot Nothing Then
            criScheduleOrPaymentParameter = New ObjectParameter("criScheduleOrPayment", criScheduleOrPayment)
        Else
            criScheduleOrPaymentParameter = New ObjectParameter("criScheduleOrPayment", GetType(String))
        End If

        ' As with every typed call here, the ObjectResult must be read while this context is
        ' alive. Enumerating it a second time raises an exception, so store the values first if
        ' they are needed twice.
        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("TimeSheetEntry_ValidateDivision", criChildIDParameter, criProviderIDParameter, criProviderAPIDParameter, criStartDateParameter, criStopDateParameter, criControlNumberParameter, criUserIDParameter, criDivisionIDParameter, criProgramIDParameter, criScheduleOrPaymentParameter)
    End Function

    ''' <summary>
    ''' Returns FederalHolidays rows for the given year. With a value, the parameter carries that
    ''' year; with Nothing, an Integer-typed null is sent and the procedure decides what that means.
    ''' </summary>
    Public Function lstFederalHolidays(criYear As Nullable(Of Integer)) As ObjectResult(Of FederalHolidays)

        Dim criYearParameter As ObjectParameter
        If criYear.HasValue Then
            criYearParameter = New ObjectParameter("criYear", criYear)
        Else
            criYearParameter = New ObjectParameter("criYear", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of FederalHolidays)("lstFederalHolidays", criYearParameter)
    End Function

    ''' <summary>
    ''' Deletes through spmClassroomLog_Delete by log id and returns the affected-row count from the
    ''' untyped ExecuteFunction. The procedure, not this method, decides what a null id does.
    ''' </summary>
    Public Function spmClassroomLog_Delete(ByVal criClassroomLogID As Nullable(Of Integer)) As Integer

        Dim criClassroomLogIDParameter As ObjectParameter
        If criClassroomLogID.HasValue Then
            criClassroomLogIDParameter = New ObjectParameter("criClassroomLogID", criClassroomLogID)
        Else
            criClassroomLogIDParameter = New ObjectParameter("criClassroomLogID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction("spmClassroomLog_Delete", criClassroomLogIDParameter)
    End Function

    ''' <summary>
    ''' Inserts a classroom log entry and, unlike Update and Delete, returns a sequence of nullable
    ''' Integer values instead of a row count. Whatever scalar the procedure selects has to be read
    ''' from that sequence.
    ''' </summary>
    Public Function spmClassroomLog_Insert(ByVal criClassroomID As Nullable(Of Integer), ByVal criLogEntry As String, ByVal criLogDate As Nullable(Of Date)) As ObjectResult(Of Nullable(Of Integer))

        Dim criClassroomIDParameter As ObjectParameter
        If criClassroomID.HasValue Then
            criClassroomIDParameter = New ObjectParameter("criClassroomID", criClassroomID)
        Else
            criClassroomIDParameter = New ObjectParameter("criClassroomID", GetType(Integer))
        End If

        Dim criLogEntryParameter As ObjectParameter
        If criLogEntry IsNot Nothing Then
            criLogEntryParameter = New ObjectParameter("criLogEntry", criLogEntry)
        Else
            criLogEntryParameter = New ObjectParameter("criLogEntry", GetType(String))
        End If

        Dim criLogDateParameter As ObjectParameter
        If criLogDate.HasValue Then
            criLogDateParameter = New ObjectParameter("criLogDate", criLogDate)
        Else
            criLogDateParameter = New ObjectParameter("criLogDate", GetType(Date))
        End If

        ' The sequence must be enumerated to see the returned value, and only once, so read it
        ' into a variable before using it.
        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("spmClassroomLog_Insert", criClassroomIDParameter, criLogEntryParameter, criLogDateParameter)
    End Function

    ''' <summary>
    ''' Updates one log by its id. All four arguments are always sent, nulls included, so passing
    ''' Nothing for criLogEntry sends a null instead of leaving the stored entry alone in this
    ''' method. Any keep-existing behaviour has to come from the procedure.
    ''' </summary>
    Public Function spmClassroomLog_Update(ByVal criClassroomLogID As Nullable(Of Integer), ByVal criClassroomID As Nullable(Of Integer), ByVal criLogEntry As String, ByVal criLogDate As Nullable(Of Date)) As Integer

        Dim criClassroomLogIDParameter As ObjectParameter
        If criClassroomLogID.HasValue Then
            criClassroomLogIDParameter = New ObjectParameter("criClassroomLogID", criClassroomLogID)
        Else
            criClassroomLogIDParameter = New ObjectParameter("criClassroomLogID", GetType(Integer))
        End If

        Dim criClassroomIDParameter As ObjectParameter
        If criClassroomID.HasValue Then
            criClassroomIDParameter = New ObjectParameter("criClassroomID", criClassroomID)
        Else
            criClassroomIDParameter = New ObjectParameter("criClassroomID", GetType(Integer))
        End If

        Dim criLogEntryParameter As ObjectParameter
        If criLogEntry IsNot Nothing Then
            criLogEntryParameter = New ObjectParameter("criLogEntry", criLogEntry)
        Else
            criLogEntryParameter = New ObjectParameter("criLogEntry", GetType(String))
        End If

        Dim criLogDateParameter As ObjectParameter
        If criLogDate.HasValue Then
            criLogDateParameter = New ObjectParameter("criLogDate", criLogDate)
        Else
            criLogDateParameter = New ObjectParameter("criLogDate", GetType(Date))
        End If

        ' The affected-row count from the untyped ExecuteFunction is not wrapped in an
        ' ObjectResult. It needs no enumeration and is complete when the call returns.
        Return MyBase.ExecuteFunction("spmClassroomLog_Update", criClassroomLogIDParameter, criClassroomIDParameter, criLogEntryParameter, criLogDateParameter)
    End Function


    ''' <summary>
    ''' Returns FamilyProvidersRestrictedRights rows for a user and a family. Either id may be
    ''' Nothing and is then sent as an Integer-typed null.
    ''' </summary>
    Public Function FamilyProvidersRestrictedRights(ByVal criUserID As Nullable(Of Integer), ByVal criFamilyID As Nullable(Of Integer)) As ObjectResult(Of FamilyProvidersRestrictedRights)

        Dim criUserIDParameter As ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
        End If

        Dim criFamilyIDParameter As ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New ObjectParameter("criFamilyID", GetType(Integer))
        End If

        ' The result class shares its name with the method and the import string, but only the
        ' string has to match the model's function import.
        Return MyBase.ExecuteFunction(Of FamilyProvidersRestrictedRights)("FamilyProvidersRestrictedRights", criUserIDParameter, criFamilyIDParameter)
    End Function

    ''' <summary>
    ''' Uses the generic name criID for its single argument. The string must still match the
    ''' function import's parameter name exactly.
    ''' </summary>
    Public Function ViewActivity_ScheduleDetail(ByVal criID As Nullable(Of Integer)) As ObjectResult(Of ViewActivity_ScheduleDetail_Item)

        Dim criIDParameter As ObjectParameter
        If criID.HasValue Then
            criIDParameter = New ObjectParameter("criID", criID)
        Else
            criIDParameter = New ObjectParameter("criID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of ViewActivity_ScheduleDetail_Item)("ViewActivity_ScheduleDetail", criIDParameter)
    End Function

    ''' <summary>
    ''' Returns Dashboard_Notification rows for a user. Like SMSReminderNotifications, it takes only
    ''' criUserID.
    ''' </summary>
    Public Function Notification(ByVal criUserID As Nullable(Of Integer)) As ObjectResult(Of Dashboard_Notification)

        Dim criUserIDParameter As ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of Dashboard_Notification)("Notification", criUserIDParameter)
    End Function

    ''' <summary>
    ''' The only method here with no arguments. ExecuteFunction is called with just the import name
    ''' and an empty parameter list, and rows map onto FamilyFeeProjection_CheckStatus_Item.
    ''' </summary>
    Public Function FamilyFeeProjection_CheckStatus() As ObjectResult(Of FamilyFeeProjection_CheckStatus_Item)
        Return MyBase.ExecuteFunction(Of FamilyFeeProjection_CheckStatus_Item)("FamilyFeeProjection_CheckStatus")
    End Function

    ''' <summary>
    ''' Takes a child, a provider, and a start and stop date, each optional, and maps rows onto
    ''' TimeSheetEntry_subAttendance_TotalEveningWeekend_Item. The same four names appear in
    ''' TimeSheetEntry_ValidateDivision, but each method builds its own parameter objects.
    ''' </summary>
    Public Function TimeSheetEntry_subAttendance_TotalEveningWeekend(ByVal criChildID As Nullable(Of Integer), ByVal criProviderID As Nullable(Of Integer), ByVal criStartDate As Nullable(Of Date), ByVal criStopDate As Nullable(Of Date)) As ObjectResult(Of TimeSheetEntry_subAttendance_TotalEveningWeekend_Item)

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

        ' As elsewhere, no date range check is made before the call. A start date after the stop
        ' date is forwarded as given.
        Return MyBase.ExecuteFunction(Of TimeSheetEntry_subAttendance_TotalEveningWeekend_Item)("TimeSheetEntry_subAttendance_TotalEveningWeekend", criChildIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter)
    End Function

End Class
