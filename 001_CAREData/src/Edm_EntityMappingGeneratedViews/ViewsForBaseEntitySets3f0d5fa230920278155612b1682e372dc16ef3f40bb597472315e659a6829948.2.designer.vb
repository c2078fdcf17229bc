Option Strict Off
Option Explicit On

Namespace Edm_EntityMappingGeneratedViews
    
    '''<summary>
    '''Implements a cache of mapping views in a compiled model.
    '''</summary>
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache
        
    Private Shared Function GetView267() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblTimeSheetResult_tblSchedule
        [CAREData.FK_tblTimeSheetResult_tblSchedule](T3.[FK_tblTimeSheetResult_tblSchedule.Schedule], T3.[FK_tblTimeSheetResult_tblSchedule.tblTimeSheetResult])
    FROM (
        SELECT -- Constructing Schedule
            CreateRef(CAREEntities.Schedules, row(T2.[FK_tblTimeSheetResult_tblSchedule.Schedule.ID]), [CAREData.Schedule]) AS [FK_tblTimeSheetResult_tblSchedule.Schedule], 
            T2.[FK_tblTimeSheetResult_tblSchedule.tblTimeSheetResult]
        FROM (
            SELECT -- Constructing tblTimeSheetResult
                T1.[FK_tblTimeSheetResult_tblSchedule.Schedule.ID], 
                CreateRef(CAREEntities.ProviderPaymentEntries, row(T1.[FK_tblTimeSheetResult_tblSchedule.tblTimeSheetResult.ID]), [CAREData.ProviderPaymentEntry]) AS [FK_tblTimeSheetResult_tblSchedule.tblTimeSheetResult]
            FROM (
                SELECT 
                    T.ScheduleID AS [FK_tblTimeSheetResult_tblSchedule.Schedule.ID], 
                    T.ResultID AS [FK_tblTimeSheetResult_tblSchedule.tblTimeSheetResult.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblTimeSheetResult AS T
                WHERE T.ScheduleID IS NOT NULL
            ) AS T1
        ) AS T2
    ) AS T3")
    
        End Function
    
    Private Shared Function GetView268() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblTimeSheetResult_tlkpUser
        [CAREData.FK_tblTimeSheetResult_tlkpUser](T3.[FK_tblTimeSheetResult_tlkpUser.User], T3.[FK_tblTimeSheetResult_tlkpUser.tblTimeSheetResult])
    FROM (
        SELECT -- Constructing User
            CreateRef(CAREEntities.Users, row(T2.[FK_tblTimeSheetResult_tlkpUser.User.ID]), [CAREData.User]) AS [FK_tblTimeSheetResult_tlkpUser.User], 
            T2.[FK_tblTimeSheetResult_tlkpUser.tblTimeSheetResult]
        FROM (
            SELECT -- Constructing tblTimeSheetResult
                T1.[FK_tblTimeSheetResult_tlkpUser.User.ID], 
                CreateRef(CAREEntities.ProviderPaymentEntries, row(T1.[FK_tblTimeSheetResult_tlkpUser.tblTimeSheetResult.ID]), [CAREData.ProviderPaymentEntry]) AS [FK_tblTimeSheetResult_tlkpUser.tblTimeSheetResult]
            FROM (
                SELECT 
                    T.UserID AS [FK_tblTimeSheetResult_tlkpUser.User.ID], 
                    T.ResultID AS [FK_tblTimeSheetResult_tlkpUser.tblTimeSheetResult.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblTimeSheetResult AS T
            ) AS T1
        ) AS T2
    ) AS T3")
    
        End Function
    
    Private Shared Function GetView269() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblTimeSheetResult_tlkpCareTime
        [CAREData.FK_tblTimeSheetResult_tlkpCareTime](T3.[FK_tblTimeSheetResult_tlkpCareTime.tlkpCareTime], T3.[FK_tblTimeSheetResult_tlkpCareTime.ProviderPaymentEntry])
    FROM (
        SELECT -- Constructing tlkpCareTime
            CreateRef(CAREEntities.CareTimes, row(T2.[FK_tblTimeSheetResult_tlkpCareTime.tlkpCareTime.ID]), [CAREData.CareTime]) AS [FK_tblTimeSheetResult_tlkpCareTime.tlkpCareTime], 
            T2.[FK_tblTimeSheetResult_tlkpCareTime.ProviderPaymentEntry]
        FROM (
            SELECT -- Constructing ProviderPaymentEntry
                T1.[FK_tblTimeSheetResult_tlkpCareTime.tlkpCareTime.ID], 
                CreateRef(CAREEntities.ProviderPaymentEntries, row(T1.[FK_tblTimeSheetResult_tlkpCareTime.ProviderPaymentEntry.ID]), [CAREData.ProviderPaymentEntry]) AS [FK_tblTimeSheetResult_tlkpCareTime.ProviderPaymentEntry]
            FROM (
                SELECT 
                    T.CareTimeID AS [FK_tblTimeSheetResult_tlkpCareTime.tlkpCareTime.ID], 
                    T.ResultID AS [FK_tblTimeSheetResult_tlkpCareTime.ProviderPaymentEntry.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblTimeSheetResult AS T
            ) AS T1
        ) AS T2
    ) AS T3")
    
        End Function
    
    Private Shared Function GetView270() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblTimeSheetResult_tlkpPaymentType
        [CAREData.FK_tblTimeSheetResult_tlkpPaymentType](T3.[FK_tblTimeSheetResult_tlkpPaymentType.tlkpPaymentType], T3.[FK_tblTimeSheetResult_tlkpPaymentType.ProviderPaymentEntry])
    FROM (
        SELECT -- Constructing tlkpPaymentType
            CreateRef(CAREEntities.PaymentTypes, row(T2.[FK_tblTimeSheetResult_tlkpPaymentType.tlkpPaymentType.ID]), [CAREData.PaymentType]) AS [FK_tblTimeSheetResult_tlkpPaymentType.tlkpPaymentType], 
            T2.[FK_tblTimeSheetResult_tlkpPaymentType.ProviderPaymentEntry]
        FROM (
            SELECT -- Constructing ProviderPaymentEntry
                T1.[FK_tblTimeSheetResult_tlkpPaymentType.tlkpPaymentType.ID], 
                CreateRef(CAREEntities.ProviderPaymentEntries, row(T1.[FK_tblTimeSheetResult_tlkpPaymentType.ProviderPaymentEntry.ID]), [CAREData.ProviderPaymentEntry]) AS [FK_tblTimeSheetResult_tlkpPaymentType.ProviderPaymentEntry]
            FROM (
                SELECT 
                    T.PaymentTypeID AS [FK_tblTimeSheetResult_tlkpPaymentType.tlkpPaymentType.ID], 
                    T.ResultID AS [FK_tblTimeSheetResult_tlkpPaymentType.ProviderPaymentEntry.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblTimeSheetResult AS T
            ) AS T1
        ) AS T2
    ) AS T3")
    
        End Function
    
    Private Shared Function GetView271() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblTimeSheetResult_tlkpRateType
        [CAREData.FK_tblTimeSheetResult_tlkpRateType](T3.[FK_tblTimeSheetResult_tlkpRateType.tlkpRateType], T3.[FK_tblTimeSheetResult_tlkpRateType.ProviderPaymentEntry])
    FROM (
        SELECT -- Constructing tlkpRateType
            CreateRef(CAREEntities.RateTypes, row(T2.[FK_tblTimeSheetResult_tlkpRateType.tlkpRateType.ID]), [CAREData.RateType]) AS [FK_tblTimeSheetResult_tlkpRateType.tlkpRateType], 
            T2.[FK_tblTimeSheetResult_tlkpRateType.ProviderPaymentEntry]
        FROM (
            SELECT -- Constructing ProviderPaymentEntry
                T1.[FK_tblTimeSheetResult_tlkpRateType.tlkpRateType.ID], 
                CreateRef(CAREEntities.ProviderPaymentEntries, row(T1.[FK_tblTimeSheetResult_tlkpRateType.ProviderPaymentEntry.ID]), [CAREData.ProviderPaymentEntry]) AS [FK_tblTimeSheetResult_tlkpRateType.ProviderPaymentEntry]
            FROM (
                SELECT 
                    T.RateTypeID AS [FK_tblTimeSheetResult_tlkpRateType.tlkpRateType.ID], 
                    T.ResultID AS [FK_tblTimeSheetResult_tlkpRateType.ProviderPaymentEntry.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblTimeSheetResult AS T
            ) AS T1
        ) AS T2
    ) AS T3")
    
        End Function
    
    Private Shared Function GetView272() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblTimeSheetResult_tblProgram
        [CAREData.FK_tblTimeSheetResult_tblProgram](T3.[FK_tblTimeSheetResult_tblProgram.tblProgram], T3.[FK_tblTimeSheetResult_tblProgram.ProviderPaymentEntry])
    FROM (
        SELECT -- Constructing tblProgram
            CreateRef(CAREEntities.Programs, row(T2.[FK_tblTimeSheetResult_tblProgram.tblProgram.ID]), [CAREData.Program]) AS [FK_tblTimeSheetResult_tblProgram.tblProgram], 
            T2.[FK_tblTimeSheetResult_tblProgram.ProviderPaymentEntry]
        FROM (
            SELECT -- Constructing ProviderPaymentEntry
                T1.[FK_tblTimeSheetResult_tblProgram.tblProgram.ID], 
                CreateRef(CAREEntities.ProviderPaymentEntries, row(T1.[FK_tblTimeSheetResult_tblProgram.ProviderPaymentEntry.ID]), [CAREData.ProviderPaymentEntry]) AS [FK_tblTimeSheetResult_tblProgram.ProviderPaymentEntry]
            FROM (
                SELECT 
                    T.ProgramID AS [FK_tblTimeSheetResult_tblProgram.tblProgram.ID], 
                    T.ResultID AS [FK_tblTimeSheetResult_tblProgram.ProviderPaymentEntry.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblTimeSheetResult AS T
            ) AS T1
        ) AS T2
    ) AS T3")
    
        End Function
    
    Private Shared Function GetView273() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblTimeSheetResult_tblScheduleDetail
        [CAREData.FK_tblTimeSheetResult_tblScheduleDetail](T3.[FK_tblTimeSheetResult_tblScheduleDetail.tblScheduleDetail], T3.[FK_tblTimeSheetResult_tblScheduleDetail.ProviderPaymentEntry])
    FROM (
        SELECT -- Constructing tblScheduleDetail
            CreateRef(CAREEntities.ScheduleDetails, row(T2.[FK_tblTimeSheetResult_tblScheduleDetail.tblScheduleDetail.ID]), [CAREData.ScheduleDetail]) AS [FK_tblTimeSheetResult_tblScheduleDetail.tblScheduleDetail], 
            T2.[FK_tblTimeSheetResult_tblScheduleDetail.ProviderPaymentEntry]
        FROM (
            SELECT -- Constructing ProviderPaymentEntry
                T1.[FK_tblTimeSheetResult_tblScheduleDetail.tblScheduleDetail.ID], 
                CreateRef(CAREEntities.ProviderPaymentEntries, row(T1.[FK_tblTimeSheetResult_tblScheduleDetail.ProviderPaymentEntry.ID]), [CAREData.ProviderPaymentEntry]) AS [FK_tblTimeSheetResult_tblScheduleDetail.ProviderPaymentEntry]
            FROM (
                SELECT 
                    T.ScheduleDetailID AS [FK_tblTimeSheetResult_tblScheduleDetail.tblScheduleDetail.ID], 
                    T.ResultID AS [FK_tblTimeSheetResult_tblScheduleDetail.ProviderPaymentEntry.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblTimeSheetResult AS T
                WHERE T.ScheduleDetailID IS NOT NULL
            ) AS T1
        ) AS T2
    ) AS T3")
    
        End Function
    
    Private Shared Function GetView274() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing Classrooms
        [CAREData.Classroom](T1.Classroom_ID, T1.Classroom_Name, T1.Classroom_RoomNumber, T1.Classroom_MaximumEnrollment, T1.Classroom_LicenseNumber, T1.Classroom_HoursFrom, T1.Classroom_HoursTo, T1.Classroom_Description, T1.Classroom_UpdateUserID, T1.Classroom_UpdateDate, T1.Classroom_EntryUserID, T1.Classroom_EntryDate, T1.Classroom_ProviderID, T1.Classroom_MentalHealthCare, T1.Classroom_MHCStartDate, T1.Classroom_MHCStopDate, T1.Classroom_Inactive)
    FROM (
        SELECT 
            T.ClassroomID AS Classroom_ID, 
            T.ClassName AS Classroom_Name, 
            T.RoomNumber AS Classroom_RoomNumber, 
            T.MaximumEnrollment AS Classroom_MaximumEnrollment, 
            T.LicenseNumber AS Classroom_LicenseNumber, 
            T.HoursFrom AS Classroom_HoursFrom, 
            T.HoursTo AS Classroom_HoursTo, 
            T.Description AS Classroom_Description, 
            T.UpdateUserID AS Classroom_UpdateUserID, 
            T.UpdateDate AS Classroom_UpdateDate, 
            T.EntryUserID AS Classroom_EntryUserID, 
            T.EntryDate AS Classroom_EntryDate, 
            T.ProviderID AS Classroom_ProviderID, 
            T.MentalHealthCare AS Classroom_MentalHealthCare, 
            T.MHCStartDate AS Classroom_MHCStartDate, 
            T.MHCStopDate AS Classroom_MHCStopDate, 
            T.Inactive AS Classroom_Inactive, 
            True AS _from0
        FROM CAREDataStoreContainer.tblClassroom AS T
    ) AS T1")
    
        End Function
    
    Private Shared Function GetView275() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ChildStatuses
        [CAREData.ChildStatus](T1.ChildStatus_ID, T1.ChildStatus_Name, T1.ChildStatus_Code, T1.ChildStatus_RedFlag, T1.ChildStatus_Inactive)
    FROM (
        SELECT 
            T.ChildStatusID AS ChildStatus_ID, 
            T.ChildStatus AS ChildStatus_Name, 
            T.ChildStatusCode AS ChildStatus_Code, 
            T.ChildStatusRedFlag AS ChildStatus_RedFlag, 
            T.ChildStatusInactive AS ChildStatus_Inactive, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpChildStatus AS T
    ) AS T1")
    
        End Function
    
    Private Shared Function GetView276() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing Eligibilities
        [CAREData.Eligibility](T1.Eligibility_ID, T1.Eligibility_Name, T1.Eligibility_Code)
    FROM (
        SELECT 
            T.EligibilityID AS Eligibility_ID, 
            T.Eligibility AS Eligibility_Name, 
            T.EligibilityCode AS Eligibility_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpEligibility AS T
    ) AS T1")
    
        End Function
    
    Private Shared Function GetView277() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing NeedStatuses
        [CAREData.NeedStatus](T1.NeedStatus_ID, T1.NeedStatus_Name, T1.NeedStatus_Code, T1.NeedStatus_Inactive)
    FROM (
        SELECT 
            T.NeedStatusID AS NeedStatus_ID, 
            T.NeedStatus AS NeedStatus_Name, 
            T.NeedStatusCode AS NeedStatus_Code, 
            T.Inactive AS NeedStatus_Inactive, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpNeedStatus AS T
    ) AS T1")
    
        End Function
    
    Private Shared Function GetView278() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ProviderTypes
        [CAREData.ProviderType](T1.ProviderType_ID, T1.ProviderType_Name, T1.ProviderType_Code, T1.ProviderType_Exempt)
    FROM (
        SELECT 
            T.ProviderTypeID AS ProviderType_ID, 
            T.ProviderType AS ProviderType_Name, 
            T.ProviderTypeCode AS ProviderType_Code, 
            T.ProviderTypeExempt AS ProviderType_Exempt, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpProviderType AS T
    ) AS T1")
    
        End Function
    
    Private Shared Function GetView279() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing SchoolTracks
        [CAREData.SchoolTrack](T1.SchoolTrack_ID, T1.SchoolTrack_SchoolTrackTemplateID, T1.SchoolTrack_Name, T1.SchoolTrack_Inactive, T1.SchoolTrack_SchoolID)
    FROM (
        SELECT 
            T.SchoolTrackID AS SchoolTrack_ID, 
            T.TemplateSchoolTrackID AS SchoolTrack_SchoolTrackTemplateID, 
            T.SchoolTrack AS SchoolTrack_Name, 
            T.Inactive AS SchoolTrack_Inactive, 
            T.SchoolID AS SchoolTrack_SchoolID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpSchoolTrack AS T
    ) AS T1")
    
        End Function
    
    Private Shared Function GetView280() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyStatuses
        [CAREData.FamilyStatus](T1.FamilyStatus_ID, T1.FamilyStatus_Name, T1.FamilyStatus_Code, T1.FamilyStatus_RedFlag, T1.FamilyStatus_Inactive)
    FROM (
        SELECT 
            T.StatusID AS FamilyStatus_ID, 
            T.Status AS FamilyStatus_Name, 
            T.StatusCode AS FamilyStatus_Code, 
            T.RedFlag AS FamilyStatus_RedFlag, 
            T.StatusInactive AS FamilyStatus_Inactive, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpStatus AS T
    ) AS T1")
    
        End Function
    
    Private Shared Function GetView281() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ChildStatusEntries
        [CAREData.ChildStatusEntry](T1.ChildStatusEntry_ID, T1.ChildStatusEntry_StatusStartDate, T1.ChildStatusEntry_StatusStopDate, T1.ChildStatusEntry_StatusMemo, T1.ChildStatusEntry_UpdateUserID, T1.ChildStatusEntry_UpdateDate, T1.ChildStatusEntry_EntryUserID, T1.ChildStatusEntry_EntryDate, T1.ChildStatusEntry_ChildID, T1.ChildStatusEntry_StatusID)
    FROM (
        SELECT 
            T.ChildStatusID AS ChildStatusEntry_ID, 
            T.StatusStartDate AS ChildStatusEntry_StatusStartDate, 
            T.StatusStopDate AS ChildStatusEntry_StatusStopDate, 
            T.StatusMemo AS ChildStatusEntry_StatusMemo, 
            T.UpdateUserID AS ChildStatusEntry_UpdateUserID, 
            T.UpdateDate AS ChildStatusEntry_UpdateDate, 
            T.EntryUserID AS ChildStatusEntry_EntryUserID, 
            T.EntryDate AS ChildStatusEntry_EntryDate, 
            T.ChildID AS ChildStatusEntry_ChildID, 
            T.StatusID AS ChildStatusEntry_StatusID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkChildStatus AS T
    ) AS T1")
    
        End Function
    
    Private Shared Function GetView282() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNeedStatuses
        [CAREData.FamilyNeedStatus](T1.FamilyNeedStatus_ID, T1.FamilyNeedStatus_UpdateUserID, T1.FamilyNeedStatus_UpdateDate, T1.FamilyNeedStatus_EntryUserID, T1.FamilyNeedStatus_EntryDate, T1.FamilyNeedStatus_StatusStartDate, T1.FamilyNeedStatus_StatusStopDate, T1.FamilyNeedStatus_FamilyID, T1.FamilyNeedStatus_FamilyMemberID, T1.FamilyNeedStatus_NeedStatusID)
    FROM (
        SELECT 
            T.FamilyNeedStatusID AS FamilyNeedStatus_ID, 
            T.UpdateUserID AS FamilyNeedStatus_UpdateUserID, 
            T.UpdateDate AS FamilyNeedStatus_UpdateDate, 
            T.EntryUserID AS FamilyNeedStatus_EntryUserID, 
            T.EntryDate AS FamilyNeedStatus_EntryDate, 
            T.StartDate AS FamilyNeedStatus_StatusStartDate, 
            T.StopDate AS FamilyNeedStatus_StatusStopDate, 
            T.FamilyID AS FamilyNeedStatus_FamilyID, 
            T.FamilyMemberID AS FamilyNeedStatus_FamilyMemberID, 
            T.NeedStatusID AS FamilyNeedStatus_NeedStatusID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNeedStatus AS T
    ) AS T1")
    
        End Function
    
    Private Shared Function GetView283() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyStatusEntries
        [CAREData.FamilyStatusEntry](T1.FamilyStatusEntry_ID, T1.FamilyStatusEntry_StatusStartDate, T1.FamilyStatusEntry_StatusStopDate, T1.FamilyStatusEntry_StatusMemo, T1.FamilyStatusEntry_UpdateUserID, T1.FamilyStatusEntry_UpdateDate, T1.FamilyStatusEntry_EntryUserID, T1.FamilyStatusEntry_EntryDate, T1.FamilyStatusEntry_FamilyID, T1.FamilyStatusEntry_StatusID)
    FROM (
        SELECT 
            T.FamilyStatusID AS FamilyStatusEntry_ID, 
            T.StatusStartDate AS FamilyStatusEntry_StatusStartDate, 
            T.StatusStopDate AS FamilyStatusEntry_StatusStopDate, 
            T.StatusMemo AS FamilyStatusEntry_StatusMemo, 
            T.UpdateUserID AS FamilyStatusEntry_UpdateUserID, 
            T.UpdateDate AS FamilyStatusEntry_UpdateDate, 
            T.EntryUserID AS FamilyStatusEntry_EntryUserID, 
            T.EntryDate AS FamilyStatusEntry_EntryDate, 
            T.FamilyID AS FamilyStatusEntry_FamilyID, 
            T.StatusID AS FamilyStatusEntry_StatusID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyStatus AS T
    ) AS T1")
    
        End Function
    
    Private Shared Function GetView284() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing Schools
        [CAREData.School](T1.School_ID, T1.School_Name, T1.School_Address1, T1.School_Address2, T1.School_City, T1.School_State, T1.School_ZipCode, T1.School_Phone, T1.School_Extension, T1.School_SchoolDistrictID, T1.School_Inactive, T1.School_Contact, T1.School_EmailAddress)
    FROM (
        SELECT 
            T.SchoolID AS School_ID, 
            T.SchoolName AS School_Name, 
            T.Address1 AS School_Address1, 
            T.Address2 AS School_Address2, 
            T.City AS School_City, 
            T.State AS School_State, 
            T.ZipCode AS School_ZipCode, 
            T.Phone AS School_Phone, 
            T.Extension AS School_Extension, 
            T.SchoolDistrictID AS School_SchoolDistrictID, 
            T.Inactive AS School_Inactive, 
            T.Contact AS School_Contact, 
            T.EmailAddress AS School_EmailAddress, 
            True AS _from0
        FROM CAREDataStoreContainer.tblSchool AS T
    ) AS T1")
    
        End Function
    
    Private Shared Function GetView285() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ChildSchools
        [CAREData.ChildSchool](T1.ChildSchool_ID, T1.ChildSchool_UpdateUserID, T1.ChildSchool_UpdateDate, T1.ChildSchool_EntryUserID, T1.ChildSchool_EntryDate, T1.ChildSchool_StartDate, T1.ChildSchool_StopDate, T1.ChildSchool_ChildID, T1.ChildSchool_SchoolID, T1.ChildSchool_SchoolTrackID, T1.ChildSchool_SchoolHoursID)
    FROM (
        SELECT 
            T.ChildSchoolID AS ChildSchool_ID, 
            T.UpdateUserID AS ChildSchool_UpdateUserID, 
            T.UpdateDate AS ChildSchool_UpdateDate, 
            T.EntryUserID AS ChildSchool_EntryUserID, 
            T.EntryDate AS ChildSchool_EntryDate, 
            T.StartDate AS ChildSchool_StartDate, 
            T.StopDate AS ChildSchool_StopDate, 
            T.ChildID AS ChildSchool_ChildID, 
            T.SchoolID AS ChildSchool_SchoolID, 
            T.SchoolTrackID AS ChildSchool_SchoolTrackID, 
            T.SchoolHoursID AS ChildSchool_SchoolHoursID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkChildSchool AS T
    ) AS T1")
    
        End Function
    
    Private Shared Function GetView286() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
    
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyContacts
        [CAREData.FamilyContact](T1.FamilyContact_ID, T1.FamilyContact_ParentTypeID, T1.FamilyContact_Extension, T1.FamilyContact_UpdateUserID, T1.FamilyContact_UpdateDate, T1.FamilyContact_EntryUserID, T1.FamilyContact_EntryDate, T1.FamilyContact_FamilyID, T1.FamilyContact_ContactTypeID, T1.FamilyContact_Detail, T1.FamilyContact_AddSMS, T1.FamilyContact_PhoneCarrierID)
    FROM (
        SELECT 
            T.FamilyCommunicationID AS FamilyContact_ID, 
            T.ParentTypeID AS FamilyContact_ParentTypeID, 
            T.Extension AS FamilyContact_Extension, 
            T.UpdateUserID AS FamilyContact_UpdateUserID, 
            T.UpdateDate AS FamilyContact_UpdateDate, 
            T.EntryUserID AS FamilyContact_EntryUserID, 
            T.EntryDate AS FamilyContact_EntryDate, 
            T.FamilyID AS FamilyContact_FamilyID, 
            T.CommTypeID AS FamilyContact_ContactTypeID, 
            T.PhoneNumber AS FamilyContact_Detail, 
            T.AddSMS AS FamilyContact_AddSMS, 
            T.PhoneCarrierID AS FamilyContact_PhoneCarrierID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyCommunication AS T
    ) AS T1")
    
        End Function
    
    End Class
    
End Namespace
