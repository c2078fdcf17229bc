' Exposes database functions through an Entity Framework ObjectContext, with one method per
' function for check register totals, attendance validation, family fee lists, NOA templates,
' server information, documentation requests and schedule invoices. Every method follows the same
' path. Each argument becomes a named ObjectParameter, and any argument with no value becomes a
' typed parameter whose value stays null. All the parameters are then passed to ExecuteFunction
' under the function's name. The methods share no state beyond the context and its connection, so
' they can be called in any order.
Imports System.Data.Entity
Imports System.Data.Entity.Infrastructure
Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits ObjectContext

    ''' <summary>
    ''' Returns the rows the CheckRegisterListTotals function produces as CheckRegisterItemsTotals
    ''' objects. A range bound, date window or flag left as Nothing is sent as a database null
    ''' rather than skipped, so how a null filter narrows the totals is decided by the function, not
    ''' here.
    ''' </summary>
    Public Function CheckRegisterListTotals(criCheckNumberFrom As Nullable(Of Integer), criCheckNumberTo As Nullable(Of Integer), criBankAccountID As Nullable(Of Integer), criCheckDateStart As Nullable(Of Date), criCheckDateStop As Nullable(Of Date), criPrintedDateStart As Nullable(Of Date), criPrintedDateStop As Nullable(Of Date), criProviderID As Nullable(Of Integer), criVoid As Nullable(Of Byte), criReconciled As Nullable(Of Byte), criDataSource As Nullable(Of Byte)) As ObjectResult(Of CheckRegisterItemsTotals)
        ' If HasValue is True, the parameter carries the value (1001 gives criCheckNumberFrom =
        ' 1001). Otherwise, the Type overload of ObjectParameter is used so that the parameter
        ' still has a declared Integer type while its Value stays Nothing. Each Dim below repeats
        ' this pattern with its own name and type.
        Dim criCheckNumberFromParameter As ObjectParameter = If(criCheckNumberFrom.HasValue, New ObjectParameter("criCheckNumberFrom", criCheckNumberFrom), New ObjectParameter("criCheckNumberFrom", GetType(Integer)))

        Dim criCheckNumberToParameter As ObjectParameter = If(criCheckNumberTo.HasValue, New ObjectParameter("criCheckNumberTo", criCheckNumberTo), New ObjectParameter("criCheckNumberTo", GetType(Integer)))

        Dim criBankAccountIDParameter As ObjectParameter = If(criBankAccountID.HasValue, New ObjectParameter("criBankAccountID", criBankAccountID), New ObjectParameter("criBankAccountID", GetType(Integer)))

        ' Date bounds go through unchanged, including any time-of-day part, so whether Start and
        ' Stop are inclusive is settled by the database function.
        Dim criCheckDateStartParameter As ObjectParameter = If(criCheckDateStart.HasValue, New ObjectParameter("criCheckDateStart", criCheckDateStart), New ObjectParameter("criCheckDateStart", GetType(Date)))

        Dim criCheckDateStopParameter As ObjectParameter = If(criCheckDateStop.HasValue, New ObjectParameter("criCheckDateStop", criCheckDateStop), New ObjectParameter("criCheckDateStop", GetType(Date)))

        Dim criPrintedDateStartParameter As ObjectParameter = If(criPrintedDateStart.HasValue, New ObjectParameter("criPrintedDateStart", criPrintedDateStart), New ObjectParameter("criPrintedDateStart", GetType(Date)))

        Dim criPrintedDateStopParameter As ObjectParameter = If(criPrintedDateStop.HasValue, New ObjectParameter("criPrintedDateStop", criPrintedDateStop), New ObjectParameter("criPrintedDateStop", GetType(Date)))

        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

        ' criVoid, criReconciled and criDataSource are typed Byte, not Boolean. Callers pass small
        ' numeric codes whose meaning is defined in the database, and Nothing sends null.
        Dim criVoidParameter As ObjectParameter = If(criVoid.HasValue, New ObjectParameter("criVoid", criVoid), New ObjectParameter("criVoid", GetType(Byte)))

        Dim criReconciledParameter As ObjectParameter = If(criReconciled.HasValue, New ObjectParameter("criReconciled", criReconciled), New ObjectParameter("criReconciled", GetType(Byte)))

        Dim criDataSourceParameter As ObjectParameter = If(criDataSource.HasValue, New ObjectParameter("criDataSource", criDataSource), New ObjectParameter("criDataSource", GetType(Byte)))

        ' The ObjectParameter names must match the parameter names of the CheckRegisterListTotals
        ' function import. Renaming a string here without changing the model leaves that argument
        ' unmatched. The returned ObjectResult is read from the database as it is enumerated and
        ' can be enumerated only once, so callers that need the rows twice must copy them to a
        ' list first.
        Return MyBase.ExecuteFunction(Of CheckRegisterItemsTotals)("CheckRegisterListTotals", criCheckNumberFromParameter, criCheckNumberToParameter, criBankAccountIDParameter, criCheckDateStartParameter, criCheckDateStopParameter, criPrintedDateStartParameter, criPrintedDateStopParameter, criProviderIDParameter, criVoidParameter, criReconciledParameter, criDataSourceParameter)
    End Function

    ''' <summary>
    ''' Runs the AttendanceEntryValidate function for a child, provider, date window, user and
    ''' classroom, and returns its rows as AttendanceEntryValidateItem objects. Any argument may be
    ''' Nothing and is then sent as a typed null.
    ''' </summary>
    Public Function AttendanceEntryValidate(criChildID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date), criUserID As Nullable(Of Integer), criClassroomID As Nullable(Of Integer)) As ObjectResult(Of AttendanceEntryValidateItem)
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

        ' When only one of criStartDate and criStopDate has a value, the other still goes as a
        ' null Date parameter, so the function always receives all six parameters.
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))

        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))

        Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))

        Dim criClassroomIDParameter As ObjectParameter = If(criClassroomID.HasValue, New ObjectParameter("criClassroomID", criClassroomID), New ObjectParameter("criClassroomID", GetType(Integer)))

        ' Nothing is sent until ExecuteFunction runs. The method has no checks of its own, so
        ' errors raised by the database function reach the caller as exceptions.
        Return MyBase.ExecuteFunction(Of AttendanceEntryValidateItem)("AttendanceEntryValidate", criChildIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter, criUserIDParameter, criClassroomIDParameter)
    End Function

    ''' <summary>
    ''' Lists families through the FamilyFeeEntry_FamilyList function as FamilyFeeEntry_Families
    ''' rows. It takes the same filters as FamilyFeeQueue_FamilyList plus criPreviouslyBilled and
    ''' criDebug, which are passed through as given.
    ''' </summary>
    Public Function FamilyFeeEntry_FamilyList(criFamilyID As Nullable(Of Integer), criChildID As Nullable(Of Integer), criDvisionID As Nullable(Of Integer), criProgramID As Nullable(Of Integer), criSpecialistID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date), criPreviouslyBilled As Nullable(Of Byte), criDebug As Nullable(Of Boolean)) As ObjectResult(Of FamilyFeeEntry_Families)
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))

        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

        ' The parameter name criDvisionID is used as it stands. It must keep this exact spelling
        ' to match the function import, and so must the same name in FamilyFeeQueue_FamilyList.
        Dim criDvisionIDParameter As ObjectParameter = If(criDvisionID.HasValue, New ObjectParameter("criDvisionID", criDvisionID), New ObjectParameter("criDvisionID", GetType(Integer)))

        Dim criProgramIDParameter As ObjectParameter = If(criProgramID.HasValue, New ObjectParameter("criProgramID", criProgramID), New ObjectParameter("criProgramID", GetType(Integer)))

        Dim criSpecialistIDParameter As ObjectParameter = If(criSpecialistID.HasValue, New ObjectParameter("criSpecialistID", criSpecialistID), New ObjectParameter("criSpecialistID", GetType(Integer)))

        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))

        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))

        ' criPreviouslyBilled is a Byte code and is sent as null when Nothing. No default is
        ' filled in here.
        Dim criPreviouslyBilledParameter As ObjectParameter = If(criPreviouslyBilled.HasValue, New ObjectParameter("criPreviouslyBilled", criPreviouslyBilled), New ObjectParameter("criPreviouslyBilled", GetType(Byte)))

        ' criDebug is the only Boolean filter in this method. Its Nothing case is typed Boolean so
        ' that the parameter type is known even without a value.
        Dim criDebugParameter As ObjectParameter = If(criDebug.HasValue, New ObjectParameter("criDebug", criDebug), New ObjectParameter("criDebug", GetType(Boolean)))

        ' The ten parameters go to the FamilyFeeEntry_FamilyList function import and are matched
        ' to it by name.
        Return MyBase.ExecuteFunction(Of FamilyFeeEntry_Families)("FamilyFeeEntry_FamilyList", criFamilyIDParameter, criChildIDParameter, criDvisionIDParameter, criProgramIDParameter, criSpecialistIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter, criPreviouslyBilledParameter, criDebugParameter)
    End Function

    ''' <summary>
    ''' Lists families through the FamilyFeeQueue_FamilyList function as FamilyFeeQueue_Families
    ''' rows. Its first eight filters are built exactly as in FamilyFeeEntry_FamilyList, but it has
    ''' no billed or debug filter.
    ''' </summary>
    Public Function FamilyFeeQueue_FamilyList(criFamilyID As Nullable(Of Integer), criChildID As Nullable(Of Integer), criDvisionID As Nullable(Of Integer), criProgramID As Nullable(Of Integer), criSpecialistID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date)) As ObjectResult(Of FamilyFeeQueue_Families)
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))

        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

        Dim criDvisionIDParameter As ObjectParameter = If(criDvisionID.HasValue, New ObjectParameter("criDvisionID", criDvisionID), New ObjectParameter("criDvisionID", GetType(Integer)))

        Dim criProgramIDParameter As ObjectParameter = If(criProgramID.HasValue, New ObjectParameter("criProgramID", criProgramID), New ObjectParameter("criProgramID", GetType(Integer)))

        Dim criSpecialistIDParameter As ObjectParameter = If(criSpecialistID.HasValue, New ObjectParameter("criSpecialistID", criSpecialistID), New ObjectParameter("criSpecialistID", GetType(Integer)))

        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))

        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))

        ' Uses the same function-name-plus-parameters call as the other methods. The result type
        ' FamilyFeeQueue_Families differs from the entry list, so the two results cannot be mixed
        ' without mapping.
        Return MyBase.ExecuteFunction(Of FamilyFeeQueue_Families)("FamilyFeeQueue_FamilyList", criFamilyIDParameter, criChildIDParameter, criDvisionIDParameter, criProgramIDParameter, criSpecialistIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter)
    End Function

    ''' <summary>
    ''' Runs the CopyNOATemplate function with an NOA type, fourteen Boolean selectors, a family, an
    ''' effective date, a program, criSpanish and criLanguage, and returns CopyNOATemplateItem rows.
    ''' Each selector keeps three states: True, False or null when Nothing.
    ''' </summary>
    Public Function CopyNOATemplate(criNOATypeID As Nullable(Of Integer), criDetermination As Nullable(Of Boolean), criInitialApproval As Nullable(Of Boolean), criChange As Nullable(Of Boolean), criRecertification As Nullable(Of Boolean), criDenied As Nullable(Of Boolean), criTerminated As Nullable(Of Boolean), criPaymentChange As Nullable(Of Boolean), criDelinquentFee As Nullable(Of Boolean), criReferral As Nullable(Of Boolean), criIneligibility As Nullable(Of Boolean), criReqRcpt As Nullable(Of Boolean), criReqChange As Nullable(Of Boolean), criChecklist As Nullable(Of Boolean), criFamilyID As Nullable(Of Integer), criEffectiveDate As Nullable(Of Date), criProgramID As Nullable(Of Integer), criSpanish As Nullable(Of Boolean), criLanguage As Nullable(Of Integer)) As ObjectResult(Of CopyNOATemplateItem)
        Dim criNOATypeIDParameter As ObjectParameter = If(criNOATypeID.HasValue, New ObjectParameter("criNOATypeID", criNOATypeID), New ObjectParameter("criNOATypeID", GetType(Integer)))

        ' Each Boolean selector from criDetermination through criChecklist is built the same way.
        ' A Nothing selector is sent as null, not as False, and the function may treat those two
        ' differently.
        Dim criDeterminationParameter As ObjectParameter = If(criDetermination.HasValue, New ObjectParameter("criDetermination", criDetermination), New ObjectParameter("criDetermination", GetType(Boolean)))

        Dim criInitialApprovalParameter As ObjectParameter = If(criInitialApproval.HasValue, New ObjectParameter("criInitialApproval", criInitialApproval), New ObjectParameter("criInitialApproval", GetType(Boolean)))

        Dim criChangeParameter As ObjectParameter = If(criChange.HasValue, New ObjectParameter("criChange", criChange), New ObjectParameter("criChange", GetType(Boolean)))

        Dim criRecertificationParameter As ObjectParameter = If(criRecertification.HasValue, New ObjectParameter("criRecertification", criRecertification), New ObjectParameter("criRecertification", GetType(Boolean)))

        Dim criDeniedParameter As ObjectParameter = If(criDenied.HasValue, New ObjectParameter("criDenied", criDenied), New ObjectParameter("criDenied", GetType(Boolean)))

        Dim criTerminatedParameter As ObjectParameter = If(criTerminated.HasValue, New ObjectParameter("criTerminated", criTerminated), New ObjectParameter("criTerminated", GetType(Boolean)))

        Dim criPaymentChangeParameter As ObjectParameter = If(criPaymentChange.HasValue, New ObjectParameter("criPaymentChange", criPaymentChange), New ObjectParameter("criPaymentChange", GetType(Boolean)))

        Dim criDelinquentFeeParameter As ObjectParameter = If(criDelinquentFee.HasValue, New ObjectParameter("criDelinquentFee", criDelinquentFee), New ObjectParameter("criDelinquentFee", GetType(Boolean)))

        Dim criReferralParameter As ObjectParameter = If(criReferral.HasValue, New ObjectParameter("criReferral", criReferral), New ObjectParameter("criReferral", GetType(Boolean)))

        Dim criIneligibilityParameter As ObjectParameter = If(criIneligibility.HasValue, New ObjectParameter("criIneligibility", criIneligibility), New ObjectParameter("criIneligibility", GetType(Boolean)))

        Dim criReqRcptParameter As ObjectParameter = If(criReqRcpt.HasValue, New ObjectParameter("criReqRcpt", criReqRcpt), New ObjectParameter("criReqRcpt", GetType(Boolean)))

        Dim criReqChangeParameter As ObjectParameter = If(criReqChange.HasValue, New ObjectParameter("criReqChange", criReqChange), New ObjectParameter("criReqChange", GetType(Boolean)))

        Dim criChecklistParameter As ObjectParameter = If(criChecklist.HasValue, New ObjectParameter("criChecklist", criChecklist), New ObjectParameter("criChecklist", GetType(Boolean)))

        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))

        Dim criEffectiveDateParameter As ObjectParameter = If(criEffectiveDate.HasValue, New ObjectParameter("criEffectiveDate", criEffectiveDate), New ObjectParameter("criEffectiveDate", GetType(Date)))

        Dim criProgramIDParameter As ObjectParameter = If(criProgramID.HasValue, New ObjectParameter("criProgramID", criProgramID), New ObjectParameter("criProgramID", GetType(Integer)))

        ' criSpanish (Boolean) and criLanguage (Integer) are both passed, and this method does not
        ' check that they agree.
        Dim criSpanishParameter As ObjectParameter = If(criSpanish.HasValue, New ObjectParameter("criSpanish", criSpanish), New ObjectParameter("criSpanish", GetType(Boolean)))

        Dim criLanguageParameter As ObjectParameter = If(criLanguage.HasValue, New ObjectParameter("criLanguage", criLanguage), New ObjectParameter("criLanguage", GetType(Integer)))

        ' All nineteen parameters are handed over in one call. Adding a parameter to the database
        ' function means adding both an argument and a matching named ObjectParameter here.
        Return MyBase.ExecuteFunction(Of CopyNOATemplateItem)("CopyNOATemplate", criNOATypeIDParameter, criDeterminationParameter, criInitialApprovalParameter, criChangeParameter, criRecertificationParameter, criDeniedParameter, criTerminatedParameter, criPaymentChangeParameter, criDelinquentFeeParameter, criReferralParameter, criIneligibilityParameter, criReqRcptParameter, criReqChangeParameter, criChecklistParameter, criFamilyIDParameter, criEffectiveDateParameter, criProgramIDParameter, criSpanishParameter, criLanguageParameter)
    End Function

    ''' <summary>
    ''' Asks the GetNOATemplateID function for a template id. The result is a sequence of nullable
    ''' Short values, so callers read the first element and must handle an empty sequence as well as
    ''' a Nothing element.
    ''' </summary>
    Public Function GetNOATemplateID(criFamilyID As Nullable(Of Integer), criEffectiveDate As Nullable(Of Date), criNOACategoryCode As String) As ObjectResult(Of System.Nullable(Of Short))
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))

        Dim criEffectiveDateParameter As ObjectParameter = If(criEffectiveDate.HasValue, New ObjectParameter("criEffectiveDate", criEffectiveDate), New ObjectParameter("criEffectiveDate", GetType(Date)))

        ' String is a reference type, so the check is IsNot Nothing instead of HasValue. Only
        ' Nothing becomes a null String parameter, and an empty string is sent as a value.
        Dim criNOACategoryCodeParameter As ObjectParameter = If(criNOACategoryCode IsNot Nothing, New ObjectParameter("criNOACategoryCode", criNOACategoryCode), New ObjectParameter("criNOACategoryCode", GetType(String)))

        ' The generic argument Nullable(Of Short) must match the scalar type the function import
        ' returns. Otherwise, reading the results fails when they are materialized.
        Return MyBase.ExecuteFunction(Of System.Nullable(Of Short))("GetNOATemplateID", criFamilyIDParameter, criEffectiveDateParameter, criNOACategoryCodeParameter)
    End Function

    ''' <summary>
    ''' Takes the same three inputs as GetNOATemplateID and NOATemplateList and returns the
    ''' NOATemplateCount function's result as a sequence of nullable Integer values.
    ''' </summary>
    Public Function NOATemplateCount(criFamilyID As Nullable(Of Integer), criEffectiveDate As Nullable(Of Date), criNOACategoryCode As String) As ObjectResult(Of System.Nullable(Of Integer))
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))

        Dim criEffectiveDateParameter As ObjectParameter = If(criEffectiveDate.HasValue, New ObjectParameter("criEffectiveDate", criEffectiveDate), New ObjectParameter("criEffectiveDate", GetType(Date)))

        Dim criNOACategoryCodeParameter As ObjectParameter = If(criNOACategoryCode IsNot Nothing, New ObjectParameter("criNOACategoryCode", criNOACategoryCode), New ObjectParameter("criNOACategoryCode", GetType(String)))

        ' A count arrives as a one-element sequence, not a plain Integer. Callers must enumerate
        ' it and allow for a Nothing value.
        Return MyBase.ExecuteFunction(Of System.Nullable(Of Integer))("NOATemplateCount", criFamilyIDParameter, criEffectiveDateParameter, criNOACategoryCodeParameter)
    End Function

    ''' <summary>
    ''' Returns the NOATemplateList function's rows as NOATemplateItem objects for a family,
    ''' effective date and NOA category code. It uses the same filters as NOATemplateCount and
    ''' GetNOATemplateID.
    ''' </summary>
    Public Function NOATemplateList(criFamilyID As Nullable(Of Integer), criEffectiveDate As Nullable(Of Date), criNOACategoryCode As String) As ObjectResult(Of NOATemplateItem)
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))

        Dim criEffectiveDateParameter As ObjectParameter = If(criEffectiveDate.HasValue, New ObjectParameter("criEffectiveDate", criEffectiveDate), New ObjectParameter("criEffectiveDate", GetType(Date)))

        Dim criNOACategoryCodeParameter As ObjectParameter = If(criNOACategoryCode IsNot Nothing, New ObjectParameter("criNOACategoryCode", criNOACategoryCode), New ObjectParameter("criNOACategoryCode", GetType(String)))

        ' The three parameters are built exactly as in the two methods above, so passing the same
        ' arguments to each gives all three functions the same filter values.
        Return MyBase.ExecuteFunction(Of NOATemplateItem)("NOATemplateList", criFamilyIDParameter, criEffectiveDateParameter, criNOACategoryCodeParameter)
    End Function

    ''' <summary>
    ''' Calls the GetSQLInformation function with no parameters and returns its rows as
    ''' SQLInformationItem objects.
    ''' </summary>
    Public Function GetSQLInformation() As ObjectResult(Of SQLInformationItem)
        ' With no parameters there is nothing to build, and the call goes straight to
        ' ExecuteFunction.
        Return MyBase.ExecuteFunction(Of SQLInformationItem)("GetSQLInformation")
    End Function

    ''' <summary>
    ''' Runs the FamilyNotes_RequestForDocumentation function for one family NOA id. It returns an
    ''' Integer instead of rows.
    ''' </summary>
    Public Function FamilyNotes_RequestForDocumentation(criFamilyNOAID As Nullable(Of Integer)) As Integer
        Dim criFamilyNOAIDParameter As ObjectParameter = If(criFamilyNOAID.HasValue, New ObjectParameter("criFamilyNOAID", criFamilyNOAID), New ObjectParameter("criFamilyNOAID", GetType(Integer)))

        ' The non-generic ExecuteFunction returns the number of rows affected, not a value
        ' computed by the function. A function that counts its rows off may return -1 even after
        ' it has run.
        Return MyBase.ExecuteFunction("FamilyNotes_RequestForDocumentation", criFamilyNOAIDParameter)
    End Function

    ''' <summary>
    ''' Has the same shape as FamilyNotes_RequestForDocumentation and targets the
    ''' FamilyReviewDate_RequestForDocumentation function. Nothing sends a null id.
    ''' </summary>
    Public Function FamilyReviewDate_RequestForDocumentation(criFamilyNOAID As Nullable(Of Integer)) As Integer
        Dim criFamilyNOAIDParameter As ObjectParameter = If(criFamilyNOAID.HasValue, New ObjectParameter("criFamilyNOAID", criFamilyNOAID), New ObjectParameter("criFamilyNOAID", GetType(Integer)))

        ' The Integer result is the affected-row count from ExecuteFunction.
        Return MyBase.ExecuteFunction("FamilyReviewDate_RequestForDocumentation", criFamilyNOAIDParameter)
    End Function

    ''' <summary>
    ''' Has the same shape again and targets the FamilyReminder_RequestForDocumentation function
    ''' with a single nullable id.
    ''' </summary>
    Public Function FamilyReminder_RequestForDocumentation(criFamilyNOAID As Nullable(Of Integer)) As Integer
        Dim criFamilyNOAIDParameter As ObjectParameter = If(criFamilyNOAID.HasValue, New ObjectParameter("criFamilyNOAID", criFamilyNOAID), New ObjectParameter("criFamilyNOAID", GetType(Integer)))

        ' The three RequestForDocumentation methods are separate database calls. No shared
        ' transaction is started here, so calling all three does not make them succeed or fail
        ' together.
        Return MyBase.ExecuteFunction("FamilyReminder_RequestForDocumentation", criFamilyNOAIDParameter)
    End Function

    ''' <summary>
    ''' Returns the ScheduleInvoiceList function's rows for one schedule id as ScheduleInvoiceItem
    ''' objects. Nothing sends a null criScheduleID.
    ''' </summary>
    Public Function ScheduleInvoiceList(criScheduleID As Nullable(Of Integer)) As ObjectResult(Of ScheduleInvoiceItem)
        Dim criScheduleIDParameter As ObjectParameter = If(criScheduleID.HasValue, New ObjectParameter("criScheduleID", criScheduleID), New ObjectParameter("criScheduleID", GetType(Integer)))

        ' Like every row-returning method here, this gives back a one-pass ObjectResult that is
        ' read from the open context. The context must stay alive until the caller has finished
        ' enumerating it.
        Return MyBase.ExecuteFunction(Of ScheduleInvoiceItem)("ScheduleInvoiceList", criScheduleIDParameter)
    End Function

End Class
