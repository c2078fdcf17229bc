' Wraps database functions mapped into the entity model as typed methods on the
' ObjectContext-derived CAREEntities, covering child schedules, rate lookup, family fee statements
' and the check register. Each method turns its arguments into named ObjectParameter objects and
' passes them to ObjectContext.ExecuteFunction. An absent argument becomes a typed parameter with
' no value, so the database receives NULL. Methods that call ExecuteFunction without a type
' argument return an Integer row count. Generic calls return an ObjectResult of rows or scalars
' read from the function. The methods share no state beyond the context's connection and metadata,
' and none depends on another being called first.
Imports System.Data.Entity
Imports System.Data.Entity.Core
Imports System.Data.Entity.Core.Common
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Metadata.Edm
Imports System.Data.Entity.Infrastructure

Partial Public Class CAREEntities
    Inherits ObjectContext

''' <summary>
''' Runs the UpdateChildProgramSchedule function with both the current and the new program ID, plus
''' the user ID. No rows are read back, so the caller sees only the Integer from ExecuteFunction.
''' </summary>
Public Function UpdateChildProgramSchedule(criScheduleID As Nullable(Of Integer), criChildID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date), criPaymentTypeCode As String, criProgramIDCurrent As Nullable(Of Integer), criProgramIDNew As Nullable(Of Integer), criUserID As Nullable(Of Integer)) As Integer
    ' Every parameter in this file is built this way. If the Nullable has a value, the parameter
    ' carries it. Otherwise the parameter is given only its CLR type, which the framework needs to
    ' type a NULL it cannot infer from a missing value. For example, criScheduleID = Nothing gives
    ' a parameter named criScheduleID of type Integer with no value.
    Dim criScheduleIDParameter As ObjectParameter = If(criScheduleID.HasValue, New ObjectParameter("criScheduleID", criScheduleID), New ObjectParameter("criScheduleID", GetType(Integer)))

    Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

    Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))

    Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))

    ' Reference-type strings are tested with IsNot Nothing rather than HasValue. An empty string
    ' is therefore sent as an empty value, and only Nothing becomes a NULL.
    Dim criPaymentTypeCodeParameter As ObjectParameter = If(criPaymentTypeCode IsNot Nothing, New ObjectParameter("criPaymentTypeCode", criPaymentTypeCode), New ObjectParameter("criPaymentTypeCode", GetType(String)))

    Dim criProgramIDCurrentParameter As ObjectParameter = If(criProgramIDCurrent.HasValue, New ObjectParameter("criProgramIDCurrent", criProgramIDCurrent), New ObjectParameter("criProgramIDCurrent", GetType(Integer)))

    Dim criProgramIDNewParameter As ObjectParameter = If(criProgramIDNew.HasValue, New ObjectParameter("criProgramIDNew", criProgramIDNew), New ObjectParameter("criProgramIDNew", GetType(Integer)))

    Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))


    ' The name strings given to the ObjectParameter constructors are what bind each value to the
    ' mapped function's parameters. Renaming a string without changing the mapping would break
    ' that binding.
    Return MyBase.ExecuteFunction("UpdateChildProgramSchedule", criScheduleIDParameter, criChildIDParameter, criStartDateParameter, criStopDateParameter, criPaymentTypeCodeParameter, criProgramIDCurrentParameter, criProgramIDNewParameter, criUserIDParameter)
End Function

''' <summary>
''' Ages are Decimal, so fractional ages such as 2.5 pass through unrounded. Each returned row
''' materializes as a ScheduleAgeBracketItem.
''' </summary>
Public Function ScheduleAgeBracket(criCurrentAge As Nullable(Of Decimal), criFutureAge As Nullable(Of Decimal)) As ObjectResult(Of ScheduleAgeBracketItem)
    Dim criCurrentAgeParameter As ObjectParameter = If(criCurrentAge.HasValue, New ObjectParameter("criCurrentAge", criCurrentAge), New ObjectParameter("criCurrentAge", GetType(Decimal)))

    Dim criFutureAgeParameter As ObjectParameter = If(criFutureAge.HasValue, New ObjectParameter("criFutureAge", criFutureAge), New ObjectParameter("criFutureAge", GetType(Decimal)))


    ' An ObjectResult can be enumerated only once. A caller that needs the rows more than once has
    ' to copy them, for example with ToList, before iterating again.
    Return MyBase.ExecuteFunction(Of ScheduleAgeBracketItem)("ScheduleAgeBracket", criCurrentAgeParameter, criFutureAgeParameter)
