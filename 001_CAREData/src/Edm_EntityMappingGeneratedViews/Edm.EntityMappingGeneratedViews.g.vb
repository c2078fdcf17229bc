Option Strict On
Option Explicit On
Option Infer Off

Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews

    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache

        Private Shared Function GetView108() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOARequiredDocument
        [CAREData.Store.tlnkFamilyNOARequiredDocument](T1.tlnkFamilyNOARequiredDocument_FamilyNOARequiredDocumentID, T1.tlnkFamilyNOARequiredDocument_FamilyNOAID, T1.tlnkFamilyNOARequiredDocument_RequiredDocumentID)
    FROM (
        SELECT 
            T.FamilyNOARequiredDocumentID AS tlnkFamilyNOARequiredDocument_FamilyNOARequiredDocumentID, 
            T.FamilyNOAID AS tlnkFamilyNOARequiredDocument_FamilyNOAID, 
            T.RequiredDocumentID AS tlnkFamilyNOARequiredDocument_RequiredDocumentID, 
            True AS _from0
        FROM CAREEntities.tlnkFamilyNOARequiredDocuments AS T
    ) AS T1")
        End Function

        Private Shared Function GetView109() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyST101
        [CAREData.Store.tlnkFamilyST101](T1.tlnkFamilyST101_FamilyST101ID, T1.tlnkFamilyST101_FamilyID, T1.tlnkFamilyST101_ST101Date, T1.tlnkFamilyST101_EnhancedReferralDate, T1.tlnkFamilyST101_AuthorizationDate, T1.tlnkFamilyST101_ChangeDate, T1.tlnkFamilyST101_ChangeNotes, T1.tlnkFamilyST101_DenialDate, T1.tlnkFamilyST101_TransferProgramDate, T1.tlnkFamilyST101_ProgramID, T1.tlnkFamilyST101_TransferAgencyDate, T1.tlnkFamilyST101_AgencyCode, T1.tlnkFamilyST101_TerminatedDate, T1.tlnkFamilyST101_RequestType, T1.tlnkFamilyST101_UpdateUserID, T1.tlnkFamilyST101_UpdateDate, T1.tlnkFamilyST101_EntryUserID, T1.tlnkFamilyST101_EntryDate)
    FROM (
        SELECT 
            T.FamilyST101ID AS tlnkFamilyST101_FamilyST101ID, 
            T.FamilyID AS tlnkFamilyST101_FamilyID, 
            T.ST101Date AS tlnkFamilyST101_ST101Date, 
            T.EnhancedReferralDate AS tlnkFamilyST101_EnhancedReferralDate, 
            T.AuthorizationDate AS tlnkFamilyST101_AuthorizationDate, 
            T.ChangeDate AS tlnkFamilyST101_ChangeDate, 
            T.ChangeNotes AS tlnkFamilyST101_ChangeNotes, 
            T.DenialDate AS tlnkFamilyST101_DenialDate, 
            T.TransferProgramDate AS tlnkFamilyST101_TransferProgramDate, 
            T.ProgramID AS tlnkFamilyST101_ProgramID, 
            T.TransferAgencyDate AS tlnkFamilyST101_TransferAgencyDate, 
            T.AgencyCode AS tlnkFamilyST101_AgencyCode, 
            T.TerminatedDate AS tlnkFamilyST101_TerminatedDate, 
            T.RequestType AS tlnkFamilyST101_RequestType, 
            T.UpdateUserID AS tlnkFamilyST101_UpdateUserID, 
            T.UpdateDate AS tlnkFamilyST101_UpdateDate, 
            T.EntryUserID AS tlnkFamilyST101_EntryUserID, 
            T.EntryDate AS tlnkFamilyST101_EntryDate, 
            True AS _from0
        FROM CAREEntities.FamilyCalWorksHistory_Details AS T
    ) AS T1")
        End Function

        Private Shared Function GetView110() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tmpFamilyEmploymentScheduleDetail
        [CAREData.Store.tmpFamilyEmploymentScheduleDetail](T1.tmpFamilyEmploymentScheduleDetail_FamilyEmploymentScheduleDetailID, T1.tmpFamilyEmploymentScheduleDetail_SourceFamilyEmploymentScheduleDetailID, T1.tmpFamilyEmploymentScheduleDetail_FamilyEmploymentScheduleID, T1.tmpFamilyEmploymentScheduleDetail_Variable, T1.tmpFamilyEmploymentScheduleDetail_StartTime, T1.tmpFamilyEmploymentScheduleDetail_StopTime, T1.tmpFamilyEmploymentScheduleDetail_Hours, T1.tmpFamilyEmploymentScheduleDetail_WeeklyHours)
    FROM (
        SELECT 
            T.ID AS tmpFamilyEmploymentScheduleDetail_FamilyEmploymentScheduleDetailID, 
            T.SourceFamilyEmploymentScheduleDetailID AS tmpFamilyEmploymentScheduleDetail_SourceFamilyEmploymentScheduleDetailID, 
            T.FamilyEmploymentScheduleID AS tmpFamilyEmploymentScheduleDetail_FamilyEmploymentScheduleID, 
            T.Variable AS tmpFamilyEmploymentScheduleDetail_Variable, 
            T.StartTime AS tmpFamilyEmploymentScheduleDetail_StartTime, 
            T.StopTime AS tmpFamilyEmploymentScheduleDetail_StopTime, 
            T.Hours AS tmpFamilyEmploymentScheduleDetail_Hours, 
            T.WeeklyHours AS tmpFamilyEmploymentScheduleDetail_WeeklyHours, 
            True AS _from0
        FROM CAREEntities.FamilyEmploymentScheduleDetailsTemp AS T
    ) AS T1")
        End Function

        Private Shared Function GetView111() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tmpFamilyEmploymentScheduleDetailDay
        [CAREData.Store.tmpFamilyEmploymentScheduleDetailDay](T1.tmpFamilyEmploymentScheduleDetailDay_FamilyEmploymentScheduleDetailDayID, T1.tmpFamilyEmploymentScheduleDetailDay_FamilyEmploymentScheduleDetailID, T1.tmpFamilyEmploymentScheduleDetailDay_DayID)
    FROM (
        SELECT 
            T.ID AS tmpFamilyEmploymentScheduleDetailDay_FamilyEmploymentScheduleDetailDayID, 
            T.FamilyEmploymentScheduleDetailID AS tmpFamilyEmploymentScheduleDetailDay_FamilyEmploymentScheduleDetailID, 
            T.DayID AS tmpFamilyEmploymentScheduleDetailDay_DayID, 
            True AS _from0
        FROM CAREEntities.FamilyEmploymentScheduleDetailDaysTemp AS T
    ) AS T1")
        End Function

        Private Shared Function GetView112() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tmpFamilySchoolScheduleDetail
        [CAREData.Store.tmpFamilySchoolScheduleDetail](T1.tmpFamilySchoolScheduleDetail_FamilySchoolScheduleDetailID, T1.tmpFamilySchoolScheduleDetail_SourceFamilySchoolScheduleDetailID, T1.tmpFamilySchoolScheduleDetail_FamilySchoolScheduleID, T1.tmpFamilySchoolScheduleDetail_Variable, T1.tmpFamilySchoolScheduleDetail_StartTime, T1.tmpFamilySchoolScheduleDetail_StopTime, T1.tmpFamilySchoolScheduleDetail_Hours, T1.tmpFamilySchoolScheduleDetail_WeeklyHours)
    FROM (
        SELECT 
            T.ID AS tmpFamilySchoolScheduleDetail_FamilySchoolScheduleDetailID, 
            T.SourceFamilySchoolScheduleDetailID AS tmpFamilySchoolScheduleDetail_SourceFamilySchoolScheduleDetailID, 
            T.FamilySchoolScheduleID AS tmpFamilySchoolScheduleDetail_FamilySchoolScheduleID, 
            T.Variable AS tmpFamilySchoolScheduleDetail_Variable, 
            T.StartTime AS tmpFamilySchoolScheduleDetail_StartTime, 
            T.StopTime AS tmpFamilySchoolScheduleDetail_StopTime, 
            T.Hours AS tmpFamilySchoolScheduleDetail_Hours, 
            T.WeeklyHours AS tmpFamilySchoolScheduleDetail_WeeklyHours, 
            True AS _from0
        FROM CAREEntities.FamilySchoolScheduleDetailsTemp AS T
    ) AS T1")
        End Function

        Private Shared Function GetView113() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tmpFamilySchoolScheduleDetailDay
        [CAREData.Store.tmpFamilySchoolScheduleDetailDay](T1.tmpFamilySchoolScheduleDetailDay_FamilySchoolScheduleDetailDayID, T1.tmpFamilySchoolScheduleDetailDay_FamilySchoolScheduleDetailID, T1.tmpFamilySchoolScheduleDetailDay_DayID)
    FROM (
        SELECT 
            T.ID AS tmpFamilySchoolScheduleDetailDay_FamilySchoolScheduleDetailDayID, 
            T.FamilySchoolScheduleDetailID AS tmpFamilySchoolScheduleDetailDay_FamilySchoolScheduleDetailID, 
            T.DayID AS tmpFamilySchoolScheduleDetailDay_DayID, 
            True AS _from0
        FROM CAREEntities.FamilySchoolScheduleDetailDaysTemp AS T
    ) AS T1")
        End Function

        Private Shared Function GetView114() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkScheduleDetailDay
        [CAREData.Store.tlnkScheduleDetailDay](T1.tlnkScheduleDetailDay_ScheduleDetailDayID, T1.tlnkScheduleDetailDay_ScheduleDetailID, T1.tlnkScheduleDetailDay_DayID)
    FROM (
        SELECT 
            T.ID AS tlnkScheduleDetailDay_ScheduleDetailDayID, 
            T.ScheduleDetailID AS tlnkScheduleDetailDay_ScheduleDetailID, 
            T.DayID AS tlnkScheduleDetailDay_DayID, 
            True AS _from0
        FROM CAREEntities.ScheduleDetailDays AS T
    ) AS T1")
        End Function

        Private Shared Function GetView115() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tmpScheduleDetail
        [CAREData.Store.tmpScheduleDetail](T1.tmpScheduleDetail_ScheduleDetailID, T1.tmpScheduleDetail_SourceScheduleDetailID, T1.tmpScheduleDetail_ScheduleID, T1.tmpScheduleDetail_PaymentTypeID, T1.tmpScheduleDetail_Variable, T1.tmpScheduleDetail_StartTime, T1.tmpScheduleDetail_StopTime, T1.tmpScheduleDetail_Hours, T1.tmpScheduleDetail_WeeklyHours, T1.tmpScheduleDetail_Evening, T1.tmpScheduleDetail_Weekend, T1.tmpScheduleDetail_RateTypeID, T1.tmpScheduleDetail_FullTimeRate, T1.tmpScheduleDetail_PartTimeRate, T1.tmpScheduleDetail_FullTimeCoPay, T1.tmpScheduleDetail_PartTimeCoPay, T1.tmpScheduleDetail_FullFeeRate, T1.tmpScheduleDetail_RateBookDetailID, T1.tmpScheduleDetail_FullFeeRateBookDetailID, T1.tmpScheduleDetail_ProgramID, T1.tmpScheduleDetail_Breakfast, T1.tmpScheduleDetail_Lunch, T1.tmpScheduleDetail_Snack, T1.tmpScheduleDetail_Dinner, T1.tmpScheduleDetail_FixedFee, T1.tmpScheduleDetail_ImportStamp)
    FROM (
        SELECT 
            T.ID AS tmpScheduleDetail_ScheduleDetailID, 
            T.SourceScheduleDetailID AS tmpScheduleDetail_SourceScheduleDetailID, 
            T.ScheduleID AS tmpScheduleDetail_ScheduleID, 
            T.PaymentTypeID AS tmpScheduleDetail_PaymentTypeID, 
            T.Variable AS tmpScheduleDetail_Variable, 
            T.StartTime AS tmpScheduleDetail_StartTime, 
            T.StopTime AS tmpScheduleDetail_StopTime, 
            T.Hours AS tmpScheduleDetail_Hours, 
            T.WeeklyHours AS tmpScheduleDetail_WeeklyHours, 
            T.Evening AS tmpScheduleDetail_Evening, 
            T.Weekend AS tmpScheduleDetail_Weekend, 
            T.RateTypeID AS tmpScheduleDetail_RateTypeID, 
            T.FullTimeRate AS tmpScheduleDetail_FullTimeRate, 
            T.PartTimeRate AS tmpScheduleDetail_PartTimeRate, 
            T.FullTimeCoPay AS tmpScheduleDetail_FullTimeCoPay, 
            T.PartTimeCoPay AS tmpScheduleDetail_PartTimeCoPay, 
            T.FullFeeRate AS tmpScheduleDetail_FullFeeRate, 
            T.RateBookDetailID AS tmpScheduleDetail_RateBookDetailID, 
            T.FullFeeRateBookDetailID AS tmpScheduleDetail_FullFeeRateBookDetailID, 
            T.ProgramID AS tmpScheduleDetail_ProgramID, 
            T.Breakfast AS tmpScheduleDetail_Breakfast, 
            T.Lunch AS tmpScheduleDetail_Lunch, 
            T.Snack AS tmpScheduleDetail_Snack, 
            T.Dinner AS tmpScheduleDetail_Dinner, 
            T.FixedFee AS tmpScheduleDetail_FixedFee, 
            T.ImportStamp AS tmpScheduleDetail_ImportStamp, 
            True AS _from0
        FROM CAREEntities.ScheduleDetailsTemp AS T
    ) AS T1")
        End Function

        Private Shared Function GetView116() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tmpScheduleDetailDay
        [CAREData.Store.tmpScheduleDetailDay](T1.tmpScheduleDetailDay_ScheduleDetailDayID, T1.tmpScheduleDetailDay_SourceScheduleDetailDayID, T1.tmpScheduleDetailDay_ScheduleDetailID, T1.tmpScheduleDetailDay_DayID)
    FROM (
        SELECT 
            T.ID AS tmpScheduleDetailDay_ScheduleDetailDayID, 
            T.SourceScheduleDetailDayID AS tmpScheduleDetailDay_SourceScheduleDetailDayID, 
            T.ScheduleDetailID AS tmpScheduleDetailDay_ScheduleDetailID, 
            T.DayID AS tmpScheduleDetailDay_DayID, 
            True AS _from0
        FROM CAREEntities.ScheduleDetailDaysTemp AS T
    ) AS T1")
        End Function

        Private Shared Function GetView117() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkChildNoCareReason
        [CAREData.Store.tlnkChildNoCareReason](T1.tlnkChildNoCareReason_ChildNoCareReasonID, T1.tlnkChildNoCareReason_ChildID, T1.tlnkChildNoCareReason_NoCareReasonID, T1.tlnkChildNoCareReason_NoCareStartDate, T1.tlnkChildNoCareReason_NoCareStopDate, T1.tlnkChildNoCareReason_NoCareReasonMemo, T1.tlnkChildNoCareReason_UpdateUserID, T1.tlnkChildNoCareReason_UpdateDate, T1.tlnkChildNoCareReason_EntryUserID, T1.tlnkChildNoCareReason_EntryDate)
    FROM (
        SELECT 
            T.ID AS tlnkChildNoCareReason_ChildNoCareReasonID, 
            T.ChildID AS tlnkChildNoCareReason_ChildID, 
            T.NoCareReasonID AS tlnkChildNoCareReason_NoCareReasonID, 
            T.StartDate AS tlnkChildNoCareReason_NoCareStartDate, 
            T.StopDate AS tlnkChildNoCareReason_NoCareStopDate, 
            T.Memo AS tlnkChildNoCareReason_NoCareReasonMemo, 
            T.UpdateUserID AS tlnkChildNoCareReason_UpdateUserID, 
            T.UpdateDate AS tlnkChildNoCareReason_UpdateDate, 
            T.EntryUserID AS tlnkChildNoCareReason_EntryUserID, 
            T.EntryDate AS tlnkChildNoCareReason_EntryDate, 
            True AS _from0
        FROM CAREEntities.ChildNoCareReasons AS T
    ) AS T1")
        End Function

        Private Shared Function GetView118() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpNoCareReason
        [CAREData.Store.tlkpNoCareReason](T1.tlkpNoCareReason_NoCareReasonID, T1.tlkpNoCareReason_NoCareReason, T1.tlkpNoCareReason_NoCareReasonCode)
    FROM (
        SELECT 
            T.ID AS tlkpNoCareReason_NoCareReasonID, 
            T.Name AS tlkpNoCareReason_NoCareReason, 
            T.Code AS tlkpNoCareReason_NoCareReasonCode, 
            True AS _from0
        FROM CAREEntities.NoCareReasons AS T
    ) AS T1")
        End Function

        Private Shared Function GetView119() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblChildTransfer
        [CAREData.Store.tblChildTransfer](T1.tblChildTransfer_ChildTransferID, T1.tblChildTransfer_ChildID, T1.tblChildTransfer_FamilyIDFrom, T1.tblChildTransfer_FamilyIDTo, T1.tblChildTransfer_TransferDate, T1.tblChildTransfer_UserID)
    FROM (
        SELECT 
            T.ID AS tblChildTransfer_ChildTransferID, 
            T.ChildID AS tblChildTransfer_ChildID, 
            T.FamilyIDFrom AS tblChildTransfer_FamilyIDFrom, 
            T.FamilyIDTo AS tblChildTransfer_FamilyIDTo, 
            T.TransferDate AS tblChildTransfer_TransferDate, 
            T.UserID AS tblChildTransfer_UserID, 
            True AS _from0
        FROM CAREEntities.ChildTransfers AS T
    ) AS T1")
        End Function

        Private Shared Function GetView120() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkChildLOA
        [CAREData.Store.tlnkChildLOA](T1.tlnkChildLOA_ChildLOAID, T1.tlnkChildLOA_ChildID, T1.tlnkChildLOA_StartDate, T1.tlnkChildLOA_StopDate, T1.tlnkChildLOA_LOAMemo, T1.tlnkChildLOA_EntryUserID, T1.tlnkChildLOA_EntryDate, T1.tlnkChildLOA_UpdateUserID, T1.tlnkChildLOA_UpdateDate)
    FROM (
        SELECT 
            T.ID AS tlnkChildLOA_ChildLOAID, 
            T.ChildID AS tlnkChildLOA_ChildID, 
            T.StartDate AS tlnkChildLOA_StartDate, 
            T.StopDate AS tlnkChildLOA_StopDate, 
            T.Memo AS tlnkChildLOA_LOAMemo, 
            T.EntryUserID AS tlnkChildLOA_EntryUserID, 
            T.EntryDate AS tlnkChildLOA_EntryDate, 
            T.UpdateUserID AS tlnkChildLOA_UpdateUserID, 
            T.UpdateDate AS tlnkChildLOA_UpdateDate, 
            True AS _from0
        FROM CAREEntities.ChildLOAs AS T
    ) AS T1")
        End Function

        Private Shared Function GetView121() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpImmunization
        [CAREData.Store.tlkpImmunization](T1.tlkpImmunization_ImmunizationID, T1.tlkpImmunization_ImmunizationCode, T1.tlkpImmunization_Immunization)
    FROM (
        SELECT 
            T.ID AS tlkpImmunization_ImmunizationID, 
            T.Code AS tlkpImmunization_ImmunizationCode, 
            T.Name AS tlkpImmunization_Immunization, 
            True AS _from0
        FROM CAREEntities.Immunizations AS T
    ) AS T1")
        End Function

        Private Shared Function GetView122() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkChildImmunization
        [CAREData.Store.tlnkChildImmunization](T1.tlnkChildImmunization_ChildImmunizationID, T1.tlnkChildImmunization_ChildID, T1.tlnkChildImmunization_ImmunizationID, T1.tlnkChildImmunization_ExemptReason, T1.tlnkChildImmunization_ImmunizationDate, T1.tlnkChildImmunization_Notes, T1.tlnkChildImmunization_UpdateUserID, T1.tlnkChildImmunization_UpdateDate, T1.tlnkChildImmunization_EntryUserID, T1.tlnkChildImmunization_EntryDate, T1.tlnkChildImmunization_ExemptStopDate)
    FROM (
        SELECT 
            T.ID AS tlnkChildImmunization_ChildImmunizationID, 
            T.ChildID AS tlnkChildImmunization_ChildID, 
            T.ImmunizationID AS tlnkChildImmunization_ImmunizationID, 
            T.ExemptReason AS tlnkChildImmunization_ExemptReason, 
            T.ImmunizationDate AS tlnkChildImmunization_ImmunizationDate, 
            T.Notes AS tlnkChildImmunization_Notes, 
            T.UpdateUserID AS tlnkChildImmunization_UpdateUserID, 
            T.UpdateDate AS tlnkChildImmunization_UpdateDate, 
            T.EntryUserID AS tlnkChildImmunization_EntryUserID, 
            T.EntryDate AS tlnkChildImmunization_EntryDate, 
            T.ExemptStopDate AS tlnkChildImmunization_ExemptStopDate, 
            True AS _from0
        FROM CAREEntities.ChildImmunizations AS T
    ) AS T1")
        End Function

        Private Shared Function GetView123() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkChildSpecialNeed
        [CAREData.Store.tlnkChildSpecialNeed](T1.tlnkChildSpecialNeed_ChildSpecialNeedID, T1.tlnkChildSpecialNeed_ChildID, T1.tlnkChildSpecialNeed_SpecialNeedID, T1.tlnkChildSpecialNeed_StartDate, T1.tlnkChildSpecialNeed_StopDate)
    FROM (
        SELECT 
            T.ID AS tlnkChildSpecialNeed_ChildSpecialNeedID, 
            T.ChildID AS tlnkChildSpecialNeed_ChildID, 
            T.SpecialNeedID AS tlnkChildSpecialNeed_SpecialNeedID, 
            T.StartDate AS tlnkChildSpecialNeed_StartDate, 
            T.StopDate AS tlnkChildSpecialNeed_StopDate, 
            True AS _from0
        FROM CAREEntities.ChildSpecialNeeds AS T
    ) AS T1")
        End Function

        Private Shared Function GetView124() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpSpecialNeed
        [CAREData.Store.tlkpSpecialNeed](T1.tlkpSpecialNeed_SpecialNeedID, T1.tlkpSpecialNeed_SpecialNeed, T1.tlkpSpecialNeed_SpecialNeedCode, T1.tlkpSpecialNeed_AdjustmentFactor, T1.tlkpSpecialNeed_NOACode, T1.tlkpSpecialNeed_LimitByMaxAge)
    FROM (
        SELECT 
            T.ID AS tlkpSpecialNeed_SpecialNeedID, 
            T.Name AS tlkpSpecialNeed_SpecialNeed, 
            T.Code AS tlkpSpecialNeed_SpecialNeedCode, 
            T.AdjustmentFactor AS tlkpSpecialNeed_AdjustmentFactor, 
            T.NOACode AS tlkpSpecialNeed_NOACode, 
            T.LimitByMaxAge AS tlkpSpecialNeed_LimitByMaxAge, 
            True AS _from0
        FROM CAREEntities.SpecialNeeds AS T
    ) AS T1")
        End Function

        Private Shared Function GetView125() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkProviderNonOperationalDays
        [CAREData.Store.tlnkProviderNonOperationalDays](T1.tlnkProviderNonOperationalDays_ProviderNonOperationalDayID, T1.tlnkProviderNonOperationalDays_ProviderID, T1.tlnkProviderNonOperationalDays_ClassroomID, T1.tlnkProviderNonOperationalDays_NonOperationalDate, T1.tlnkProviderNonOperationalDays_NonOperationalPay, T1.tlnkProviderNonOperationalDays_UpdateUserID, T1.tlnkProviderNonOperationalDays_UpdateDate, T1.tlnkProviderNonOperationalDays_EntryUserID, T1.tlnkProviderNonOperationalDays_EntryDate, T1.tlnkProviderNonOperationalDays_Description, T1.tlnkProviderNonOperationalDays_ProviderNonOperationalDayTypeID, T1.tlnkProviderNonOperationalDays_NonOperationalDayReimbursed)
    FROM (
        SELECT 
            T.ID AS tlnkProviderNonOperationalDays_ProviderNonOperationalDayID, 
            T.ProviderID AS tlnkProviderNonOperationalDays_ProviderID, 
            T.ClassroomID AS tlnkProviderNonOperationalDays_ClassroomID, 
            T.NonOperationalDate AS tlnkProviderNonOperationalDays_NonOperationalDate, 
            T.NonOperationalPay AS tlnkProviderNonOperationalDays_NonOperationalPay, 
            T.UpdateUserID AS tlnkProviderNonOperationalDays_UpdateUserID, 
            T.UpdateDate AS tlnkProviderNonOperationalDays_UpdateDate, 
            T.EntryUserID AS tlnkProviderNonOperationalDays_EntryUserID, 
            T.EntryDate AS tlnkProviderNonOperationalDays_EntryDate, 
            T.Description AS tlnkProviderNonOperationalDays_Description, 
            T.TypeID AS tlnkProviderNonOperationalDays_ProviderNonOperationalDayTypeID, 
            T.NonOperationalDayReimbursed AS tlnkProviderNonOperationalDays_NonOperationalDayReimbursed, 
            True AS _from0
        FROM CAREEntities.ProviderNonOperationalDays AS T
    ) AS T1")
        End Function

        Private Shared Function GetView126() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkChildProgram
        [CAREData.Store.tlnkChildProgram](T1.tlnkChildProgram_ChildProgramID, T1.tlnkChildProgram_ChildID, T1.tlnkChildProgram_ProgramID, T1.tlnkChildProgram_StartDate, T1.tlnkChildProgram_StopDate, T1.tlnkChildProgram_UpdateUserID, T1.tlnkChildProgram_UpdateDate, T1.tlnkChildProgram_EntryUserID, T1.tlnkChildProgram_EntryDate)
    FROM (
        SELECT 
            T.ID AS tlnkChildProgram_ChildProgramID, 
            T.ChildID AS tlnkChildProgram_ChildID, 
            T.ProgramID AS tlnkChildProgram_ProgramID, 
            T.StartDate AS tlnkChildProgram_StartDate, 
            T.StopDate AS tlnkChildProgram_StopDate, 
            T.UpdateUserID AS tlnkChildProgram_UpdateUserID, 
            T.UpdateDate AS tlnkChildProgram_UpdateDate, 
            T.EntryUserID AS tlnkChildProgram_EntryUserID, 
            T.EntryDate AS tlnkChildProgram_EntryDate, 
            True AS _from0
        FROM CAREEntities.ChildPrograms AS T
    ) AS T1")
        End Function

    End Class

End Namespace
