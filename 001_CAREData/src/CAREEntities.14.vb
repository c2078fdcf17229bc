' Wraps three database functions on the Entity Framework ObjectContext so callers can invoke them
' as ordinary typed methods of CAREEntities. Each method follows the same two steps: it turns
' every argument into a named ObjectParameter, then hands them to the base ExecuteFunction under a
' function-import name. The update call returns an affected-row count, while the other two return
' lazily read ObjectResult sequences. No state is kept between calls beyond the shared context and
' its connection, so the methods can be called in any order.
Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits ObjectContext

#Region "spm procedures and TVF"
	''' <summary>
	''' Sends one notice row's worth of values to the spmFamilyNOA_Update function import and
	''' returns what the base ExecuteFunction reports. No argument is validated, defaulted or
	''' cross-checked here: every Nothing becomes a database NULL and every other value passes
	''' through unchanged. Any rule about which flags or dates belong together must therefore live
	''' in the stored procedure or in the caller.
	''' </summary>
	Public Function spmFamilyNOA_Update(criFamilyNOAID As Nullable(Of Integer), criFamilyID As Nullable(Of Integer), criSpanish As Nullable(Of Boolean), criNOADate As Nullable(Of Date), criEffectiveDate As Nullable(Of Date), criAppealDate As Nullable(Of Date), criNOAText As String, criNOAText2 As String, criNOAText3 As String, criActionJustification As String, criReportFormat As Nullable(Of Integer), criPrintAddress As Nullable(Of Byte), criInitialApproval As Nullable(Of Boolean), criDenied As Nullable(Of Boolean), criChange As Nullable(Of Boolean), criRecertification As Nullable(Of Boolean), criDetermination As Nullable(Of Boolean), criTerminated As Nullable(Of Boolean), criPaymentChange As Nullable(Of Boolean), criDelinquentFee As Nullable(Of Boolean), criReferral As Nullable(Of Boolean), criIneligibility As Nullable(Of Boolean), criReqRcpt As Nullable(Of Boolean), criReqChange As Nullable(Of Boolean), criChecklist As Nullable(Of Boolean), criTypeOfChangeHours As Nullable(Of Boolean), criTypeOfChangeRate As Nullable(Of Boolean), criTypeOfChangeLeaveOfAbsence As Nullable(Of Boolean), criTypeOfChangeOther As Nullable(Of Boolean), criTypeOfChangeOtherDescription As String, criGiven As Nullable(Of Boolean), criGiveDate As Nullable(Of Date), criCertifiedMail As Nullable(Of Boolean), criMailed As Nullable(Of Boolean), criOtherDistribution As Nullable(Of Boolean), criOtherDistributionDesc As String, criTrackingNumber As String, criPaymentRequest As Nullable(Of Byte), criOtherChildCareReceipts As Nullable(Of Boolean), criEligibilityEffectiveDate As Nullable(Of Date), criNeedEffectiveDate As Nullable(Of Date), criFamFeesEffectiveDate As Nullable(Of Date), criHoursEffectiveDate As Nullable(Of Date), criOtherEffectiveDate As Nullable(Of Date), criExcludePrivateScheduleHours As Nullable(Of Boolean), criTitle5 As Nullable(Of Boolean), criTitle22 As Nullable(Of Boolean), criEducationCode As Nullable(Of Boolean), criBoardPolicy As Nullable(Of Boolean), criFundingTerms As Nullable(Of Boolean), criOtherJustification As Nullable(Of Boolean), criOtherText As String, criHoursText As String, criPrinted As Nullable(Of Boolean), criSpecialistID As Nullable(Of Integer), criEntryUserID As Nullable(Of Integer), criEntryDate As Nullable(Of Date), criUpdateUserID As Nullable(Of Integer), criUpdateDate As Nullable(Of Date), criDocumentLanguageID As Nullable(Of Integer)) As Integer
		' When a nullable argument has a value, it is boxed as its underlying Integer. When it has
		' none, the two-argument constructor creates a parameter that carries only a type, which
		' goes to the store as NULL. For example, passing Nothing for criFamilyNOAID yields an
		' untyped-value parameter of type Integer rather than a zero.
		Dim criFamilyNOAIDParameter = If(criFamilyNOAID.HasValue, New ObjectParameter("criFamilyNOAID", criFamilyNOAID), New ObjectParameter("criFamilyNOAID", GetType(Integer)))
		Dim criFamilyIDParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))
		Dim criSpanishParameter = If(criSpanish.HasValue, New ObjectParameter("criSpanish", criSpanish), New ObjectParameter("criSpanish", GetType(Boolean)))
		' A missing date is sent as NULL, not as Date.MinValue or today. Callers that want "now"
		' must pass it explicitly.
		Dim criNOADateParameter = If(criNOADate.HasValue, New ObjectParameter("criNOADate", criNOADate), New ObjectParameter("criNOADate", GetType(Date)))
		Dim criEffectiveDateParameter = If(criEffectiveDate.HasValue, New ObjectParameter("criEffectiveDate", criEffectiveDate), New ObjectParameter("criEffectiveDate", GetType(Date)))
		Dim criAppealDateParameter = If(criAppealDate.HasValue, New ObjectParameter("criAppealDate", criAppealDate), New ObjectParameter("criAppealDate", GetType(Date)))
		' String arguments are tested with IsNot Nothing rather than HasValue. Only a Nothing
		' reference becomes NULL; a zero-length string still has a value and is sent as text.
		Dim criNOATextParameter = If(criNOAText IsNot Nothing, New ObjectParameter("criNOAText", criNOAText), New ObjectParameter("criNOAText", GetType(String)))
		Dim criNOAText2Parameter = If(criNOAText2 IsNot Nothing, New ObjectParameter("criNOAText2", criNOAText2), New ObjectParameter("criNOAText2", GetType(String)))
		Dim criNOAText3Parameter = If(criNOAText3 IsNot Nothing, New ObjectParameter("criNOAText3", criNOAText3), New ObjectParameter("criNOAText3", GetType(String)))
		Dim criActionJustificationParameter = If(criActionJustification IsNot Nothing, New ObjectParameter("criActionJustification", criActionJustification), New ObjectParameter("criActionJustification", GetType(String)))
		Dim criReportFormatParameter = If(criReportFormat.HasValue, New ObjectParameter("criReportFormat", criReportFormat), New ObjectParameter("criReportFormat", GetType(Integer)))
		' The fallback type must match the argument's own type, here Byte. If it is changed to
		' Integer, the NULL parameter's type no longer agrees with the non-null case or with the
		' function import.
		Dim criPrintAddressParameter = If(criPrintAddress.HasValue, New ObjectParameter("criPrintAddress", criPrintAddress), New ObjectParameter("criPrintAddress", GetType(Byte)))
		Dim criInitialApprovalParameter = If(criInitialApproval.HasValue, New ObjectParameter("criInitialApproval", criInitialApproval), New ObjectParameter("criInitialApproval", GetType(Boolean)))
		Dim criDeniedParameter = If(criDenied.HasValue, New ObjectParameter("criDenied", criDenied), New ObjectParameter("criDenied", GetType(Boolean)))
		Dim criChangeParameter = If(criChange.HasValue, New ObjectParameter("criChange", criChange), New ObjectParameter("criChange", GetType(Boolean)))
		Dim criRecertificationParameter = If(criRecertification.HasValue, New ObjectParameter("criRecertification", criRecertification), New ObjectParameter("criRecertification", GetType(Boolean)))
		Dim criDeterminationParameter = If(criDetermination.HasValue, New ObjectParameter("criDetermination", criDetermination), New ObjectParameter("criDetermination", GetType(Boolean)))
		Dim criTerminatedParameter = If(criTerminated.HasValue, New ObjectParameter("criTerminated", criTerminated), New ObjectParameter("criTerminated", GetType(Boolean)))
		Dim criPaymentChangeParameter = If(criPaymentChange.HasValue, New ObjectParameter("criPaymentChange", criPaymentChange), New ObjectParameter("criPaymentChange", GetType(Boolean)))
		Dim criDelinquentFeeParameter = If(criDelinquentFee.HasValue, New ObjectParameter("criDelinquentFee", criDelinquentFee), New ObjectParameter("criDelinquentFee", GetType(Boolean)))
		Dim criReferralParameter = If(criReferral.HasValue, New ObjectParameter("criReferral", criReferral), New ObjectParameter("criReferral", GetType(Boolean)))
		Dim criIneligibilityParameter = If(criIneligibility.HasValue, New ObjectParameter("criIneligibility", criIneligibility), New ObjectParameter("criIneligibility", GetType(Boolean)))
		Dim criReqRcptParameter = If(criReqRcpt.HasValue, New ObjectParameter("criReqRcpt", criReqRcpt), New ObjectParameter("criReqRcpt", GetType(Boolean)))
		Dim criReqChangeParameter = If(criReqChange.HasValue, New ObjectParameter("criReqChange", criReqChange), New ObjectParameter("criReqChange", GetType(Boolean)))
		Dim criChecklistParameter = If(criChecklist.HasValue, New ObjectParameter("criChecklist", criChecklist), New ObjectParameter("criChecklist", GetType(Boolean)))
		Dim criTypeOfChangeHoursParameter = If(criTypeOfChangeHours.HasValue, New ObjectParameter("criTypeOfChangeHours", criTypeOfChangeHours), New ObjectParameter("criTypeOfChangeHours", GetType(Boolean)))
		Dim criTypeOfChangeRateParameter = If(criTypeOfChangeRate.HasValue, New ObjectParameter("criTypeOfChangeRate", criTypeOfChangeRate), New ObjectParameter("criTypeOfChangeRate", GetType(Boolean)))
		Dim criTypeOfChangeLeaveOfAbsenceParameter = If(criTypeOfChangeLeaveOfAbsence.HasValue, New ObjectParameter("criTypeOfChangeLeaveOfAbsence", criTypeOfChangeLeaveOfAbsence), New ObjectParameter("criTypeOfChangeLeaveOfAbsence", GetType(Boolean)))
		Dim criTypeOfChangeOtherParameter = If(criTypeOfChangeOther.HasValue, New ObjectParameter("criTypeOfChangeOther", criTypeOfChangeOther), New ObjectParameter("criTypeOfChangeOther", GetType(Boolean)))
		' The free-text description is sent independently of criTypeOfChangeOther. This code does
		' not require one when the other is set.
		Dim criTypeOfChangeOtherDescriptionParameter = If(criTypeOfChangeOtherDescription IsNot Nothing, New ObjectParameter("criTypeOfChangeOtherDescription", criTypeOfChangeOtherDescription), New ObjectParameter("criTypeOfChangeOtherDescription", GetType(String)))
		Dim criGivenParameter = If(criGiven.HasValue, New ObjectParameter("criGiven", criGiven), New ObjectParameter("criGiven", GetType(Boolean)))
		Dim criGiveDateParameter = If(criGiveDate.HasValue, New ObjectParameter("criGiveDate", criGiveDate), New ObjectParameter("criGiveDate", GetType(Date)))
		Dim criCertifiedMailParameter = If(criCertifiedMail.HasValue, New ObjectParameter("criCertifiedMail", criCertifiedMail), New ObjectParameter("criCertifiedMail", GetType(Boolean)))
		Dim criMailedParameter = If(criMailed.HasValue, New ObjectParameter("criMailed", criMailed), New ObjectParameter("criMailed", GetType(Boolean)))
		Dim criOtherDistributionParameter = If(criOtherDistribution.HasValue, New ObjectParameter("criOtherDistribution", criOtherDistribution), New ObjectParameter("criOtherDistribution", GetType(Boolean)))
		Dim criOtherDistributionDescParameter = If(criOtherDistributionDesc IsNot Nothing, New ObjectParameter("criOtherDistributionDesc", criOtherDistributionDesc), New ObjectParameter("criOtherDistributionDesc", GetType(String)))
		Dim criTrackingNumberParameter = If(criTrackingNumber IsNot Nothing, New ObjectParameter("criTrackingNumber", criTrackingNumber), New ObjectParameter("criTrackingNumber", GetType(String)))
		' This is the second Byte-typed parameter, and it keeps the same type rule as
		' criPrintAddress.
		Dim criPaymentRequestParameter = If(criPaymentRequest.HasValue, New ObjectParameter("criPaymentRequest", criPaymentRequest), New ObjectParameter("criPaymentRequest", GetType(Byte)))
		Dim criOtherChildCareReceiptsParameter = If(criOtherChildCareReceipts.HasValue, New ObjectParameter("criOtherChildCareReceipts", criOtherChildCareReceipts), New ObjectParameter("criOtherChildCareReceipts", GetType(Boolean)))
		Dim criEligibilityEffectiveDateParameter = If(criEligibilityEffectiveDate.HasValue, New ObjectParameter("criEligibilityEffectiveDate", criEligibilityEffectiveDate), New ObjectParameter("criEligibilityEffectiveDate", GetType(Date)))
		Dim criNeedEffectiveDateParameter = If(criNeedEffectiveDate.HasValue, New ObjectParameter("criNeedEffectiveDate", criNeedEffectiveDate), New ObjectParameter("criNeedEffectiveDate", GetType(Date)))
		Dim criFamFeesEffectiveDateParameter = If(criFamFeesEffectiveDate.HasValue, New ObjectParameter("criFamFeesEffectiveDate", criFamFeesEffectiveDate), New ObjectParameter("criFamFeesEffectiveDate", GetType(Date)))
		Dim criHoursEffectiveDateParameter = If(criHoursEffectiveDate.HasValue, New ObjectParameter("criHoursEffectiveDate", criHoursEffectiveDate), New ObjectParameter("criHoursEffectiveDate", GetType(Date)))
		Dim criOtherEffectiveDateParameter = If(criOtherEffectiveDate.HasValue, New ObjectParameter("criOtherEffectiveDate", criOtherEffectiveDate), New ObjectParameter("criOtherEffectiveDate", GetType(Date)))
		Dim criExcludePrivateScheduleHoursParameter = If(criExcludePrivateScheduleHours.HasValue, New ObjectParameter("criExcludePrivateScheduleHours", criExcludePrivateScheduleHours), New ObjectParameter("criExcludePrivateScheduleHours", GetType(Boolean)))
		Dim criTitle5Parameter = If(criTitle5.HasValue, New ObjectParameter("criTitle5", criTitle5), New ObjectParameter("criTitle5", GetType(Boolean)))
		Dim criTitle22Parameter = If(criTitle22.HasValue, New ObjectParameter("criTitle22", criTitle22), New ObjectParameter("criTitle22", GetType(Boolean)))
		Dim criEducationCodeParameter = If(criEducationCode.HasValue, New ObjectParameter("criEducationCode", criEducationCode), New ObjectParameter("criEducationCode", GetType(Boolean)))
		Dim criBoardPolicyParameter = If(criBoardPolicy.HasValue, New ObjectParameter("criBoardPolicy", criBoardPolicy), New ObjectParameter("criBoardPolicy", GetType(Boolean)))
		Dim criFundingTermsParameter = If(criFundingTerms.HasValue, New ObjectParameter("criFundingTerms", criFundingTerms), New ObjectParameter("criFundingTerms", GetType(Boolean)))
		Dim criOtherJustificationParameter = If(criOtherJustification.HasValue, New ObjectParameter("criOtherJustification", criOtherJustification), New ObjectParameter("criOtherJustification", GetType(Boolean)))
		Dim criOtherTextParameter = If(criOtherText IsNot Nothing, New ObjectParameter("criOtherText", criOtherText), New ObjectParameter("criOtherText", GetType(String)))
		Dim criHoursTextParameter = If(criHoursText IsNot Nothing, New ObjectParameter("criHoursText", criHoursText), New ObjectParameter("criHoursText", GetType(String)))
		Dim criPrintedParameter = If(criPrinted.HasValue, New ObjectParameter("criPrinted", criPrinted), New ObjectParameter("criPrinted", GetType(Boolean)))
		Dim criSpecialistIDParameter = If(criSpecialistID.HasValue, New ObjectParameter("criSpecialistID", criSpecialistID), New ObjectParameter("criSpecialistID", GetType(Integer)))
		' Audit values are forwarded exactly as supplied. Nothing here fills in a current user or
		' a timestamp, so a Nothing argument stores NULL unless the procedure supplies its own
		' default.
		Dim criEntryUserIDParameter = If(criEntryUserID.HasValue, New ObjectParameter("criEntryUserID", criEntryUserID), New ObjectParameter("criEntryUserID", GetType(Integer)))
		Dim criEntryDateParameter = If(criEntryDate.HasValue, New ObjectParameter("criEntryDate", criEntryDate), New ObjectParameter("criEntryDate", GetType(Date)))
		Dim criUpdateUserIDParameter = If(criUpdateUserID.HasValue, New ObjectParameter("criUpdateUserID", criUpdateUserID), New ObjectParameter("criUpdateUserID", GetType(Integer)))
		Dim criUpdateDateParameter = If(criUpdateDate.HasValue, New ObjectParameter("criUpdateDate", criUpdateDate), New ObjectParameter("criUpdateDate", GetType(Date)))
		' Adding a parameter takes three matching edits: the signature, a line like this one, and
		' the argument list of the ExecuteFunction call below. The quoted name must equal the
		' function import's parameter name, because that string is what ties the value to it.
		Dim criDocumentLanguageIDParameter = If(criDocumentLanguageID.HasValue, New ObjectParameter("criDocumentLanguageID", criDocumentLanguageID), New ObjectParameter("criDocumentLanguageID", GetType(Integer)))

		' The non-generic ExecuteFunction overload runs the import as a command and returns the
		' number of rows the store reports as affected, not a selected value or result set. A
		' caller that checks this count for success depends on how the procedure reports row
		' counts.
		Return MyBase.ExecuteFunction("spmFamilyNOA_Update", criFamilyNOAIDParameter, criFamilyIDParameter, criSpanishParameter, criNOADateParameter, criEffectiveDateParameter, criAppealDateParameter, criNOATextParameter, criNOAText2Parameter, criNOAText3Parameter, criActionJustificationParameter, criReportFormatParameter, criPrintAddressParameter, criInitialApprovalParameter, criDeniedParameter, criChangeParameter, criRecertificationParameter, criDeterminationParameter, criTerminatedParameter, criPaymentChangeParameter, criDelinquentFeeParameter, criReferralParameter, criIneligibilityParameter, criReqRcptParameter, criReqChangeParameter, criChecklistParameter, criTypeOfChangeHoursParameter, criTypeOfChangeRateParameter, criTypeOfChangeLeaveOfAbsenceParameter, criTypeOfChangeOtherParameter, criTypeOfChangeOtherDescriptionParameter, criGivenParameter, criGiveDateParameter, criCertifiedMailParameter, criMailedParameter, criOtherDistributionParameter, criOtherDistributionDescParameter, criTrackingNumberParameter, criPaymentRequestParameter, criOtherChildCareReceiptsParameter, criEligibilityEffectiveDateParameter, criNeedEffectiveDateParameter, criFamFeesEffectiveDateParameter, criHoursEffectiveDateParameter, criOtherEffectiveDateParameter, criExcludePrivateScheduleHoursParameter, criTitle5Parameter, criTitle22Parameter, criEducationCodeParameter, criBoardPolicyParameter, criFundingTermsParameter, criOtherJustificationParameter, criOtherTextParameter, criHoursTextParameter, criPrintedParameter, criSpecialistIDParameter, criEntryUserIDParameter, criEntryDateParameter, criUpdateUserIDParameter, criUpdateDateParameter, criDocumentLanguageIDParameter)
	End Function

	''' <summary>
	''' Runs a function import that yields rows shaped as
	''' spmFamilyNOA_FamilyFeeProjectionInsert_Result. The import name passed below differs from
	''' that result type's name, so the quoted string is the one that must match the model. The
	''' command executes when this method is called, but rows are read only as the ObjectResult is
	''' enumerated. It can be enumerated once, and it must be consumed before the context is
	''' disposed.
	''' </summary>
	Public Function FamilyNOA_FamilyFeeProjectionInsert(criFamilyNOAID As Nullable(Of Integer)) As ObjectResult(Of spmFamilyNOA_FamilyFeeProjectionInsert_Result)
		' Passing Nothing sends a NULL notice ID. Which rows, if any, then come back is decided by
		' the procedure, not by this wrapper.
		Dim criFamilyNOAIDParameter = If(criFamilyNOAID.HasValue, New ObjectParameter("criFamilyNOAID", criFamilyNOAID), New ObjectParameter("criFamilyNOAID", GetType(Integer)))

		' The generic overload materializes each returned row into the result type by matching
		' column names to its properties.
		Return MyBase.ExecuteFunction(Of spmFamilyNOA_FamilyFeeProjectionInsert_Result)("FamilyNOA_FamilyFeeProjectionInsert", criFamilyNOAIDParameter)
	End Function

	''' <summary>
	''' Calls a function import whose rows each hold one nullable integer. Callers usually take a
	''' single value, for example with FirstOrDefault. With that pattern, an empty sequence and a
	''' row holding NULL both produce Nothing, so the two cases cannot be told apart.
	''' </summary>
	Public Function Child_ValidateSpecialNeedDates(criChildID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date), criChildSpecialNeedID As Nullable(Of Integer), criSpecialNeedID As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of Integer))
		' Each key and date follows the same rule as above: a missing value becomes a typed NULL,
		' not zero or a default date.
		Dim criChildIDParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
		Dim criStartDateParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
		Dim criStopDateParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
		' Passing Nothing for criChildSpecialNeedID sends NULL. Passing a value sends that ID. How
		' the procedure treats either case is not decided here.
		Dim criChildSpecialNeedIDParameter = If(criChildSpecialNeedID.HasValue, New ObjectParameter("criChildSpecialNeedID", criChildSpecialNeedID), New ObjectParameter("criChildSpecialNeedID", GetType(Integer)))
		Dim criSpecialNeedIDParameter = If(criSpecialNeedID.HasValue, New ObjectParameter("criSpecialNeedID", criSpecialNeedID), New ObjectParameter("criSpecialNeedID", GetType(Integer)))

		' Just as in the fee projection call, the query runs now and the single-column rows are
		' read on enumeration. The result can be consumed only once.
		Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("Child_ValidateSpecialNeedDates", criChildIDParameter, criStartDateParameter, criStopDateParameter, criChildSpecialNeedIDParameter, criSpecialNeedIDParameter)
	End Function

#End Region

End Class