End Function

''' <summary>
''' Sends a provider ID and a date range. The result is whatever ScheduleInactiveProviderResult rows
''' the function returns for that window.
''' </summary>
Public Function ScheduleInactiveProviderValidation(criProviderID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date)) As ObjectResult(Of ScheduleInactiveProviderResult)
    Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

    Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))

    Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))

    ' If criProviderID is Nothing, the function receives a NULL provider ID alongside the dates.
    ' How it treats that case is decided in the database, not here.
    Return MyBase.ExecuteFunction(Of ScheduleInactiveProviderResult)("ScheduleInactiveProviderValidation", criProviderIDParameter, criStartDateParameter, criStopDateParameter)
End Function

''' <summary>
''' Takes the schedule to copy and an optional stop date for the existing schedule. It also takes
''' the start and stop dates, provider, child and classroom for the copy, and the user ID.
''' </summary>
Public Function CopySchedule(criScheduleID As Nullable(Of Integer), criOldSchedStopDate As Nullable(Of Date), criNewStartDate As Nullable(Of Date), criNewstopdate As Nullable(Of Date), criNewProviderID As Nullable(Of Integer), criNewChildID As Nullable(Of Integer), criNewClassroomID As Nullable(Of Integer), criUserID As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of Integer))
    Dim criScheduleIDParameter As ObjectParameter = If(criScheduleID.HasValue, New ObjectParameter("criScheduleID", criScheduleID), New ObjectParameter("criScheduleID", GetType(Integer)))

    Dim criOldSchedStopDateParameter As ObjectParameter = If(criOldSchedStopDate.HasValue, New ObjectParameter("criOldSchedStopDate", criOldSchedStopDate), New ObjectParameter("criOldSchedStopDate", GetType(Date)))

    Dim criNewStartDateParameter As ObjectParameter = If(criNewStartDate.HasValue, New ObjectParameter("criNewStartDate", criNewStartDate), New ObjectParameter("criNewStartDate", GetType(Date)))

    ' The parameter name criNewstopdate keeps its lower-case spelling because the string must
    ' match the mapped parameter name exactly. It differs in case from criNewStartDate beside it.
    Dim criNewstopdateParameter As ObjectParameter = If(criNewstopdate.HasValue, New ObjectParameter("criNewstopdate", criNewstopdate), New ObjectParameter("criNewstopdate", GetType(Date)))

    Dim criNewProviderIDParameter As ObjectParameter = If(criNewProviderID.HasValue, New ObjectParameter("criNewProviderID", criNewProviderID), New ObjectParameter("criNewProviderID", GetType(Integer)))

    Dim criNewChildIDParameter As ObjectParameter = If(criNewChildID.HasValue, New ObjectParameter("criNewChildID", criNewChildID), New ObjectParameter("criNewChildID", GetType(Integer)))

    Dim criNewClassroomIDParameter As ObjectParameter = If(criNewClassroomID.HasValue, New ObjectParameter("criNewClassroomID", criNewClassroomID), New ObjectParameter("criNewClassroomID", GetType(Integer)))

    Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))

    ' The result is a sequence of Nullable(Of Integer). Callers must allow for an empty sequence
    ' as well as a Nothing element.
    Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("CopySchedule", criScheduleIDParameter, criOldSchedStopDateParameter, criNewStartDateParameter, criNewstopdateParameter, criNewProviderIDParameter, criNewChildIDParameter, criNewClassroomIDParameter, criUserIDParameter)
End Function

