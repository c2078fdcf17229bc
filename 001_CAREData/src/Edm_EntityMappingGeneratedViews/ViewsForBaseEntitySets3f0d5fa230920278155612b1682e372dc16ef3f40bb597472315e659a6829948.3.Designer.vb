Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache
        
        Private Shared Function GetView321() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing FK_tblProviderPaymentQueue_tblScheduleDetail
        [CAREData.FK_tblProviderPaymentQueue_tblScheduleDetail](T3.[FK_tblProviderPaymentQueue_tblScheduleDetail.ScheduleDetail], T3.[FK_tblProviderPaymentQueue_tblScheduleDetail.tblProviderPaymentQueue])
    FROM (
        SELECT -- Constructing ScheduleDetail
            CreateRef(CAREEntities.ScheduleDetails, row(T2.[FK_tblProviderPaymentQueue_tblScheduleDetail.ScheduleDetail.ID]), [CAREData.ScheduleDetail]) AS [FK_tblProviderPaymentQueue_tblScheduleDetail.ScheduleDetail], 
            T2.[FK_tblProviderPaymentQueue_tblScheduleDetail.tblProviderPaymentQueue]
        FROM (
            SELECT -- Constructing tblProviderPaymentQueue
                T1.[FK_tblProviderPaymentQueue_tblScheduleDetail.ScheduleDetail.ID], 
                CreateRef(CAREEntities.ProviderPaymentQueueItems, row(T1.[FK_tblProviderPaymentQueue_tblScheduleDetail.tblProviderPaymentQueue.ID]), [CAREData.ProviderPaymentQueueItem]) AS [FK_tblProviderPaymentQueue_tblScheduleDetail.tblProviderPaymentQueue]
            FROM (
                SELECT 
                    T.ScheduleDetailID AS [FK_tblProviderPaymentQueue_tblScheduleDetail.ScheduleDetail.ID], 
                    T.QueueID AS [FK_tblProviderPaymentQueue_tblScheduleDetail.tblProviderPaymentQueue.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblProviderPaymentQueue AS T
                WHERE T.ScheduleDetailID IS NOT NULL
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function
        
        Private Shared Function GetView322() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing FK_tblProviderPaymentQueue_tlkpCareTime
        [CAREData.FK_tblProviderPaymentQueue_tlkpCareTime](T3.[FK_tblProviderPaymentQueue_tlkpCareTime.CareTime], T3.[FK_tblProviderPaymentQueue_tlkpCareTime.tblProviderPaymentQueue])
    FROM (
        SELECT -- Constructing CareTime
            CreateRef(CAREEntities.CareTimes, row(T2.[FK_tblProviderPaymentQueue_tlkpCareTime.CareTime.ID]), [CAREData.CareTime]) AS [FK_tblProviderPaymentQueue_tlkpCareTime.CareTime], 
            T2.[FK_tblProviderPaymentQueue_tlkpCareTime.tblProviderPaymentQueue]
        FROM (
            SELECT -- Constructing tblProviderPaymentQueue
                T1.[FK_tblProviderPaymentQueue_tlkpCareTime.CareTime.ID], 
                CreateRef(CAREEntities.ProviderPaymentQueueItems, row(T1.[FK_tblProviderPaymentQueue_tlkpCareTime.tblProviderPaymentQueue.ID]), [CAREData.ProviderPaymentQueueItem]) AS [FK_tblProviderPaymentQueue_tlkpCareTime.tblProviderPaymentQueue]
            FROM (
                SELECT 
                    T.CareTimeID AS [FK_tblProviderPaymentQueue_tlkpCareTime.CareTime.ID], 
                    T.QueueID AS [FK_tblProviderPaymentQueue_tlkpCareTime.tblProviderPaymentQueue.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblProviderPaymentQueue AS T
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function
        
        Private Shared Function GetView323() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing FK_tblProviderPaymentQueue_tlkpPaymentType
        [CAREData.FK_tblProviderPaymentQueue_tlkpPaymentType](T3.[FK_tblProviderPaymentQueue_tlkpPaymentType.PaymentType], T3.[FK_tblProviderPaymentQueue_tlkpPaymentType.tblProviderPaymentQueue])
    FROM (
        SELECT -- Constructing PaymentType
            CreateRef(CAREEntities.PaymentTypes, row(T2.[FK_tblProviderPaymentQueue_tlkpPaymentType.PaymentType.ID]), [CAREData.PaymentType]) AS [FK_tblProviderPaymentQueue_tlkpPaymentType.PaymentType], 
            T2.[FK_tblProviderPaymentQueue_tlkpPaymentType.tblProviderPaymentQueue]
        FROM (
            SELECT -- Constructing tblProviderPaymentQueue
                T1.[FK_tblProviderPaymentQueue_tlkpPaymentType.PaymentType.ID], 
                CreateRef(CAREEntities.ProviderPaymentQueueItems, row(T1.[FK_tblProviderPaymentQueue_tlkpPaymentType.tblProviderPaymentQueue.ID]), [CAREData.ProviderPaymentQueueItem]) AS [FK_tblProviderPaymentQueue_tlkpPaymentType.tblProviderPaymentQueue]
            FROM (
                SELECT 
                    T.PaymentTypeID AS [FK_tblProviderPaymentQueue_tlkpPaymentType.PaymentType.ID], 
                    T.QueueID AS [FK_tblProviderPaymentQueue_tlkpPaymentType.tblProviderPaymentQueue.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblProviderPaymentQueue AS T
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function
        
        Private Shared Function GetView324() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing FK_tblProviderPaymentQueue_tlkpRateType
        [CAREData.FK_tblProviderPaymentQueue_tlkpRateType](T3.[FK_tblProviderPaymentQueue_tlkpRateType.RateType], T3.[FK_tblProviderPaymentQueue_tlkpRateType.tblProviderPaymentQueue])
    FROM (
        SELECT -- Constructing RateType
            CreateRef(CAREEntities.RateTypes, row(T2.[FK_tblProviderPaymentQueue_tlkpRateType.RateType.ID]), [CAREData.RateType]) AS [FK_tblProviderPaymentQueue_tlkpRateType.RateType], 
            T2.[FK_tblProviderPaymentQueue_tlkpRateType.tblProviderPaymentQueue]
        FROM (
            SELECT -- Constructing tblProviderPaymentQueue
                T1.[FK_tblProviderPaymentQueue_tlkpRateType.RateType.ID], 
                CreateRef(CAREEntities.ProviderPaymentQueueItems, row(T1.[FK_tblProviderPaymentQueue_tlkpRateType.tblProviderPaymentQueue.ID]), [CAREData.ProviderPaymentQueueItem]) AS [FK_tblProviderPaymentQueue_tlkpRateType.tblProviderPaymentQueue]
            FROM (
                SELECT 
                    T.RateTypeID AS [FK_tblProviderPaymentQueue_tlkpRateType.RateType.ID], 
                    T.QueueID AS [FK_tblProviderPaymentQueue_tlkpRateType.tblProviderPaymentQueue.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblProviderPaymentQueue AS T
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function
        
        Private Shared Function GetView325() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing FK_tblProviderPaymentQueue_tlkpUser
        [CAREData.FK_tblProviderPaymentQueue_tlkpUser](T3.[FK_tblProviderPaymentQueue_tlkpUser.User], T3.[FK_tblProviderPaymentQueue_tlkpUser.tblProviderPaymentQueue])
    FROM (
        SELECT -- Constructing User
            CreateRef(CAREEntities.Users, row(T2.[FK_tblProviderPaymentQueue_tlkpUser.User.ID]), [CAREData.User]) AS [FK_tblProviderPaymentQueue_tlkpUser.User], 
            T2.[FK_tblProviderPaymentQueue_tlkpUser.tblProviderPaymentQueue]
        FROM (
            SELECT -- Constructing tblProviderPaymentQueue
                T1.[FK_tblProviderPaymentQueue_tlkpUser.User.ID], 
                CreateRef(CAREEntities.ProviderPaymentQueueItems, row(T1.[FK_tblProviderPaymentQueue_tlkpUser.tblProviderPaymentQueue.ID]), [CAREData.ProviderPaymentQueueItem]) AS [FK_tblProviderPaymentQueue_tlkpUser.tblProviderPaymentQueue]
            FROM (
                SELECT 
                    T.UserID AS [FK_tblProviderPaymentQueue_tlkpUser.User.ID], 
                    T.QueueID AS [FK_tblProviderPaymentQueue_tlkpUser.tblProviderPaymentQueue.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblProviderPaymentQueue AS T
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function
        
        Private Shared Function GetView326() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing FK_tblProviderPaymentQueue_tlkpUser_Locked
        [CAREData.FK_tblProviderPaymentQueue_tlkpUser_Locked](T3.[FK_tblProviderPaymentQueue_tlkpUser_Locked.User], T3.[FK_tblProviderPaymentQueue_tlkpUser_Locked.tblProviderPaymentQueue])
    FROM (
        SELECT -- Constructing User
            CreateRef(CAREEntities.Users, row(T2.[FK_tblProviderPaymentQueue_tlkpUser_Locked.User.ID]), [CAREData.User]) AS [FK_tblProviderPaymentQueue_tlkpUser_Locked.User], 
            T2.[FK_tblProviderPaymentQueue_tlkpUser_Locked.tblProviderPaymentQueue]
        FROM (
            SELECT -- Constructing tblProviderPaymentQueue
                T1.[FK_tblProviderPaymentQueue_tlkpUser_Locked.User.ID], 
                CreateRef(CAREEntities.ProviderPaymentQueueItems, row(T1.[FK_tblProviderPaymentQueue_tlkpUser_Locked.tblProviderPaymentQueue.ID]), [CAREData.ProviderPaymentQueueItem]) AS [FK_tblProviderPaymentQueue_tlkpUser_Locked.tblProviderPaymentQueue]
            FROM (
                SELECT 
                    T.LockedUserID AS [FK_tblProviderPaymentQueue_tlkpUser_Locked.User.ID], 
                    T.QueueID AS [FK_tblProviderPaymentQueue_tlkpUser_Locked.tblProviderPaymentQueue.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblProviderPaymentQueue AS T
                WHERE T.LockedUserID IS NOT NULL
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function
        
        Private Shared Function GetView327() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing AttendanceEntries
        [CAREData.AttendanceEntry](T1.AttendanceEntry_ID, T1.AttendanceEntry_AttendanceDate, T1.AttendanceEntry_TotalHours, T1.AttendanceEntry_Breakfast, T1.AttendanceEntry_Lunch, T1.AttendanceEntry_Snack, T1.AttendanceEntry_Dinner, T1.AttendanceEntry_ClassroomID) WITH 
        RELATIONSHIP(CREATEREF(CAREEntities.Children, ROW(T1.[FK_tblAttendance_tblChild.Child.ID]),[CAREData.Child]),[CAREData.FK_tblAttendance_tblChild],tblAttendance,Child) 
        RELATIONSHIP(CREATEREF(CAREEntities.Providers, ROW(T1.[FK_tblAttendance_tblProvider.Provider.ID]),[CAREData.Provider]),[CAREData.FK_tblAttendance_tblProvider],tblAttendance,Provider) 
        RELATIONSHIP(CREATEREF(CAREEntities.CareTimes, ROW(T1.[FK_tblAttendance_tlkpCareTime.CareTime.ID]),[CAREData.CareTime]),[CAREData.FK_tblAttendance_tlkpCareTime],tblAttendance,CareTime) 
        RELATIONSHIP(CREATEREF(CAREEntities.PaymentTypes, ROW(T1.[FK_tblAttendance_tlkpPaymentType.PaymentType.ID]),[CAREData.PaymentType]),[CAREData.FK_tblAttendance_tlkpPaymentType],tblAttendance,PaymentType) 
    FROM (
        SELECT 
            T.AttendanceID AS AttendanceEntry_ID, 
            T.AttendanceDate AS AttendanceEntry_AttendanceDate, 
            T.TotalHours AS AttendanceEntry_TotalHours, 
            T.Breakfast AS AttendanceEntry_Breakfast, 
            T.Lunch AS AttendanceEntry_Lunch, 
            T.Snack AS AttendanceEntry_Snack, 
            T.Dinner AS AttendanceEntry_Dinner, 
            T.ClassroomID AS AttendanceEntry_ClassroomID, 
            True AS _from0, 
            T.ChildID AS [FK_tblAttendance_tblChild.Child.ID], 
            T.ProviderID AS [FK_tblAttendance_tblProvider.Provider.ID], 
            T.CareTimeID AS [FK_tblAttendance_tlkpCareTime.CareTime.ID], 
            T.PaymentTypeID AS [FK_tblAttendance_tlkpPaymentType.PaymentType.ID]
        FROM CAREDataStoreContainer.tblAttendance AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView328() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing FK_tblAttendance_tblChild
        [CAREData.FK_tblAttendance_tblChild](T3.[FK_tblAttendance_tblChild.Child], T3.[FK_tblAttendance_tblChild.tblAttendance])
    FROM (
        SELECT -- Constructing Child
            CreateRef(CAREEntities.Children, row(T2.[FK_tblAttendance_tblChild.Child.ID]), [CAREData.Child]) AS [FK_tblAttendance_tblChild.Child], 
            T2.[FK_tblAttendance_tblChild.tblAttendance]
        FROM (
            SELECT -- Constructing tblAttendance
                T1.[FK_tblAttendance_tblChild.Child.ID], 
                CreateRef(CAREEntities.AttendanceEntries, row(T1.[FK_tblAttendance_tblChild.tblAttendance.ID]), [CAREData.AttendanceEntry]) AS [FK_tblAttendance_tblChild.tblAttendance]
            FROM (
                SELECT 
                    T.ChildID AS [FK_tblAttendance_tblChild.Child.ID], 
                    T.AttendanceID AS [FK_tblAttendance_tblChild.tblAttendance.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblAttendance AS T
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function
        
        Private Shared Function GetView329() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing FK_tblAttendance_tblProvider
        [CAREData.FK_tblAttendance_tblProvider](T3.[FK_tblAttendance_tblProvider.Provider], T3.[FK_tblAttendance_tblProvider.tblAttendance])
    FROM (
        SELECT -- Constructing Provider
            CreateRef(CAREEntities.Providers, row(T2.[FK_tblAttendance_tblProvider.Provider.ID]), [CAREData.Provider]) AS [FK_tblAttendance_tblProvider.Provider], 
            T2.[FK_tblAttendance_tblProvider.tblAttendance]
        FROM (
            SELECT -- Constructing tblAttendance
                T1.[FK_tblAttendance_tblProvider.Provider.ID], 
                CreateRef(CAREEntities.AttendanceEntries, row(T1.[FK_tblAttendance_tblProvider.tblAttendance.ID]), [CAREData.AttendanceEntry]) AS [FK_tblAttendance_tblProvider.tblAttendance]
            FROM (
                SELECT 
                    T.ProviderID AS [FK_tblAttendance_tblProvider.Provider.ID], 
                    T.AttendanceID AS [FK_tblAttendance_tblProvider.tblAttendance.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblAttendance AS T
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function
        
        Private Shared Function GetView330() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing FK_tblAttendance_tlkpCareTime
        [CAREData.FK_tblAttendance_tlkpCareTime](T3.[FK_tblAttendance_tlkpCareTime.CareTime], T3.[FK_tblAttendance_tlkpCareTime.tblAttendance])
    FROM (
        SELECT -- Constructing CareTime
            CreateRef(CAREEntities.CareTimes, row(T2.[FK_tblAttendance_tlkpCareTime.CareTime.ID]), [CAREData.CareTime]) AS [FK_tblAttendance_tlkpCareTime.CareTime], 
            T2.[FK_tblAttendance_tlkpCareTime.tblAttendance]
        FROM (
            SELECT -- Constructing tblAttendance
                T1.[FK_tblAttendance_tlkpCareTime.CareTime.ID], 
                CreateRef(CAREEntities.AttendanceEntries, row(T1.[FK_tblAttendance_tlkpCareTime.tblAttendance.ID]), [CAREData.AttendanceEntry]) AS [FK_tblAttendance_tlkpCareTime.tblAttendance]
            FROM (
                SELECT 
                    T.CareTimeID AS [FK_tblAttendance_tlkpCareTime.CareTime.ID], 
                    T.AttendanceID AS [FK_tblAttendance_tlkpCareTime.tblAttendance.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblAttendance AS T
                WHERE T.CareTimeID IS NOT NULL
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function
        
        Private Shared Function GetView331() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing FK_tblAttendance_tlkpPaymentType
        [CAREData.FK_tblAttendance_tlkpPaymentType](T3.[FK_tblAttendance_tlkpPaymentType.PaymentType], T3.[FK_tblAttendance_tlkpPaymentType.tblAttendance])
    FROM (
        SELECT -- Constructing PaymentType
            CreateRef(CAREEntities.PaymentTypes, row(T2.[FK_tblAttendance_tlkpPaymentType.PaymentType.ID]), [CAREData.PaymentType]) AS [FK_tblAttendance_tlkpPaymentType.PaymentType], 
            T2.[FK_tblAttendance_tlkpPaymentType.tblAttendance]
        FROM (
            SELECT -- Constructing tblAttendance
                T1.[FK_tblAttendance_tlkpPaymentType.PaymentType.ID], 
                CreateRef(CAREEntities.AttendanceEntries, row(T1.[FK_tblAttendance_tlkpPaymentType.tblAttendance.ID]), [CAREData.AttendanceEntry]) AS [FK_tblAttendance_tlkpPaymentType.tblAttendance]
            FROM (
                SELECT 
                    T.PaymentTypeID AS [FK_tblAttendance_tlkpPaymentType.PaymentType.ID], 
                    T.AttendanceID AS [FK_tblAttendance_tlkpPaymentType.tblAttendance.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblAttendance AS T
                WHERE T.PaymentTypeID IS NOT NULL
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function
        
        Private Shared Function GetView332() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing AttendanceEntryDetails
        [CAREData.AttendanceEntryDetail](T1.AttendanceEntryDetail_ID, T1.AttendanceEntryDetail_TimeIn, T1.AttendanceEntryDetail_TimeOut, T1.AttendanceEntryDetail_Hours, T1.AttendanceEntryDetail_ManualEntry, T1.AttendanceEntryDetail_ProgramID, T1.AttendanceEntryDetail_ClassroomID, T1.AttendanceEntryDetail_AttendanceID)
    FROM (
        SELECT 
            T.AttendanceDetailID AS AttendanceEntryDetail_ID, 
            T.TimeIn AS AttendanceEntryDetail_TimeIn, 
            T.TimeOut AS AttendanceEntryDetail_TimeOut, 
            T.Hours AS AttendanceEntryDetail_Hours, 
            T.ManualEntry AS AttendanceEntryDetail_ManualEntry, 
            T.ProgramID AS AttendanceEntryDetail_ProgramID, 
            T.ClassroomID AS AttendanceEntryDetail_ClassroomID, 
            T.AttendanceID AS AttendanceEntryDetail_AttendanceID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblAttendanceDetail AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView333() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing ProviderStatuses
        [CAREData.ProviderStatus](T1.ProviderStatus_ID, T1.ProviderStatus_Name, T1.ProviderStatus_Code, T1.ProviderStatus_RedFlag, T1.ProviderStatus_Inactive)
    FROM (
        SELECT 
            T.ProviderStatusID AS ProviderStatus_ID, 
            T.ProviderStatus AS ProviderStatus_Name, 
            T.ProviderStatusCode AS ProviderStatus_Code, 
            T.ProviderStatusRedFlag AS ProviderStatus_RedFlag, 
            T.ProviderStatusInactive AS ProviderStatus_Inactive, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpProviderStatus AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView334() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing ProviderStatusEntries
        [CAREData.ProviderStatusEntry](T1.ProviderStatusEntry_ID, T1.ProviderStatusEntry_StatusStartDate, T1.ProviderStatusEntry_StatusStopDate, T1.ProviderStatusEntry_StatusMemo, T1.ProviderStatusEntry_UpdateUserID, T1.ProviderStatusEntry_UpdateDate, T1.ProviderStatusEntry_EntryUserID, T1.ProviderStatusEntry_EntryDate, T1.ProviderStatusEntry_ProviderID, T1.ProviderStatusEntry_StatusID)
    FROM (
        SELECT 
            T.ProviderStatusID AS ProviderStatusEntry_ID, 
            T.StatusStartDate AS ProviderStatusEntry_StatusStartDate, 
            T.StatusStopDate AS ProviderStatusEntry_StatusStopDate, 
            T.StatusMemo AS ProviderStatusEntry_StatusMemo, 
            T.UpdateUserID AS ProviderStatusEntry_UpdateUserID, 
            T.UpdateDate AS ProviderStatusEntry_UpdateDate, 
            T.EntryUserID AS ProviderStatusEntry_EntryUserID, 
            T.EntryDate AS ProviderStatusEntry_EntryDate, 
            T.ProviderID AS ProviderStatusEntry_ProviderID, 
            T.StatusID AS ProviderStatusEntry_StatusID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkProviderStatus AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView335() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing ChildAbsences
        [CAREData.ChildAbsence](T1.ChildAbsence_ID, T1.ChildAbsence_StartDate, T1.ChildAbsence_StopDate, T1.ChildAbsence_UpdateUserID, T1.ChildAbsence_UpdateDate, T1.ChildAbsence_EntryUserID, T1.ChildAbsence_EntryDate, T1.ChildAbsence_ChildID, T1.ChildAbsence_AbsenceTypeID)
    FROM (
        SELECT 
            T.ChildAbsenceID AS ChildAbsence_ID, 
            T.AbsenceStartDate AS ChildAbsence_StartDate, 
            T.AbsenceStopDate AS ChildAbsence_StopDate, 
            T.UpdateUserID AS ChildAbsence_UpdateUserID, 
            T.UpdateDate AS ChildAbsence_UpdateDate, 
            T.EntryUserID AS ChildAbsence_EntryUserID, 
            T.EntryDate AS ChildAbsence_EntryDate, 
            T.ChildID AS ChildAbsence_ChildID, 
            T.AbsenceTypeID AS ChildAbsence_AbsenceTypeID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblChildAbsence AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView336() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing AbsenceTypes
        [CAREData.AbsenceType](T1.AbsenceType_ID, T1.AbsenceType_Name, T1.AbsenceType_Code, T1.AbsenceType_Excused, T1.AbsenceType_Inactive)
    FROM (
        SELECT 
            T.AbsenceTypeID AS AbsenceType_ID, 
            T.AbsenceType AS AbsenceType_Name, 
            T.AbsenceTypeCode AS AbsenceType_Code, 
            T.Excused AS AbsenceType_Excused, 
            T.AbsenceTypeInactive AS AbsenceType_Inactive, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpAbsenceType AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView337() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing ScheduleStatuses
        [CAREData.ScheduleStatus](T1.ScheduleStatus_ID, T1.ScheduleStatus_Name, T1.ScheduleStatus_Code)
    FROM (
        SELECT 
            T.CertificateStatusID AS ScheduleStatus_ID, 
            T.CertificateStatus AS ScheduleStatus_Name, 
            T.CertificateStatusCode AS ScheduleStatus_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpCertificateStatus AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView338() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing ProviderClassifications
        [CAREData.ProviderClassification](T1.ProviderClassification_ID, T1.ProviderClassification_Name, T1.ProviderClassification_Code)
    FROM (
        SELECT 
            T.ProviderClassificationID AS ProviderClassification_ID, 
            T.ProviderClassification AS ProviderClassification_Name, 
            T.ProviderClassificationCode AS ProviderClassification_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpProviderClassification AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView339() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing RMRDescriptions
        [CAREData.RMRDescription](T1.RMRDescription_ID, T1.RMRDescription_Name)
    FROM (
        SELECT 
            T.RMRDescriptionID AS RMRDescription_ID, 
            T.RMRDescription AS RMRDescription_Name, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpRMRDescription AS T
    ) AS T1")
        End Function
    End Class
End Namespace
