Namespace Edm_EntityMappingGeneratedViews
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache

        Private Shared Function GetView60() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblProgram
        [CAREData.Store.tblProgram](T1.tblProgram_ProgramID, T1.tblProgram_ProgramName, T1.tblProgram_Department, T1.tblProgram_CostCenter, T1.tblProgram_MaxAgeLimit, T1.tblProgram_TotalEncumb, T1.tblProgram_ProgramCode, T1.tblProgram_ProgramGroupID, T1.tblProgram_ReimbursementRate, T1.tblProgram_FamilyFeeSpecialistID, T1.tblProgram_Inactive, T1.tblProgram_RMRDescriptionID, T1.tblProgram_UseProviderRMR, T1.tblProgram_FamilyFeeSchedule, T1.tblProgram_GLNumber, T1.tblProgram_GLNumber2, T1.tblProgram_DisplayCode, T1.tblProgram_AdditionalMonthsForCalculation, T1.tblProgram_ContractServicePeriodStartDate, T1.tblProgram_ContractServicePeriodStopDate, T1.tblProgram_NOATypeID)
    FROM (
        SELECT 
            T.ID AS tblProgram_ProgramID, 
            T.Name AS tblProgram_ProgramName, 
            T.Department AS tblProgram_Department, 
            T.CostCenter AS tblProgram_CostCenter, 
            T.MaxAgeLimit AS tblProgram_MaxAgeLimit, 
            T.TotalEncumb AS tblProgram_TotalEncumb, 
            T.Code AS tblProgram_ProgramCode, 
            T.ProgramGroupID AS tblProgram_ProgramGroupID, 
            T.ReimbursementRate AS tblProgram_ReimbursementRate, 
            T.FamilyFeeSpecialistID AS tblProgram_FamilyFeeSpecialistID, 
            T.Inactive AS tblProgram_Inactive, 
            T.RMRDescriptionID AS tblProgram_RMRDescriptionID, 
            T.UseProviderRMR AS tblProgram_UseProviderRMR, 
            T.FamilyFeeSchedule AS tblProgram_FamilyFeeSchedule, 
            T.GLNumber AS tblProgram_GLNumber, 
            CAST(NULL AS [Edm.String]) AS tblProgram_GLNumber2, 
            T.DisplayCode AS tblProgram_DisplayCode, 
            T.AdditionalMonthsForCalculation AS tblProgram_AdditionalMonthsForCalculation, 
            T.ContractServicePeriodStartDate AS tblProgram_ContractServicePeriodStartDate, 
            T.ContractServicePeriodStopDate AS tblProgram_ContractServicePeriodStopDate, 
            T.NOATypeID AS tblProgram_NOATypeID, 
            True AS _from0
        FROM CAREEntities.Programs AS T
    ) AS T1")
        End Function

        Private Shared Function GetView61() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblScheduleDetail
        [CAREData.Store.tblScheduleDetail](T7.tblScheduleDetail_ScheduleDetailID, T7.tblScheduleDetail_ScheduleID, T7.tblScheduleDetail_PaymentTypeID, T7.tblScheduleDetail_Variable, T7.tblScheduleDetail_StartTime, T7.tblScheduleDetail_StopTime, T7.tblScheduleDetail_Hours, T7.tblScheduleDetail_WeeklyHours, T7.tblScheduleDetail_Evening, T7.tblScheduleDetail_Weekend, T7.tblScheduleDetail_RateTypeID, T7.tblScheduleDetail_FullTimeRate, T7.tblScheduleDetail_PartTimeRate, T7.tblScheduleDetail_FullTimeCoPay, T7.tblScheduleDetail_PartTimeCoPay, T7.tblScheduleDetail_FullFeeRate, T7.tblScheduleDetail_RateBookDetailID, T7.tblScheduleDetail_FullFeeRateBookDetailID, T7.tblScheduleDetail_ProgramID, T7.tblScheduleDetail_Breakfast, T7.tblScheduleDetail_Lunch, T7.tblScheduleDetail_Snack, T7.tblScheduleDetail_Dinner, T7.tblScheduleDetail_FixedFee)
    FROM (
        SELECT T4.tblScheduleDetail_ScheduleDetailID, T4.tblScheduleDetail_ScheduleID, T4.tblScheduleDetail_PaymentTypeID, T4.tblScheduleDetail_Variable, T4.tblScheduleDetail_StartTime, T4.tblScheduleDetail_StopTime, T4.tblScheduleDetail_Hours, T4.tblScheduleDetail_WeeklyHours, T4.tblScheduleDetail_Evening, T4.tblScheduleDetail_Weekend, T6.tblScheduleDetail_RateTypeID, T4.tblScheduleDetail_FullTimeRate, T4.tblScheduleDetail_PartTimeRate, T4.tblScheduleDetail_FullTimeCoPay, T4.tblScheduleDetail_PartTimeCoPay, T4.tblScheduleDetail_FullFeeRate, T4.tblScheduleDetail_RateBookDetailID, T4.tblScheduleDetail_FullFeeRateBookDetailID, T5.tblScheduleDetail_ProgramID, T4.tblScheduleDetail_Breakfast, T4.tblScheduleDetail_Lunch, T4.tblScheduleDetail_Snack, T4.tblScheduleDetail_Dinner, T4.tblScheduleDetail_FixedFee, T4._from0, (T5._from1 AND T5._from1 IS NOT NULL) AS _from1, T4._from2, T4._from3, (T6._from4 AND T6._from4 IS NOT NULL) AS _from4
        FROM  (
            SELECT T1.tblScheduleDetail_ScheduleDetailID, T2.tblScheduleDetail_ScheduleID, T3.tblScheduleDetail_PaymentTypeID, T1.tblScheduleDetail_Variable, T1.tblScheduleDetail_StartTime, T1.tblScheduleDetail_StopTime, T1.tblScheduleDetail_Hours, T1.tblScheduleDetail_WeeklyHours, T1.tblScheduleDetail_Evening, T1.tblScheduleDetail_Weekend, T1.tblScheduleDetail_FullTimeRate, T1.tblScheduleDetail_PartTimeRate, T1.tblScheduleDetail_FullTimeCoPay, T1.tblScheduleDetail_PartTimeCoPay, T1.tblScheduleDetail_FullFeeRate, T1.tblScheduleDetail_RateBookDetailID, T1.tblScheduleDetail_FullFeeRateBookDetailID, T1.tblScheduleDetail_Breakfast, T1.tblScheduleDetail_Lunch, T1.tblScheduleDetail_Snack, T1.tblScheduleDetail_Dinner, T1.tblScheduleDetail_FixedFee, T1._from0, T2._from2, T3._from3
            FROM  (
                SELECT 
                    T.ID AS tblScheduleDetail_ScheduleDetailID, 
                    T.Variable AS tblScheduleDetail_Variable, 
                    T.StartTime AS tblScheduleDetail_StartTime, 
                    T.StopTime AS tblScheduleDetail_StopTime, 
                    T.Hours AS tblScheduleDetail_Hours, 
                    T.WeeklyHours AS tblScheduleDetail_WeeklyHours, 
                    T.Evening AS tblScheduleDetail_Evening, 
                    T.Weekend AS tblScheduleDetail_Weekend, 
                    T.FullTimeRate AS tblScheduleDetail_FullTimeRate, 
                    T.PartTimeRate AS tblScheduleDetail_PartTimeRate, 
                    T.FullTimeCoPay AS tblScheduleDetail_FullTimeCoPay, 
                    T.PartTimeCoPay AS tblScheduleDetail_PartTimeCoPay, 
                    T.FullFeeRate AS tblScheduleDetail_FullFeeRate, 
                    T.RateBookDetailID AS tblScheduleDetail_RateBookDetailID, 
                    T.FullFeeRateBookDetailID AS tblScheduleDetail_FullFeeRateBookDetailID, 
                    T.Breakfast AS tblScheduleDetail_Breakfast, 
                    T.Lunch AS tblScheduleDetail_Lunch, 
                    T.Snack AS tblScheduleDetail_Snack, 
                    T.Dinner AS tblScheduleDetail_Dinner, 
                    T.FixedFee AS tblScheduleDetail_FixedFee, 
                    True AS _from0
                FROM CAREEntities.ScheduleDetails AS T) AS T1
                INNER JOIN (
                SELECT 
                    Key(T.tblScheduleDetail).ID AS tblScheduleDetail_ScheduleDetailID, 
                    Key(T.Schedule).ID AS tblScheduleDetail_ScheduleID, 
                    True AS _from2
                FROM CAREEntities.FK_tblScheduleDetail_tblSchedule AS T) AS T2
                ON T1.tblScheduleDetail_ScheduleDetailID = T2.tblScheduleDetail_ScheduleDetailID
                INNER JOIN (
                SELECT 
                    Key(T.tblScheduleDetail).ID AS tblScheduleDetail_ScheduleDetailID, 
                    Key(T.PaymentType).ID AS tblScheduleDetail_PaymentTypeID, 
                    True AS _from3
                FROM CAREEntities.FK_tblScheduleDetail_tlkpPaymentType AS T) AS T3
                ON T1.tblScheduleDetail_ScheduleDetailID = T3.tblScheduleDetail_ScheduleDetailID) AS T4
            LEFT OUTER JOIN (
            SELECT 
                Key(T.tblScheduleDetail).ID AS tblScheduleDetail_ScheduleDetailID, 
                Key(T.tblProgram).ID AS tblScheduleDetail_ProgramID, 
                True AS _from1
            FROM CAREEntities.FK_tblScheduleDetail_tblProgram AS T) AS T5
            ON T4.tblScheduleDetail_ScheduleDetailID = T5.tblScheduleDetail_ScheduleDetailID
            LEFT OUTER JOIN (
            SELECT 
                Key(T.tblScheduleDetail).ID AS tblScheduleDetail_ScheduleDetailID, 
                Key(T.RateType).ID AS tblScheduleDetail_RateTypeID, 
                True AS _from4
            FROM CAREEntities.FK_tblScheduleDetail_tlkpRateType AS T) AS T6
            ON T4.tblScheduleDetail_ScheduleDetailID = T6.tblScheduleDetail_ScheduleDetailID
    ) AS T7")
        End Function

        Private Shared Function GetView62() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblFamilyFeeResult
        [CAREData.Store.tblFamilyFeeResult](T1.tblFamilyFeeResult_ResultID, T1.tblFamilyFeeResult_FamilyID, T1.tblFamilyFeeResult_ChildID, T1.tblFamilyFeeResult_ProgramID, T1.tblFamilyFeeResult_ScheduleID, T1.tblFamilyFeeResult_ScheduleDetailID, T1.tblFamilyFeeResult_ProviderID, T1.tblFamilyFeeResult_StartDate, T1.tblFamilyFeeResult_StopDate, T1.tblFamilyFeeResult_PaymentTypeID, T1.tblFamilyFeeResult_RateTypeID, T1.tblFamilyFeeResult_CareTimeID, T1.tblFamilyFeeResult_Rate, T1.tblFamilyFeeResult_Units, T1.tblFamilyFeeResult_Total, T1.tblFamilyFeeResult_UserID)
    FROM (
        SELECT 
            T.ID AS tblFamilyFeeResult_ResultID, 
            T.FamilyID AS tblFamilyFeeResult_FamilyID, 
            T.ChildID AS tblFamilyFeeResult_ChildID, 
            T.ProgramID AS tblFamilyFeeResult_ProgramID, 
            T.ScheduleID AS tblFamilyFeeResult_ScheduleID, 
            T.ScheduleDetailID AS tblFamilyFeeResult_ScheduleDetailID, 
            T.ProviderID AS tblFamilyFeeResult_ProviderID, 
            T.StartDate AS tblFamilyFeeResult_StartDate, 
            T.StopDate AS tblFamilyFeeResult_StopDate, 
            T.PaymentTypeID AS tblFamilyFeeResult_PaymentTypeID, 
            T.RateTypeID AS tblFamilyFeeResult_RateTypeID, 
            T.CareTimeID AS tblFamilyFeeResult_CareTimeID, 
            T.Rate AS tblFamilyFeeResult_Rate, 
            T.Units AS tblFamilyFeeResult_Units, 
            T.Total AS tblFamilyFeeResult_Total, 
            T.UserID AS tblFamilyFeeResult_UserID, 
            True AS _from0
        FROM CAREEntities.FamilyFeeEntries AS T
    ) AS T1")
        End Function

        Private Shared Function GetView63() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblProviderPaymentQueue
        [CAREData.Store.tblProviderPaymentQueue](T14.tblProviderPaymentQueue_QueueID, T14.tblProviderPaymentQueue_QueueSubmissionDate, T14.tblProviderPaymentQueue_ControlNumber, T14.tblProviderPaymentQueue_UserID, T14.tblProviderPaymentQueue_FamilyID, T14.tblProviderPaymentQueue_ChildID, T14.tblProviderPaymentQueue_ProgramID, T14.tblProviderPaymentQueue_ScheduleID, T14.tblProviderPaymentQueue_ScheduleDetailID, T14.tblProviderPaymentQueue_ProviderID, T14.tblProviderPaymentQueue_StartDate, T14.tblProviderPaymentQueue_StopDate, T14.tblProviderPaymentQueue_PaymentTypeID, T14.tblProviderPaymentQueue_RateTypeID, T14.tblProviderPaymentQueue_CareTimeID, T14.tblProviderPaymentQueue_Rate, T14.tblProviderPaymentQueue_Units, T14.tblProviderPaymentQueue_Total, T14.tblProviderPaymentQueue_InExcessOfMonthlyRMR, T14.tblProviderPaymentQueue_OnHold, T14.tblProviderPaymentQueue_PayFamily, T14.tblProviderPaymentQueue_Breakfast, T14.tblProviderPaymentQueue_Lunch, T14.tblProviderPaymentQueue_Snack, T14.tblProviderPaymentQueue_Dinner, T14.tblProviderPaymentQueue_LockedUserID, T14.tblProviderPaymentQueue_Notes, T14.tblProviderPaymentQueue_FamilySpecialistsNotes)
    FROM (
        SELECT T10.tblProviderPaymentQueue_QueueID, T10.tblProviderPaymentQueue_QueueSubmissionDate, T10.tblProviderPaymentQueue_ControlNumber, T10.tblProviderPaymentQueue_UserID, T10.tblProviderPaymentQueue_FamilyID, T10.tblProviderPaymentQueue_ChildID, T10.tblProviderPaymentQueue_ProgramID, T13.tblProviderPaymentQueue_ScheduleID, T11.tblProviderPaymentQueue_ScheduleDetailID, T10.tblProviderPaymentQueue_ProviderID, T10.tblProviderPaymentQueue_StartDate, T10.tblProviderPaymentQueue_StopDate, T10.tblProviderPaymentQueue_PaymentTypeID, T10.tblProviderPaymentQueue_RateTypeID, T10.tblProviderPaymentQueue_CareTimeID, T10.tblProviderPaymentQueue_Rate, T10.tblProviderPaymentQueue_Units, T10.tblProviderPaymentQueue_Total, T10.tblProviderPaymentQueue_InExcessOfMonthlyRMR, T10.tblProviderPaymentQueue_OnHold, T10.tblProviderPaymentQueue_PayFamily, T10.tblProviderPaymentQueue_Breakfast, T10.tblProviderPaymentQueue_Lunch, T10.tblProviderPaymentQueue_Snack, T10.tblProviderPaymentQueue_Dinner, T12.tblProviderPaymentQueue_LockedUserID, T10.tblProviderPaymentQueue_Notes, T10.tblProviderPaymentQueue_FamilySpecialistsNotes, T10._from0, T10._from1, T10._from2, T10._from3, T10._from4, (T13._from5 AND T13._from5 IS NOT NULL) AS _from5, (T11._from6 AND T11._from6 IS NOT NULL) AS _from6, T10._from7, T10._from8, T10._from9, T10._from10, (T12._from11 AND T12._from11 IS NOT NULL) AS _from11
        FROM  (
            SELECT T1.tblProviderPaymentQueue_QueueID, T1.tblProviderPaymentQueue_QueueSubmissionDate, T1.tblProviderPaymentQueue_ControlNumber, T3.tblProviderPaymentQueue_UserID, T7.tblProviderPaymentQueue_FamilyID, T2.tblProviderPaymentQueue_ChildID, T8.tblProviderPaymentQueue_ProgramID, T9.tblProviderPaymentQueue_ProviderID, T1.tblProviderPaymentQueue_StartDate, T1.tblProviderPaymentQueue_StopDate, T5.tblProviderPaymentQueue_PaymentTypeID, T4.tblProviderPaymentQueue_RateTypeID, T6.tblProviderPaymentQueue_CareTimeID, T1.tblProviderPaymentQueue_Rate, T1.tblProviderPaymentQueue_Units, T1.tblProviderPaymentQueue_Total, T1.tblProviderPaymentQueue_InExcessOfMonthlyRMR, T1.tblProviderPaymentQueue_OnHold, T1.tblProviderPaymentQueue_PayFamily, T1.tblProviderPaymentQueue_Breakfast, T1.tblProviderPaymentQueue_Lunch, T1.tblProviderPaymentQueue_Snack, T1.tblProviderPaymentQueue_Dinner, T1.tblProviderPaymentQueue_Notes, T1.tblProviderPaymentQueue_FamilySpecialistsNotes, T1._from0, T2._from1, T7._from2, T8._from3, T9._from4, T6._from7, T5._from8, T4._from9, T3._from10
            FROM  (
                SELECT 
                    T.ID AS tblProviderPaymentQueue_QueueID, 
                    T.SubmissionDate AS tblProviderPaymentQueue_QueueSubmissionDate, 
                    T.ControlNumber AS tblProviderPaymentQueue_ControlNumber, 
                    T.StartDate AS tblProviderPaymentQueue_StartDate, 
                    T.StopDate AS tblProviderPaymentQueue_StopDate, 
                    T.Rate AS tblProviderPaymentQueue_Rate, 
                    T.Units AS tblProviderPaymentQueue_Units, 
                    T.Total AS tblProviderPaymentQueue_Total, 
                    T.InExcessOfMonthlyRMR AS tblProviderPaymentQueue_InExcessOfMonthlyRMR, 
                    T.OnHold AS tblProviderPaymentQueue_OnHold, 
                    T.PayFamily AS tblProviderPaymentQueue_PayFamily, 
                    T.Breakfast AS tblProviderPaymentQueue_Breakfast, 
                    T.Lunch AS tblProviderPaymentQueue_Lunch, 
                    T.Snack AS tblProviderPaymentQueue_Snack, 
                    T.Dinner AS tblProviderPaymentQueue_Dinner, 
                    T.Notes AS tblProviderPaymentQueue_Notes, 
                    T.FamilySpecialistsNotes AS tblProviderPaymentQueue_FamilySpecialistsNotes, 
                    True AS _from0
                FROM CAREEntities.ProviderPaymentQueueItems AS T) AS T1
                INNER JOIN (
                SELECT 
                    Key(T.tblProviderPaymentQueue).ID AS tblProviderPaymentQueue_QueueID, 
                    Key(T.Child).ID AS tblProviderPaymentQueue_ChildID, 
                    True AS _from1
                FROM CAREEntities.FK_tblProviderPaymentQueue_tblChild AS T) AS T2
                ON T1.tblProviderPaymentQueue_QueueID = T2.tblProviderPaymentQueue_QueueID
                INNER JOIN (
                SELECT 
                    Key(T.tblProviderPaymentQueue).ID AS tblProviderPaymentQueue_QueueID, 
                    Key(T.User).ID AS tblProviderPaymentQueue_UserID, 
                    True AS _from10
                FROM CAREEntities.FK_tblProviderPaymentQueue_tlkpUser AS T) AS T3
                ON T1.tblProviderPaymentQueue_QueueID = T3.tblProviderPaymentQueue_QueueID
                INNER JOIN (
                SELECT 
                    Key(T.tblProviderPaymentQueue).ID AS tblProviderPaymentQueue_QueueID, 
                    Key(T.RateType).ID AS tblProviderPaymentQueue_RateTypeID, 
                    True AS _from9
                FROM CAREEntities.FK_tblProviderPaymentQueue_tlkpRateType AS T) AS T4
                ON T1.tblProviderPaymentQueue_QueueID = T4.tblProviderPaymentQueue_QueueID
                INNER JOIN (
                SELECT 
                    Key(T.tblProviderPaymentQueue).ID AS tblProviderPaymentQueue_QueueID, 
                    Key(T.PaymentType).ID AS tblProviderPaymentQueue_PaymentTypeID, 
                    True AS _from8
                FROM CAREEntities.FK_tblProviderPaymentQueue_tlkpPaymentType AS T) AS T5
                ON T1.tblProviderPaymentQueue_QueueID = T5.tblProviderPaymentQueue_QueueID
                INNER JOIN (
                SELECT 
                    Key(T.tblProviderPaymentQueue).ID AS tblProviderPaymentQueue_QueueID, 
                    Key(T.CareTime).ID AS tblProviderPaymentQueue_CareTimeID, 
                    True AS _from7
                FROM CAREEntities.FK_tblProviderPaymentQueue_tlkpCareTime AS T) AS T6
                ON T1.tblProviderPaymentQueue_QueueID = T6.tblProviderPaymentQueue_QueueID
                INNER JOIN (
                SELECT 
                    Key(T.tblProviderPaymentQueue).ID AS tblProviderPaymentQueue_QueueID, 
                    Key(T.Family).ID AS tblProviderPaymentQueue_FamilyID, 
                    True AS _from2
                FROM CAREEntities.FK_tblProviderPaymentQueue_tblFamily AS T) AS T7
                ON T1.tblProviderPaymentQueue_QueueID = T7.tblProviderPaymentQueue_QueueID
                INNER JOIN (
                SELECT 
                    Key(T.tblProviderPaymentQueue).ID AS tblProviderPaymentQueue_QueueID, 
                    Key(T.Program).ID AS tblProviderPaymentQueue_ProgramID, 
                    True AS _from3
                FROM CAREEntities.FK_tblProviderPaymentQueue_tblProgram AS T) AS T8
                ON T1.tblProviderPaymentQueue_QueueID = T8.tblProviderPaymentQueue_QueueID
                INNER JOIN (
                SELECT 
                    Key(T.tblProviderPaymentQueue).ID AS tblProviderPaymentQueue_QueueID, 
                    Key(T.Provider).ID AS tblProviderPaymentQueue_ProviderID, 
                    True AS _from4
                FROM CAREEntities.FK_tblProviderPaymentQueue_tblProvider AS T) AS T9
                ON T1.tblProviderPaymentQueue_QueueID = T9.tblProviderPaymentQueue_QueueID) AS T10
            LEFT OUTER JOIN (
            SELECT 
                Key(T.tblProviderPaymentQueue).ID AS tblProviderPaymentQueue_QueueID, 
                Key(T.ScheduleDetail).ID AS tblProviderPaymentQueue_ScheduleDetailID, 
                True AS _from6
            FROM CAREEntities.FK_tblProviderPaymentQueue_tblScheduleDetail AS T) AS T11
            ON T10.tblProviderPaymentQueue_QueueID = T11.tblProviderPaymentQueue_QueueID
            LEFT OUTER JOIN (
            SELECT 
                Key(T.tblProviderPaymentQueue).ID AS tblProviderPaymentQueue_QueueID, 
                Key(T.User).ID AS tblProviderPaymentQueue_LockedUserID, 
                True AS _from11
            FROM CAREEntities.FK_tblProviderPaymentQueue_tlkpUser_Locked AS T) AS T12
            ON T10.tblProviderPaymentQueue_QueueID = T12.tblProviderPaymentQueue_QueueID
            LEFT OUTER JOIN (
            SELECT 
                Key(T.tblProviderPaymentQueue).ID AS tblProviderPaymentQueue_QueueID, 
                Key(T.Schedule).ID AS tblProviderPaymentQueue_ScheduleID, 
                True AS _from5
            FROM CAREEntities.FK_tblProviderPaymentQueue_tblSchedule AS T) AS T13
            ON T10.tblProviderPaymentQueue_QueueID = T13.tblProviderPaymentQueue_QueueID
    ) AS T14")
        End Function

        Private Shared Function GetView64() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblAttendance
        [CAREData.Store.tblAttendance](T7.tblAttendance_AttendanceID, T7.tblAttendance_ChildID, T7.tblAttendance_ProviderID, T7.tblAttendance_ClassroomID, T7.tblAttendance_AttendanceDate, T7.tblAttendance_TotalHours, T7.tblAttendance_CareTimeID, T7.tblAttendance_PaymentTypeID, T7.tblAttendance_Breakfast, T7.tblAttendance_Lunch, T7.tblAttendance_Snack, T7.tblAttendance_Dinner)
    FROM (
        SELECT T4.tblAttendance_AttendanceID, T4.tblAttendance_ChildID, T4.tblAttendance_ProviderID, T4.tblAttendance_ClassroomID, T4.tblAttendance_AttendanceDate, T4.tblAttendance_TotalHours, T5.tblAttendance_CareTimeID, T6.tblAttendance_PaymentTypeID, T4.tblAttendance_Breakfast, T4.tblAttendance_Lunch, T4.tblAttendance_Snack, T4.tblAttendance_Dinner, T4._from0, T4._from1, T4._from2, (T5._from3 AND T5._from3 IS NOT NULL) AS _from3, (T6._from4 AND T6._from4 IS NOT NULL) AS _from4
        FROM  (
            SELECT T1.tblAttendance_AttendanceID, T2.tblAttendance_ChildID, T3.tblAttendance_ProviderID, T1.tblAttendance_ClassroomID, T1.tblAttendance_AttendanceDate, T1.tblAttendance_TotalHours, T1.tblAttendance_Breakfast, T1.tblAttendance_Lunch, T1.tblAttendance_Snack, T1.tblAttendance_Dinner, T1._from0, T2._from1, T3._from2
            FROM  (
                SELECT 
                    T.ID AS tblAttendance_AttendanceID, 
                    T.ClassroomID AS tblAttendance_ClassroomID, 
                    T.AttendanceDate AS tblAttendance_AttendanceDate, 
                    T.TotalHours AS tblAttendance_TotalHours, 
                    T.Breakfast AS tblAttendance_Breakfast, 
                    T.Lunch AS tblAttendance_Lunch, 
                    T.Snack AS tblAttendance_Snack, 
                    T.Dinner AS tblAttendance_Dinner, 
                    True AS _from0
                FROM CAREEntities.AttendanceEntries AS T) AS T1
                INNER JOIN (
                SELECT 
                    Key(T.tblAttendance).ID AS tblAttendance_AttendanceID, 
                    Key(T.Child).ID AS tblAttendance_ChildID, 
                    True AS _from1
                FROM CAREEntities.FK_tblAttendance_tblChild AS T) AS T2
                ON T1.tblAttendance_AttendanceID = T2.tblAttendance_AttendanceID
                INNER JOIN (
                SELECT 
                    Key(T.tblAttendance).ID AS tblAttendance_AttendanceID, 
                    Key(T.Provider).ID AS tblAttendance_ProviderID, 
                    True AS _from2
                FROM CAREEntities.FK_tblAttendance_tblProvider AS T) AS T3
                ON T1.tblAttendance_AttendanceID = T3.tblAttendance_AttendanceID) AS T4
            LEFT OUTER JOIN (
            SELECT 
                Key(T.tblAttendance).ID AS tblAttendance_AttendanceID, 
                Key(T.CareTime).ID AS tblAttendance_CareTimeID, 
                True AS _from3
            FROM CAREEntities.FK_tblAttendance_tlkpCareTime AS T) AS T5
            ON T4.tblAttendance_AttendanceID = T5.tblAttendance_AttendanceID
            LEFT OUTER JOIN (
            SELECT 
                Key(T.tblAttendance).ID AS tblAttendance_AttendanceID, 
                Key(T.PaymentType).ID AS tblAttendance_PaymentTypeID, 
                True AS _from4
            FROM CAREEntities.FK_tblAttendance_tlkpPaymentType AS T) AS T6
            ON T4.tblAttendance_AttendanceID = T6.tblAttendance_AttendanceID
    ) AS T7")
        End Function

        Private Shared Function GetView65() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblAttendanceDetail
        [CAREData.Store.tblAttendanceDetail](T1.tblAttendanceDetail_AttendanceDetailID, T1.tblAttendanceDetail_AttendanceID, T1.tblAttendanceDetail_TimeIn, T1.tblAttendanceDetail_TimeOut, T1.tblAttendanceDetail_Hours, T1.tblAttendanceDetail_ProgramID, T1.tblAttendanceDetail_ClassroomID, T1.tblAttendanceDetail_ManualEntry)
    FROM (
        SELECT 
            T.ID AS tblAttendanceDetail_AttendanceDetailID, 
            T.AttendanceID AS tblAttendanceDetail_AttendanceID, 
            T.TimeIn AS tblAttendanceDetail_TimeIn, 
            T.TimeOut AS tblAttendanceDetail_TimeOut, 
            T.Hours AS tblAttendanceDetail_Hours, 
            T.ProgramID AS tblAttendanceDetail_ProgramID, 
            T.ClassroomID AS tblAttendanceDetail_ClassroomID, 
            T.ManualEntry AS tblAttendanceDetail_ManualEntry, 
            True AS _from0
        FROM CAREEntities.AttendanceEntryDetails AS T
    ) AS T1")
        End Function
    End Class
End Namespace
