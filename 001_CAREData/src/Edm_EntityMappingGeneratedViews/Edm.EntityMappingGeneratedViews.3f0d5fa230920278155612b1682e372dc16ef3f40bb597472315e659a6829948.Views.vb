' Supplies Entity Framework with fixed Entity SQL mapping views for the import staging tables and
' two family NOA link tables, so the mapping between the conceptual model and the store need not
' be worked out when the context loads. The views come in pairs, one pair per entity set. The
' first view of each pair builds a store row type (CAREData.Store...) from a conceptual set in
' CAREEntities and describes how changes are written. The second builds the conceptual entity
' (CAREData...) from the store set in CAREDataStoreContainer and describes how rows are read. Each
' shared, stateless function wraps one query string in a new DbMappingView; the query selects
' every column of one source set under aliases in a derived table T1, then passes those aliases in
' order to a type constructor, so any change to a mapped property's name, type or order must be
' made in both views of its pair.
Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews

    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache

        ''' <summary>
        ''' Update view for the provider log: each ImportProviderLog in
        ''' CAREEntities.ImportProviderLogs becomes one CAREData.Store.timpProviderLog. A log with
        ''' ID 12 and ProviderID 4 is written as a row with ID 12 and ProviderID 4. The four
        ''' properties are copied one to one with no filter or join, so every entity maps to exactly
        ''' one row.
        ''' </summary>
        Private Shared Function GetView641() As DbMappingView
            ' Type constructor arguments in Entity SQL are positional, so their order must follow
            ' the property order of CAREData.Store.timpProviderLog (ID, ProviderID, LogDate,
            ' LogNotes). Swapping two arguments of compatible types would put values into the
            ' wrong column instead of raising an error.
            Return New DbMappingView("
    SELECT VALUE -- Constructing timpProviderLog
        [CAREData.Store.timpProviderLog](T1.timpProviderLog_ID, T1.timpProviderLog_ProviderID, T1.timpProviderLog_LogDate, T1.timpProviderLog_LogNotes)
    FROM (
        SELECT 
            T.ID AS timpProviderLog_ID, 
            T.ProviderID AS timpProviderLog_ProviderID, 
            T.LogDate AS timpProviderLog_LogDate, 
            T.LogNotes AS timpProviderLog_LogNotes, 
            True AS _from0
        FROM CAREEntities.ImportProviderLogs AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view that reverses GetView641: it reads CAREDataStoreContainer.timpProviderLog and
        ''' builds CAREData.ImportProviderLog. Loading ImportProviderLogs therefore returns one
        ''' entity per stored row, with the same four values in the same order.
        ''' </summary>
        Private Shared Function GetView642() As DbMappingView
            ' The inner aliases here carry the ImportProviderLog_ prefix, while GetView641 uses
            ' timpProviderLog_. The prefix only has to agree between the inner SELECT and the
            ' outer T1 references within this one string.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ImportProviderLogs
        [CAREData.ImportProviderLog](T1.ImportProviderLog_ID, T1.ImportProviderLog_ProviderID, T1.ImportProviderLog_LogDate, T1.ImportProviderLog_LogNotes)
    FROM (
        SELECT 
            T.ID AS ImportProviderLog_ID, 
            T.ProviderID AS ImportProviderLog_ProviderID, 
            T.LogDate AS ImportProviderLog_LogDate, 
            T.LogNotes AS ImportProviderLog_LogNotes, 
            True AS _from0
        FROM CAREDataStoreContainer.timpProviderLog AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for non-operational days, copying six properties from
        ''' CAREEntities.ImportProviderNonOperationalDays into
        ''' CAREData.Store.timpProviderNonOperationalDays. The store type name is plural, while the
        ''' conceptual type built in GetView644 is singular (ImportProviderNonOperationalDay), so a
        ''' rename must use the exact spelling on each side.
        ''' </summary>
        Private Shared Function GetView643() As DbMappingView
            ' A record with ProviderID 9 and RoomNumber B2 passes through the aliases ending in
            ' _ProviderID and _RoomNumber into the second and fourth constructor arguments.
            ' Argument position, not alias name, decides which store property receives each value.
            Return New DbMappingView("
    SELECT VALUE -- Constructing timpProviderNonOperationalDays
        [CAREData.Store.timpProviderNonOperationalDays](T1.timpProviderNonOperationalDays_ID, T1.timpProviderNonOperationalDays_ProviderID, T1.timpProviderNonOperationalDays_ClassName, T1.timpProviderNonOperationalDays_RoomNumber, T1.timpProviderNonOperationalDays_NonOperationalDate, T1.timpProviderNonOperationalDays_NonOperationalPay)
    FROM (
        SELECT 
            T.ID AS timpProviderNonOperationalDays_ID, 
            T.ProviderID AS timpProviderNonOperationalDays_ProviderID, 
            T.ClassName AS timpProviderNonOperationalDays_ClassName, 
            T.RoomNumber AS timpProviderNonOperationalDays_RoomNumber, 
            T.NonOperationalDate AS timpProviderNonOperationalDays_NonOperationalDate, 
            T.NonOperationalPay AS timpProviderNonOperationalDays_NonOperationalPay, 
            True AS _from0
        FROM CAREEntities.ImportProviderNonOperationalDays AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view paired with GetView643: every row of
        ''' CAREDataStoreContainer.timpProviderNonOperationalDays becomes one
        ''' CAREData.ImportProviderNonOperationalDay. The six values keep the same order as in the
        ''' update view.
        ''' </summary>
        Private Shared Function GetView644() As DbMappingView
            ' This view reads from CAREDataStoreContainer, the store-side container, whereas the
            ' update views read from CAREEntities. Putting the wrong container name in a view
            ' would aim it at the wrong side of the mapping.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ImportProviderNonOperationalDays
        [CAREData.ImportProviderNonOperationalDay](T1.ImportProviderNonOperationalDay_ID, T1.ImportProviderNonOperationalDay_ProviderID, T1.ImportProviderNonOperationalDay_ClassName, T1.ImportProviderNonOperationalDay_RoomNumber, T1.ImportProviderNonOperationalDay_NonOperationalDate, T1.ImportProviderNonOperationalDay_NonOperationalPay)
    FROM (
        SELECT 
            T.ID AS ImportProviderNonOperationalDay_ID, 
            T.ProviderID AS ImportProviderNonOperationalDay_ProviderID, 
            T.ClassName AS ImportProviderNonOperationalDay_ClassName, 
            T.RoomNumber AS ImportProviderNonOperationalDay_RoomNumber, 
            T.NonOperationalDate AS ImportProviderNonOperationalDay_NonOperationalDate, 
            T.NonOperationalPay AS ImportProviderNonOperationalDay_NonOperationalPay, 
            True AS _from0
        FROM CAREDataStoreContainer.timpProviderNonOperationalDays AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for import schedules and the widest pair in this class: 43 properties, from
        ''' ID through FixedFee, are copied unchanged from CAREEntities.ImportSchedules into
        ''' CAREData.Store.timpSchedule.
        ''' </summary>
        Private Shared Function GetView645() As DbMappingView
            ' ID is the first constructor argument because it comes first among timpSchedule's
            ' properties. Adding a column means adding it both to the inner SELECT and at the
            ' matching position in this argument list; otherwise the argument count or order no
            ' longer fits the type. Spellings such as Classname must match the model exactly.
            Return New DbMappingView("
    SELECT VALUE -- Constructing timpSchedule
        [CAREData.Store.timpSchedule](T1.timpSchedule_ID, T1.timpSchedule_ImportID, T1.timpSchedule_ScheduleUniqueID, T1.timpSchedule_ChildUniqueID, T1.timpSchedule_ProviderID, T1.timpSchedule_StartDate, T1.timpSchedule_StopDate, T1.timpSchedule_PrimaryProvider, T1.timpSchedule_IncludeInProjection, T1.timpSchedule_IncludeInFamilyFee, T1.timpSchedule_PayFamily, T1.timpSchedule_Related, T1.timpSchedule_SiblingDiscount, T1.timpSchedule_PayActual, T1.timpSchedule_PayEnrolled, T1.timpSchedule_Premium, T1.timpSchedule_SpecialNeedsRMRMultiplier, T1.timpSchedule_Vacation, T1.timpSchedule_RateTypeID, T1.timpSchedule_FullTimeRate, T1.timpSchedule_PartTimeRate, T1.timpSchedule_Sunday, T1.timpSchedule_Monday, T1.timpSchedule_Tuesday, T1.timpSchedule_Wednesday, T1.timpSchedule_Thursday, T1.timpSchedule_Friday, T1.timpSchedule_Saturday, T1.timpSchedule_Variable, T1.timpSchedule_ProgramID, T1.timpSchedule_Department, T1.timpSchedule_StartTime, T1.timpSchedule_StopTime, T1.timpSchedule_Hours, T1.timpSchedule_WeeklyHours, T1.timpSchedule_FeeAmount, T1.timpSchedule_FeeDescription, T1.timpSchedule_FeeDate, T1.timpSchedule_Recurrence, T1.timpSchedule_PaidByParent, T1.timpSchedule_Classname, T1.timpSchedule_RoomNumber, T1.timpSchedule_FixedFee)
    FROM (
        SELECT 
            T.ID AS timpSchedule_ID, 
            T.ImportID AS timpSchedule_ImportID, 
            T.ScheduleUniqueID AS timpSchedule_ScheduleUniqueID, 
            T.ChildUniqueID AS timpSchedule_ChildUniqueID, 
            T.ProviderID AS timpSchedule_ProviderID, 
            T.StartDate AS timpSchedule_StartDate, 
            T.StopDate AS timpSchedule_StopDate, 
            T.PrimaryProvider AS timpSchedule_PrimaryProvider, 
            T.IncludeInProjection AS timpSchedule_IncludeInProjection, 
            T.IncludeInFamilyFee AS timpSchedule_IncludeInFamilyFee, 
            T.PayFamily AS timpSchedule_PayFamily, 
            T.Related AS timpSchedule_Related, 
            T.SiblingDiscount AS timpSchedule_SiblingDiscount, 
            T.PayActual AS timpSchedule_PayActual, 
            T.PayEnrolled AS timpSchedule_PayEnrolled, 
            T.Premium AS timpSchedule_Premium, 
            T.SpecialNeedsRMRMultiplier AS timpSchedule_SpecialNeedsRMRMultiplier, 
            T.Vacation AS timpSchedule_Vacation, 
            T.RateTypeID AS timpSchedule_RateTypeID, 
            T.FullTimeRate AS timpSchedule_FullTimeRate, 
            T.PartTimeRate AS timpSchedule_PartTimeRate, 
            T.Sunday AS timpSchedule_Sunday, 
            T.Monday AS timpSchedule_Monday, 
            T.Tuesday AS timpSchedule_Tuesday, 
            T.Wednesday AS timpSchedule_Wednesday, 
            T.Thursday AS timpSchedule_Thursday, 
            T.Friday AS timpSchedule_Friday, 
            T.Saturday AS timpSchedule_Saturday, 
            T.Variable AS timpSchedule_Variable, 
            T.ProgramID AS timpSchedule_ProgramID, 
            T.Department AS timpSchedule_Department, 
            T.StartTime AS timpSchedule_StartTime, 
            T.StopTime AS timpSchedule_StopTime, 
            T.Hours AS timpSchedule_Hours, 
            T.WeeklyHours AS timpSchedule_WeeklyHours, 
            T.FeeAmount AS timpSchedule_FeeAmount, 
            T.FeeDescription AS timpSchedule_FeeDescription, 
            T.FeeDate AS timpSchedule_FeeDate, 
            T.Recurrence AS timpSchedule_Recurrence, 
            T.PaidByParent AS timpSchedule_PaidByParent, 
            T.Classname AS timpSchedule_Classname, 
            T.RoomNumber AS timpSchedule_RoomNumber, 
            T.FixedFee AS timpSchedule_FixedFee, 
            True AS _from0
        FROM CAREEntities.ImportSchedules AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view paired with GetView645, building CAREData.ImportSchedule from each
        ''' timpSchedule row. ID is selected and passed last rather than first, because the
        ''' constructor follows ImportSchedule's own property order, which differs from the store
        ''' type's.
        ''' </summary>
        Private Shared Function GetView646() As DbMappingView
            ' Example: a row with ID 100 and ImportID 7 gives ImportID 7 as the first argument and
            ' ID 100 as the forty-third. Moving ID to the front of this list without reordering
            ' the entity's properties would hand the value 100 to ImportID.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ImportSchedules
        [CAREData.ImportSchedule](T1.ImportSchedule_ImportID, T1.ImportSchedule_ScheduleUniqueID, T1.ImportSchedule_ChildUniqueID, T1.ImportSchedule_ProviderID, T1.ImportSchedule_StartDate, T1.ImportSchedule_StopDate, T1.ImportSchedule_PrimaryProvider, T1.ImportSchedule_IncludeInProjection, T1.ImportSchedule_IncludeInFamilyFee, T1.ImportSchedule_PayFamily, T1.ImportSchedule_Related, T1.ImportSchedule_SiblingDiscount, T1.ImportSchedule_PayActual, T1.ImportSchedule_PayEnrolled, T1.ImportSchedule_Premium, T1.ImportSchedule_SpecialNeedsRMRMultiplier, T1.ImportSchedule_Vacation, T1.ImportSchedule_RateTypeID, T1.ImportSchedule_FullTimeRate, T1.ImportSchedule_PartTimeRate, T1.ImportSchedule_Sunday, T1.ImportSchedule_Monday, T1.ImportSchedule_Tuesday, T1.ImportSchedule_Wednesday, T1.ImportSchedule_Thursday, T1.ImportSchedule_Friday, T1.ImportSchedule_Saturday, T1.ImportSchedule_Variable, T1.ImportSchedule_ProgramID, T1.ImportSchedule_Department, T1.ImportSchedule_StartTime, T1.ImportSchedule_StopTime, T1.ImportSchedule_Hours, T1.ImportSchedule_WeeklyHours, T1.ImportSchedule_FeeAmount, T1.ImportSchedule_FeeDescription, T1.ImportSchedule_FeeDate, T1.ImportSchedule_Recurrence, T1.ImportSchedule_PaidByParent, T1.ImportSchedule_Classname, T1.ImportSchedule_RoomNumber, T1.ImportSchedule_FixedFee, T1.ImportSchedule_ID)
    FROM (
        SELECT 
            T.ImportID AS ImportSchedule_ImportID, 
            T.ScheduleUniqueID AS ImportSchedule_ScheduleUniqueID, 
            T.ChildUniqueID AS ImportSchedule_ChildUniqueID, 
            T.ProviderID AS ImportSchedule_ProviderID, 
            T.StartDate AS ImportSchedule_StartDate, 
            T.StopDate AS ImportSchedule_StopDate, 
            T.PrimaryProvider AS ImportSchedule_PrimaryProvider, 
            T.IncludeInProjection AS ImportSchedule_IncludeInProjection, 
            T.IncludeInFamilyFee AS ImportSchedule_IncludeInFamilyFee, 
            T.PayFamily AS ImportSchedule_PayFamily, 
            T.Related AS ImportSchedule_Related, 
            T.SiblingDiscount AS ImportSchedule_SiblingDiscount, 
            T.PayActual AS ImportSchedule_PayActual, 
            T.PayEnrolled AS ImportSchedule_PayEnrolled, 
            T.Premium AS ImportSchedule_Premium, 
            T.SpecialNeedsRMRMultiplier AS ImportSchedule_SpecialNeedsRMRMultiplier, 
            T.Vacation AS ImportSchedule_Vacation, 
            T.RateTypeID AS ImportSchedule_RateTypeID, 
            T.FullTimeRate AS ImportSchedule_FullTimeRate, 
            T.PartTimeRate AS ImportSchedule_PartTimeRate, 
            T.Sunday AS ImportSchedule_Sunday, 
            T.Monday AS ImportSchedule_Monday, 
            T.Tuesday AS ImportSchedule_Tuesday, 
            T.Wednesday AS ImportSchedule_Wednesday, 
            T.Thursday AS ImportSchedule_Thursday, 
            T.Friday AS ImportSchedule_Friday, 
            T.Saturday AS ImportSchedule_Saturday, 
            T.Variable AS ImportSchedule_Variable, 
            T.ProgramID AS ImportSchedule_ProgramID, 
            T.Department AS ImportSchedule_Department, 
            T.StartTime AS ImportSchedule_StartTime, 
            T.StopTime AS ImportSchedule_StopTime, 
            T.Hours AS ImportSchedule_Hours, 
            T.WeeklyHours AS ImportSchedule_WeeklyHours, 
            T.FeeAmount AS ImportSchedule_FeeAmount, 
            T.FeeDescription AS ImportSchedule_FeeDescription, 
            T.FeeDate AS ImportSchedule_FeeDate, 
            T.Recurrence AS ImportSchedule_Recurrence, 
            T.PaidByParent AS ImportSchedule_PaidByParent, 
            T.Classname AS ImportSchedule_Classname, 
            T.RoomNumber AS ImportSchedule_RoomNumber, 
            T.FixedFee AS ImportSchedule_FixedFee, 
            T.ID AS ImportSchedule_ID, 
            True AS _from0
        FROM CAREDataStoreContainer.timpSchedule AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for schedule fixed fees: eleven properties of each
        ''' CAREEntities.ImportScheduleFixedFees entity become one
        ''' CAREData.Store.timpScheduleFixedFee row. These include AppliesTo and FeeTypeID, which
        ''' the schedule views do not carry.
        ''' </summary>
        Private Shared Function GetView647() As DbMappingView
            ' A fee row is tied to a schedule only by the ScheduleUniqueID value copied here. The
            ' view has no join, so nothing in this mapping checks that a matching timpSchedule row
            ' exists.
            Return New DbMappingView("
    SELECT VALUE -- Constructing timpScheduleFixedFee
        [CAREData.Store.timpScheduleFixedFee](T1.timpScheduleFixedFee_ID, T1.timpScheduleFixedFee_ScheduleUniqueID, T1.timpScheduleFixedFee_FeeDate, T1.timpScheduleFixedFee_FeeDescription, T1.timpScheduleFixedFee_FeeAmount, T1.timpScheduleFixedFee_AppliesTo, T1.timpScheduleFixedFee_Recurrence, T1.timpScheduleFixedFee_PaidByParent, T1.timpScheduleFixedFee_FeeTypeID, T1.timpScheduleFixedFee_ProgramID, T1.timpScheduleFixedFee_Department)
    FROM (
        SELECT 
            T.ID AS timpScheduleFixedFee_ID, 
            T.ScheduleUniqueID AS timpScheduleFixedFee_ScheduleUniqueID, 
            T.FeeDate AS timpScheduleFixedFee_FeeDate, 
            T.FeeDescription AS timpScheduleFixedFee_FeeDescription, 
            T.FeeAmount AS timpScheduleFixedFee_FeeAmount, 
            T.AppliesTo AS timpScheduleFixedFee_AppliesTo, 
            T.Recurrence AS timpScheduleFixedFee_Recurrence, 
            T.PaidByParent AS timpScheduleFixedFee_PaidByParent, 
            T.FeeTypeID AS timpScheduleFixedFee_FeeTypeID, 
            T.ProgramID AS timpScheduleFixedFee_ProgramID, 
            T.Department AS timpScheduleFixedFee_Department, 
            True AS _from0
        FROM CAREEntities.ImportScheduleFixedFees AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view paired with GetView647, rebuilding CAREData.ImportScheduleFixedFee from
        ''' CAREDataStoreContainer.timpScheduleFixedFee with the same eleven values in the same
        ''' order.
        ''' </summary>
        Private Shared Function GetView648() As DbMappingView
            ' The text after the double dash is an Entity SQL comment naming the target set (the
            ' plural ImportScheduleFixedFees) and has no effect on the query. Only the bracketed
            ' type name decides what is constructed.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ImportScheduleFixedFees
        [CAREData.ImportScheduleFixedFee](T1.ImportScheduleFixedFee_ID, T1.ImportScheduleFixedFee_ScheduleUniqueID, T1.ImportScheduleFixedFee_FeeDate, T1.ImportScheduleFixedFee_FeeDescription, T1.ImportScheduleFixedFee_FeeAmount, T1.ImportScheduleFixedFee_AppliesTo, T1.ImportScheduleFixedFee_Recurrence, T1.ImportScheduleFixedFee_PaidByParent, T1.ImportScheduleFixedFee_FeeTypeID, T1.ImportScheduleFixedFee_ProgramID, T1.ImportScheduleFixedFee_Department)
    FROM (
        SELECT 
            T.ID AS ImportScheduleFixedFee_ID, 
            T.ScheduleUniqueID AS ImportScheduleFixedFee_ScheduleUniqueID, 
            T.FeeDate AS ImportScheduleFixedFee_FeeDate, 
            T.FeeDescription AS ImportScheduleFixedFee_FeeDescription, 
            T.FeeAmount AS ImportScheduleFixedFee_FeeAmount, 
            T.AppliesTo AS ImportScheduleFixedFee_AppliesTo, 
            T.Recurrence AS ImportScheduleFixedFee_Recurrence, 
            T.PaidByParent AS ImportScheduleFixedFee_PaidByParent, 
            T.FeeTypeID AS ImportScheduleFixedFee_FeeTypeID, 
            T.ProgramID AS ImportScheduleFixedFee_ProgramID, 
            T.Department AS ImportScheduleFixedFee_Department, 
            True AS _from0
        FROM CAREDataStoreContainer.timpScheduleFixedFee AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' These aliases contain a dot, so they must stay in square brackets. Without brackets,
        ''' Entity SQL would read T1.tlnkFamilyNOA_TALREVAN_ST106_Termination.FamilyNOAID as a member
        ''' access chain rather than one column name. The dotted style and the underscore style used
        ''' in the import views both work, provided each inner alias and its outer reference match
        ''' character for character.
        ''' </summary>
        Private Shared Function GetView649() As DbMappingView
            ' Update view copying three properties from
            ' CAREEntities.FamilyNOA_TALREVAN_ST106_Termination into the store type. The store
            ' type keeps the tlnk prefix that the conceptual set lacks, and the alias prefix
            ' follows the type being built, so a row with FamilyNOAID 30 reaches the second
            ' argument as FamilyNOAID 30.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_TALREVAN_ST106_Termination
        [CAREData.Store.tlnkFamilyNOA_TALREVAN_ST106_Termination](T1.[tlnkFamilyNOA_TALREVAN_ST106_Termination.FamilyNOAST106TerminationID], T1.[tlnkFamilyNOA_TALREVAN_ST106_Termination.FamilyNOAID], T1.[tlnkFamilyNOA_TALREVAN_ST106_Termination.LastDayOfService])
    FROM (
        SELECT 
            T.FamilyNOAST106TerminationID AS [tlnkFamilyNOA_TALREVAN_ST106_Termination.FamilyNOAST106TerminationID], 
            T.FamilyNOAID AS [tlnkFamilyNOA_TALREVAN_ST106_Termination.FamilyNOAID], 
            T.LastDayOfService AS [tlnkFamilyNOA_TALREVAN_ST106_Termination.LastDayOfService], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_TALREVAN_ST106_Termination AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view paired with GetView649: every tlnkFamilyNOA_TALREVAN_ST106_Termination row
        ''' becomes a CAREData.FamilyNOA_TALREVAN_ST106_Termination entity, with
        ''' FamilyNOAST106TerminationID, FamilyNOAID and LastDayOfService passed in that order.
        ''' </summary>
        Private Shared Function GetView650() As DbMappingView
            ' The bracketed aliases here drop the tlnk prefix, unlike GetView649. If an alias were
            ' copied from the update view without also changing its outer reference, T1 would not
            ' contain the column the constructor names.
            Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_TALREVAN_ST106_Termination
        [CAREData.FamilyNOA_TALREVAN_ST106_Termination](T1.[FamilyNOA_TALREVAN_ST106_Termination.FamilyNOAST106TerminationID], T1.[FamilyNOA_TALREVAN_ST106_Termination.FamilyNOAID], T1.[FamilyNOA_TALREVAN_ST106_Termination.LastDayOfService])
    FROM (
        SELECT 
            T.FamilyNOAST106TerminationID AS [FamilyNOA_TALREVAN_ST106_Termination.FamilyNOAST106TerminationID], 
            T.FamilyNOAID AS [FamilyNOA_TALREVAN_ST106_Termination.FamilyNOAID], 
            T.LastDayOfService AS [FamilyNOA_TALREVAN_ST106_Termination.LastDayOfService], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST106_Termination AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for the default approval link, carrying seventeen properties from
        ''' CAREEntities.FamilyNOA_ZENROVEX_Default_Approval into the store type. Most approval
        ''' properties are followed by a matching Date property (CaliforniaStatePreschool then
        ''' CaliforniaStatePreschoolDate, and so on), and every value is copied as is.
        ''' </summary>
        Private Shared Function GetView651() As DbMappingView
            ' FamilyFee is the fifteenth argument here, before FirstFamilyPayment and
            ' FamilyFeeEffectiveDate, to match the store type's property order. The query view in
            ' GetView652 passes it last instead.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_ZENROVEX_Default_Approval
        [CAREData.Store.tlnkFamilyNOA_ZENROVEX_Default_Approval](T1.[tlnkFamilyNOA_ZENROVEX_Default_Approval.FamilyNOAID], T1.[tlnkFamilyNOA_ZENROVEX_Default_Approval.ApplicationDate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Approval.CaliforniaStatePreschool], T1.[tlnkFamilyNOA_ZENROVEX_Default_Approval.CaliforniaStatePreschoolDate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Approval.AlternativePayment], T1.[tlnkFamilyNOA_ZENROVEX_Default_Approval.AlternativePaymentDate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Approval.CalWORKsStage3], T1.[tlnkFamilyNOA_ZENROVEX_Default_Approval.CalWORKsStage3Date], T1.[tlnkFamilyNOA_ZENROVEX_Default_Approval.GeneralChildCare], T1.[tlnkFamilyNOA_ZENROVEX_Default_Approval.GeneralChildCareDate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Approval.CalWORKsStage2], T1.[tlnkFamilyNOA_ZENROVEX_Default_Approval.CalWORKsStage2Date], T1.[tlnkFamilyNOA_ZENROVEX_Default_Approval.Other], T1.[tlnkFamilyNOA_ZENROVEX_Default_Approval.OtherApproval], T1.[tlnkFamilyNOA_ZENROVEX_Default_Approval.FamilyFee], T1.[tlnkFamilyNOA_ZENROVEX_Default_Approval.FirstFamilyPayment], T1.[tlnkFamilyNOA_ZENROVEX_Default_Approval.FamilyFeeEffectiveDate])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_ZENROVEX_Default_Approval.FamilyNOAID], 
            T.ApplicationDate AS [tlnkFamilyNOA_ZENROVEX_Default_Approval.ApplicationDate], 
            T.CaliforniaStatePreschool AS [tlnkFamilyNOA_ZENROVEX_Default_Approval.CaliforniaStatePreschool], 
            T.CaliforniaStatePreschoolDate AS [tlnkFamilyNOA_ZENROVEX_Default_Approval.CaliforniaStatePreschoolDate], 
            T.AlternativePayment AS [tlnkFamilyNOA_ZENROVEX_Default_Approval.AlternativePayment], 
            T.AlternativePaymentDate AS [tlnkFamilyNOA_ZENROVEX_Default_Approval.AlternativePaymentDate], 
            T.CalWORKsStage3 AS [tlnkFamilyNOA_ZENROVEX_Default_Approval.CalWORKsStage3], 
            T.CalWORKsStage3Date AS [tlnkFamilyNOA_ZENROVEX_Default_Approval.CalWORKsStage3Date], 
            T.GeneralChildCare AS [tlnkFamilyNOA_ZENROVEX_Default_Approval.GeneralChildCare], 
            T.GeneralChildCareDate AS [tlnkFamilyNOA_ZENROVEX_Default_Approval.GeneralChildCareDate], 
            T.CalWORKsStage2 AS [tlnkFamilyNOA_ZENROVEX_Default_Approval.CalWORKsStage2], 
            T.CalWORKsStage2Date AS [tlnkFamilyNOA_ZENROVEX_Default_Approval.CalWORKsStage2Date], 
            T.Other AS [tlnkFamilyNOA_ZENROVEX_Default_Approval.Other], 
            T.OtherApproval AS [tlnkFamilyNOA_ZENROVEX_Default_Approval.OtherApproval], 
            T.FamilyFee AS [tlnkFamilyNOA_ZENROVEX_Default_Approval.FamilyFee], 
            T.FirstFamilyPayment AS [tlnkFamilyNOA_ZENROVEX_Default_Approval.FirstFamilyPayment], 
            T.FamilyFeeEffectiveDate AS [tlnkFamilyNOA_ZENROVEX_Default_Approval.FamilyFeeEffectiveDate], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_ZENROVEX_Default_Approval AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view paired with GetView651, building CAREData.FamilyNOA_ZENROVEX_Default_Approval
        ''' from each tlnkFamilyNOA_ZENROVEX_Default_Approval row, with all seventeen values carried
        ''' over unchanged.
        ''' </summary>
        Private Shared Function GetView652() As DbMappingView
            ' Example: a row whose FamilyFee is 25 reaches the entity through the seventeenth
            ' argument, not the fifteenth as in GetView651. This is because the conceptual type
            ' places FirstFamilyPayment and FamilyFeeEffectiveDate before FamilyFee. If either
            ' type's property order changes, the argument list in that type's view must change
            ' with it.
            Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_ZENROVEX_Default_Approval
        [CAREData.FamilyNOA_ZENROVEX_Default_Approval](T1.[FamilyNOA_ZENROVEX_Default_Approval.FamilyNOAID], T1.[FamilyNOA_ZENROVEX_Default_Approval.ApplicationDate], T1.[FamilyNOA_ZENROVEX_Default_Approval.CaliforniaStatePreschool], T1.[FamilyNOA_ZENROVEX_Default_Approval.CaliforniaStatePreschoolDate], T1.[FamilyNOA_ZENROVEX_Default_Approval.AlternativePayment], T1.[FamilyNOA_ZENROVEX_Default_Approval.AlternativePaymentDate], T1.[FamilyNOA_ZENROVEX_Default_Approval.CalWORKsStage3], T1.[FamilyNOA_ZENROVEX_Default_Approval.CalWORKsStage3Date], T1.[FamilyNOA_ZENROVEX_Default_Approval.GeneralChildCare], T1.[FamilyNOA_ZENROVEX_Default_Approval.GeneralChildCareDate], T1.[FamilyNOA_ZENROVEX_Default_Approval.CalWORKsStage2], T1.[FamilyNOA_ZENROVEX_Default_Approval.CalWORKsStage2Date], T1.[FamilyNOA_ZENROVEX_Default_Approval.Other], T1.[FamilyNOA_ZENROVEX_Default_Approval.OtherApproval], T1.[FamilyNOA_ZENROVEX_Default_Approval.FirstFamilyPayment], T1.[FamilyNOA_ZENROVEX_Default_Approval.FamilyFeeEffectiveDate], T1.[FamilyNOA_ZENROVEX_Default_Approval.FamilyFee])
    FROM (
        SELECT 
            T.FamilyNOAID AS [FamilyNOA_ZENROVEX_Default_Approval.FamilyNOAID], 
            T.ApplicationDate AS [FamilyNOA_ZENROVEX_Default_Approval.ApplicationDate], 
            T.CaliforniaStatePreschool AS [FamilyNOA_ZENROVEX_Default_Approval.CaliforniaStatePreschool], 
            T.CaliforniaStatePreschoolDate AS [FamilyNOA_ZENROVEX_Default_Approval.CaliforniaStatePreschoolDate], 
            T.AlternativePayment AS [FamilyNOA_ZENROVEX_Default_Approval.AlternativePayment], 
            T.AlternativePaymentDate AS [FamilyNOA_ZENROVEX_Default_Approval.AlternativePaymentDate], 
            T.CalWORKsStage3 AS [FamilyNOA_ZENROVEX_Default_Approval.CalWORKsStage3], 
            T.CalWORKsStage3Date AS [FamilyNOA_ZENROVEX_Default_Approval.CalWORKsStage3Date], 
            T.GeneralChildCare AS [FamilyNOA_ZENROVEX_Default_Approval.GeneralChildCare], 
            T.GeneralChildCareDate AS [FamilyNOA_ZENROVEX_Default_Approval.GeneralChildCareDate], 
            T.CalWORKsStage2 AS [FamilyNOA_ZENROVEX_Default_Approval.CalWORKsStage2], 
            T.CalWORKsStage2Date AS [FamilyNOA_ZENROVEX_Default_Approval.CalWORKsStage2Date], 
            T.Other AS [FamilyNOA_ZENROVEX_Default_Approval.Other], 
            T.OtherApproval AS [FamilyNOA_ZENROVEX_Default_Approval.OtherApproval], 
            T.FirstFamilyPayment AS [FamilyNOA_ZENROVEX_Default_Approval.FirstFamilyPayment], 
            T.FamilyFeeEffectiveDate AS [FamilyNOA_ZENROVEX_Default_Approval.FamilyFeeEffectiveDate], 
            T.FamilyFee AS [FamilyNOA_ZENROVEX_Default_Approval.FamilyFee], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_ZENROVEX_Default_Approval AS T
    ) AS T1")
        End Function
    End Class
End Namespace