''' <summary>
''' Returns a single-column sequence of Nullable(Of Boolean). Taking the first element can yield
''' Nothing, which is distinct from False and needs separate handling.
''' </summary>
Public Function ChildHasSpecialNeeds(criChildID As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of Boolean))
    Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

    Return MyBase.ExecuteFunction(Of Nullable(Of Boolean))("ChildHasSpecialNeeds", criChildIDParameter)
End Function

''' <summary>
''' Unlike ChildHasSpecialNeeds, this uses the non-generic ExecuteFunction. It returns only the
''' Integer count, and no flag values come back to the caller.
''' </summary>
Public Function SetSpecialNeedsRMRCheckBoxes(criChildID As Nullable(Of Integer)) As Integer
    Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

    Return MyBase.ExecuteFunction("SetSpecialNeedsRMRCheckBoxes", criChildIDParameter)
End Function

''' <summary>
''' Returns ScheduleCertificationDatesItem rows for one child. A criChildID of Nothing is sent as a
''' NULL Integer rather than rejected here.
''' </summary>
Public Function ScheduleCertificationDates(criChildID As Nullable(Of Integer)) As ObjectResult(Of ScheduleCertificationDatesItem)
    Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

    Return MyBase.ExecuteFunction(Of ScheduleCertificationDatesItem)("ScheduleCertificationDates", criChildIDParameter)
End Function

