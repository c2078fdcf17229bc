' Supplies Entity Framework with Entity SQL query views that turn rows of three store tables
' (tblScheduleDetail, tblFamilyFeeResult and tblProviderPaymentQueue) into the conceptual
' ScheduleDetails, FamilyFeeEntries and ProviderPaymentQueueItems entity sets and the foreign-key
' associations around them. Each private shared function returns one DbMappingView wrapped around
' a fixed query string. The functions share no state and need no particular call order. Entity-set
' views read a table, rename its columns to entity properties and attach relationship references.
' Association views reread the same table and pair a reference to the related entity with a
' reference to the row's own entity.
Option Strict On
Option Explicit On
Option Infer Off

Namespace Edm_EntityMappingGeneratedViews
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache

        ''' <summary>
        ''' Maps each tblScheduleDetail row to one CAREData.ScheduleDetail entity, and
        ''' ScheduleDetailID becomes the key property ID. SELECT VALUE yields the constructed
        ''' entities themselves rather than rows that contain them. The four foreign-key columns
        ''' become relationship ends, not scalar properties.
        ''' </summary>
        Private Shared Function GetView309() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The arguments of the [CAREData.ScheduleDetail] constructor are positional, so they
            ' must follow that entity type's property order; adding or reordering a column in the
            ' inner SELECT without matching it there would put values into the wrong properties.
            ' The constant _from0 column is projected but never read by the outer query. Each
            ' RELATIONSHIP clause builds a reference with CREATEREF from a foreign-key column. For
            ' example, a row with ProgramID 3 gets a reference to the Programs entity keyed 3
            ' under FK_tblScheduleDetail_tblProgram, with the detail at the tblScheduleDetail end.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ScheduleDetails
        [CAREData.ScheduleDetail](T1.ScheduleDetail_ID, T1.ScheduleDetail_Variable, T1.ScheduleDetail_StartTime, T1.ScheduleDetail_StopTime, T1.ScheduleDetail_Hours, T1.ScheduleDetail_WeeklyHours, T1.ScheduleDetail_Evening, T1.ScheduleDetail_Weekend, T1.ScheduleDetail_FullTimeRate, T1.ScheduleDetail_PartTimeRate, T1.ScheduleDetail_FullTimeCoPay, T1.ScheduleDetail_PartTimeCoPay, T1.ScheduleDetail_FullFeeRate, T1.ScheduleDetail_RateBookDetailID, T1.ScheduleDetail_FullFeeRateBookDetailID, T1.ScheduleDetail_Breakfast, T1.ScheduleDetail_Lunch, T1.ScheduleDetail_Snack, T1.ScheduleDetail_Dinner, T1.ScheduleDetail_FixedFee) WITH 
        RELATIONSHIP(CREATEREF(CAREEntities.Programs, ROW(T1.[FK_tblScheduleDetail_tblProgram.tblProgram.ID]),[CAREData.Program]),[CAREData.FK_tblScheduleDetail_tblProgram],tblScheduleDetail,tblProgram) 
        RELATIONSHIP(CREATEREF(CAREEntities.Schedules, ROW(T1.[FK_tblScheduleDetail_tblSchedule.Schedule.ID]),[CAREData.Schedule]),[CAREData.FK_tblScheduleDetail_tblSchedule],tblScheduleDetail,Schedule) 
        RELATIONSHIP(CREATEREF(CAREEntities.PaymentTypes, ROW(T1.[FK_tblScheduleDetail_tlkpPaymentType.PaymentType.ID]),[CAREData.PaymentType]),[CAREData.FK_tblScheduleDetail_tlkpPaymentType],tblScheduleDetail,PaymentType) 
        RELATIONSHIP(CREATEREF(CAREEntities.RateTypes, ROW(T1.[FK_tblScheduleDetail_tlkpRateType.RateType.ID]),[CAREData.RateType]),[CAREData.FK_tblScheduleDetail_tlkpRateType],tblScheduleDetail,RateType) 
    FROM (
        SELECT 
            T.ScheduleDetailID AS ScheduleDetail_ID, 
            T.Variable AS ScheduleDetail_Variable, 
            T.StartTime AS ScheduleDetail_StartTime, 
            T.StopTime AS ScheduleDetail_StopTime, 
            T.Hours AS ScheduleDetail_Hours, 
            T.WeeklyHours AS ScheduleDetail_WeeklyHours, 
            T.Evening AS ScheduleDetail_Evening, 
            T.Weekend AS ScheduleDetail_Weekend, 
            T.FullTimeRate AS ScheduleDetail_FullTimeRate, 
            T.PartTimeRate AS ScheduleDetail_PartTimeRate, 
            T.FullTimeCoPay AS ScheduleDetail_FullTimeCoPay, 
            T.PartTimeCoPay AS ScheduleDetail_PartTimeCoPay, 
            T.FullFeeRate AS ScheduleDetail_FullFeeRate, 
            T.RateBookDetailID AS ScheduleDetail_RateBookDetailID, 
            T.FullFeeRateBookDetailID AS ScheduleDetail_FullFeeRateBookDetailID, 
            T.Breakfast AS ScheduleDetail_Breakfast, 
            T.Lunch AS ScheduleDetail_Lunch, 
            T.Snack AS ScheduleDetail_Snack, 
            T.Dinner AS ScheduleDetail_Dinner, 
            T.FixedFee AS ScheduleDetail_FixedFee, 
            True AS _from0, 
            T.ProgramID AS [FK_tblScheduleDetail_tblProgram.tblProgram.ID], 
            T.ScheduleID AS [FK_tblScheduleDetail_tblSchedule.Schedule.ID], 
            T.PaymentTypeID AS [FK_tblScheduleDetail_tlkpPaymentType.PaymentType.ID], 
            T.RateTypeID AS [FK_tblScheduleDetail_tlkpRateType.RateType.ID]
        FROM CAREDataStoreContainer.tblScheduleDetail AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the FK_tblScheduleDetail_tblProgram association set, with one instance for each
        ''' tblScheduleDetail row that has a non-null ProgramID.
        ''' </summary>
        Private Shared Function GetView310() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The nested SELECTs build the result in steps. The innermost renames ProgramID and
            ' ScheduleDetailID, the next turns the detail key into a ScheduleDetails reference,
            ' the next turns the program key into a Programs reference, and the outer one packs
            ' both into the association. Because of WHERE ProgramID IS NOT NULL, a row with
            ' ScheduleDetailID 7 and no program adds no link, while ProgramID 3 adds one link
            ' pairing Program 3 with ScheduleDetail 7. The dotted column aliases must stay
            ' bracket-quoted to be valid identifiers.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblScheduleDetail_tblProgram
        [CAREData.FK_tblScheduleDetail_tblProgram](T3.[FK_tblScheduleDetail_tblProgram.tblProgram], T3.[FK_tblScheduleDetail_tblProgram.tblScheduleDetail])
    FROM (
        SELECT -- Constructing tblProgram
            CreateRef(CAREEntities.Programs, row(T2.[FK_tblScheduleDetail_tblProgram.tblProgram.ID]), [CAREData.Program]) AS [FK_tblScheduleDetail_tblProgram.tblProgram], 
            T2.[FK_tblScheduleDetail_tblProgram.tblScheduleDetail]
        FROM (
            SELECT -- Constructing tblScheduleDetail
                T1.[FK_tblScheduleDetail_tblProgram.tblProgram.ID], 
                CreateRef(CAREEntities.ScheduleDetails, row(T1.[FK_tblScheduleDetail_tblProgram.tblScheduleDetail.ID]), [CAREData.ScheduleDetail]) AS [FK_tblScheduleDetail_tblProgram.tblScheduleDetail]
            FROM (
                SELECT 
                    T.ProgramID AS [FK_tblScheduleDetail_tblProgram.tblProgram.ID], 
                    T.ScheduleDetailID AS [FK_tblScheduleDetail_tblProgram.tblScheduleDetail.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblScheduleDetail AS T
                WHERE T.ProgramID IS NOT NULL
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function

        ''' <summary>
        ''' Builds the FK_tblScheduleDetail_tblSchedule association set, pairing a Schedules
        ''' reference taken from ScheduleID with a ScheduleDetails reference taken from
        ''' ScheduleDetailID.
        ''' </summary>
        Private Shared Function GetView311() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Has the same layered shape as the program association, but with no null filter on
            ' ScheduleID, so every tblScheduleDetail row yields one instance and the view has as
            ' many rows as the table. This view and the matching RELATIONSHIP clause in the
            ' ScheduleDetails view describe the same association from its two sides, so both must
            ' keep reading the ScheduleID column.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblScheduleDetail_tblSchedule
        [CAREData.FK_tblScheduleDetail_tblSchedule](T3.[FK_tblScheduleDetail_tblSchedule.Schedule], T3.[FK_tblScheduleDetail_tblSchedule.tblScheduleDetail])
    FROM (
        SELECT -- Constructing Schedule
            CreateRef(CAREEntities.Schedules, row(T2.[FK_tblScheduleDetail_tblSchedule.Schedule.ID]), [CAREData.Schedule]) AS [FK_tblScheduleDetail_tblSchedule.Schedule], 
            T2.[FK_tblScheduleDetail_tblSchedule.tblScheduleDetail]
        FROM (
            SELECT -- Constructing tblScheduleDetail
                T1.[FK_tblScheduleDetail_tblSchedule.Schedule.ID], 
                CreateRef(CAREEntities.ScheduleDetails, row(T1.[FK_tblScheduleDetail_tblSchedule.tblScheduleDetail.ID]), [CAREData.ScheduleDetail]) AS [FK_tblScheduleDetail_tblSchedule.tblScheduleDetail]
            FROM (
                SELECT 
                    T.ScheduleID AS [FK_tblScheduleDetail_tblSchedule.Schedule.ID], 
                    T.ScheduleDetailID AS [FK_tblScheduleDetail_tblSchedule.tblScheduleDetail.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblScheduleDetail AS T
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function

        ''' <summary>
        ''' Builds the FK_tblScheduleDetail_tlkpPaymentType association set, linking each schedule
        ''' detail to the PaymentTypes entity keyed by its PaymentTypeID.
        ''' </summary>
        Private Shared Function GetView312() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Like the schedule association, this view has no IS NOT NULL filter on PaymentTypeID,
            ' so every row of tblScheduleDetail produces one link. The ScheduleDetails view reads
            ' the same PaymentTypeID column for its matching RELATIONSHIP clause, so a rename must
            ' be made in both places.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblScheduleDetail_tlkpPaymentType
        [CAREData.FK_tblScheduleDetail_tlkpPaymentType](T3.[FK_tblScheduleDetail_tlkpPaymentType.PaymentType], T3.[FK_tblScheduleDetail_tlkpPaymentType.tblScheduleDetail])
    FROM (
        SELECT -- Constructing PaymentType
            CreateRef(CAREEntities.PaymentTypes, row(T2.[FK_tblScheduleDetail_tlkpPaymentType.PaymentType.ID]), [CAREData.PaymentType]) AS [FK_tblScheduleDetail_tlkpPaymentType.PaymentType], 
            T2.[FK_tblScheduleDetail_tlkpPaymentType.tblScheduleDetail]
        FROM (
            SELECT -- Constructing tblScheduleDetail
                T1.[FK_tblScheduleDetail_tlkpPaymentType.PaymentType.ID], 
                CreateRef(CAREEntities.ScheduleDetails, row(T1.[FK_tblScheduleDetail_tlkpPaymentType.tblScheduleDetail.ID]), [CAREData.ScheduleDetail]) AS [FK_tblScheduleDetail_tlkpPaymentType.tblScheduleDetail]
            FROM (
                SELECT 
                    T.PaymentTypeID AS [FK_tblScheduleDetail_tlkpPaymentType.PaymentType.ID], 
                    T.ScheduleDetailID AS [FK_tblScheduleDetail_tlkpPaymentType.tblScheduleDetail.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblScheduleDetail AS T
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function

        ''' <summary>
        ''' Builds the FK_tblScheduleDetail_tlkpRateType association set from the RateTypeID and
        ''' ScheduleDetailID columns of tblScheduleDetail.
        ''' </summary>
        Private Shared Function GetView313() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The WHERE RateTypeID IS NOT NULL filter treats rate types the same way programs are
            ' treated. A detail row whose RateTypeID is null still appears in ScheduleDetails but
            ' has no rate-type link here. Of the four schedule-detail associations in these
            ' functions, only this one and the program association carry such a filter.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblScheduleDetail_tlkpRateType
        [CAREData.FK_tblScheduleDetail_tlkpRateType](T3.[FK_tblScheduleDetail_tlkpRateType.RateType], T3.[FK_tblScheduleDetail_tlkpRateType.tblScheduleDetail])
    FROM (
        SELECT -- Constructing RateType
            CreateRef(CAREEntities.RateTypes, row(T2.[FK_tblScheduleDetail_tlkpRateType.RateType.ID]), [CAREData.RateType]) AS [FK_tblScheduleDetail_tlkpRateType.RateType], 
            T2.[FK_tblScheduleDetail_tlkpRateType.tblScheduleDetail]
        FROM (
            SELECT -- Constructing tblScheduleDetail
                T1.[FK_tblScheduleDetail_tlkpRateType.RateType.ID], 
                CreateRef(CAREEntities.ScheduleDetails, row(T1.[FK_tblScheduleDetail_tlkpRateType.tblScheduleDetail.ID]), [CAREData.ScheduleDetail]) AS [FK_tblScheduleDetail_tlkpRateType.tblScheduleDetail]
            FROM (
                SELECT 
                    T.RateTypeID AS [FK_tblScheduleDetail_tlkpRateType.RateType.ID], 
                    T.ScheduleDetailID AS [FK_tblScheduleDetail_tlkpRateType.tblScheduleDetail.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblScheduleDetail AS T
                WHERE T.RateTypeID IS NOT NULL
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function

        ''' <summary>
        ''' Maps each tblFamilyFeeResult row to one CAREData.FamilyFeeEntry entity, renaming
        ''' ResultID to the key property ID.
        ''' </summary>
        Private Shared Function GetView314() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Unlike the other two entity views, this one has no WITH RELATIONSHIP clause.
            ' ChildID, FamilyID, ProgramID, ProviderID, ScheduleID, ScheduleDetailID, CareTimeID,
            ' PaymentTypeID, RateTypeID and UserID pass through as plain scalar properties, so the
            ' entity carries them as values, not as references to other entity sets. The sixteen
            ' constructor arguments are positional and must keep the entity type's property order.
            ' _from0 is a constant that the outer projection ignores.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyFeeEntries
        [CAREData.FamilyFeeEntry](T1.FamilyFeeEntry_ID, T1.FamilyFeeEntry_StartDate, T1.FamilyFeeEntry_StopDate, T1.FamilyFeeEntry_Rate, T1.FamilyFeeEntry_Units, T1.FamilyFeeEntry_Total, T1.FamilyFeeEntry_ChildID, T1.FamilyFeeEntry_FamilyID, T1.FamilyFeeEntry_ProgramID, T1.FamilyFeeEntry_ProviderID, T1.FamilyFeeEntry_ScheduleID, T1.FamilyFeeEntry_ScheduleDetailID, T1.FamilyFeeEntry_CareTimeID, T1.FamilyFeeEntry_PaymentTypeID, T1.FamilyFeeEntry_RateTypeID, T1.FamilyFeeEntry_UserID)
    FROM (
        SELECT 
            T.ResultID AS FamilyFeeEntry_ID, 
            T.StartDate AS FamilyFeeEntry_StartDate, 
            T.StopDate AS FamilyFeeEntry_StopDate, 
            T.Rate AS FamilyFeeEntry_Rate, 
            T.Units AS FamilyFeeEntry_Units, 
            T.Total AS FamilyFeeEntry_Total, 
            T.ChildID AS FamilyFeeEntry_ChildID, 
            T.FamilyID AS FamilyFeeEntry_FamilyID, 
            T.ProgramID AS FamilyFeeEntry_ProgramID, 
            T.ProviderID AS FamilyFeeEntry_ProviderID, 
            T.ScheduleID AS FamilyFeeEntry_ScheduleID, 
            T.ScheduleDetailID AS FamilyFeeEntry_ScheduleDetailID, 
            T.CareTimeID AS FamilyFeeEntry_CareTimeID, 
            T.PaymentTypeID AS FamilyFeeEntry_PaymentTypeID, 
            T.RateTypeID AS FamilyFeeEntry_RateTypeID, 
            T.UserID AS FamilyFeeEntry_UserID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilyFeeResult AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps each tblProviderPaymentQueue row to one CAREData.ProviderPaymentQueueItem entity.
        ''' QueueID becomes the key property ID, and QueueSubmissionDate is renamed to
        ''' SubmissionDate.
        ''' </summary>
        Private Shared Function GetView315() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Eleven RELATIONSHIP clauses turn eleven foreign-key columns into references. Two of
            ' them point at the Users set: UserID feeds FK_tblProviderPaymentQueue_tlkpUser and
            ' LockedUserID feeds FK_tblProviderPaymentQueue_tlkpUser_Locked. Both use the end
            ' names tblProviderPaymentQueue and User, so only the association name tells them
            ' apart. The seventeen constructor arguments must stay in the entity type's declared
            ' order. ScheduleDetailID links to the ScheduleDetails set that GetView309 describes.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ProviderPaymentQueueItems
        [CAREData.ProviderPaymentQueueItem](T1.ProviderPaymentQueueItem_ID, T1.ProviderPaymentQueueItem_SubmissionDate, T1.ProviderPaymentQueueItem_ControlNumber, T1.ProviderPaymentQueueItem_StartDate, T1.ProviderPaymentQueueItem_StopDate, T1.ProviderPaymentQueueItem_Rate, T1.ProviderPaymentQueueItem_Units, T1.ProviderPaymentQueueItem_Total, T1.ProviderPaymentQueueItem_InExcessOfMonthlyRMR, T1.ProviderPaymentQueueItem_OnHold, T1.ProviderPaymentQueueItem_PayFamily, T1.ProviderPaymentQueueItem_Breakfast, T1.ProviderPaymentQueueItem_Lunch, T1.ProviderPaymentQueueItem_Snack, T1.ProviderPaymentQueueItem_Dinner, T1.ProviderPaymentQueueItem_Notes, T1.ProviderPaymentQueueItem_FamilySpecialistsNotes) WITH 
        RELATIONSHIP(CREATEREF(CAREEntities.Children, ROW(T1.[FK_tblProviderPaymentQueue_tblChild.Child.ID]),[CAREData.Child]),[CAREData.FK_tblProviderPaymentQueue_tblChild],tblProviderPaymentQueue,Child) 
        RELATIONSHIP(CREATEREF(CAREEntities.Families, ROW(T1.[FK_tblProviderPaymentQueue_tblFamily.Family.ID]),[CAREData.Family]),[CAREData.FK_tblProviderPaymentQueue_tblFamily],tblProviderPaymentQueue,Family) 
        RELATIONSHIP(CREATEREF(CAREEntities.Programs, ROW(T1.[FK_tblProviderPaymentQueue_tblProgram.Program.ID]),[CAREData.Program]),[CAREData.FK_tblProviderPaymentQueue_tblProgram],tblProviderPaymentQueue,Program) 
        RELATIONSHIP(CREATEREF(CAREEntities.Providers, ROW(T1.[FK_tblProviderPaymentQueue_tblProvider.Provider.ID]),[CAREData.Provider]),[CAREData.FK_tblProviderPaymentQueue_tblProvider],tblProviderPaymentQueue,Provider) 
        RELATIONSHIP(CREATEREF(CAREEntities.Schedules, ROW(T1.[FK_tblProviderPaymentQueue_tblSchedule.Schedule.ID]),[CAREData.Schedule]),[CAREData.FK_tblProviderPaymentQueue_tblSchedule],tblProviderPaymentQueue,Schedule) 
        RELATIONSHIP(CREATEREF(CAREEntities.ScheduleDetails, ROW(T1.[FK_tblProviderPaymentQueue_tblScheduleDetail.ScheduleDetail.ID]),[CAREData.ScheduleDetail]),[CAREData.FK_tblProviderPaymentQueue_tblScheduleDetail],tblProviderPaymentQueue,ScheduleDetail) 
        RELATIONSHIP(CREATEREF(CAREEntities.CareTimes, ROW(T1.[FK_tblProviderPaymentQueue_tlkpCareTime.CareTime.ID]),[CAREData.CareTime]),[CAREData.FK_tblProviderPaymentQueue_tlkpCareTime],tblProviderPaymentQueue,CareTime) 
        RELATIONSHIP(CREATEREF(CAREEntities.PaymentTypes, ROW(T1.[FK_tblProviderPaymentQueue_tlkpPaymentType.PaymentType.ID]),[CAREData.PaymentType]),[CAREData.FK_tblProviderPaymentQueue_tlkpPaymentType],tblProviderPaymentQueue,PaymentType) 
        RELATIONSHIP(CREATEREF(CAREEntities.RateTypes, ROW(T1.[FK_tblProviderPaymentQueue_tlkpRateType.RateType.ID]),[CAREData.RateType]),[CAREData.FK_tblProviderPaymentQueue_tlkpRateType],tblProviderPaymentQueue,RateType) 
        RELATIONSHIP(CREATEREF(CAREEntities.Users, ROW(T1.[FK_tblProviderPaymentQueue_tlkpUser.User.ID]),[CAREData.User]),[CAREData.FK_tblProviderPaymentQueue_tlkpUser],tblProviderPaymentQueue,User) 
        RELATIONSHIP(CREATEREF(CAREEntities.Users, ROW(T1.[FK_tblProviderPaymentQueue_tlkpUser_Locked.User.ID]),[CAREData.User]),[CAREData.FK_tblProviderPaymentQueue_tlkpUser_Locked],tblProviderPaymentQueue,User) 
    FROM (
        SELECT 
            T.QueueID AS ProviderPaymentQueueItem_ID, 
            T.QueueSubmissionDate AS ProviderPaymentQueueItem_SubmissionDate, 
            T.ControlNumber AS ProviderPaymentQueueItem_ControlNumber, 
            T.StartDate AS ProviderPaymentQueueItem_StartDate, 
            T.StopDate AS ProviderPaymentQueueItem_StopDate, 
            T.Rate AS ProviderPaymentQueueItem_Rate, 
            T.Units AS ProviderPaymentQueueItem_Units, 
            T.Total AS ProviderPaymentQueueItem_Total, 
            T.InExcessOfMonthlyRMR AS ProviderPaymentQueueItem_InExcessOfMonthlyRMR, 
            T.OnHold AS ProviderPaymentQueueItem_OnHold, 
            T.PayFamily AS ProviderPaymentQueueItem_PayFamily, 
            T.Breakfast AS ProviderPaymentQueueItem_Breakfast, 
            T.Lunch AS ProviderPaymentQueueItem_Lunch, 
            T.Snack AS ProviderPaymentQueueItem_Snack, 
            T.Dinner AS ProviderPaymentQueueItem_Dinner, 
            T.Notes AS ProviderPaymentQueueItem_Notes, 
            T.FamilySpecialistsNotes AS ProviderPaymentQueueItem_FamilySpecialistsNotes, 
            True AS _from0, 
            T.ChildID AS [FK_tblProviderPaymentQueue_tblChild.Child.ID], 
            T.FamilyID AS [FK_tblProviderPaymentQueue_tblFamily.Family.ID], 
            T.ProgramID AS [FK_tblProviderPaymentQueue_tblProgram.Program.ID], 
            T.ProviderID AS [FK_tblProviderPaymentQueue_tblProvider.Provider.ID], 
            T.ScheduleID AS [FK_tblProviderPaymentQueue_tblSchedule.Schedule.ID], 
            T.ScheduleDetailID AS [FK_tblProviderPaymentQueue_tblScheduleDetail.ScheduleDetail.ID], 
            T.CareTimeID AS [FK_tblProviderPaymentQueue_tlkpCareTime.CareTime.ID], 
            T.PaymentTypeID AS [FK_tblProviderPaymentQueue_tlkpPaymentType.PaymentType.ID], 
            T.RateTypeID AS [FK_tblProviderPaymentQueue_tlkpRateType.RateType.ID], 
            T.UserID AS [FK_tblProviderPaymentQueue_tlkpUser.User.ID], 
            T.LockedUserID AS [FK_tblProviderPaymentQueue_tlkpUser_Locked.User.ID]
        FROM CAREDataStoreContainer.tblProviderPaymentQueue AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the FK_tblProviderPaymentQueue_tblChild association set, pairing a Children
        ''' reference from ChildID with a ProviderPaymentQueueItems reference from QueueID.
        ''' </summary>
        Private Shared Function GetView316() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' There is no null filter on ChildID, so every queue row yields a link. For example, a
            ' row with QueueID 12 and ChildID 40 gives one instance whose Child end refers to
            ' Children key 40 and whose tblProviderPaymentQueue end refers to queue item 12. The
            ' inner layer renames keys, the middle one makes the queue-item reference, the next
            ' makes the child reference, and the outer one constructs the association.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblProviderPaymentQueue_tblChild
        [CAREData.FK_tblProviderPaymentQueue_tblChild](T3.[FK_tblProviderPaymentQueue_tblChild.Child], T3.[FK_tblProviderPaymentQueue_tblChild.tblProviderPaymentQueue])
    FROM (
        SELECT -- Constructing Child
            CreateRef(CAREEntities.Children, row(T2.[FK_tblProviderPaymentQueue_tblChild.Child.ID]), [CAREData.Child]) AS [FK_tblProviderPaymentQueue_tblChild.Child], 
            T2.[FK_tblProviderPaymentQueue_tblChild.tblProviderPaymentQueue]
        FROM (
            SELECT -- Constructing tblProviderPaymentQueue
                T1.[FK_tblProviderPaymentQueue_tblChild.Child.ID], 
                CreateRef(CAREEntities.ProviderPaymentQueueItems, row(T1.[FK_tblProviderPaymentQueue_tblChild.tblProviderPaymentQueue.ID]), [CAREData.ProviderPaymentQueueItem]) AS [FK_tblProviderPaymentQueue_tblChild.tblProviderPaymentQueue]
            FROM (
                SELECT 
                    T.ChildID AS [FK_tblProviderPaymentQueue_tblChild.Child.ID], 
                    T.QueueID AS [FK_tblProviderPaymentQueue_tblChild.tblProviderPaymentQueue.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblProviderPaymentQueue AS T
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function

        ''' <summary>
        ''' Builds the FK_tblProviderPaymentQueue_tblFamily association set from the FamilyID and
        ''' QueueID columns of tblProviderPaymentQueue.
        ''' </summary>
        Private Shared Function GetView317() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Like the child association, this view is unfiltered, so each queue row contributes
            ' exactly one family link. The FamilyID column read here must match the one used by
            ' the corresponding RELATIONSHIP clause in the ProviderPaymentQueueItems view.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblProviderPaymentQueue_tblFamily
        [CAREData.FK_tblProviderPaymentQueue_tblFamily](T3.[FK_tblProviderPaymentQueue_tblFamily.Family], T3.[FK_tblProviderPaymentQueue_tblFamily.tblProviderPaymentQueue])
    FROM (
        SELECT -- Constructing Family
            CreateRef(CAREEntities.Families, row(T2.[FK_tblProviderPaymentQueue_tblFamily.Family.ID]), [CAREData.Family]) AS [FK_tblProviderPaymentQueue_tblFamily.Family], 
            T2.[FK_tblProviderPaymentQueue_tblFamily.tblProviderPaymentQueue]
        FROM (
            SELECT -- Constructing tblProviderPaymentQueue
                T1.[FK_tblProviderPaymentQueue_tblFamily.Family.ID], 
                CreateRef(CAREEntities.ProviderPaymentQueueItems, row(T1.[FK_tblProviderPaymentQueue_tblFamily.tblProviderPaymentQueue.ID]), [CAREData.ProviderPaymentQueueItem]) AS [FK_tblProviderPaymentQueue_tblFamily.tblProviderPaymentQueue]
            FROM (
                SELECT 
                    T.FamilyID AS [FK_tblProviderPaymentQueue_tblFamily.Family.ID], 
                    T.QueueID AS [FK_tblProviderPaymentQueue_tblFamily.tblProviderPaymentQueue.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblProviderPaymentQueue AS T
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function

        ''' <summary>
        ''' Builds the FK_tblProviderPaymentQueue_tblProgram association set, linking each queue
        ''' item to the Programs entity keyed by its ProgramID.
        ''' </summary>
        Private Shared Function GetView318() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Contrast this with the schedule-detail program association, which skips rows with a
            ' null ProgramID. This one has no WHERE clause, so every queue row produces a program
            ' link, whatever its ProgramID holds.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblProviderPaymentQueue_tblProgram
        [CAREData.FK_tblProviderPaymentQueue_tblProgram](T3.[FK_tblProviderPaymentQueue_tblProgram.Program], T3.[FK_tblProviderPaymentQueue_tblProgram.tblProviderPaymentQueue])
    FROM (
        SELECT -- Constructing Program
            CreateRef(CAREEntities.Programs, row(T2.[FK_tblProviderPaymentQueue_tblProgram.Program.ID]), [CAREData.Program]) AS [FK_tblProviderPaymentQueue_tblProgram.Program], 
            T2.[FK_tblProviderPaymentQueue_tblProgram.tblProviderPaymentQueue]
        FROM (
            SELECT -- Constructing tblProviderPaymentQueue
                T1.[FK_tblProviderPaymentQueue_tblProgram.Program.ID], 
                CreateRef(CAREEntities.ProviderPaymentQueueItems, row(T1.[FK_tblProviderPaymentQueue_tblProgram.tblProviderPaymentQueue.ID]), [CAREData.ProviderPaymentQueueItem]) AS [FK_tblProviderPaymentQueue_tblProgram.tblProviderPaymentQueue]
            FROM (
                SELECT 
                    T.ProgramID AS [FK_tblProviderPaymentQueue_tblProgram.Program.ID], 
                    T.QueueID AS [FK_tblProviderPaymentQueue_tblProgram.tblProviderPaymentQueue.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblProviderPaymentQueue AS T
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function

        ''' <summary>
        ''' Builds the FK_tblProviderPaymentQueue_tblProvider association set from the ProviderID
        ''' and QueueID columns.
        ''' </summary>
        Private Shared Function GetView319() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' With no filter, the number of association instances equals the number of queue rows.
            ' The provider reference is created with CreateRef against the Providers set and is
            ' keyed only by ProviderID.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblProviderPaymentQueue_tblProvider
        [CAREData.FK_tblProviderPaymentQueue_tblProvider](T3.[FK_tblProviderPaymentQueue_tblProvider.Provider], T3.[FK_tblProviderPaymentQueue_tblProvider.tblProviderPaymentQueue])
    FROM (
        SELECT -- Constructing Provider
            CreateRef(CAREEntities.Providers, row(T2.[FK_tblProviderPaymentQueue_tblProvider.Provider.ID]), [CAREData.Provider]) AS [FK_tblProviderPaymentQueue_tblProvider.Provider], 
            T2.[FK_tblProviderPaymentQueue_tblProvider.tblProviderPaymentQueue]
        FROM (
            SELECT -- Constructing tblProviderPaymentQueue
                T1.[FK_tblProviderPaymentQueue_tblProvider.Provider.ID], 
                CreateRef(CAREEntities.ProviderPaymentQueueItems, row(T1.[FK_tblProviderPaymentQueue_tblProvider.tblProviderPaymentQueue.ID]), [CAREData.ProviderPaymentQueueItem]) AS [FK_tblProviderPaymentQueue_tblProvider.tblProviderPaymentQueue]
            FROM (
                SELECT 
                    T.ProviderID AS [FK_tblProviderPaymentQueue_tblProvider.Provider.ID], 
                    T.QueueID AS [FK_tblProviderPaymentQueue_tblProvider.tblProviderPaymentQueue.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblProviderPaymentQueue AS T
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function

        ''' <summary>
        ''' Builds the FK_tblProviderPaymentQueue_tblSchedule association set, linking queue items
        ''' to the Schedules entity keyed by ScheduleID.
        ''' </summary>
        Private Shared Function GetView320() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Among the five queue associations built in these functions, this is the only one
            ' with a null filter. WHERE ScheduleID IS NOT NULL drops queue rows that have no
            ' schedule. So a queue item with QueueID 12 and a null ScheduleID still exists in
            ' ProviderPaymentQueueItems but has no schedule link here.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblProviderPaymentQueue_tblSchedule
        [CAREData.FK_tblProviderPaymentQueue_tblSchedule](T3.[FK_tblProviderPaymentQueue_tblSchedule.Schedule], T3.[FK_tblProviderPaymentQueue_tblSchedule.tblProviderPaymentQueue])
    FROM (
        SELECT -- Constructing Schedule
            CreateRef(CAREEntities.Schedules, row(T2.[FK_tblProviderPaymentQueue_tblSchedule.Schedule.ID]), [CAREData.Schedule]) AS [FK_tblProviderPaymentQueue_tblSchedule.Schedule], 
            T2.[FK_tblProviderPaymentQueue_tblSchedule.tblProviderPaymentQueue]
        FROM (
            SELECT -- Constructing tblProviderPaymentQueue
                T1.[FK_tblProviderPaymentQueue_tblSchedule.Schedule.ID], 
                CreateRef(CAREEntities.ProviderPaymentQueueItems, row(T1.[FK_tblProviderPaymentQueue_tblSchedule.tblProviderPaymentQueue.ID]), [CAREData.ProviderPaymentQueueItem]) AS [FK_tblProviderPaymentQueue_tblSchedule.tblProviderPaymentQueue]
            FROM (
                SELECT 
                    T.ScheduleID AS [FK_tblProviderPaymentQueue_tblSchedule.Schedule.ID], 
                    T.QueueID AS [FK_tblProviderPaymentQueue_tblSchedule.tblProviderPaymentQueue.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblProviderPaymentQueue AS T
                WHERE T.ScheduleID IS NOT NULL
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function
    End Class
End Namespace
