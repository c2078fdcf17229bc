' Supplies Entity Framework 6 with precomputed mapping views in Entity SQL, each describing how
' the rows of one CAREData.Store table are built from data in the CAREEntities conceptual model.
' Each function takes no arguments and returns a new DbMappingView that wraps a constant query
' string. The DbMappingViewCache base type is the framework's hook for supplying such views, so it
' does not have to derive them from the mapping when the model is first used. Most views rename
' the columns of a single entity set. The timesheet-result view joins an entity set with its
' relationship sets. No state is shared, and the functions can run in any order.
Namespace Edm_EntityMappingGeneratedViews

    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache

        ''' <summary>
        ''' Builds tblTimeSheetResult rows from ProviderPaymentEntries. The entity's own columns
        ''' come from the entity set. Ten foreign-key columns come from association sets, because
        ''' this entity links to its child, program, schedule and other related records through
        ''' relationships rather than through scalar key properties.
        ''' </summary>
        Private Shared Function GetView25() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' T1 holds the scalar columns. T2 through T9 each take the key of the payment entry
            ' and the key of one related entity from a separate association set, and are
            ' inner-joined on the result ID. As a result, an entry that lacks any one of the
            ' child, program, rate type, payment type, care time, user, family or provider
            ' relationships produces no row here. Schedule (T11) and schedule detail (T12) are
            ' left-outer-joined, so their IDs come out null when no association row exists. In
            ' each association set, the end holding the payment entry is named either
            ' tblTimeSheetResult or ProviderPaymentEntry, and the query uses whichever name that
            ' set declares.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblTimeSheetResult
        [CAREData.Store.tblTimeSheetResult](T13.tblTimeSheetResult_ResultID, T13.tblTimeSheetResult_UserID, T13.tblTimeSheetResult_FamilyID, T13.tblTimeSheetResult_ChildID, T13.tblTimeSheetResult_ProgramID, T13.tblTimeSheetResult_ScheduleID, T13.tblTimeSheetResult_ScheduleDetailID, T13.tblTimeSheetResult_ProviderID, T13.tblTimeSheetResult_StartDate, T13.tblTimeSheetResult_StopDate, T13.tblTimeSheetResult_Evening, T13.tblTimeSheetResult_Weekend, T13.tblTimeSheetResult_PaymentTypeID, T13.tblTimeSheetResult_RateTypeID, T13.tblTimeSheetResult_CareTimeID, T13.tblTimeSheetResult_Rate, T13.tblTimeSheetResult_Units, T13.tblTimeSheetResult_Total, T13.tblTimeSheetResult_InExcessOfMonthlyRMR, T13.tblTimeSheetResult_Breakfast, T13.tblTimeSheetResult_Lunch, T13.tblTimeSheetResult_Snack, T13.tblTimeSheetResult_Dinner, T13.tblTimeSheetResult_RMRCapped, T13.tblTimeSheetResult_Notes, T13.tblTimeSheetResult_FamilySpecialistNotes)
    FROM (
        SELECT T10.tblTimeSheetResult_ResultID, T10.tblTimeSheetResult_UserID, T10.tblTimeSheetResult_FamilyID, T10.tblTimeSheetResult_ChildID, T10.tblTimeSheetResult_ProgramID, T11.tblTimeSheetResult_ScheduleID, T12.tblTimeSheetResult_ScheduleDetailID, T10.tblTimeSheetResult_ProviderID, T10.tblTimeSheetResult_StartDate, T10.tblTimeSheetResult_StopDate, T10.tblTimeSheetResult_Evening, T10.tblTimeSheetResult_Weekend, T10.tblTimeSheetResult_PaymentTypeID, T10.tblTimeSheetResult_RateTypeID, T10.tblTimeSheetResult_CareTimeID, T10.tblTimeSheetResult_Rate, T10.tblTimeSheetResult_Units, T10.tblTimeSheetResult_Total, T10.tblTimeSheetResult_InExcessOfMonthlyRMR, T10.tblTimeSheetResult_Breakfast, T10.tblTimeSheetResult_Lunch, T10.tblTimeSheetResult_Snack, T10.tblTimeSheetResult_Dinner, T10.tblTimeSheetResult_RMRCapped, T10.tblTimeSheetResult_Notes, T10.tblTimeSheetResult_FamilySpecialistNotes, T10._from0, T10._from1, T10._from2, T10._from3, (T11._from4 AND T11._from4 IS NOT NULL) AS _from4, T10._from5, T10._from6, T10._from7, T10._from8, T10._from9, (T12._from10 AND T12._from10 IS NOT NULL) AS _from10
        FROM  (
            SELECT T1.tblTimeSheetResult_ResultID, T7.tblTimeSheetResult_UserID, T8.tblTimeSheetResult_FamilyID, T2.tblTimeSheetResult_ChildID, T3.tblTimeSheetResult_ProgramID, T9.tblTimeSheetResult_ProviderID, T1.tblTimeSheetResult_StartDate, T1.tblTimeSheetResult_StopDate, T1.tblTimeSheetResult_Evening, T1.tblTimeSheetResult_Weekend, T5.tblTimeSheetResult_PaymentTypeID, T4.tblTimeSheetResult_RateTypeID, T6.tblTimeSheetResult_CareTimeID, T1.tblTimeSheetResult_Rate, T1.tblTimeSheetResult_Units, T1.tblTimeSheetResult_Total, T1.tblTimeSheetResult_InExcessOfMonthlyRMR, T1.tblTimeSheetResult_Breakfast, T1.tblTimeSheetResult_Lunch, T1.tblTimeSheetResult_Snack, T1.tblTimeSheetResult_Dinner, T1.tblTimeSheetResult_RMRCapped, T1.tblTimeSheetResult_Notes, T1.tblTimeSheetResult_FamilySpecialistNotes, T1._from0, T2._from1, T8._from2, T9._from3, T7._from5, T6._from6, T5._from7, T4._from8, T3._from9
            FROM  (
                SELECT 
                    T.ID AS tblTimeSheetResult_ResultID, 
                    T.StartDate AS tblTimeSheetResult_StartDate, 
                    T.StopDate AS tblTimeSheetResult_StopDate, 
                    T.Evening AS tblTimeSheetResult_Evening, 
                    T.Weekend AS tblTimeSheetResult_Weekend, 
                    T.Rate AS tblTimeSheetResult_Rate, 
                    T.Units AS tblTimeSheetResult_Units, 
                    T.Total AS tblTimeSheetResult_Total, 
                    T.InExcessOfMonthlyRMR AS tblTimeSheetResult_InExcessOfMonthlyRMR, 
                    T.Breakfast AS tblTimeSheetResult_Breakfast, 
                    T.Lunch AS tblTimeSheetResult_Lunch, 
                    T.Snack AS tblTimeSheetResult_Snack, 
                    T.Dinner AS tblTimeSheetResult_Dinner, 
                    T.RMRCapped AS tblTimeSheetResult_RMRCapped, 
                    T.Notes AS tblTimeSheetResult_Notes, 
                    T.FamilySpecialistNotes AS tblTimeSheetResult_FamilySpecialistNotes, 
                    True AS _from0
                FROM CAREEntities.ProviderPaymentEntries AS T) AS T1
                INNER JOIN (
                SELECT 
                    Key(T.tblTimeSheetResult).ID AS tblTimeSheetResult_ResultID, 
                    Key(T.Child).ID AS tblTimeSheetResult_ChildID, 
                    True AS _from1
                FROM CAREEntities.FK_tblTimeSheetResult_tblChild AS T) AS T2
                ON T1.tblTimeSheetResult_ResultID = T2.tblTimeSheetResult_ResultID
                INNER JOIN (
                SELECT 
                    Key(T.ProviderPaymentEntry).ID AS tblTimeSheetResult_ResultID, 
                    Key(T.tblProgram).ID AS tblTimeSheetResult_ProgramID, 
                    True AS _from9
                FROM CAREEntities.FK_tblTimeSheetResult_tblProgram AS T) AS T3
                ON T1.tblTimeSheetResult_ResultID = T3.tblTimeSheetResult_ResultID
                INNER JOIN (
                SELECT 
                    Key(T.ProviderPaymentEntry).ID AS tblTimeSheetResult_ResultID, 
                    Key(T.tlkpRateType).ID AS tblTimeSheetResult_RateTypeID, 
                    True AS _from8
                FROM CAREEntities.FK_tblTimeSheetResult_tlkpRateType AS T) AS T4
                ON T1.tblTimeSheetResult_ResultID = T4.tblTimeSheetResult_ResultID
                INNER JOIN (
                SELECT 
                    Key(T.ProviderPaymentEntry).ID AS tblTimeSheetResult_ResultID, 
                    Key(T.tlkpPaymentType).ID AS tblTimeSheetResult_PaymentTypeID, 
                    True AS _from7
                FROM CAREEntities.FK_tblTimeSheetResult_tlkpPaymentType AS T) AS T5
                ON T1.tblTimeSheetResult_ResultID = T5.tblTimeSheetResult_ResultID
                INNER JOIN (
                SELECT 
                    Key(T.ProviderPaymentEntry).ID AS tblTimeSheetResult_ResultID, 
                    Key(T.tlkpCareTime).ID AS tblTimeSheetResult_CareTimeID, 
                    True AS _from6
                FROM CAREEntities.FK_tblTimeSheetResult_tlkpCareTime AS T) AS T6
                ON T1.tblTimeSheetResult_ResultID = T6.tblTimeSheetResult_ResultID
                INNER JOIN (
                SELECT 
                    Key(T.tblTimeSheetResult).ID AS tblTimeSheetResult_ResultID, 
                    Key(T.User).ID AS tblTimeSheetResult_UserID, 
                    True AS _from5
                FROM CAREEntities.FK_tblTimeSheetResult_tlkpUser AS T) AS T7
                ON T1.tblTimeSheetResult_ResultID = T7.tblTimeSheetResult_ResultID
                INNER JOIN (
                SELECT 
                    Key(T.tblTimeSheetResult).ID AS tblTimeSheetResult_ResultID, 
                    Key(T.Family).ID AS tblTimeSheetResult_FamilyID, 
                    True AS _from2
                FROM CAREEntities.FK_tblTimeSheetResult_tblFamily AS T) AS T8
                ON T1.tblTimeSheetResult_ResultID = T8.tblTimeSheetResult_ResultID
                INNER JOIN (
                SELECT 
                    Key(T.tblTimeSheetResult).ID AS tblTimeSheetResult_ResultID, 
                    Key(T.Provider).ID AS tblTimeSheetResult_ProviderID, 
                    True AS _from3
                FROM CAREEntities.FK_tblTimeSheetResult_tblProvider AS T) AS T9
                ON T1.tblTimeSheetResult_ResultID = T9.tblTimeSheetResult_ResultID) AS T10
            LEFT OUTER JOIN (
            SELECT 
                Key(T.tblTimeSheetResult).ID AS tblTimeSheetResult_ResultID, 
                Key(T.Schedule).ID AS tblTimeSheetResult_ScheduleID, 
                True AS _from4
            FROM CAREEntities.FK_tblTimeSheetResult_tblSchedule AS T) AS T11
            ON T10.tblTimeSheetResult_ResultID = T11.tblTimeSheetResult_ResultID
            LEFT OUTER JOIN (
            SELECT 
                Key(T.ProviderPaymentEntry).ID AS tblTimeSheetResult_ResultID, 
                Key(T.tblScheduleDetail).ID AS tblTimeSheetResult_ScheduleDetailID, 
                True AS _from10
            FROM CAREEntities.FK_tblTimeSheetResult_tblScheduleDetail AS T) AS T12
            ON T10.tblTimeSheetResult_ResultID = T12.tblTimeSheetResult_ResultID
    ) AS T13")
        End Function

        ''' <summary>
        ''' Maps each Classrooms entity one-to-one onto a tblClassroom row. No joins are needed
        ''' because ProviderID, UpdateUserID and EntryUserID are read directly as scalar properties,
        ''' unlike the relationship-based keys in GetView25.
        ''' </summary>
        Private Shared Function GetView26() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The entity's Name property feeds the ClassName column, and every other property
            ' keeps its name under the tblClassroom_ prefix. The _from0 flag marks the row as
            ' coming from Classrooms and is not passed to the constructor. The arguments of the
            ' bracketed constructor are positional, so they must follow the property order of the
            ' store type tblClassroom. Renaming a conceptual property also means editing the
            ' matching T.Property reference in this string.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblClassroom
        [CAREData.Store.tblClassroom](T1.tblClassroom_ClassroomID, T1.tblClassroom_ProviderID, T1.tblClassroom_ClassName, T1.tblClassroom_RoomNumber, T1.tblClassroom_MaximumEnrollment, T1.tblClassroom_LicenseNumber, T1.tblClassroom_HoursFrom, T1.tblClassroom_HoursTo, T1.tblClassroom_Description, T1.tblClassroom_UpdateUserID, T1.tblClassroom_UpdateDate, T1.tblClassroom_EntryUserID, T1.tblClassroom_EntryDate, T1.tblClassroom_MentalHealthCare, T1.tblClassroom_MHCStartDate, T1.tblClassroom_MHCStopDate, T1.tblClassroom_Inactive)
    FROM (
        SELECT 
            T.ID AS tblClassroom_ClassroomID, 
            T.ProviderID AS tblClassroom_ProviderID, 
            T.Name AS tblClassroom_ClassName, 
            T.RoomNumber AS tblClassroom_RoomNumber, 
            T.MaximumEnrollment AS tblClassroom_MaximumEnrollment, 
            T.LicenseNumber AS tblClassroom_LicenseNumber, 
            T.HoursFrom AS tblClassroom_HoursFrom, 
            T.HoursTo AS tblClassroom_HoursTo, 
            T.Description AS tblClassroom_Description, 
            T.UpdateUserID AS tblClassroom_UpdateUserID, 
            T.UpdateDate AS tblClassroom_UpdateDate, 
            T.EntryUserID AS tblClassroom_EntryUserID, 
            T.EntryDate AS tblClassroom_EntryDate, 
            T.MentalHealthCare AS tblClassroom_MentalHealthCare, 
            T.MHCStartDate AS tblClassroom_MHCStartDate, 
            T.MHCStopDate AS tblClassroom_MHCStopDate, 
            T.Inactive AS tblClassroom_Inactive, 
            True AS _from0
        FROM CAREEntities.Classrooms AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps the ChildStatuses lookup set onto tlkpChildStatus rows, one row per entity, with no
        ''' filtering.
        ''' </summary>
        Private Shared Function GetView27() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Name, Code, RedFlag and Inactive become ChildStatus, ChildStatusCode,
            ' ChildStatusRedFlag and ChildStatusInactive, so the store names repeat the table's
            ' subject while the conceptual names do not. The five constructor arguments are
            ' positional and must match the store type's property order.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpChildStatus
        [CAREData.Store.tlkpChildStatus](T1.tlkpChildStatus_ChildStatusID, T1.tlkpChildStatus_ChildStatus, T1.tlkpChildStatus_ChildStatusCode, T1.tlkpChildStatus_ChildStatusRedFlag, T1.tlkpChildStatus_ChildStatusInactive)
    FROM (
        SELECT 
            T.ID AS tlkpChildStatus_ChildStatusID, 
            T.Name AS tlkpChildStatus_ChildStatus, 
            T.Code AS tlkpChildStatus_ChildStatusCode, 
            T.RedFlag AS tlkpChildStatus_ChildStatusRedFlag, 
            T.Inactive AS tlkpChildStatus_ChildStatusInactive, 
            True AS _from0
        FROM CAREEntities.ChildStatuses AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps the Eligibilities lookup set onto tlkpEligibility rows. It is the smallest view in
        ''' this class, with only an ID, a name and a code.
        ''' </summary>
        Private Shared Function GetView28() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The store column Eligibility receives the entity's Name and EligibilityCode receives
            ' Code. Unlike most lookups here, no Inactive flag is mapped, so the store type has
            ' only three arguments, in order.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpEligibility
        [CAREData.Store.tlkpEligibility](T1.tlkpEligibility_EligibilityID, T1.tlkpEligibility_Eligibility, T1.tlkpEligibility_EligibilityCode)
    FROM (
        SELECT 
            T.ID AS tlkpEligibility_EligibilityID, 
            T.Name AS tlkpEligibility_Eligibility, 
            T.Code AS tlkpEligibility_EligibilityCode, 
            True AS _from0
        FROM CAREEntities.Eligibilities AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps the NeedStatuses lookup set onto tlkpNeedStatus rows, one for one.
        ''' </summary>
        Private Shared Function GetView29() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Name and Code are renamed to NeedStatus and NeedStatusCode, while Inactive keeps its
            ' name without the subject prefix. That asymmetry must be preserved in the argument
            ' list, which is positional against the store type.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpNeedStatus
        [CAREData.Store.tlkpNeedStatus](T1.tlkpNeedStatus_NeedStatusID, T1.tlkpNeedStatus_NeedStatus, T1.tlkpNeedStatus_NeedStatusCode, T1.tlkpNeedStatus_Inactive)
    FROM (
        SELECT 
            T.ID AS tlkpNeedStatus_NeedStatusID, 
            T.Name AS tlkpNeedStatus_NeedStatus, 
            T.Code AS tlkpNeedStatus_NeedStatusCode, 
            T.Inactive AS tlkpNeedStatus_Inactive, 
            True AS _from0
        FROM CAREEntities.NeedStatuses AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps the ProviderTypes lookup set onto tlkpProviderType rows.
        ''' </summary>
        Private Shared Function GetView30() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The conceptual property Exempt lands in the store column ProviderTypeExempt, and
            ' Name and Code become ProviderType and ProviderTypeCode. Adding or removing a
            ' property on either side requires adding or removing the matching argument at the
            ' same position in the constructor call.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpProviderType
        [CAREData.Store.tlkpProviderType](T1.tlkpProviderType_ProviderTypeID, T1.tlkpProviderType_ProviderType, T1.tlkpProviderType_ProviderTypeCode, T1.tlkpProviderType_ProviderTypeExempt)
    FROM (
        SELECT 
            T.ID AS tlkpProviderType_ProviderTypeID, 
            T.Name AS tlkpProviderType_ProviderType, 
            T.Code AS tlkpProviderType_ProviderTypeCode, 
            T.Exempt AS tlkpProviderType_ProviderTypeExempt, 
            True AS _from0
        FROM CAREEntities.ProviderTypes AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps the SchoolTracks set onto tlkpSchoolTrack rows, carrying the school and template
        ''' references as plain scalar IDs.
        ''' </summary>
        Private Shared Function GetView31() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The entity's SchoolTrackTemplateID feeds the store column TemplateSchoolTrackID,
            ' with the words in a different order, and Name becomes SchoolTrack. Because the
            ' mapping is by position in the constructor, swapping two ID arguments of the same
            ' type would go undetected and put each value in the wrong column.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpSchoolTrack
        [CAREData.Store.tlkpSchoolTrack](T1.tlkpSchoolTrack_SchoolTrackID, T1.tlkpSchoolTrack_TemplateSchoolTrackID, T1.tlkpSchoolTrack_SchoolTrack, T1.tlkpSchoolTrack_SchoolID, T1.tlkpSchoolTrack_Inactive)
    FROM (
        SELECT 
            T.ID AS tlkpSchoolTrack_SchoolTrackID, 
            T.SchoolTrackTemplateID AS tlkpSchoolTrack_TemplateSchoolTrackID, 
            T.Name AS tlkpSchoolTrack_SchoolTrack, 
            T.SchoolID AS tlkpSchoolTrack_SchoolID, 
            T.Inactive AS tlkpSchoolTrack_Inactive, 
            True AS _from0
        FROM CAREEntities.SchoolTracks AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps the FamilyStatuses set onto the store table tlkpStatus. The conceptual set name and
        ''' the table name differ, so a search for one will not find the other.
        ''' </summary>
        Private Shared Function GetView32() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Name, Code and Inactive become Status, StatusCode and StatusInactive, and RedFlag
            ' keeps its name. This parallels GetView27 but reads from family statuses rather than
            ' child statuses.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpStatus
        [CAREData.Store.tlkpStatus](T1.tlkpStatus_StatusID, T1.tlkpStatus_Status, T1.tlkpStatus_StatusCode, T1.tlkpStatus_RedFlag, T1.tlkpStatus_StatusInactive)
    FROM (
        SELECT 
            T.ID AS tlkpStatus_StatusID, 
            T.Name AS tlkpStatus_Status, 
            T.Code AS tlkpStatus_StatusCode, 
            T.RedFlag AS tlkpStatus_RedFlag, 
            T.Inactive AS tlkpStatus_StatusInactive, 
            True AS _from0
        FROM CAREEntities.FamilyStatuses AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps ChildStatusEntries, the dated status history of a child, onto tlnkChildStatus rows.
        ''' ChildID and StatusID are read as scalar keys rather than through association sets.
        ''' </summary>
        Private Shared Function GetView33() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The entity's ID becomes the store key ChildStatusID. That name also appears as
            ' tlkpChildStatus_ChildStatusID in GetView27, but there it is the lookup key, so the
            ' two must not be confused when editing. The start and stop dates, the memo and the
            ' audit columns pass through unchanged, in the store type's property order.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkChildStatus
        [CAREData.Store.tlnkChildStatus](T1.tlnkChildStatus_ChildStatusID, T1.tlnkChildStatus_ChildID, T1.tlnkChildStatus_StatusID, T1.tlnkChildStatus_StatusStartDate, T1.tlnkChildStatus_StatusStopDate, T1.tlnkChildStatus_StatusMemo, T1.tlnkChildStatus_UpdateUserID, T1.tlnkChildStatus_UpdateDate, T1.tlnkChildStatus_EntryUserID, T1.tlnkChildStatus_EntryDate)
    FROM (
        SELECT 
            T.ID AS tlnkChildStatus_ChildStatusID, 
            T.ChildID AS tlnkChildStatus_ChildID, 
            T.StatusID AS tlnkChildStatus_StatusID, 
            T.StatusStartDate AS tlnkChildStatus_StatusStartDate, 
            T.StatusStopDate AS tlnkChildStatus_StatusStopDate, 
            T.StatusMemo AS tlnkChildStatus_StatusMemo, 
            T.UpdateUserID AS tlnkChildStatus_UpdateUserID, 
            T.UpdateDate AS tlnkChildStatus_UpdateDate, 
            T.EntryUserID AS tlnkChildStatus_EntryUserID, 
            T.EntryDate AS tlnkChildStatus_EntryDate, 
            True AS _from0
        FROM CAREEntities.ChildStatusEntries AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps FamilyNeedStatuses onto tlnkFamilyNeedStatus rows. Each row ties a family, and
        ''' optionally one of its members, to a need status over a date range.
        ''' </summary>
        Private Shared Function GetView34() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The conceptual StatusStartDate and StatusStopDate are written to the store columns
            ' StartDate and StopDate, dropping the Status prefix that the similar views in
            ' GetView33 and GetView35 keep. FamilyMemberID sits between NeedStatusID and StartDate
            ' in the argument list because the constructor is positional.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNeedStatus
        [CAREData.Store.tlnkFamilyNeedStatus](T1.tlnkFamilyNeedStatus_FamilyNeedStatusID, T1.tlnkFamilyNeedStatus_FamilyID, T1.tlnkFamilyNeedStatus_NeedStatusID, T1.tlnkFamilyNeedStatus_FamilyMemberID, T1.tlnkFamilyNeedStatus_StartDate, T1.tlnkFamilyNeedStatus_StopDate, T1.tlnkFamilyNeedStatus_UpdateUserID, T1.tlnkFamilyNeedStatus_UpdateDate, T1.tlnkFamilyNeedStatus_EntryUserID, T1.tlnkFamilyNeedStatus_EntryDate)
    FROM (
        SELECT 
            T.ID AS tlnkFamilyNeedStatus_FamilyNeedStatusID, 
            T.FamilyID AS tlnkFamilyNeedStatus_FamilyID, 
            T.NeedStatusID AS tlnkFamilyNeedStatus_NeedStatusID, 
            T.FamilyMemberID AS tlnkFamilyNeedStatus_FamilyMemberID, 
            T.StatusStartDate AS tlnkFamilyNeedStatus_StartDate, 
            T.StatusStopDate AS tlnkFamilyNeedStatus_StopDate, 
            T.UpdateUserID AS tlnkFamilyNeedStatus_UpdateUserID, 
            T.UpdateDate AS tlnkFamilyNeedStatus_UpdateDate, 
            T.EntryUserID AS tlnkFamilyNeedStatus_EntryUserID, 
            T.EntryDate AS tlnkFamilyNeedStatus_EntryDate, 
            True AS _from0
        FROM CAREEntities.FamilyNeedStatuses AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps FamilyStatusEntries, the dated status history of a family, onto tlnkFamilyStatus
        ''' rows, mirroring the child-status history view in GetView33.
        ''' </summary>
        Private Shared Function GetView35() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Here the ID becomes FamilyStatusID, while StatusID refers to the tlkpStatus lookup
            ' built in GetView32. The date, memo and audit columns keep their conceptual names
            ' under the table prefix.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyStatus
        [CAREData.Store.tlnkFamilyStatus](T1.tlnkFamilyStatus_FamilyStatusID, T1.tlnkFamilyStatus_FamilyID, T1.tlnkFamilyStatus_StatusID, T1.tlnkFamilyStatus_StatusStartDate, T1.tlnkFamilyStatus_StatusStopDate, T1.tlnkFamilyStatus_StatusMemo, T1.tlnkFamilyStatus_UpdateUserID, T1.tlnkFamilyStatus_UpdateDate, T1.tlnkFamilyStatus_EntryUserID, T1.tlnkFamilyStatus_EntryDate)
    FROM (
        SELECT 
            T.ID AS tlnkFamilyStatus_FamilyStatusID, 
            T.FamilyID AS tlnkFamilyStatus_FamilyID, 
            T.StatusID AS tlnkFamilyStatus_StatusID, 
            T.StatusStartDate AS tlnkFamilyStatus_StatusStartDate, 
            T.StatusStopDate AS tlnkFamilyStatus_StatusStopDate, 
            T.StatusMemo AS tlnkFamilyStatus_StatusMemo, 
            T.UpdateUserID AS tlnkFamilyStatus_UpdateUserID, 
            T.UpdateDate AS tlnkFamilyStatus_UpdateDate, 
            T.EntryUserID AS tlnkFamilyStatus_EntryUserID, 
            T.EntryDate AS tlnkFamilyStatus_EntryDate, 
            True AS _from0
        FROM CAREEntities.FamilyStatusEntries AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps the Schools set onto tblSchool rows, passing address, contact and district fields
        ''' straight through.
        ''' </summary>
        Private Shared Function GetView36() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Only Name is renamed, to SchoolName. Contact and EmailAddress come after Inactive in
            ' the argument list, matching their position in the store type rather than their
            ' grouping with the address fields, so new arguments must follow that order.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblSchool
        [CAREData.Store.tblSchool](T1.tblSchool_SchoolID, T1.tblSchool_SchoolName, T1.tblSchool_Address1, T1.tblSchool_Address2, T1.tblSchool_City, T1.tblSchool_State, T1.tblSchool_ZipCode, T1.tblSchool_Phone, T1.tblSchool_Extension, T1.tblSchool_SchoolDistrictID, T1.tblSchool_Inactive, T1.tblSchool_Contact, T1.tblSchool_EmailAddress)
    FROM (
        SELECT 
            T.ID AS tblSchool_SchoolID, 
            T.Name AS tblSchool_SchoolName, 
            T.Address1 AS tblSchool_Address1, 
            T.Address2 AS tblSchool_Address2, 
            T.City AS tblSchool_City, 
            T.State AS tblSchool_State, 
            T.ZipCode AS tblSchool_ZipCode, 
            T.Phone AS tblSchool_Phone, 
            T.Extension AS tblSchool_Extension, 
            T.SchoolDistrictID AS tblSchool_SchoolDistrictID, 
            T.Inactive AS tblSchool_Inactive, 
            T.Contact AS tblSchool_Contact, 
            T.EmailAddress AS tblSchool_EmailAddress, 
            True AS _from0
        FROM CAREEntities.Schools AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps ChildSchools onto tlnkChildSchool rows. Each row links a child to a school, a
        ''' school track and a school-hours entry over a date range, all through scalar IDs.
        ''' </summary>
        Private Shared Function GetView37() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' SchoolTrackID here refers to the key produced by GetView31. The four ID arguments
            ' that follow ChildSchoolID are all keys of similar type, so their order in the
            ' constructor must match the store type exactly, or values would be stored under the
            ' wrong key.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkChildSchool
        [CAREData.Store.tlnkChildSchool](T1.tlnkChildSchool_ChildSchoolID, T1.tlnkChildSchool_ChildID, T1.tlnkChildSchool_SchoolID, T1.tlnkChildSchool_SchoolTrackID, T1.tlnkChildSchool_SchoolHoursID, T1.tlnkChildSchool_StartDate, T1.tlnkChildSchool_StopDate, T1.tlnkChildSchool_UpdateUserID, T1.tlnkChildSchool_UpdateDate, T1.tlnkChildSchool_EntryUserID, T1.tlnkChildSchool_EntryDate)
    FROM (
        SELECT 
            T.ID AS tlnkChildSchool_ChildSchoolID, 
            T.ChildID AS tlnkChildSchool_ChildID, 
            T.SchoolID AS tlnkChildSchool_SchoolID, 
            T.SchoolTrackID AS tlnkChildSchool_SchoolTrackID, 
            T.SchoolHoursID AS tlnkChildSchool_SchoolHoursID, 
            T.StartDate AS tlnkChildSchool_StartDate, 
            T.StopDate AS tlnkChildSchool_StopDate, 
            T.UpdateUserID AS tlnkChildSchool_UpdateUserID, 
            T.UpdateDate AS tlnkChildSchool_UpdateDate, 
            T.EntryUserID AS tlnkChildSchool_EntryUserID, 
            T.EntryDate AS tlnkChildSchool_EntryDate, 
            True AS _from0
        FROM CAREEntities.ChildSchools AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps FamilyContacts onto tlnkFamilyCommunication rows. This is the view with the most
        ''' renames among the single-set views in this class.
        ''' </summary>
        Private Shared Function GetView38() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' ContactTypeID becomes CommTypeID, which refers to the key built in GetView39. Detail
            ' is stored in the column PhoneNumber, so any contact detail held in that property
            ' lands in PhoneNumber whatever its kind. AddSMS and PhoneCarrierID are the last two
            ' constructor arguments, after the audit columns.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyCommunication
        [CAREData.Store.tlnkFamilyCommunication](T1.tlnkFamilyCommunication_FamilyCommunicationID, T1.tlnkFamilyCommunication_FamilyID, T1.tlnkFamilyCommunication_CommTypeID, T1.tlnkFamilyCommunication_ParentTypeID, T1.tlnkFamilyCommunication_PhoneNumber, T1.tlnkFamilyCommunication_Extension, T1.tlnkFamilyCommunication_UpdateUserID, T1.tlnkFamilyCommunication_UpdateDate, T1.tlnkFamilyCommunication_EntryUserID, T1.tlnkFamilyCommunication_EntryDate, T1.tlnkFamilyCommunication_AddSMS, T1.tlnkFamilyCommunication_PhoneCarrierID)
    FROM (
        SELECT 
            T.ID AS tlnkFamilyCommunication_FamilyCommunicationID, 
            T.FamilyID AS tlnkFamilyCommunication_FamilyID, 
            T.ContactTypeID AS tlnkFamilyCommunication_CommTypeID, 
            T.ParentTypeID AS tlnkFamilyCommunication_ParentTypeID, 
            T.Detail AS tlnkFamilyCommunication_PhoneNumber, 
            T.Extension AS tlnkFamilyCommunication_Extension, 
            T.UpdateUserID AS tlnkFamilyCommunication_UpdateUserID, 
            T.UpdateDate AS tlnkFamilyCommunication_UpdateDate, 
            T.EntryUserID AS tlnkFamilyCommunication_EntryUserID, 
            T.EntryDate AS tlnkFamilyCommunication_EntryDate, 
            T.AddSMS AS tlnkFamilyCommunication_AddSMS, 
            T.PhoneCarrierID AS tlnkFamilyCommunication_PhoneCarrierID, 
            True AS _from0
        FROM CAREEntities.FamilyContacts AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps the ContactTypes lookup set onto tlkpCommunicationType rows. The set and table
        ''' names differ, just as the contact and communication names differ in GetView38.
        ''' </summary>
        Private Shared Function GetView39() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Name and Code become CommType and CommTypeCode, and the ID becomes CommTypeID. No
            ' Inactive flag is mapped, so the constructor takes exactly three arguments in store
            ' order.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpCommunicationType
        [CAREData.Store.tlkpCommunicationType](T1.tlkpCommunicationType_CommTypeID, T1.tlkpCommunicationType_CommType, T1.tlkpCommunicationType_CommTypeCode)
    FROM (
        SELECT 
            T.ID AS tlkpCommunicationType_CommTypeID, 
            T.Name AS tlkpCommunicationType_CommType, 
            T.Code AS tlkpCommunicationType_CommTypeCode, 
            True AS _from0
        FROM CAREEntities.ContactTypes AS T
    ) AS T1")
        End Function

    End Class
End Namespace