''' <summary>
''' Keyed by family rather than child. Each row is materialized as an OnAidCalWorksIncomeItem.
''' </summary>
Public Function CheckOnAidCalWorks(criFamilyID As Nullable(Of Integer)) As ObjectResult(Of OnAidCalWorksIncomeItem)
    Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))

    Return MyBase.ExecuteFunction(Of OnAidCalWorksIncomeItem)("CheckOnAidCalWorks", criFamilyIDParameter)
End Function

''' <summary>
''' Lists Provider_Child rows for one provider. As with every ObjectResult here, the rows are read
''' once, as the caller enumerates them.
''' </summary>
Public Function Provider_ChildList(criProviderID As Nullable(Of Integer)) As ObjectResult(Of Provider_Child)
    Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

    Return MyBase.ExecuteFunction(Of Provider_Child)("Provider_ChildList", criProviderIDParameter)
End Function

''' <summary>
''' Looks up by schedule ID and returns a Nullable(Of Integer) sequence. An empty result and a
''' Nothing element are both possible.
''' </summary>
Public Function ScheduleDetail_GetProgram(criScheduleID As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of Integer))
    Dim criScheduleIDParameter As ObjectParameter = If(criScheduleID.HasValue, New ObjectParameter("criScheduleID", criScheduleID), New ObjectParameter("criScheduleID", GetType(Integer)))

    Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("ScheduleDetail_GetProgram", criScheduleIDParameter)
End Function

''' <summary>
''' Takes thirteen filters for picking a rate. Each one is independently nullable, so any subset can
''' be left as NULL.
''' </summary>
Public Function QuickPickScheduleRateBook(criProviderID As Nullable(Of Integer), criFullFee As Nullable(Of Boolean), criEffectiveDate As Nullable(Of Date), criChildAge As Nullable(Of Decimal), criRateTypeID As Nullable(Of Byte), criPaymentTypeID As Nullable(Of Byte), criSiblingDiscount As Nullable(Of Boolean), criWeekend As Nullable(Of Boolean), criEvening As Nullable(Of Boolean), criSpecialNeeds As Nullable(Of Boolean), criProgramID As Nullable(Of Integer), criBillingCategoryID As Nullable(Of Integer), criIgnoreRateBookRateType As Nullable(Of Boolean)) As ObjectResult(Of ScheduleRateBookItem)
    Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

    Dim criFullFeeParameter As ObjectParameter = If(criFullFee.HasValue, New ObjectParameter("criFullFee", criFullFee), New ObjectParameter("criFullFee", GetType(Boolean)))

    Dim criEffectiveDateParameter As ObjectParameter = If(criEffectiveDate.HasValue, New ObjectParameter("criEffectiveDate", criEffectiveDate), New ObjectParameter("criEffectiveDate", GetType(Date)))

    Dim criChildAgeParameter As ObjectParameter = If(criChildAge.HasValue, New ObjectParameter("criChildAge", criChildAge), New ObjectParameter("criChildAge", GetType(Decimal)))

    ' The rate type and payment type IDs are Byte, so only values 0 through 255 can be passed. The
    ' parameter type stays Byte even when the value is absent.
    Dim criRateTypeIDParameter As ObjectParameter = If(criRateTypeID.HasValue, New ObjectParameter("criRateTypeID", criRateTypeID), New ObjectParameter("criRateTypeID", GetType(Byte)))

    Dim criPaymentTypeIDParameter As ObjectParameter = If(criPaymentTypeID.HasValue, New ObjectParameter("criPaymentTypeID", criPaymentTypeID), New ObjectParameter("criPaymentTypeID", GetType(Byte)))

    Dim criSiblingDiscountParameter As ObjectParameter = If(criSiblingDiscount.HasValue, New ObjectParameter("criSiblingDiscount", criSiblingDiscount), New ObjectParameter("criSiblingDiscount", GetType(Boolean)))

    Dim criWeekendParameter As ObjectParameter = If(criWeekend.HasValue, New ObjectParameter("criWeekend", criWeekend), New ObjectParameter("criWeekend", GetType(Boolean)))

    Dim criEveningParameter As ObjectParameter = If(criEvening.HasValue, New ObjectParameter("criEvening", criEvening), New ObjectParameter("criEvening", GetType(Boolean)))

    Dim criSpecialNeedsParameter As ObjectParameter = If(criSpecialNeeds.HasValue, New ObjectParameter("criSpecialNeeds", criSpecialNeeds), New ObjectParameter("criSpecialNeeds", GetType(Boolean)))

    Dim criProgramIDParameter As ObjectParameter = If(criProgramID.HasValue, New ObjectParameter("criProgramID", criProgramID), New ObjectParameter("criProgramID", GetType(Integer)))

    Dim criBillingCategoryIDParameter As ObjectParameter = If(criBillingCategoryID.HasValue, New ObjectParameter("criBillingCategoryID", criBillingCategoryID), New ObjectParameter("criBillingCategoryID", GetType(Integer)))

    ' This Boolean flag is passed in the same way as the others. When it is Nothing, a NULL
    ' Boolean is sent rather than False.
    Dim criIgnoreRateBookRateTypeParameter As ObjectParameter = If(criIgnoreRateBookRateType.HasValue, New ObjectParameter("criIgnoreRateBookRateType", criIgnoreRateBookRateType), New ObjectParameter("criIgnoreRateBookRateType", GetType(Boolean)))

    ' The argument order here lists all thirteen parameters. Each ScheduleRateBookItem row is
    ' created from the function's result columns.
    Return MyBase.ExecuteFunction(Of ScheduleRateBookItem)("QuickPickScheduleRateBook", criProviderIDParameter, criFullFeeParameter, criEffectiveDateParameter, criChildAgeParameter, criRateTypeIDParameter, criPaymentTypeIDParameter, criSiblingDiscountParameter, criWeekendParameter, criEveningParameter, criSpecialNeedsParameter, criProgramIDParameter, criBillingCategoryIDParameter, criIgnoreRateBookRateTypeParameter)
End Function

''' <summary>
''' Returns a Nullable(Of Boolean) sequence for a schedule. A caller testing the first element must
''' allow for Nothing or no element at all.
''' </summary>
Public Function SchedulePaymentSubmitted(criScheduleID As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of Boolean))
    Dim criScheduleIDParameter As ObjectParameter = If(criScheduleID.HasValue, New ObjectParameter("criScheduleID", criScheduleID), New ObjectParameter("criScheduleID", GetType(Integer)))

    Return MyBase.ExecuteFunction(Of Nullable(Of Boolean))("SchedulePaymentSubmitted", criScheduleIDParameter)
End Function

''' <summary>
''' The Integer result is the affected-row count, not the statement text.
''' GetFamilyFeeStatement_QUAVIMEX is the call that returns text.
''' </summary>
Public Function FamilyFeeStatement_QUAVIMEX(criFormat As Nullable(Of Integer), criRemittanceInstructions As String) As Integer
    ' criFormat is an Integer passed as-is. The same parameter name and type are used by
    ' GetFamilyFeeStatement_QUAVIMEX.
    Dim criFormatParameter As ObjectParameter = If(criFormat.HasValue, New ObjectParameter("criFormat", criFormat), New ObjectParameter("criFormat", GetType(Integer)))

    Dim criRemittanceInstructionsParameter As ObjectParameter = If(criRemittanceInstructions IsNot Nothing, New ObjectParameter("criRemittanceInstructions", criRemittanceInstructions), New ObjectParameter("criRemittanceInstructions", GetType(String)))

    Return MyBase.ExecuteFunction("FamilyFeeStatement_QUAVIMEX", criFormatParameter, criRemittanceInstructionsParameter)
End Function

''' <summary>
''' Takes eight text settings for the SELVITOR statement: remarks, remittance instructions, tear-off
''' comments and the remittance name and address parts. All are strings, so each one is tested
''' against Nothing only.
''' </summary>
Public Function FamilyFeeStatement_SELVITOR(criRemarksSection As String, criRemittanceInstructions As String, criTearOffComments As String, criRemittanceName As String, criRemittanceAddress As String, criRemittanceCity As String, criRemittanceState As String, criRemittanceZip As String) As Integer
    Dim criRemarksSectionParameter As ObjectParameter = If(criRemarksSection IsNot Nothing, New ObjectParameter("criRemarksSection", criRemarksSection), New ObjectParameter("criRemarksSection", GetType(String)))

    Dim criRemittanceInstructionsParameter As ObjectParameter = If(criRemittanceInstructions IsNot Nothing, New ObjectParameter("criRemittanceInstructions", criRemittanceInstructions), New ObjectParameter("criRemittanceInstructions", GetType(String)))

    Dim criTearOffCommentsParameter As ObjectParameter = If(criTearOffComments IsNot Nothing, New ObjectParameter("criTearOffComments", criTearOffComments), New ObjectParameter("criTearOffComments", GetType(String)))

    Dim criRemittanceNameParameter As ObjectParameter = If(criRemittanceName IsNot Nothing, New ObjectParameter("criRemittanceName", criRemittanceName), New ObjectParameter("criRemittanceName", GetType(String)))

    Dim criRemittanceAddressParameter As ObjectParameter = If(criRemittanceAddress IsNot Nothing, New ObjectParameter("criRemittanceAddress", criRemittanceAddress), New ObjectParameter("criRemittanceAddress", GetType(String)))

    Dim criRemittanceCityParameter As ObjectParameter = If(criRemittanceCity IsNot Nothing, New ObjectParameter("criRemittanceCity", criRemittanceCity), New ObjectParameter("criRemittanceCity", GetType(String)))

    Dim criRemittanceStateParameter As ObjectParameter = If(criRemittanceState IsNot Nothing, New ObjectParameter("criRemittanceState", criRemittanceState), New ObjectParameter("criRemittanceState", GetType(String)))

    Dim criRemittanceZipParameter As ObjectParameter = If(criRemittanceZip IsNot Nothing, New ObjectParameter("criRemittanceZip", criRemittanceZip), New ObjectParameter("criRemittanceZip", GetType(String)))


    ' Uses the non-generic ExecuteFunction, so the Integer returned is a count. The saved text is
    ' read back through GetFamilyFeeStatement_SELVITOR.
    Return MyBase.ExecuteFunction("FamilyFeeStatement_SELVITOR", criRemarksSectionParameter, criRemittanceInstructionsParameter, criTearOffCommentsParameter, criRemittanceNameParameter, criRemittanceAddressParameter, criRemittanceCityParameter, criRemittanceStateParameter, criRemittanceZipParameter)
