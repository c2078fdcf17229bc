Imports System.Data.Entity
Imports System.Data.Entity.Core.Common
Imports System.Data.Entity.Core.Metadata.Edm
Imports System.Data.Entity.Infrastructure
Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache
        
        '<summary>
        'Gets the Code View which contributes to the extent and type mapping for the previously specified type and container name.
        '</summary>
        '<returns>The Code View to plug into the Entity Framework runtime</returns>
        Private Shared Function GetView380() As DbMappingView
            ' These views are precomputed. EF6 compares this cache's mapping hash with the model
            ' when views are first needed, and rejects the cache if they differ. Any change to the
            ' model or the store schema therefore means regenerating the whole class, not editing
            ' one view. This view reads tmpFamilySchoolScheduleDetailDay, and unlike
            ' ScheduleDetailDayTemp its entity has no source identifier.
            Return New DbMappingView("
    SELECT VALUE -- Constructing FamilySchoolScheduleDetailDaysTemp
        [CAREData.FamilySchoolScheduleDetailDayTemp](T1.FamilySchoolScheduleDetailDayTemp_ID, T1.FamilySchoolScheduleDetailDayTemp_FamilySchoolScheduleDetailID, T1.FamilySchoolScheduleDetailDayTemp_DayID)
    FROM (
        SELECT 
            T.FamilySchoolScheduleDetailDayID AS FamilySchoolScheduleDetailDayTemp_ID, 
            T.FamilySchoolScheduleDetailID AS FamilySchoolScheduleDetailDayTemp_FamilySchoolScheduleDetailID, 
            T.DayID AS FamilySchoolScheduleDetailDayTemp_DayID, 
            True AS _from0
        FROM CAREDataStoreContainer.tmpFamilySchoolScheduleDetailDay AS T
    ) AS T1")
        End Function
        
        '<summary>
        'Gets the Code View which contributes to the extent and type mapping for the previously specified type and container name.
        '</summary>
        '<returns>The Code View to plug into the Entity Framework runtime</returns>
        Private Shared Function GetView381() As DbMappingView
            ' Maps the link table tlnkScheduleDetailDay, where each row pairs one schedule detail
            ' with one day. The view applies no uniqueness, so a repeated pair in the table comes
            ' back as separate entities with distinct IDs.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ScheduleDetailDays
        [CAREData.ScheduleDetailDay](T1.ScheduleDetailDay_ID, T1.ScheduleDetailDay_ScheduleDetailID, T1.ScheduleDetailDay_DayID)
    FROM (
        SELECT 
            T.ScheduleDetailDayID AS ScheduleDetailDay_ID, 
            T.ScheduleDetailID AS ScheduleDetailDay_ScheduleDetailID, 
            T.DayID AS ScheduleDetailDay_DayID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkScheduleDetailDay AS T
    ) AS T1")
        End Function
        
        '<summary>
        'Gets the Code View which contributes to the extent and type mapping for the previously specified type and container name.
        '</summary>
        '<returns>The Code View to plug into the Entity Framework runtime</returns>
        Private Shared Function GetView382() As DbMappingView
            ' Entity SQL type constructors bind their arguments by position, so these 26 values
            ' must stay in ScheduleDetailTemp's declared property order. Swapping two columns of
            ' the same type, such as FullTimeRate and PartTimeRate or FullTimeCoPay and
            ' PartTimeCoPay, would still load without error but fill the wrong properties. The
            ' store column ScheduleDetailID becomes the key ID.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ScheduleDetailsTemp
        [CAREData.ScheduleDetailTemp](T1.ScheduleDetailTemp_ID, T1.ScheduleDetailTemp_SourceScheduleDetailID, T1.ScheduleDetailTemp_ScheduleID, T1.ScheduleDetailTemp_PaymentTypeID, T1.ScheduleDetailTemp_Variable, T1.ScheduleDetailTemp_StartTime, T1.ScheduleDetailTemp_StopTime, T1.ScheduleDetailTemp_Hours, T1.ScheduleDetailTemp_WeeklyHours, T1.ScheduleDetailTemp_Evening, T1.ScheduleDetailTemp_Weekend, T1.ScheduleDetailTemp_RateTypeID, T1.ScheduleDetailTemp_FullTimeRate, T1.ScheduleDetailTemp_PartTimeRate, T1.ScheduleDetailTemp_FullTimeCoPay, T1.ScheduleDetailTemp_PartTimeCoPay, T1.ScheduleDetailTemp_FullFeeRate, T1.ScheduleDetailTemp_RateBookDetailID, T1.ScheduleDetailTemp_FullFeeRateBookDetailID, T1.ScheduleDetailTemp_ProgramID, T1.ScheduleDetailTemp_Breakfast, T1.ScheduleDetailTemp_Lunch, T1.ScheduleDetailTemp_Snack, T1.ScheduleDetailTemp_Dinner, T1.ScheduleDetailTemp_FixedFee, T1.ScheduleDetailTemp_ImportStamp)
    FROM (
        SELECT 
            T.ScheduleDetailID AS ScheduleDetailTemp_ID, 
            T.SourceScheduleDetailID AS ScheduleDetailTemp_SourceScheduleDetailID, 
            T.ScheduleID AS ScheduleDetailTemp_ScheduleID, 
            T.PaymentTypeID AS ScheduleDetailTemp_PaymentTypeID, 
            T.Variable AS ScheduleDetailTemp_Variable, 
            T.StartTime AS ScheduleDetailTemp_StartTime, 
            T.StopTime AS ScheduleDetailTemp_StopTime, 
            T.Hours AS ScheduleDetailTemp_Hours, 
            T.WeeklyHours AS ScheduleDetailTemp_WeeklyHours, 
            T.Evening AS ScheduleDetailTemp_Evening, 
            T.Weekend AS ScheduleDetailTemp_Weekend, 
            T.RateTypeID AS ScheduleDetailTemp_RateTypeID, 
            T.FullTimeRate AS ScheduleDetailTemp_FullTimeRate, 
            T.PartTimeRate AS ScheduleDetailTemp_PartTimeRate, 
            T.FullTimeCoPay AS ScheduleDetailTemp_FullTimeCoPay, 
            T.PartTimeCoPay AS ScheduleDetailTemp_PartTimeCoPay, 
            T.FullFeeRate AS ScheduleDetailTemp_FullFeeRate, 
            T.RateBookDetailID AS ScheduleDetailTemp_RateBookDetailID, 
            T.FullFeeRateBookDetailID AS ScheduleDetailTemp_FullFeeRateBookDetailID, 
            T.ProgramID AS ScheduleDetailTemp_ProgramID, 
            T.Breakfast AS ScheduleDetailTemp_Breakfast, 
            T.Lunch AS ScheduleDetailTemp_Lunch, 
            T.Snack AS ScheduleDetailTemp_Snack, 
            T.Dinner AS ScheduleDetailTemp_Dinner, 
            T.FixedFee AS ScheduleDetailTemp_FixedFee, 
            T.ImportStamp AS ScheduleDetailTemp_ImportStamp, 
            True AS _from0
        FROM CAREDataStoreContainer.tmpScheduleDetail AS T
    ) AS T1")
        End Function
        
        '<summary>
        'Gets the Code View which contributes to the extent and type mapping for the previously specified type and container name.
        '</summary>
        '<returns>The Code View to plug into the Entity Framework runtime</returns>
        Private Shared Function GetView383() As DbMappingView
            ' This is the temporary counterpart of ScheduleDetailDays, with an extra
            ' SourceScheduleDetailDayID. The store key ScheduleDetailDayID becomes ID, the same
            ' renaming the permanent view uses.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ScheduleDetailDaysTemp
        [CAREData.ScheduleDetailDayTemp](T1.ScheduleDetailDayTemp_ID, T1.ScheduleDetailDayTemp_SourceScheduleDetailDayID, T1.ScheduleDetailDayTemp_ScheduleDetailID, T1.ScheduleDetailDayTemp_DayID)
    FROM (
        SELECT 
            T.ScheduleDetailDayID AS ScheduleDetailDayTemp_ID, 
            T.SourceScheduleDetailDayID AS ScheduleDetailDayTemp_SourceScheduleDetailDayID, 
            T.ScheduleDetailID AS ScheduleDetailDayTemp_ScheduleDetailID, 
            T.DayID AS ScheduleDetailDayTemp_DayID, 
            True AS _from0
        FROM CAREDataStoreContainer.tmpScheduleDetailDay AS T
    ) AS T1")
        End Function
        
        '<summary>
        'Gets the Code View which contributes to the extent and type mapping for the previously specified type and container name.
        '</summary>
        '<returns>The Code View to plug into the Entity Framework runtime</returns>
        Private Shared Function GetView384() As DbMappingView
            ' The NoCare prefix is dropped on the way in: NoCareStartDate becomes StartDate,
            ' NoCareStopDate becomes StopDate, and NoCareReasonMemo becomes Memo. Store column
            ' names and entity property names therefore differ for these three. The audit fields
            ' are ordered Update before Entry.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ChildNoCareReasons
        [CAREData.ChildNoCareReason](T1.ChildNoCareReason_ID, T1.ChildNoCareReason_ChildID, T1.ChildNoCareReason_NoCareReasonID, T1.ChildNoCareReason_StartDate, T1.ChildNoCareReason_StopDate, T1.ChildNoCareReason_Memo, T1.ChildNoCareReason_UpdateUserID, T1.ChildNoCareReason_UpdateDate, T1.ChildNoCareReason_EntryUserID, T1.ChildNoCareReason_EntryDate)
    FROM (
        SELECT 
            T.ChildNoCareReasonID AS ChildNoCareReason_ID, 
            T.ChildID AS ChildNoCareReason_ChildID, 
            T.NoCareReasonID AS ChildNoCareReason_NoCareReasonID, 
            T.NoCareStartDate AS ChildNoCareReason_StartDate, 
            T.NoCareStopDate AS ChildNoCareReason_StopDate, 
            T.NoCareReasonMemo AS ChildNoCareReason_Memo, 
            T.UpdateUserID AS ChildNoCareReason_UpdateUserID, 
            T.UpdateDate AS ChildNoCareReason_UpdateDate, 
            T.EntryUserID AS ChildNoCareReason_EntryUserID, 
            T.EntryDate AS ChildNoCareReason_EntryDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkChildNoCareReason AS T
    ) AS T1")
        End Function
        
        '<summary>
        'Gets the Code View which contributes to the extent and type mapping for the previously specified type and container name.
        '</summary>
        '<returns>The Code View to plug into the Entity Framework runtime</returns>
        Private Shared Function GetView385() As DbMappingView
            ' The NoCareReason column becomes Name and NoCareReasonCode becomes Code. The key
            ' NoCareReasonID becomes ID.
            Return New DbMappingView("
    SELECT VALUE -- Constructing NoCareReasons
        [CAREData.NoCareReason](T1.NoCareReason_ID, T1.NoCareReason_Name, T1.NoCareReason_Code)
    FROM (
        SELECT 
            T.NoCareReasonID AS NoCareReason_ID, 
            T.NoCareReason AS NoCareReason_Name, 
            T.NoCareReasonCode AS NoCareReason_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpNoCareReason AS T
    ) AS T1")
        End Function
        
        '<summary>
        'Gets the Code View which contributes to the extent and type mapping for the previously specified type and container name.
        '</summary>
        '<returns>The Code View to plug into the Entity Framework runtime</returns>
        Private Shared Function GetView386() As DbMappingView
            ' FamilyIDFrom and FamilyIDTo pass through unchanged. The view does not check that
            ' they differ or that the child belongs to either family.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ChildTransfers
        [CAREData.ChildTransfer](T1.ChildTransfer_ID, T1.ChildTransfer_ChildID, T1.ChildTransfer_FamilyIDFrom, T1.ChildTransfer_FamilyIDTo, T1.ChildTransfer_TransferDate, T1.ChildTransfer_UserID)
    FROM (
        SELECT 
            T.ChildTransferID AS ChildTransfer_ID, 
            T.ChildID AS ChildTransfer_ChildID, 
            T.FamilyIDFrom AS ChildTransfer_FamilyIDFrom, 
            T.FamilyIDTo AS ChildTransfer_FamilyIDTo, 
            T.TransferDate AS ChildTransfer_TransferDate, 
            T.UserID AS ChildTransfer_UserID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblChildTransfer AS T
    ) AS T1")
        End Function
        
        '<summary>
        'Gets the Code View which contributes to the extent and type mapping for the previously specified type and container name.
        '</summary>
        '<returns>The Code View to plug into the Entity Framework runtime</returns>
        Private Shared Function GetView387() As DbMappingView
            ' LOAMemo maps to Memo, and every other column keeps its store name. The audit fields
            ' here run Entry before Update, which is the reverse of ChildNoCareReason. Copying the
            ' argument list between those two views would swap entry and update values without any
            ' error.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ChildLOAs
        [CAREData.ChildLOA](T1.ChildLOA_ID, T1.ChildLOA_ChildID, T1.ChildLOA_StartDate, T1.ChildLOA_StopDate, T1.ChildLOA_Memo, T1.ChildLOA_EntryUserID, T1.ChildLOA_EntryDate, T1.ChildLOA_UpdateUserID, T1.ChildLOA_UpdateDate)
    FROM (
        SELECT 
            T.ChildLOAID AS ChildLOA_ID, 
            T.ChildID AS ChildLOA_ChildID, 
            T.StartDate AS ChildLOA_StartDate, 
            T.StopDate AS ChildLOA_StopDate, 
            T.LOAMemo AS ChildLOA_Memo, 
            T.EntryUserID AS ChildLOA_EntryUserID, 
            T.EntryDate AS ChildLOA_EntryDate, 
            T.UpdateUserID AS ChildLOA_UpdateUserID, 
            T.UpdateDate AS ChildLOA_UpdateDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkChildLOA AS T
    ) AS T1")
        End Function
        
        '<summary>
        'Gets the Code View which contributes to the extent and type mapping for the previously specified type and container name.
        '</summary>
        '<returns>The Code View to plug into the Entity Framework runtime</returns>
        Private Shared Function GetView388() As DbMappingView
            ' Code comes before Name here, while NoCareReason and PaymentMethod put Name before
            ' Code. Each view follows its own entity's property order, so the lookup lists cannot
            ' be copied between them unchanged.
            Return New DbMappingView("
    SELECT VALUE -- Constructing Immunizations
        [CAREData.Immunization](T1.Immunization_ID, T1.Immunization_Code, T1.Immunization_Name)
    FROM (
        SELECT 
            T.ImmunizationID AS Immunization_ID, 
            T.ImmunizationCode AS Immunization_Code, 
            T.Immunization AS Immunization_Name, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpImmunization AS T
    ) AS T1")
        End Function
        
        '<summary>
        'Gets the Code View which contributes to the extent and type mapping for the previously specified type and container name.
        '</summary>
        '<returns>The Code View to plug into the Entity Framework runtime</returns>
        Private Shared Function GetView389() As DbMappingView
            ' ExemptStopDate comes last, after the audit fields, rather than beside ExemptReason.
            ' Argument position follows the entity's property list, not the logical grouping of
            ' the columns.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ChildImmunizations
        [CAREData.ChildImmunization](T1.ChildImmunization_ID, T1.ChildImmunization_ChildID, T1.ChildImmunization_ImmunizationID, T1.ChildImmunization_ExemptReason, T1.ChildImmunization_ImmunizationDate, T1.ChildImmunization_Notes, T1.ChildImmunization_UpdateUserID, T1.ChildImmunization_UpdateDate, T1.ChildImmunization_EntryUserID, T1.ChildImmunization_EntryDate, T1.ChildImmunization_ExemptStopDate)
    FROM (
        SELECT 
            T.ChildImmunizationID AS ChildImmunization_ID, 
            T.ChildID AS ChildImmunization_ChildID, 
            T.ImmunizationID AS ChildImmunization_ImmunizationID, 
            T.ExemptReason AS ChildImmunization_ExemptReason, 
            T.ImmunizationDate AS ChildImmunization_ImmunizationDate, 
            T.Notes AS ChildImmunization_Notes, 
            T.UpdateUserID AS ChildImmunization_UpdateUserID, 
            T.UpdateDate AS ChildImmunization_UpdateDate, 
            T.EntryUserID AS ChildImmunization_EntryUserID, 
            T.EntryDate AS ChildImmunization_EntryDate, 
            T.ExemptStopDate AS ChildImmunization_ExemptStopDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkChildImmunization AS T
    ) AS T1")
        End Function
        
        '<summary>
        'Gets the Code View which contributes to the extent and type mapping for the previously specified type and container name.
        '</summary>
        '<returns>The Code View to plug into the Entity Framework runtime</returns>
        Private Shared Function GetView390() As DbMappingView
            ' Each row holds one child and special-need interval. StartDate and StopDate pass
            ' through as stored; the view checks neither their order nor overlap with other rows
            ' for the same child.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ChildSpecialNeeds
        [CAREData.ChildSpecialNeed](T1.ChildSpecialNeed_ID, T1.ChildSpecialNeed_ChildID, T1.ChildSpecialNeed_SpecialNeedID, T1.ChildSpecialNeed_StartDate, T1.ChildSpecialNeed_StopDate)
    FROM (
        SELECT 
            T.ChildSpecialNeedID AS ChildSpecialNeed_ID, 
            T.ChildID AS ChildSpecialNeed_ChildID, 
            T.SpecialNeedID AS ChildSpecialNeed_SpecialNeedID, 
            T.StartDate AS ChildSpecialNeed_StartDate, 
            T.StopDate AS ChildSpecialNeed_StopDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkChildSpecialNeed AS T
    ) AS T1")
        End Function
        
        '<summary>
        'Gets the Code View which contributes to the extent and type mapping for the previously specified type and container name.
        '</summary>
        '<returns>The Code View to plug into the Entity Framework runtime</returns>
        Private Shared Function GetView391() As DbMappingView
            ' SpecialNeed becomes Name and SpecialNeedCode becomes Code. NOACode, LimitByMaxAge
            ' and AdjustmentFactor keep their store names and positions.
            Return New DbMappingView("
    SELECT VALUE -- Constructing SpecialNeeds
        [CAREData.SpecialNeed](T1.SpecialNeed_ID, T1.SpecialNeed_Name, T1.SpecialNeed_Code, T1.SpecialNeed_NOACode, T1.SpecialNeed_LimitByMaxAge, T1.SpecialNeed_AdjustmentFactor)
    FROM (
        SELECT 
            T.SpecialNeedID AS SpecialNeed_ID, 
            T.SpecialNeed AS SpecialNeed_Name, 
            T.SpecialNeedCode AS SpecialNeed_Code, 
            T.NOACode AS SpecialNeed_NOACode, 
            T.LimitByMaxAge AS SpecialNeed_LimitByMaxAge, 
            T.AdjustmentFactor AS SpecialNeed_AdjustmentFactor, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpSpecialNeed AS T
    ) AS T1")
        End Function
        
        '<summary>
        'Gets the Code View which contributes to the extent and type mapping for the previously specified type and container name.
        '</summary>
        '<returns>The Code View to plug into the Entity Framework runtime</returns>
        Private Shared Function GetView392() As DbMappingView
            ' ProviderNonOperationalDayTypeID is shortened to TypeID on the entity. The store
            ' table name is plural while the type stays singular. ClassroomID is mapped alongside
            ' ProviderID, but nothing in this view ties the two together.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ProviderNonOperationalDays
        [CAREData.ProviderNonOperationalDay](T1.ProviderNonOperationalDay_ID, T1.ProviderNonOperationalDay_ProviderID, T1.ProviderNonOperationalDay_NonOperationalDate, T1.ProviderNonOperationalDay_NonOperationalPay, T1.ProviderNonOperationalDay_UpdateUserID, T1.ProviderNonOperationalDay_UpdateDate, T1.ProviderNonOperationalDay_EntryUserID, T1.ProviderNonOperationalDay_EntryDate, T1.ProviderNonOperationalDay_ClassroomID, T1.ProviderNonOperationalDay_Description, T1.ProviderNonOperationalDay_TypeID, T1.ProviderNonOperationalDay_NonOperationalDayReimbursed)
    FROM (
        SELECT 
            T.ProviderNonOperationalDayID AS ProviderNonOperationalDay_ID, 
            T.ProviderID AS ProviderNonOperationalDay_ProviderID, 
            T.NonOperationalDate AS ProviderNonOperationalDay_NonOperationalDate, 
            T.NonOperationalPay AS ProviderNonOperationalDay_NonOperationalPay, 
            T.UpdateUserID AS ProviderNonOperationalDay_UpdateUserID, 
            T.UpdateDate AS ProviderNonOperationalDay_UpdateDate, 
            T.EntryUserID AS ProviderNonOperationalDay_EntryUserID, 
            T.EntryDate AS ProviderNonOperationalDay_EntryDate, 
            T.ClassroomID AS ProviderNonOperationalDay_ClassroomID, 
            T.Description AS ProviderNonOperationalDay_Description, 
            T.ProviderNonOperationalDayTypeID AS ProviderNonOperationalDay_TypeID, 
            T.NonOperationalDayReimbursed AS ProviderNonOperationalDay_NonOperationalDayReimbursed, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkProviderNonOperationalDays AS T
    ) AS T1")
        End Function
        
        '<summary>
        'Gets the Code View which contributes to the extent and type mapping for the previously specified type and container name.
        '</summary>
        '<returns>The Code View to plug into the Entity Framework runtime</returns>
        Private Shared Function GetView393() As DbMappingView
            ' Only the key is renamed, from ChildProgramID to ID. The audit fields are ordered
            ' Update before Entry, as in ChildNoCareReason.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ChildPrograms
        [CAREData.ChildProgram](T1.ChildProgram_ID, T1.ChildProgram_ChildID, T1.ChildProgram_ProgramID, T1.ChildProgram_StartDate, T1.ChildProgram_StopDate, T1.ChildProgram_UpdateUserID, T1.ChildProgram_UpdateDate, T1.ChildProgram_EntryUserID, T1.ChildProgram_EntryDate)
    FROM (
        SELECT 
            T.ChildProgramID AS ChildProgram_ID, 
            T.ChildID AS ChildProgram_ChildID, 
            T.ProgramID AS ChildProgram_ProgramID, 
            T.StartDate AS ChildProgram_StartDate, 
            T.StopDate AS ChildProgram_StopDate, 
            T.UpdateUserID AS ChildProgram_UpdateUserID, 
            T.UpdateDate AS ChildProgram_UpdateDate, 
            T.EntryUserID AS ChildProgram_EntryUserID, 
            T.EntryDate AS ChildProgram_EntryDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkChildProgram AS T
    ) AS T1")
        End Function
        
        '<summary>
        'Gets the Code View which contributes to the extent and type mapping for the previously specified type and container name.
        '</summary>
        '<returns>The Code View to plug into the Entity Framework runtime</returns>
        Private Shared Function GetView394() As DbMappingView
            ' The store keys NOATemplateID, NOATypeID and NOACategoryID become ID, FamilyNOATypeID
            ' and FamilyNOACategoryID, so queries against the entity must use the Family-prefixed
            ' names. The flag columns keep their names and pass through in order. Inserting a
            ' column in the middle of the list shifts every later positional argument.
            Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyNOATemplates
        [CAREData.FamilyNOATemplate](T1.FamilyNOATemplate_ID, T1.FamilyNOATemplate_FamilyNOATypeID, T1.FamilyNOATemplate_FamilyNOACategoryID, T1.FamilyNOATemplate_TemplateType, T1.FamilyNOATemplate_NOAText, T1.FamilyNOATemplate_ActionJustification, T1.FamilyNOATemplate_Spanish, T1.FamilyNOATemplate_Determination, T1.FamilyNOATemplate_InitialApproval, T1.FamilyNOATemplate_Change, T1.FamilyNOATemplate_Recertification, T1.FamilyNOATemplate_Denied, T1.FamilyNOATemplate_Terminated, T1.FamilyNOATemplate_ProgramID, T1.FamilyNOATemplate_PaymentChange, T1.FamilyNOATemplate_DelinquentFee, T1.FamilyNOATemplate_Referral, T1.FamilyNOATemplate_Ineligibility, T1.FamilyNOATemplate_ReqRcpt, T1.FamilyNOATemplate_ReqChange, T1.FamilyNOATemplate_Checklist)
    FROM (
        SELECT 
            T.NOATemplateID AS FamilyNOATemplate_ID, 
            T.NOATypeID AS FamilyNOATemplate_FamilyNOATypeID, 
            T.NOACategoryID AS FamilyNOATemplate_FamilyNOACategoryID, 
            T.TemplateType AS FamilyNOATemplate_TemplateType, 
            T.NOAText AS FamilyNOATemplate_NOAText, 
            T.ActionJustification AS FamilyNOATemplate_ActionJustification, 
            T.Spanish AS FamilyNOATemplate_Spanish, 
            T.Determination AS FamilyNOATemplate_Determination, 
            T.InitialApproval AS FamilyNOATemplate_InitialApproval, 
            T.Change AS FamilyNOATemplate_Change, 
            T.Recertification AS FamilyNOATemplate_Recertification, 
            T.Denied AS FamilyNOATemplate_Denied, 
            T.Terminated AS FamilyNOATemplate_Terminated, 
            T.ProgramID AS FamilyNOATemplate_ProgramID, 
            T.PaymentChange AS FamilyNOATemplate_PaymentChange, 
            T.DelinquentFee AS FamilyNOATemplate_DelinquentFee, 
            T.Referral AS FamilyNOATemplate_Referral, 
            T.Ineligibility AS FamilyNOATemplate_Ineligibility, 
            T.ReqRcpt AS FamilyNOATemplate_ReqRcpt, 
            T.ReqChange AS FamilyNOATemplate_ReqChange, 
            T.Checklist AS FamilyNOATemplate_Checklist, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpNOATemplate AS T
    ) AS T1")
        End Function
        
        '<summary>
        'Gets the Code View which contributes to the extent and type mapping for the previously specified type and container name.
        '</summary>
        '<returns>The Code View to plug into the Entity Framework runtime</returns>
        Private Shared Function GetView395() As DbMappingView
            ' Every row of tblARLedger becomes a FamilyFeeHistoryItem with no WHERE clause, so
            ' voided rows come back as well. Any filtering on Void has to happen in the query that
            ' uses this set. LedgerID becomes ID and ReferenceNo becomes ReferenceNumber. The 28
            ' constructor arguments must follow the entity's property order, including Total
            ' before PostingTotal and Amount after Description.
            Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyFeeHistoryItems
        [CAREData.FamilyFeeHistoryItem](T1.FamilyFeeHistoryItem_ID, T1.FamilyFeeHistoryItem_LedgerDate, T1.FamilyFeeHistoryItem_BatchID, T1.FamilyFeeHistoryItem_InvoiceID, T1.FamilyFeeHistoryItem_InvoiceDate, T1.FamilyFeeHistoryItem_FamilyID, T1.FamilyFeeHistoryItem_ChildID, T1.FamilyFeeHistoryItem_ProgramID, T1.FamilyFeeHistoryItem_ScheduleID, T1.FamilyFeeHistoryItem_ProviderID, T1.FamilyFeeHistoryItem_StartDate, T1.FamilyFeeHistoryItem_StopDate, T1.FamilyFeeHistoryItem_PaymentTypeID, T1.FamilyFeeHistoryItem_RateTypeID, T1.FamilyFeeHistoryItem_CareTimeID, T1.FamilyFeeHistoryItem_Rate, T1.FamilyFeeHistoryItem_Units, T1.FamilyFeeHistoryItem_Total, T1.FamilyFeeHistoryItem_PostingTotal, T1.FamilyFeeHistoryItem_TransactionTypeID, T1.FamilyFeeHistoryItem_PaymentMethodID, T1.FamilyFeeHistoryItem_ReferenceNumber, T1.FamilyFeeHistoryItem_Description, T1.FamilyFeeHistoryItem_Amount, T1.FamilyFeeHistoryItem_UserID, T1.FamilyFeeHistoryItem_Void, T1.FamilyFeeHistoryItem_QueueSubmissionDate, T1.FamilyFeeHistoryItem_PortalPayment)
    FROM (
        SELECT 
            T.LedgerID AS FamilyFeeHistoryItem_ID, 
            T.LedgerDate AS FamilyFeeHistoryItem_LedgerDate, 
            T.BatchID AS FamilyFeeHistoryItem_BatchID, 
            T.InvoiceID AS FamilyFeeHistoryItem_InvoiceID, 
            T.InvoiceDate AS FamilyFeeHistoryItem_InvoiceDate, 
            T.FamilyID AS FamilyFeeHistoryItem_FamilyID, 
            T.ChildID AS FamilyFeeHistoryItem_ChildID, 
            T.ProgramID AS FamilyFeeHistoryItem_ProgramID, 
            T.ScheduleID AS FamilyFeeHistoryItem_ScheduleID, 
            T.ProviderID AS FamilyFeeHistoryItem_ProviderID, 
            T.StartDate AS FamilyFeeHistoryItem_StartDate, 
            T.StopDate AS FamilyFeeHistoryItem_StopDate, 
            T.PaymentTypeID AS FamilyFeeHistoryItem_PaymentTypeID, 
            T.RateTypeID AS FamilyFeeHistoryItem_RateTypeID, 
            T.CareTimeID AS FamilyFeeHistoryItem_CareTimeID, 
            T.Rate AS FamilyFeeHistoryItem_Rate, 
            T.Units AS FamilyFeeHistoryItem_Units, 
            T.Total AS FamilyFeeHistoryItem_Total, 
            T.PostingTotal AS FamilyFeeHistoryItem_PostingTotal, 
            T.TransactionTypeID AS FamilyFeeHistoryItem_TransactionTypeID, 
            T.PaymentMethodID AS FamilyFeeHistoryItem_PaymentMethodID, 
            T.ReferenceNo AS FamilyFeeHistoryItem_ReferenceNumber, 
            T.Description AS FamilyFeeHistoryItem_Description, 
            T.Amount AS FamilyFeeHistoryItem_Amount, 
            T.UserID AS FamilyFeeHistoryItem_UserID, 
            T.Void AS FamilyFeeHistoryItem_Void, 
            T.QueueSubmissionDate AS FamilyFeeHistoryItem_QueueSubmissionDate, 
            T.PortalPayment AS FamilyFeeHistoryItem_PortalPayment, 
            True AS _from0
        FROM CAREDataStoreContainer.tblARLedger AS T
    ) AS T1")
        End Function
        
        '<summary>
        'Gets the Code View which contributes to the extent and type mapping for the previously specified type and container name.
        '</summary>
        '<returns>The Code View to plug into the Entity Framework runtime</returns>
        Private Shared Function GetView396() As DbMappingView
            ' The table tblCashReceiptResult is exposed as CashReceiptEntries. CashReceiptID
            ' becomes ID, and ReferenceNo becomes ReferenceNumber, the same property name the
            ' ledger view uses. PaymentAmount and AppliedAmount are read as two independent
            ' columns; this view neither relates them nor derives one from the other.
            Return New DbMappingView("
    SELECT VALUE -- Constructing CashReceiptEntries
        [CAREData.CashReceiptEntry](T1.CashReceiptEntry_ID, T1.CashReceiptEntry_InvoiceID, T1.CashReceiptEntry_FamilyID, T1.CashReceiptEntry_ProgramID, T1.CashReceiptEntry_TransactionDate, T1.CashReceiptEntry_TransactionTypeID, T1.CashReceiptEntry_PaymentMethodID, T1.CashReceiptEntry_ReferenceNumber, T1.CashReceiptEntry_Description, T1.CashReceiptEntry_PaymentAmount, T1.CashReceiptEntry_AppliedAmount, T1.CashReceiptEntry_UserID, T1.CashReceiptEntry_ProviderID, T1.CashReceiptEntry_QueueSubmissionDate, T1.CashReceiptEntry_PortalPayment, T1.CashReceiptEntry_EntryDate)
    FROM (
        SELECT 
            T.CashReceiptID AS CashReceiptEntry_ID, 
            T.InvoiceID AS CashReceiptEntry_InvoiceID, 
            T.FamilyID AS CashReceiptEntry_FamilyID, 
            T.ProgramID AS CashReceiptEntry_ProgramID, 
            T.TransactionDate AS CashReceiptEntry_TransactionDate, 
            T.TransactionTypeID AS CashReceiptEntry_TransactionTypeID, 
            T.PaymentMethodID AS CashReceiptEntry_PaymentMethodID, 
            T.ReferenceNo AS CashReceiptEntry_ReferenceNumber, 
            T.Description AS CashReceiptEntry_Description, 
            T.PaymentAmount AS CashReceiptEntry_PaymentAmount, 
            T.AppliedAmount AS CashReceiptEntry_AppliedAmount, 
            T.UserID AS CashReceiptEntry_UserID, 
            T.ProviderID AS CashReceiptEntry_ProviderID, 
            T.QueueSubmissionDate AS CashReceiptEntry_QueueSubmissionDate, 
            T.PortalPayment AS CashReceiptEntry_PortalPayment, 
            T.EntryDate AS CashReceiptEntry_EntryDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tblCashReceiptResult AS T
    ) AS T1")
        End Function
        
        '<summary>
        'Gets the Code View which contributes to the extent and type mapping for the previously specified type and container name.
        '</summary>
        '<returns>The Code View to plug into the Entity Framework runtime</returns>
        Private Shared Function GetView397() As DbMappingView
            ' PaymentMethod becomes Name and PaymentMethodCode becomes Code. Ledger and cash
            ' receipt rows refer to this set through PaymentMethodID.
            Return New DbMappingView("
    SELECT VALUE -- Constructing PaymentMethods
        [CAREData.PaymentMethod](T1.PaymentMethod_ID, T1.PaymentMethod_Name, T1.PaymentMethod_Code)
    FROM (
        SELECT 
            T.PaymentMethodID AS PaymentMethod_ID, 
            T.PaymentMethod AS PaymentMethod_Name, 
            T.PaymentMethodCode AS PaymentMethod_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpPaymentMethod AS T
    ) AS T1")
        End Function
    End Class
End Namespace
