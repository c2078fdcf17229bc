' Supplies fixed Entity SQL mapping views for three record types to an Entity Framework
' DbMappingViewCache subclass: the Change, DelinquentFee and Denial variants of
' FamilyNOA_ZENROVEX_Default. Each shared function wraps one query string in a new DbMappingView
' and touches no shared state, so the functions can be called in any order. The views pair up. One
' builds a CAREData.Store tlnk row from a CAREEntities entity set, and the other builds the
' CAREData entity from the matching CAREDataStoreContainer table. Each view is a plain projection
' with no filter or join, so one source item yields exactly one result and member names equal
' column names.
Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache
        
        ''' <summary>
        ''' Update view for the notice-of-action change records. It describes how the
        ''' tlnkFamilyNOA_ZENROVEX_Default_Change store rows are formed from FamilyNOA_ZENROVEX_Default_Change
        ''' entities, and Entity Framework uses it when writing changes. The number in the method
        ''' name is how this view is looked up in the cache. Renumbering one view without the others
        ''' would hand back the wrong view for an entity set.
        ''' </summary>
        Private Shared Function GetView653() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The inner SELECT renames each entity property to a dotted alias, bracketed because
            ' of the dot, and the outer constructor reads those aliases back as T1 members.
            ' Renaming a property therefore takes matching edits to the source member, the alias
            ' and the T1 reference, here and in the query view. SELECT VALUE yields the
            ' constructed tlnk row itself rather than a one-column record. With PreviousRate and
            ' CurrentRate at 10 and 11, ChildScheduleAttached is 12th here but 10th in GetView654.
            ' Every member from it through CurrentFamilyIncome sits two places later in this list
            ' than there.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_ZENROVEX_Default_Change
        [CAREData.Store.tlnkFamilyNOA_ZENROVEX_Default_Change](T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.FamilyNOAID], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.ChangeEffectiveDate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.Programs], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.FamilyFeeRateChanged], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.FamilyFeeEffectiveDate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.PreviousPartTimeRate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.CurrentPartTimeRate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.PreviousFullTimeRate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.CurrentFullTimeRate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.PreviousRate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.CurrentRate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.ChildScheduleAttached], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.ScheduleEffectiveDate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.ApprovedLimitedTermServices], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.LimitedServiceStartDate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.LimitedServiceStopDate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.NeedStatusChanged], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.PreviousNeedStatusID], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.CurrentNeedStatusID], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.EligibilityChanged], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.PreviousEligibilityID], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.CurrentEligibilityID], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.FamilySizeChanged], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.PreviousFamilySize], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.CurrentFamilySize], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.FamilyIncomeChanged], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.PreviousFamilyIncome], T1.[tlnkFamilyNOA_ZENROVEX_Default_Change.CurrentFamilyIncome])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_ZENROVEX_Default_Change.FamilyNOAID], 
            T.ChangeEffectiveDate AS [tlnkFamilyNOA_ZENROVEX_Default_Change.ChangeEffectiveDate], 
            T.Programs AS [tlnkFamilyNOA_ZENROVEX_Default_Change.Programs], 
            T.FamilyFeeRateChanged AS [tlnkFamilyNOA_ZENROVEX_Default_Change.FamilyFeeRateChanged], 
            T.FamilyFeeEffectiveDate AS [tlnkFamilyNOA_ZENROVEX_Default_Change.FamilyFeeEffectiveDate], 
            T.PreviousPartTimeRate AS [tlnkFamilyNOA_ZENROVEX_Default_Change.PreviousPartTimeRate], 
            T.CurrentPartTimeRate AS [tlnkFamilyNOA_ZENROVEX_Default_Change.CurrentPartTimeRate], 
            T.PreviousFullTimeRate AS [tlnkFamilyNOA_ZENROVEX_Default_Change.PreviousFullTimeRate], 
            T.CurrentFullTimeRate AS [tlnkFamilyNOA_ZENROVEX_Default_Change.CurrentFullTimeRate], 
            T.PreviousRate AS [tlnkFamilyNOA_ZENROVEX_Default_Change.PreviousRate], 
            T.CurrentRate AS [tlnkFamilyNOA_ZENROVEX_Default_Change.CurrentRate], 
            T.ChildScheduleAttached AS [tlnkFamilyNOA_ZENROVEX_Default_Change.ChildScheduleAttached], 
            T.ScheduleEffectiveDate AS [tlnkFamilyNOA_ZENROVEX_Default_Change.ScheduleEffectiveDate], 
            T.ApprovedLimitedTermServices AS [tlnkFamilyNOA_ZENROVEX_Default_Change.ApprovedLimitedTermServices], 
            T.LimitedServiceStartDate AS [tlnkFamilyNOA_ZENROVEX_Default_Change.LimitedServiceStartDate], 
            T.LimitedServiceStopDate AS [tlnkFamilyNOA_ZENROVEX_Default_Change.LimitedServiceStopDate], 
            T.NeedStatusChanged AS [tlnkFamilyNOA_ZENROVEX_Default_Change.NeedStatusChanged], 
            T.PreviousNeedStatusID AS [tlnkFamilyNOA_ZENROVEX_Default_Change.PreviousNeedStatusID], 
            T.CurrentNeedStatusID AS [tlnkFamilyNOA_ZENROVEX_Default_Change.CurrentNeedStatusID], 
            T.EligibilityChanged AS [tlnkFamilyNOA_ZENROVEX_Default_Change.EligibilityChanged], 
            T.PreviousEligibilityID AS [tlnkFamilyNOA_ZENROVEX_Default_Change.PreviousEligibilityID], 
            T.CurrentEligibilityID AS [tlnkFamilyNOA_ZENROVEX_Default_Change.CurrentEligibilityID], 
            T.FamilySizeChanged AS [tlnkFamilyNOA_ZENROVEX_Default_Change.FamilySizeChanged], 
            T.PreviousFamilySize AS [tlnkFamilyNOA_ZENROVEX_Default_Change.PreviousFamilySize], 
            T.CurrentFamilySize AS [tlnkFamilyNOA_ZENROVEX_Default_Change.CurrentFamilySize], 
            T.FamilyIncomeChanged AS [tlnkFamilyNOA_ZENROVEX_Default_Change.FamilyIncomeChanged], 
            T.PreviousFamilyIncome AS [tlnkFamilyNOA_ZENROVEX_Default_Change.PreviousFamilyIncome], 
            T.CurrentFamilyIncome AS [tlnkFamilyNOA_ZENROVEX_Default_Change.CurrentFamilyIncome], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_ZENROVEX_Default_Change AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Here the roles swap: FROM names the CAREDataStoreContainer table, and the constructed
        ''' type is in the conceptual CAREData namespace rather than CAREData.Store. Aliases carry
        ''' the entity type's name as prefix, while GetView653 uses the tlnk prefix. An alias only
        ''' has to agree between the inner and outer query of the same view. Without a WHERE clause
        ''' every tlnk row becomes one entity. A column added to the table must appear here and in
        ''' GetView653, each at its own type's position, or the read and write directions stop
        ''' covering the same members.
        ''' </summary>
        Private Shared Function GetView654() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Reads FamilyNOA_ZENROVEX_Default_Change entities from the tlnk table when querying. The
            ' constructor arguments bind by position, not by name, so they must follow the
            ' conceptual type's own member order. That order differs from the store type's.
            ' PreviousRate and CurrentRate are the 27th and 28th of 28 arguments here, but the
            ' 10th and 11th in the store view. Copying the argument order from one view to the
            ' other would put rate values into the wrong properties, or fail where the types
            ' differ.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_ZENROVEX_Default_Change
        [CAREData.FamilyNOA_ZENROVEX_Default_Change](T1.[FamilyNOA_ZENROVEX_Default_Change.FamilyNOAID], T1.[FamilyNOA_ZENROVEX_Default_Change.ChangeEffectiveDate], T1.[FamilyNOA_ZENROVEX_Default_Change.Programs], T1.[FamilyNOA_ZENROVEX_Default_Change.FamilyFeeRateChanged], T1.[FamilyNOA_ZENROVEX_Default_Change.FamilyFeeEffectiveDate], T1.[FamilyNOA_ZENROVEX_Default_Change.PreviousPartTimeRate], T1.[FamilyNOA_ZENROVEX_Default_Change.CurrentPartTimeRate], T1.[FamilyNOA_ZENROVEX_Default_Change.PreviousFullTimeRate], T1.[FamilyNOA_ZENROVEX_Default_Change.CurrentFullTimeRate], T1.[FamilyNOA_ZENROVEX_Default_Change.ChildScheduleAttached], T1.[FamilyNOA_ZENROVEX_Default_Change.ScheduleEffectiveDate], T1.[FamilyNOA_ZENROVEX_Default_Change.ApprovedLimitedTermServices], T1.[FamilyNOA_ZENROVEX_Default_Change.LimitedServiceStartDate], T1.[FamilyNOA_ZENROVEX_Default_Change.LimitedServiceStopDate], T1.[FamilyNOA_ZENROVEX_Default_Change.NeedStatusChanged], T1.[FamilyNOA_ZENROVEX_Default_Change.PreviousNeedStatusID], T1.[FamilyNOA_ZENROVEX_Default_Change.CurrentNeedStatusID], T1.[FamilyNOA_ZENROVEX_Default_Change.EligibilityChanged], T1.[FamilyNOA_ZENROVEX_Default_Change.PreviousEligibilityID], T1.[FamilyNOA_ZENROVEX_Default_Change.CurrentEligibilityID], T1.[FamilyNOA_ZENROVEX_Default_Change.FamilySizeChanged], T1.[FamilyNOA_ZENROVEX_Default_Change.PreviousFamilySize], T1.[FamilyNOA_ZENROVEX_Default_Change.CurrentFamilySize], T1.[FamilyNOA_ZENROVEX_Default_Change.FamilyIncomeChanged], T1.[FamilyNOA_ZENROVEX_Default_Change.PreviousFamilyIncome], T1.[FamilyNOA_ZENROVEX_Default_Change.CurrentFamilyIncome], T1.[FamilyNOA_ZENROVEX_Default_Change.PreviousRate], T1.[FamilyNOA_ZENROVEX_Default_Change.CurrentRate])
    FROM (
        SELECT 
            T.FamilyNOAID AS [FamilyNOA_ZENROVEX_Default_Change.FamilyNOAID], 
            T.ChangeEffectiveDate AS [FamilyNOA_ZENROVEX_Default_Change.ChangeEffectiveDate], 
            T.Programs AS [FamilyNOA_ZENROVEX_Default_Change.Programs], 
            T.FamilyFeeRateChanged AS [FamilyNOA_ZENROVEX_Default_Change.FamilyFeeRateChanged], 
            T.FamilyFeeEffectiveDate AS [FamilyNOA_ZENROVEX_Default_Change.FamilyFeeEffectiveDate], 
            T.PreviousPartTimeRate AS [FamilyNOA_ZENROVEX_Default_Change.PreviousPartTimeRate], 
            T.CurrentPartTimeRate AS [FamilyNOA_ZENROVEX_Default_Change.CurrentPartTimeRate], 
            T.PreviousFullTimeRate AS [FamilyNOA_ZENROVEX_Default_Change.PreviousFullTimeRate], 
            T.CurrentFullTimeRate AS [FamilyNOA_ZENROVEX_Default_Change.CurrentFullTimeRate], 
            T.ChildScheduleAttached AS [FamilyNOA_ZENROVEX_Default_Change.ChildScheduleAttached], 
            T.ScheduleEffectiveDate AS [FamilyNOA_ZENROVEX_Default_Change.ScheduleEffectiveDate], 
            T.ApprovedLimitedTermServices AS [FamilyNOA_ZENROVEX_Default_Change.ApprovedLimitedTermServices], 
            T.LimitedServiceStartDate AS [FamilyNOA_ZENROVEX_Default_Change.LimitedServiceStartDate], 
            T.LimitedServiceStopDate AS [FamilyNOA_ZENROVEX_Default_Change.LimitedServiceStopDate], 
            T.NeedStatusChanged AS [FamilyNOA_ZENROVEX_Default_Change.NeedStatusChanged], 
            T.PreviousNeedStatusID AS [FamilyNOA_ZENROVEX_Default_Change.PreviousNeedStatusID], 
            T.CurrentNeedStatusID AS [FamilyNOA_ZENROVEX_Default_Change.CurrentNeedStatusID], 
            T.EligibilityChanged AS [FamilyNOA_ZENROVEX_Default_Change.EligibilityChanged], 
            T.PreviousEligibilityID AS [FamilyNOA_ZENROVEX_Default_Change.PreviousEligibilityID], 
            T.CurrentEligibilityID AS [FamilyNOA_ZENROVEX_Default_Change.CurrentEligibilityID], 
            T.FamilySizeChanged AS [FamilyNOA_ZENROVEX_Default_Change.FamilySizeChanged], 
            T.PreviousFamilySize AS [FamilyNOA_ZENROVEX_Default_Change.PreviousFamilySize], 
            T.CurrentFamilySize AS [FamilyNOA_ZENROVEX_Default_Change.CurrentFamilySize], 
            T.FamilyIncomeChanged AS [FamilyNOA_ZENROVEX_Default_Change.FamilyIncomeChanged], 
            T.PreviousFamilyIncome AS [FamilyNOA_ZENROVEX_Default_Change.PreviousFamilyIncome], 
            T.CurrentFamilyIncome AS [FamilyNOA_ZENROVEX_Default_Change.CurrentFamilyIncome], 
            T.PreviousRate AS [FamilyNOA_ZENROVEX_Default_Change.PreviousRate], 
            T.CurrentRate AS [FamilyNOA_ZENROVEX_Default_Change.CurrentRate], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_ZENROVEX_Default_Change AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Update view for overdue family fee notices. It maps each
        ''' FamilyNOA_ZENROVEX_Default_DelinquentFee entity to one tlnk row, keyed by FamilyNOAID, with
        ''' every property name equal to its column name.
        ''' </summary>
        Private Shared Function GetView655() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The 25 arguments follow the store type's member order. Children are stored as eight
            ' fixed name and birth-date pairs, not as a collection, and the pairs are interleaved
            ' so ChildNameN is argument 8+2N and DOBN is 9+2N. Child 1 therefore lands at 10 and
            ' 11, and child 8 at 24 and 25, the final slot. A ninth child would need a new column
            ' pair in both types, here and in GetView656. FamileFeeRatePartTime and
            ' FamileFeeRateFullTime bind by their exact spelling on both sides of each AS, so a
            ' search for FamilyFeeRate finds only the single-rate member.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee
        [CAREData.Store.tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee](T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.FamilyNOAID], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.Programs], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.TerminationDate], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DelinquencyNotice], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.TotalAmountUnpaid], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.FamileFeeRatePartTime], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.FamileFeeRateFullTime], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.FamilyFeeRate], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DelinquencyPeriod], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName1], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DOB1], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName2], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DOB2], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName3], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DOB3], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName4], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DOB4], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName5], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DOB5], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName6], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DOB6], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName7], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DOB7], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName8], T1.[tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DOB8])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.FamilyNOAID], 
            T.Programs AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.Programs], 
            T.TerminationDate AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.TerminationDate], 
            T.DelinquencyNotice AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DelinquencyNotice], 
            T.TotalAmountUnpaid AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.TotalAmountUnpaid], 
            T.FamileFeeRatePartTime AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.FamileFeeRatePartTime], 
            T.FamileFeeRateFullTime AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.FamileFeeRateFullTime], 
            T.FamilyFeeRate AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.FamilyFeeRate], 
            T.DelinquencyPeriod AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DelinquencyPeriod], 
            T.ChildName1 AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName1], 
            T.DOB1 AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DOB1], 
            T.ChildName2 AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName2], 
            T.DOB2 AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DOB2], 
            T.ChildName3 AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName3], 
            T.DOB3 AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DOB3], 
            T.ChildName4 AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName4], 
            T.DOB4 AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DOB4], 
            T.ChildName5 AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName5], 
            T.DOB5 AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DOB5], 
            T.ChildName6 AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName6], 
            T.DOB6 AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DOB6], 
            T.ChildName7 AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName7], 
            T.DOB7 AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DOB7], 
            T.ChildName8 AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName8], 
            T.DOB8 AS [tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee.DOB8], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_ZENROVEX_Default_DelinquentFee AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' FamilyFeeRate moves to the end here, so every member between FamileFeeRateFullTime and
        ''' DOB8 sits one place earlier than in GetView655. DelinquencyPeriod is 8th rather than
        ''' 9th, ChildNameN is argument 7+2N and DOBN is 8+2N, which puts child 1 at 9 and 10 and
        ''' child 8 at 23 and 24. The inner SELECT's column order has no effect, because the
        ''' constructor picks each column by its alias. Only the order inside the brackets after the
        ''' type name must follow the type.
        ''' </summary>
        Private Shared Function GetView656() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Reads FamilyNOA_ZENROVEX_Default_DelinquentFee entities from the tlnk table.
            ' FamilyFeeRate is the last of 25 arguments here, but the 8th in the store view. Both
            ' lists must keep the member order of the type they construct, because a mismatch
            ' shifts every later value into the wrong property.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_ZENROVEX_Default_DelinquentFee
        [CAREData.FamilyNOA_ZENROVEX_Default_DelinquentFee](T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.FamilyNOAID], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.Programs], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.TerminationDate], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.DelinquencyNotice], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.TotalAmountUnpaid], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.FamileFeeRatePartTime], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.FamileFeeRateFullTime], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.DelinquencyPeriod], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName1], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.DOB1], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName2], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.DOB2], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName3], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.DOB3], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName4], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.DOB4], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName5], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.DOB5], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName6], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.DOB6], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName7], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.DOB7], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName8], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.DOB8], T1.[FamilyNOA_ZENROVEX_Default_DelinquentFee.FamilyFeeRate])
    FROM (
        SELECT 
            T.FamilyNOAID AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.FamilyNOAID], 
            T.Programs AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.Programs], 
            T.TerminationDate AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.TerminationDate], 
            T.DelinquencyNotice AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.DelinquencyNotice], 
            T.TotalAmountUnpaid AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.TotalAmountUnpaid], 
            T.FamileFeeRatePartTime AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.FamileFeeRatePartTime], 
            T.FamileFeeRateFullTime AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.FamileFeeRateFullTime], 
            T.DelinquencyPeriod AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.DelinquencyPeriod], 
            T.ChildName1 AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName1], 
            T.DOB1 AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.DOB1], 
            T.ChildName2 AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName2], 
            T.DOB2 AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.DOB2], 
            T.ChildName3 AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName3], 
            T.DOB3 AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.DOB3], 
            T.ChildName4 AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName4], 
            T.DOB4 AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.DOB4], 
            T.ChildName5 AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName5], 
            T.DOB5 AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.DOB5], 
            T.ChildName6 AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName6], 
            T.DOB6 AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.DOB6], 
            T.ChildName7 AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName7], 
            T.DOB7 AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.DOB7], 
            T.ChildName8 AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.ChildName8], 
            T.DOB8 AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.DOB8], 
            T.FamilyFeeRate AS [FamilyNOA_ZENROVEX_Default_DelinquentFee.FamilyFeeRate], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_ZENROVEX_Default_DelinquentFee AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Update view for application denial notices, mapping FamilyNOA_ZENROVEX_Default_Denial
        ''' entities to tlnk rows keyed by FamilyNOAID. Each property maps to the column of the same
        ''' name, and no value is derived or converted on the way.
        ''' </summary>
        Private Shared Function GetView657() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The 25 arguments again follow the store type's own order. Programs is 6th here, but
            ' 3rd in the Change views and 2nd in the DelinquentFee views, so an argument list
            ' cannot be copied between these record types even for members they share. The child
            ' pairs start after NotEligibleOther: ChildNameN is 7+2N and DOBN is 8+2N, so child 1
            ' takes 9 and 10 and child 8 takes 23 and 24. Other then closes the list at 25.
            ' NotEligibleOther and Other are separate members bound to separate columns.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_ZENROVEX_Default_Denial
        [CAREData.Store.tlnkFamilyNOA_ZENROVEX_Default_Denial](T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.FamilyNOAID], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.ApplicationDate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.NotEligibleEligibilityDocumentsNotProvided], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.NotEligibleNeedStatusDocumentsNotProvided], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.NotEligibleAge], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.Programs], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.NotEligibleEligibilityNeedStatusNotVerified], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.NotEligibleOther], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.ChildName1], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.DOB1], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.ChildName2], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.DOB2], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.ChildName3], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.DOB3], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.ChildName4], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.DOB4], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.ChildName5], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.DOB5], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.ChildName6], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.DOB6], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.ChildName7], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.DOB7], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.ChildName8], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.DOB8], T1.[tlnkFamilyNOA_ZENROVEX_Default_Denial.Other])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.FamilyNOAID], 
            T.ApplicationDate AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.ApplicationDate], 
            T.NotEligibleEligibilityDocumentsNotProvided AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.NotEligibleEligibilityDocumentsNotProvided], 
            T.NotEligibleNeedStatusDocumentsNotProvided AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.NotEligibleNeedStatusDocumentsNotProvided], 
            T.NotEligibleAge AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.NotEligibleAge], 
            T.Programs AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.Programs], 
            T.NotEligibleEligibilityNeedStatusNotVerified AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.NotEligibleEligibilityNeedStatusNotVerified], 
            T.NotEligibleOther AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.NotEligibleOther], 
            T.ChildName1 AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.ChildName1], 
            T.DOB1 AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.DOB1], 
            T.ChildName2 AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.ChildName2], 
            T.DOB2 AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.DOB2], 
            T.ChildName3 AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.ChildName3], 
            T.DOB3 AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.DOB3], 
            T.ChildName4 AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.ChildName4], 
            T.DOB4 AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.DOB4], 
            T.ChildName5 AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.ChildName5], 
            T.DOB5 AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.DOB5], 
            T.ChildName6 AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.ChildName6], 
            T.DOB6 AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.DOB6], 
            T.ChildName7 AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.ChildName7], 
            T.DOB7 AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.DOB7], 
            T.ChildName8 AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.ChildName8], 
            T.DOB8 AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.DOB8], 
            T.Other AS [tlnkFamilyNOA_ZENROVEX_Default_Denial.Other], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_ZENROVEX_Default_Denial AS T
    ) AS T1")
        End Function
    End Class
End Namespace