End Function

''' <summary>
''' Yields a sequence of String for the given format. A Nothing criFormat is passed to the function
''' as a NULL Integer.
''' </summary>
Public Function GetFamilyFeeStatement_QUAVIMEX(criFormat As Nullable(Of Integer)) As ObjectResult(Of String)
    Dim criFormatParameter As ObjectParameter = If(criFormat.HasValue, New ObjectParameter("criFormat", criFormat), New ObjectParameter("criFormat", GetType(Integer)))

    Return MyBase.ExecuteFunction(Of String)("GetFamilyFeeStatement_QUAVIMEX", criFormatParameter)
End Function

''' <summary>
''' Takes no arguments, so ExecuteFunction gets no parameters. Each FamilyFeeStatement_SELVITOR_Item
''' row comes straight from the function's result.
''' </summary>
Public Function GetFamilyFeeStatement_SELVITOR() As ObjectResult(Of FamilyFeeStatement_SELVITOR_Item)
    Return MyBase.ExecuteFunction(Of FamilyFeeStatement_SELVITOR_Item)("GetFamilyFeeStatement_SELVITOR")
End Function

''' <summary>
''' Passes a check ID, a reconcile flag and a data-source byte. The Integer returned is the count
''' from the non-generic ExecuteFunction.
''' </summary>
Public Function CheckRegisterReconcile(criCheckID As Nullable(Of Integer), criReconcile As Nullable(Of Boolean), criDataSource As Nullable(Of Byte)) As Integer
    Dim criCheckIDParameter As ObjectParameter = If(criCheckID.HasValue, New ObjectParameter("criCheckID", criCheckID), New ObjectParameter("criCheckID", GetType(Integer)))

    Dim criReconcileParameter As ObjectParameter = If(criReconcile.HasValue, New ObjectParameter("criReconcile", criReconcile), New ObjectParameter("criReconcile", GetType(Boolean)))

    ' criDataSource is a Byte here and in CheckRegisterVoid and CheckRegisterDetailList. The same
    ' value range, 0 to 255, therefore applies across all three.
    Dim criDataSourceParameter As ObjectParameter = If(criDataSource.HasValue, New ObjectParameter("criDataSource", criDataSource), New ObjectParameter("criDataSource", GetType(Byte)))

    Return MyBase.ExecuteFunction("CheckRegisterReconcile", criCheckIDParameter, criReconcileParameter, criDataSourceParameter)
