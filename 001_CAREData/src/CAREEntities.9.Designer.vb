Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits System.Data.Entity.Core.Objects.ObjectContext

    Public Function spmCareTime_Update(careTimeID As Nullable(Of Integer), careTime As String, careTimeCode As String, hoursStart As Nullable(Of Decimal), hoursStop As Nullable(Of Decimal)) As Integer
        Dim careTimeIDParameter As ObjectParameter = If(careTimeID.HasValue, New ObjectParameter("CareTimeID", careTimeID), New ObjectParameter("CareTimeID", GetType(Integer)))

        Dim careTimeParameter As ObjectParameter = If(careTime IsNot Nothing, New ObjectParameter("CareTime", careTime), New ObjectParameter("CareTime", GetType(String)))

        Dim careTimeCodeParameter As ObjectParameter = If(careTimeCode IsNot Nothing, New ObjectParameter("CareTimeCode", careTimeCode), New ObjectParameter("CareTimeCode", GetType(String)))

        Dim hoursStartParameter As ObjectParameter = If(hoursStart.HasValue, New ObjectParameter("HoursStart", hoursStart), New ObjectParameter("HoursStart", GetType(Decimal)))

        Dim hoursStopParameter As ObjectParameter = If(hoursStop.HasValue, New ObjectParameter("HoursStop", hoursStop), New ObjectParameter("HoursStop", GetType(Decimal)))

        Return MyBase.ExecuteFunction("spmCareTime_Update", careTimeIDParameter, careTimeParameter, careTimeCodeParameter, hoursStartParameter, hoursStopParameter)
    End Function
    Public Function AttendanceEntry_ValidateProgram(criChildID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date), criClassroomID As Nullable(Of Integer), criView As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of Date))
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))

        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))

        Dim criClassroomIDParameter As ObjectParameter = If(criClassroomID.HasValue, New ObjectParameter("criClassroomID", criClassroomID), New ObjectParameter("criClassroomID", GetType(Integer)))

        Dim criViewParameter As ObjectParameter = If(criView.HasValue, New ObjectParameter("criView", criView), New ObjectParameter("criView", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of Nullable(Of Date))("AttendanceEntry_ValidateProgram", criChildIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter, criClassroomIDParameter, criViewParameter)
    End Function
    Public Function spmFamilyNOA_Delete(criFamilyNOAID As Nullable(Of Integer)) As Integer
        Dim criFamilyNOAIDParameter As ObjectParameter = If(criFamilyNOAID.HasValue, New ObjectParameter("criFamilyNOAID", criFamilyNOAID), New ObjectParameter("criFamilyNOAID", GetType(Integer)))

        Return MyBase.ExecuteFunction("spmFamilyNOA_Delete", criFamilyNOAIDParameter)
    End Function
    Public Function spmFamilyNOA_Insert(criFamilyID As Nullable(Of Integer), criSpanish As Nullable(Of Boolean), criNOADate As Nullable(Of Date), criEffectiveDate As Nullable(Of Date), criAppealDate As Nullable(Of Date), criNOAText As String, criNOAText2 As String, criNOAText3 As String, criActionJustification As String, criReportFormat As Nullable(Of Integer), criPrintAddress As Nullable(Of Byte), criInitialApproval As Nullable(Of Boolean), criDenied As Nullable(Of Boolean), criChange As Nullable(Of Boolean), criRecertification As Nullable(Of Boolean), criDetermination As Nullable(Of Boolean), criTerminated As Nullable(Of Boolean), criPaymentChange As Nullable(Of Boolean), criDelinquentFee As Nullable(Of Boolean), criReferral As Nullable(Of Boolean), criIneligibility As Nullable(Of Boolean), criReqRcpt As Nullable(Of Boolean), criReqChange As Nullable(Of Boolean), criChecklist As Nullable(Of Boolean), criTypeOfChangeHours As Nullable(Of Boolean), criTypeOfChangeRate As Nullable(Of Boolean), criTypeOfChangeLeaveOfAbsence As Nullable(Of Boolean), criTypeOfChangeOther As Nullable(Of Boolean), criTypeOfChangeOtherDescription As String, criGiven As Nullable(Of Boolean), criGiveDate As Nullable(Of Date), criCertifiedMail As Nullable(Of Boolean), criMailed As Nullable(Of Boolean), criOtherDistribution As Nullable(Of Boolean), criOtherDistributionDesc As String, criTrackingNumber As String, criPaymentRequest As Nullable(Of Byte), criOtherChildCareReceipts As Nullable(Of Boolean), criEligibilityEffectiveDate As Nullable(Of Date), criNeedEffectiveDate As Nullable(Of Date), criFamFeesEffectiveDate As Nullable(Of Date), criHoursEffectiveDate As Nullable(Of Date), criOtherEffectiveDate As Nullable(Of Date), criExcludePrivateScheduleHours As Nullable(Of Boolean), criTitle5 As Nullable(Of Boolean), criTitle22 As Nullable(Of Boolean), criEducationCode As Nullable(Of Boolean), criBoardPolicy As Nullable(Of Boolean), criFundingTerms As Nullable(Of Boolean), criOtherJustification As Nullable(Of Boolean), criOtherText As String, criHoursText As String, criPrinted As Nullable(Of Boolean), criSpecialistID As Nullable(Of Integer), criEntryUserID As Nullable(Of Integer), criEntryDate As Nullable(Of Date), criUpdateUserID As Nullable(Of Integer), criUpdateDate As Nullable(Of Date), criDocumentLanguageID As Nullable(Of Integer)) As ObjectResult(Of spmFamilyNOA_Insert_Result)
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))

        Dim criSpanishParameter As ObjectParameter = If(criSpanish.HasValue, New ObjectParameter("criSpanish", criSpanish), New ObjectParameter("criSpanish", GetType(Boolean)))

        Dim criNOADateParameter As ObjectParameter = If(criNOADate.HasValue, New ObjectParameter("criNOADate", criNOADate), New ObjectParameter("criNOADate", GetType(Date)))

        Dim criEffectiveDateParameter As ObjectParameter = If(criEffectiveDate.HasValue, New ObjectParameter("criEffectiveDate", criEffectiveDate), New ObjectParameter("criEffectiveDate", GetType(Date)))

        Dim criAppealDateParameter As ObjectParameter = If(criAppealDate.HasValue, New ObjectParameter("criAppealDate", criAppealDate), New ObjectParameter("criAppealDate", GetType(Date)))

        Dim criNOATextParameter As ObjectParameter = If(criNOAText IsNot Nothing, New ObjectParameter("criNOAText", criNOAText), New ObjectParameter("criNOAText", GetType(String)))

        Dim criNOAText2Parameter As ObjectParameter = If(criNOAText2 IsNot Nothing, New ObjectParameter("criNOAText2", criNOAText2), New ObjectParameter("criNOAText2", GetType(String)))

        Dim criNOAText3Parameter As ObjectParameter = If(criNOAText3 IsNot Nothing, New ObjectParameter("criNOAText3", criNOAText3), New ObjectParameter("criNOAText3", GetType(String)))

        Dim criActionJustificationParameter As ObjectParameter = If(criActionJustification IsNot Nothing, New ObjectParameter("criActionJustification", criActionJustification), New ObjectParameter("criActionJustification", GetType(String)))

        Dim criReportFormatParameter As ObjectParameter = If(criReportFormat.HasValue, New ObjectParameter("criReportFormat", criReportFormat), New ObjectParameter("criReportFormat", GetType(Integer)))

        Dim criPrintAddressParameter As ObjectParameter = If(criPrintAddress.HasValue, New ObjectParameter("criPrintAddress", criPrintAddress), New ObjectParameter("criPrintAddress", GetType(Byte)))

        Dim criInitialApprovalParameter As ObjectParameter = If(criInitialApproval.HasValue, New ObjectParameter("criInitialApproval", criInitialApproval), New ObjectParameter("criInitialApproval", GetType(Boolean)))

        Dim criDeniedParameter As ObjectParameter = If(criDenied.HasValue, New ObjectParameter("criDenied", criDenied), New ObjectParameter("criDenied", GetType(Boolean)))

        Dim criChangeParameter As ObjectParameter = If(criChange.HasValue, New ObjectParameter("criChange", criChange), New ObjectParameter("criChange", GetType(Boolean)))

        Dim criRecertificationParameter As ObjectParameter = If(criRecertification.HasValue, New ObjectParameter("criRecertification", criRecertification), New ObjectParameter("criRecertification", GetType(Boolean)))

        Dim criDeterminationParameter As ObjectParameter = If(criDetermination.HasValue, New ObjectParameter("criDetermination", criDetermination), New ObjectParameter("criDetermination", GetType(Boolean)))

        Dim criTerminatedParameter As ObjectParameter = If(criTerminated.HasValue, New ObjectParameter("criTerminated", criTerminated), New ObjectParameter("criTerminated", GetType(Boolean)))

        Dim criPaymentChangeParameter As ObjectParameter = If(criPaymentChange.HasValue, New ObjectParameter("criPaymentChange", criPaymentChange), New ObjectParameter("criPaymentChange", GetType(Boolean)))

        Dim criDelinquentFeeParameter As ObjectParameter = If(criDelinquentFee.HasValue, New ObjectParameter("criDelinquentFee", criDelinquentFee), New ObjectParameter("criDelinquentFee", GetType(Boolean)))

        Dim criReferralParameter As ObjectParameter = If(criReferral.HasValue, New ObjectParameter("criReferral", criReferral), New ObjectParameter("criReferral", GetType(Boolean)))

        Dim criIneligibilityParameter As ObjectParameter = If(criIneligibility.HasValue, New ObjectParameter("criIneligibility", criIneligibility), New ObjectParameter("criIneligibility", GetType(Boolean)))

        Dim criReqRcptParameter As ObjectParameter = If(criReqRcpt.HasValue, New ObjectParameter("criReqRcpt", criReqRcpt), New ObjectParameter("criReqRcpt", GetType(Boolean)))

        Dim criReqChangeParameter As ObjectParameter = If(criReqChange.HasValue, New ObjectParameter("criReqChange", criReqChange), New ObjectParameter("criReqChange", GetType(Boolean)))

        Dim criChecklistParameter As ObjectParameter = If(criChecklist.HasValue, New ObjectParameter("criChecklist", criChecklist), New ObjectParameter("criChecklist", GetType(Boolean)))

        Dim criTypeOfChangeHoursParameter As ObjectParameter = If(criTypeOfChangeHours.HasValue, New ObjectParameter("criTypeOfChangeHours", criTypeOfChangeHours), New ObjectParameter("criTypeOfChangeHours", GetType(Boolean)))

        Dim criTypeOfChangeRateParameter As ObjectParameter = If(criTypeOfChangeRate.HasValue, New ObjectParameter("criTypeOfChangeRate", criTypeOfChangeRate), New ObjectParameter("criTypeOfChangeRate", GetType(Boolean)))

        Dim criTypeOfChangeLeaveOfAbsenceParameter As ObjectParameter = If(criTypeOfChangeLeaveOfAbsence.HasValue, New ObjectParameter("criTypeOfChangeLeaveOfAbsence", criTypeOfChangeLeaveOfAbsence), New ObjectParameter("criTypeOfChangeLeaveOfAbsence", GetType(Boolean)))

        Dim criTypeOfChangeOtherParameter As ObjectParameter = If(criTypeOfChangeOther.HasValue, New ObjectParameter("criTypeOfChangeOther", criTypeOfChangeOther), New ObjectParameter("criTypeOfChangeOther", GetType(Boolean)))

        Dim criTypeOfChangeOtherDescriptionParameter As ObjectParameter = If(criTypeOfChangeOtherDescription IsNot Nothing, New ObjectParameter("criTypeOfChangeOtherDescription", criTypeOfChangeOtherDescription), New ObjectParameter("criTypeOfChangeOtherDescription", GetType(String)))

        Dim criGivenParameter As ObjectParameter = If(criGiven.HasValue, New ObjectParameter("criGiven", criGiven), New ObjectParameter("criGiven", GetType(Boolean)))

        Dim criGiveDateParameter As ObjectParameter = If(criGiveDate.HasValue, New ObjectParameter("criGiveDate", criGiveDate), New ObjectParameter("criGiveDate", GetType(Date)))

        Dim criCertifiedMailParameter As ObjectParameter = If(criCertifiedMail.HasValue, New ObjectParameter("criCertifiedMail", criCertifiedMail), New ObjectParameter("criCertifiedMail", GetType(Boolean)))

        Dim criMailedParameter As ObjectParameter = If(criMailed.HasValue, New ObjectParameter("criMailed", criMailed), New ObjectParameter("criMailed", GetType(Boolean)))

        Dim criOtherDistributionParameter As ObjectParameter = If(criOtherDistribution.HasValue, New ObjectParameter("criOtherDistribution", criOtherDistribution), New ObjectParameter("criOtherDistribution", GetType(Boolean)))

        Dim criOtherDistributionDescParameter As ObjectParameter = If(criOtherDistributionDesc IsNot Nothing, New ObjectParameter("criOtherDistributionDesc", criOtherDistributionDesc), New ObjectParameter("criOtherDistributionDesc", GetType(String)))

        Dim criTrackingNumberParameter As ObjectParameter = If(criTrackingNumber IsNot Nothing, New ObjectParameter("criTrackingNumber", criTrackingNumber), New ObjectParameter("criTrackingNumber", GetType(String)))

        Dim criPaymentRequestParameter As ObjectParameter = If(criPaymentRequest.HasValue, New ObjectParameter("criPaymentRequest", criPaymentRequest), New ObjectParameter("criPaymentRequest", GetType(Byte)))

        Dim criOtherChildCareReceiptsParameter As ObjectParameter = If(criOtherChildCareReceipts.HasValue, New ObjectParameter("criOtherChildCareReceipts", criOtherChildCareReceipts), New ObjectParameter("criOtherChildCareReceipts", GetType(Boolean)))

        Dim criEligibilityEffectiveDateParameter As ObjectParameter = If(criEligibilityEffectiveDate.HasValue, New ObjectParameter("criEligibilityEffectiveDate", criEligibilityEffectiveDate), New ObjectParameter("criEligibilityEffectiveDate", GetType(Date)))

        Dim criNeedEffectiveDateParameter As ObjectParameter = If(criNeedEffectiveDate.HasValue, New ObjectParameter("criNeedEffectiveDate", criNeedEffectiveDate), New ObjectParameter("criNeedEffectiveDate", GetType(Date)))

        Dim criFamFeesEffectiveDateParameter As ObjectParameter = If(criFamFeesEffectiveDate.HasValue, New ObjectParameter("criFamFeesEffectiveDate", criFamFeesEffectiveDate), New ObjectParameter("criFamFeesEffectiveDate", GetType(Date)))

        Dim criHoursEffectiveDateParameter As ObjectParameter = If(criHoursEffectiveDate.HasValue, New ObjectParameter("criHoursEffectiveDate", criHoursEffectiveDate), New ObjectParameter("criHoursEffectiveDate", GetType(Date)))

        Dim criOtherEffectiveDateParameter As ObjectParameter = If(criOtherEffectiveDate.HasValue, New ObjectParameter("criOtherEffectiveDate", criOtherEffectiveDate), New ObjectParameter("criOtherEffectiveDate", GetType(Date)))

        Dim criExcludePrivateScheduleHoursParameter As ObjectParameter = If(criExcludePrivateScheduleHours.HasValue, New ObjectParameter("criExcludePrivateScheduleHours", criExcludePrivateScheduleHours), New ObjectParameter("criExcludePrivateScheduleHours", GetType(Boolean)))

        Dim criTitle5Parameter As ObjectParameter = If(criTitle5.HasValue, New ObjectParameter("criTitle5", criTitle5), New ObjectParameter("criTitle5", GetType(Boolean)))

        Dim criTitle22Parameter As ObjectParameter = If(criTitle22.HasValue, New ObjectParameter("criTitle22", criTitle22), New ObjectParameter("criTitle22", GetType(Boolean)))

        Dim criEducationCodeParameter As ObjectParameter = If(criEducationCode.HasValue, New ObjectParameter("criEducationCode", criEducationCode), New ObjectParameter("criEducationCode", GetType(Boolean)))

        Dim criBoardPolicyParameter As ObjectParameter = If(criBoardPolicy.HasValue, New ObjectParameter("criBoardPolicy", criBoardPolicy), New ObjectParameter("criBoardPolicy", GetType(Boolean)))

        Dim criFundingTermsParameter As ObjectParameter = If(criFundingTerms.HasValue, New ObjectParameter("criFundingTerms", criFundingTerms), New ObjectParameter("criFundingTerms", GetType(Boolean)))

        Dim criOtherJustificationParameter As ObjectParameter = If(criOtherJustification.HasValue, New ObjectParameter("criOtherJustification", criOtherJustification), New ObjectParameter("criOtherJustification", GetType(Boolean)))

        Dim criOtherTextParameter As ObjectParameter = If(criOtherText IsNot Nothing, New ObjectParameter("criOtherText", criOtherText), New ObjectParameter("criOtherText", GetType(String)))

        Dim criHoursTextParameter As ObjectParameter = If(criHoursText IsNot Nothing, New ObjectParameter("criHoursText", criHoursText), New ObjectParameter("criHoursText", GetType(String)))

        Dim criPrintedParameter As ObjectParameter = If(criPrinted.HasValue, New ObjectParameter("criPrinted", criPrinted), New ObjectParameter("criPrinted", GetType(Boolean)))

        Dim criSpecialistIDParameter As ObjectParameter = If(criSpecialistID.HasValue, New ObjectParameter("criSpecialistID", criSpecialistID), New ObjectParameter("criSpecialistID", GetType(Integer)))

        Dim criEntryUserIDParameter As ObjectParameter = If(criEntryUserID.HasValue, New ObjectParameter("criEntryUserID", criEntryUserID), New ObjectParameter("criEntryUserID", GetType(Integer)))

        Dim criEntryDateParameter As ObjectParameter = If(criEntryDate.HasValue, New ObjectParameter("criEntryDate", criEntryDate), New ObjectParameter("criEntryDate", GetType(Date)))

        Dim criUpdateUserIDParameter As ObjectParameter = If(criUpdateUserID.HasValue, New ObjectParameter("criUpdateUserID", criUpdateUserID), New ObjectParameter("criUpdateUserID", GetType(Integer)))

        Dim criUpdateDateParameter As ObjectParameter = If(criUpdateDate.HasValue, New ObjectParameter("criUpdateDate", criUpdateDate), New ObjectParameter("criUpdateDate", GetType(Date)))

        Dim criDocumentLanguageIDParameter As ObjectParameter = If(criDocumentLanguageID.HasValue, New ObjectParameter("criDocumentLanguageID", criDocumentLanguageID), New ObjectParameter("criDocumentLanguageID", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of spmFamilyNOA_Insert_Result)("spmFamilyNOA_Insert", criFamilyIDParameter, criSpanishParameter, criNOADateParameter, criEffectiveDateParameter, criAppealDateParameter, criNOATextParameter, criNOAText2Parameter, criNOAText3Parameter, criActionJustificationParameter, criReportFormatParameter, criPrintAddressParameter, criInitialApprovalParameter, criDeniedParameter, criChangeParameter, criRecertificationParameter, criDeterminationParameter, criTerminatedParameter, criPaymentChangeParameter, criDelinquentFeeParameter, criReferralParameter, criIneligibilityParameter, criReqRcptParameter, criReqChangeParameter, criChecklistParameter, criTypeOfChangeHoursParameter, criTypeOfChangeRateParameter, criTypeOfChangeLeaveOfAbsenceParameter, criTypeOfChangeOtherParameter, criTypeOfChangeOtherDescriptionParameter, criGivenParameter, criGiveDateParameter, criCertifiedMailParameter, criMailedParameter, criOtherDistributionParameter, criOtherDistributionDescParameter, criTrackingNumberParameter, criPaymentRequestParameter, criOtherChildCareReceiptsParameter, criEligibilityEffectiveDateParameter, criNeedEffectiveDateParameter, criFamFeesEffectiveDateParameter, criHoursEffectiveDateParameter, criOtherEffectiveDateParameter, criExcludePrivateScheduleHoursParameter, criTitle5Parameter, criTitle22Parameter, criEducationCodeParameter, criBoardPolicyParameter, criFundingTermsParameter, criOtherJustificationParameter, criOtherTextParameter, criHoursTextParameter, criPrintedParameter, criSpecialistIDParameter, criEntryUserIDParameter, criEntryDateParameter, criUpdateUserIDParameter, criUpdateDateParameter, criDocumentLanguageIDParameter)
    End Function
End Class