End Function

''' <summary>
''' Shares its check ID and data-source parameters with CheckRegisterReconcile but sends no flag. It
''' also returns the Integer from ExecuteFunction.
''' </summary>
Public Function CheckRegisterVoid(criCheckID As Nullable(Of Integer), criDataSource As Nullable(Of Byte)) As Integer
    Dim criCheckIDParameter As ObjectParameter = If(criCheckID.HasValue, New ObjectParameter("criCheckID", criCheckID), New ObjectParameter("criCheckID", GetType(Integer)))

    Dim criDataSourceParameter As ObjectParameter = If(criDataSource.HasValue, New ObjectParameter("criDataSource", criDataSource), New ObjectParameter("criDataSource", GetType(Byte)))

    Return MyBase.ExecuteFunction("CheckRegisterVoid", criCheckIDParameter, criDataSourceParameter)
End Function

''' <summary>
''' Returns CheckRegisterDetailListItem rows for the same check ID and data-source pair that
''' CheckRegisterReconcile and CheckRegisterVoid accept.
''' </summary>
Public Function CheckRegisterDetailList(criCheckID As Nullable(Of Integer), criDataSource As Nullable(Of Byte)) As ObjectResult(Of CheckRegisterDetailListItem)
    Dim criCheckIDParameter As ObjectParameter = If(criCheckID.HasValue, New ObjectParameter("criCheckID", criCheckID), New ObjectParameter("criCheckID", GetType(Integer)))

    Dim criDataSourceParameter As ObjectParameter = If(criDataSource.HasValue, New ObjectParameter("criDataSource", criDataSource), New ObjectParameter("criDataSource", GetType(Byte)))

    Return MyBase.ExecuteFunction(Of CheckRegisterDetailListItem)("CheckRegisterDetailList", criCheckIDParameter, criDataSourceParameter)
End Function

End Class
