' Supplies Entity Framework with precompiled Entity SQL mapping views for three family notice
' tables: default denial, recertification and termination. The class extends DbMappingViewCache.
' Each Private Shared function returns one DbMappingView built around a fixed query string, so
' only code inside this class can reach them. Query views read a store set from
' CAREDataStoreContainer and build a CAREData conceptual entity. Update views read a conceptual
' set from CAREEntities and build a CAREData.Store row. Every view is a plain column-for-column
' projection, so a change to a table or an entity must be copied by hand into each matching
' string.
Namespace Edm_EntityMappingGeneratedViews
Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
    Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache

    ''' <summary>
    ''' Query view for default denial notices: it materializes the conceptual type
    ''' CAREData.FamilyNOA_ZENROVEX_Default_Denial from the store set
    ''' CAREDataStoreContainer.tlnkFamilyNOA_ZENROVEX_Default_Denial. With no filter or join, each table
    ''' row yields one entity. The constructor has 25 arguments: eight header and reason fields,
    ''' sixteen for eight ChildName/DOB pairs, and Other.
    ''' </summary>
    Private Shared Function GetView658() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
        ' The query is assembled from VB string literals joined with vbCrLf, so the VB compiler
        ' checks none of the Entity SQL, and a misspelled alias such as
        ' [FamilyNOA_ZENROVEX_Default_Denial.DOB3] shows up only at run time. The inner SELECT
        ' gives each store column a bracketed, type-qualified alias. The outer SELECT VALUE then
        ' passes those aliases to the type constructor. Constructor arguments are positional and
        ' follow the entity's property order, which is why Programs comes sixth here, after
        ' NotEligibleAge, rather than next to the key. Column values, including NULLs, pass
        ' through with no conversion or default.
        Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(vbCrLf &
            "    SELECT VALUE -- Constructing FamilyNOA_ZENROVEX_Default_Denial" & vbCrLf &
            "        [CAREData.FamilyNOA_ZENROVEX_Default_Denial](T1.[FamilyNOA_ZENROVEX_Default_Denial.FamilyNOAID], T1.[FamilyNOA_ZENROVEX_Default_Denial.ApplicationDate], T1.[FamilyNOA_ZENROVEX_Default_Denial.NotEligibleEligibilityDocumentsNotProvided], T1.[FamilyNOA_ZENROVEX_Default_Denial.NotEligibleNeedStatusDocumentsNotProvided], T1.[FamilyNOA_ZENROVEX_Default_Denial.NotEligibleAge], T1.[FamilyNOA_ZENROVEX_Default_Denial.Programs], T1.[FamilyNOA_ZENROVEX_Default_Denial.NotEligibleEligibilityNeedStatusNotVerified], T1.[FamilyNOA_ZENROVEX_Default_Denial.NotEligibleOther], T1.[FamilyNOA_ZENROVEX_Default_Denial.ChildName1], T1.[FamilyNOA_ZENROVEX_Default_Denial.DOB1], T1.[FamilyNOA_ZENROVEX_Default_Denial.ChildName2], T1.[FamilyNOA_ZENROVEX_Default_Denial.DOB2], T1.[FamilyNOA_ZENROVEX_Default_Denial.ChildName3], T1.[FamilyNOA_ZENROVEX_Default_Denial.DOB3], T1.[FamilyNOA_ZENROVEX_Default_Denial.ChildName4], T1.[FamilyNOA_ZENROVEX_Default_Denial.DOB4], T1.[FamilyNOA_ZENROVEX_Default_Denial.ChildName5], T1.[FamilyNOA_ZENROVEX_Default_Denial.DOB5], T1.[FamilyNOA_ZENROVEX_Default_Denial.ChildName6], T1.[FamilyNOA_ZENROVEX_Default_Denial.DOB6], T1.[FamilyNOA_ZENROVEX_Default_Denial.ChildName7], T1.[FamilyNOA_ZENROVEX_Default_Denial.DOB7], T1.[FamilyNOA_ZENROVEX_Default_Denial.ChildName8], T1.[FamilyNOA_ZENROVEX_Default_Denial.DOB8], T1.[FamilyNOA_ZENROVEX_Default_Denial.Other])" & vbCrLf &
            "    FROM (" & vbCrLf &
            "        SELECT " & vbCrLf &
            "            T.FamilyNOAID AS [FamilyNOA_ZENROVEX_Default_Denial.FamilyNOAID], " & vbCrLf &
            "            T.ApplicationDate AS [FamilyNOA_ZENROVEX_Default_Denial.ApplicationDate], " & vbCrLf &
            "            T.NotEligibleEligibilityDocumentsNotProvided AS [FamilyNOA_ZENROVEX_Default_Denial.NotEligibleEligibilityDocumentsNotProvided], " & vbCrLf &
            "            T.NotEligibleNeedStatusDocumentsNotProvided AS [FamilyNOA_ZENROVEX_Default_Denial.NotEligibleNeedStatusDocumentsNotProvided], " & vbCrLf &
            "            T.NotEligibleAge AS [FamilyNOA_ZENROVEX_Default_Denial.NotEligibleAge], " & vbCrLf &
            "            T.Programs AS [FamilyNOA_ZENROVEX_Default_Denial.Programs], " & vbCrLf &
            "            T.NotEligibleEligibilityNeedStatusNotVerified AS [FamilyNOA_ZENROVEX_Default_Denial.NotEligibleEligibilityNeedStatusNotVerified], " & vbCrLf &
            "            T.NotEligibleOther AS [FamilyNOA_ZENROVEX_Default_Denial.NotEligibleOther], " & vbCrLf &
            "            T.ChildName1 AS [FamilyNOA_ZENROVEX_Default_Denial.ChildName1], " & vbCrLf &
            "            T.DOB1 AS [FamilyNOA_ZENROVEX_Default_Denial.DOB1], " & vbCrLf &
            "            T.ChildName2 AS [FamilyNOA_ZENROVEX_Default_Denial.ChildName2], " & vbCrLf &
            "            T.DOB2 AS [FamilyNOA_ZENROVEX_Default_Denial.DOB2], " & vbCrLf &
            "            T.ChildName3 AS [FamilyNOA_ZENROVEX_Default_Denial.ChildName3], " & vbCrLf &
            "            T.DOB3 AS [FamilyNOA_ZENROVEX_Default_Denial.DOB3], " & vbCrLf &
            "            T.ChildName4 AS [FamilyNOA_ZENROVEX_Default_Denial.ChildName4], " & vbCrLf &
            "            T.DOB4 AS [FamilyNOA_ZENROVEX_Default_Denial.DOB4], " & vbCrLf &
            "            T.ChildName5 AS [FamilyNOA_ZENROVEX_Default_Denial.ChildName5], " & vbCrLf &
            "            T.DOB5 AS [FamilyNOA_ZENROVEX_Default_Denial.DOB5], " & vbCrLf &
            "            T.ChildName6 AS [FamilyNOA_ZENROVEX_Default_Denial.ChildName6], " & vbCrLf &
            "            T.DOB6 AS [FamilyNOA_ZENROVEX_Default_Denial.DOB6], " & vbCrLf &
            "            T.ChildName7 AS [FamilyNOA_ZENROVEX_Default_Denial.ChildName7], " & vbCrLf &
            "            T.DOB7 AS [FamilyNOA_ZENROVEX_Default_Denial.DOB7], " & vbCrLf &
            "            T.ChildName8 AS [FamilyNOA_ZENROVEX_Default_Denial.ChildName8], " & vbCrLf &
            "            T.DOB8 AS [FamilyNOA_ZENROVEX_Default_Denial.DOB8], " & vbCrLf &
            "            T.Other AS [FamilyNOA_ZENROVEX_Default_Denial.Other], " & vbCrLf &
            "            True AS _from0" & vbCrLf &
            "        FROM CAREDataStoreContainer.tlnkFamilyNOA_ZENROVEX_Default_Denial AS T" & vbCrLf &
            "    ) AS T1")
    End Function

    ''' <summary>
    ''' Update view for recertification notices: it builds store rows of
    ''' CAREData.Store.tlnkFamilyNOA_ZENROVEX_Default_Recertification from the conceptual set
    ''' CAREEntities.FamilyNOA_ZENROVEX_Default_Recertification. Store and conceptual names match one to
    ''' one, so each column receives its property's value unchanged. Every Previous/Current pair is
    ''' copied as stored. This view derives nothing, such as a changed flag, from the two values.
    ''' </summary>
    Private Shared Function GetView659() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
        ' Two names make this the write side of the mapping: the FROM clause reads the conceptual
        ' container CAREEntities, and the constructor builds the store type with its tlnk prefix.
        ' The aliases also carry the tlnk prefix, but they only have to agree between the inner
        ' SELECT and the constructor call within this one string. The 25 arguments break down as
        ' the key, RecertificationEffectiveDate, ScheduleChanged and ScheduleNotChanged, Programs,
        ' five Changed flags, FamilyFeeEffectiveDate and seven Previous/Current pairs:
        ' 1+1+2+1+5+1+14 = 25. ScheduleChanged and ScheduleNotChanged are written as two
        ' independent columns, and nothing here keeps them opposite.
        Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(vbCrLf &
            "    SELECT VALUE -- Constructing tlnkFamilyNOA_ZENROVEX_Default_Recertification" & vbCrLf &
            "        [CAREData.Store.tlnkFamilyNOA_ZENROVEX_Default_Recertification](T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.FamilyNOAID], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.RecertificationEffectiveDate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.ScheduleChanged], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.ScheduleNotChanged], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.Programs], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.NeedStatusChanged], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.PreviousNeedStatusID], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.CurrentNeedStatusID], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.EligibilityChanged], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.PreviousEligibilityID], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.CurrentEligibilityID], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.FamilySizeChanged], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.PreviousFamilySize], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.CurrentFamilySize], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.FamilyIncomeChanged], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.PreviousFamilyIncome], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.CurrentFamilyIncome], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.FamilyFeeRateChanged], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.FamilyFeeEffectiveDate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.PreviousPartTimeRate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.CurrentPartTimeRate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.PreviousFullTimeRate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.CurrentFullTimeRate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.PreviousRate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Recertification.CurrentRate])" & vbCrLf &
            "    FROM (" & vbCrLf &
            "        SELECT " & vbCrLf &
            "            T.FamilyNOAID AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.FamilyNOAID], " & vbCrLf &
            "            T.RecertificationEffectiveDate AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.RecertificationEffectiveDate], " & vbCrLf &
            "            T.ScheduleChanged AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.ScheduleChanged], " & vbCrLf &
            "            T.ScheduleNotChanged AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.ScheduleNotChanged], " & vbCrLf &
            "            T.Programs AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.Programs], " & vbCrLf &
            "            T.NeedStatusChanged AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.NeedStatusChanged], " & vbCrLf &
            "            T.PreviousNeedStatusID AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.PreviousNeedStatusID], " & vbCrLf &
            "            T.CurrentNeedStatusID AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.CurrentNeedStatusID], " & vbCrLf &
            "            T.EligibilityChanged AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.EligibilityChanged], " & vbCrLf &
            "            T.PreviousEligibilityID AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.PreviousEligibilityID], " & vbCrLf &
            "            T.CurrentEligibilityID AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.CurrentEligibilityID], " & vbCrLf &
            "            T.FamilySizeChanged AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.FamilySizeChanged], " & vbCrLf &
            "            T.PreviousFamilySize AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.PreviousFamilySize], " & vbCrLf &
            "            T.CurrentFamilySize AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.CurrentFamilySize], " & vbCrLf &
            "            T.FamilyIncomeChanged AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.FamilyIncomeChanged], " & vbCrLf &
            "            T.PreviousFamilyIncome AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.PreviousFamilyIncome], " & vbCrLf &
            "            T.CurrentFamilyIncome AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.CurrentFamilyIncome], " & vbCrLf &
            "            T.FamilyFeeRateChanged AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.FamilyFeeRateChanged], " & vbCrLf &
            "            T.FamilyFeeEffectiveDate AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.FamilyFeeEffectiveDate], " & vbCrLf &
            "            T.PreviousPartTimeRate AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.PreviousPartTimeRate], " & vbCrLf &
            "            T.CurrentPartTimeRate AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.CurrentPartTimeRate], " & vbCrLf &
            "            T.PreviousFullTimeRate AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.PreviousFullTimeRate], " & vbCrLf &
            "            T.CurrentFullTimeRate AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.CurrentFullTimeRate], " & vbCrLf &
            "            T.PreviousRate AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.PreviousRate], " & vbCrLf &
            "            T.CurrentRate AS [tlnkFamilyNOA_ZENROVEX_Default_Recertification.CurrentRate], " & vbCrLf &
            "            True AS _from0" & vbCrLf &
            "        FROM CAREEntities.FamilyNOA_ZENROVEX_Default_Recertification AS T" & vbCrLf &
            "    ) AS T1")
    End Function

    ''' <summary>
    ''' Query view for recertification notices: it reads
    ''' CAREDataStoreContainer.tlnkFamilyNOA_ZENROVEX_Default_Recertification into
    ''' CAREData.FamilyNOA_ZENROVEX_Default_Recertification. It is the read-side counterpart of the
    ''' update view above. The two views must list the same 25 properties, or reading and saving
    ''' would disagree about which columns exist.
    ''' </summary>
    Private Shared Function GetView660() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
        ' This view matches GetView659 argument for argument and in the same order. Only the
        ' source and target differ: it reads from CAREDataStoreContainer and builds the conceptual
        ' type, whose name has neither the Store segment nor the tlnk prefix. Take a row with
        ' PreviousFamilySize 3 and CurrentFamilySize 4. It becomes an entity with those same two
        ' values, and FamilySizeChanged is taken from its own column, not computed from the pair.
        ' With no WHERE or join, an empty table yields an empty set, and duplicate-looking rows
        ' each yield their own entity.
        Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(vbCrLf &
            "    SELECT VALUE -- Constructing FamilyNOA_ZENROVEX_Default_Recertification" & vbCrLf &
            "        [CAREData.FamilyNOA_ZENROVEX_Default_Recertification](T1.[FamilyNOA_ZENROVEX_Default_Recertification.FamilyNOAID], T1.[FamilyNOA_ZENROVEX_Default_Recertification.RecertificationEffectiveDate], T1.[FamilyNOA_ZENROVEX_Default_Recertification.ScheduleChanged], T1.[FamilyNOA_ZENROVEX_Default_Recertification.ScheduleNotChanged], T1.[FamilyNOA_ZENROVEX_Default_Recertification.Programs], T1.[FamilyNOA_ZENROVEX_Default_Recertification.NeedStatusChanged], T1.[FamilyNOA_ZENROVEX_Default_Recertification.PreviousNeedStatusID], T1.[FamilyNOA_ZENROVEX_Default_Recertification.CurrentNeedStatusID], T1.[FamilyNOA_ZENROVEX_Default_Recertification.EligibilityChanged], T1.[FamilyNOA_ZENROVEX_Default_Recertification.PreviousEligibilityID], T1.[FamilyNOA_ZENROVEX_Default_Recertification.CurrentEligibilityID], T1.[FamilyNOA_ZENROVEX_Default_Recertification.FamilySizeChanged], T1.[FamilyNOA_ZENROVEX_Default_Recertification.PreviousFamilySize], T1.[FamilyNOA_ZENROVEX_Default_Recertification.CurrentFamilySize], T1.[FamilyNOA_ZENROVEX_Default_Recertification.FamilyIncomeChanged], T1.[FamilyNOA_ZENROVEX_Default_Recertification.PreviousFamilyIncome], T1.[FamilyNOA_ZENROVEX_Default_Recertification.CurrentFamilyIncome], T1.[FamilyNOA_ZENROVEX_Default_Recertification.FamilyFeeRateChanged], T1.[FamilyNOA_ZENROVEX_Default_Recertification.FamilyFeeEffectiveDate], T1.[FamilyNOA_ZENROVEX_Default_Recertification.PreviousPartTimeRate], T1.[FamilyNOA_ZENROVEX_Default_Recertification.CurrentPartTimeRate], T1.[FamilyNOA_ZENROVEX_Default_Recertification.PreviousFullTimeRate], T1.[FamilyNOA_ZENROVEX_Default_Recertification.CurrentFullTimeRate], T1.[FamilyNOA_ZENROVEX_Default_Recertification.PreviousRate], T1.[FamilyNOA_ZENROVEX_Default_Recertification.CurrentRate])" & vbCrLf &
            "    FROM (" & vbCrLf &
            "        SELECT " & vbCrLf &
            "            T.FamilyNOAID AS [FamilyNOA_ZENROVEX_Default_Recertification.FamilyNOAID], " & vbCrLf &
            "            T.RecertificationEffectiveDate AS [FamilyNOA_ZENROVEX_Default_Recertification.RecertificationEffectiveDate], " & vbCrLf &
            "            T.ScheduleChanged AS [FamilyNOA_ZENROVEX_Default_Recertification.ScheduleChanged], " & vbCrLf &
            "            T.ScheduleNotChanged AS [FamilyNOA_ZENROVEX_Default_Recertification.ScheduleNotChanged], " & vbCrLf &
            "            T.Programs AS [FamilyNOA_ZENROVEX_Default_Recertification.Programs], " & vbCrLf &
            "            T.NeedStatusChanged AS [FamilyNOA_ZENROVEX_Default_Recertification.NeedStatusChanged], " & vbCrLf &
            "            T.PreviousNeedStatusID AS [FamilyNOA_ZENROVEX_Default_Recertification.PreviousNeedStatusID], " & vbCrLf &
            "            T.CurrentNeedStatusID AS [FamilyNOA_ZENROVEX_Default_Recertification.CurrentNeedStatusID], " & vbCrLf &
            "            T.EligibilityChanged AS [FamilyNOA_ZENROVEX_Default_Recertification.EligibilityChanged], " & vbCrLf &
            "            T.PreviousEligibilityID AS [FamilyNOA_ZENROVEX_Default_Recertification.PreviousEligibilityID], " & vbCrLf &
            "            T.CurrentEligibilityID AS [FamilyNOA_ZENROVEX_Default_Recertification.CurrentEligibilityID], " & vbCrLf &
            "            T.FamilySizeChanged AS [FamilyNOA_ZENROVEX_Default_Recertification.FamilySizeChanged], " & vbCrLf &
            "            T.PreviousFamilySize AS [FamilyNOA_ZENROVEX_Default_Recertification.PreviousFamilySize], " & vbCrLf &
            "            T.CurrentFamilySize AS [FamilyNOA_ZENROVEX_Default_Recertification.CurrentFamilySize], " & vbCrLf &
            "            T.FamilyIncomeChanged AS [FamilyNOA_ZENROVEX_Default_Recertification.FamilyIncomeChanged], " & vbCrLf &
            "            T.PreviousFamilyIncome AS [FamilyNOA_ZENROVEX_Default_Recertification.PreviousFamilyIncome], " & vbCrLf &
            "            T.CurrentFamilyIncome AS [FamilyNOA_ZENROVEX_Default_Recertification.CurrentFamilyIncome], " & vbCrLf &
            "            T.FamilyFeeRateChanged AS [FamilyNOA_ZENROVEX_Default_Recertification.FamilyFeeRateChanged], " & vbCrLf &
            "            T.FamilyFeeEffectiveDate AS [FamilyNOA_ZENROVEX_Default_Recertification.FamilyFeeEffectiveDate], " & vbCrLf &
            "            T.PreviousPartTimeRate AS [FamilyNOA_ZENROVEX_Default_Recertification.PreviousPartTimeRate], " & vbCrLf &
            "            T.CurrentPartTimeRate AS [FamilyNOA_ZENROVEX_Default_Recertification.CurrentPartTimeRate], " & vbCrLf &
            "            T.PreviousFullTimeRate AS [FamilyNOA_ZENROVEX_Default_Recertification.PreviousFullTimeRate], " & vbCrLf &
            "            T.CurrentFullTimeRate AS [FamilyNOA_ZENROVEX_Default_Recertification.CurrentFullTimeRate], " & vbCrLf &
            "            T.PreviousRate AS [FamilyNOA_ZENROVEX_Default_Recertification.PreviousRate], " & vbCrLf &
            "            T.CurrentRate AS [FamilyNOA_ZENROVEX_Default_Recertification.CurrentRate], " & vbCrLf &
            "            True AS _from0" & vbCrLf &
            "        FROM CAREDataStoreContainer.tlnkFamilyNOA_ZENROVEX_Default_Recertification AS T" & vbCrLf &
            "    ) AS T1")
    End Function

    ''' <summary>
    ''' Update view for termination notices. It runs in the opposite direction from the query views:
    ''' it builds rows of the store type CAREData.Store.tlnkFamilyNOA_ZENROVEX_Default_Termination from
    ''' the conceptual set CAREEntities.FamilyNOA_ZENROVEX_Default_Termination. Entity Framework uses it
    ''' when saving changes, not when reading. There is no WHERE clause, so every entity in the set
    ''' maps to exactly one row.
    ''' </summary>
    Private Shared Function GetView661() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
        ' The 30 constructor arguments are FamilyNOAID, Programs and TerminationDate, then ten
        ' NotEligible flags, sixteen ChildName/DOB slots and Other. That is five more reason flags
        ' than the denial view's 25 arguments: 25 + 5 = 30. NotEligibleOther and Other are
        ' separate columns, and both are written. A child beyond the eighth has no column in this
        ' mapping. To add a reason flag, add it to the inner SELECT and place it in the
        ' constructor at its position in the store type's property order. Then make the matching
        ' change in GetView662.
        Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(vbCrLf &
            "    SELECT VALUE -- Constructing tlnkFamilyNOA_ZENROVEX_Default_Termination" & vbCrLf &
            "        [CAREData.Store.tlnkFamilyNOA_ZENROVEX_Default_Termination](T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.FamilyNOAID], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.Programs], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.TerminationDate], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleEligibilityDocumentsNotProvided], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleNeedStatusDocumentsNotProvided], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleNotDocumentsProvided], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleFailedReportingFamilyCircumstances], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleFailedComplyingContractorDelinquentFee], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleFailedComplyingRecertificationRequirements], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleAge], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleFailedComplyingContractorWrittenPolicies], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleEligibilityNeedStatusNotVerified], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleOther], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.ChildName1], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.DOB1], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.ChildName2], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.DOB2], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.ChildName3], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.DOB3], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.ChildName4], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.DOB4], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.ChildName5], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.DOB5], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.ChildName6], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.DOB6], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.ChildName7], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.DOB7], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.ChildName8], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.DOB8], T1.[tlnkFamilyNOA_ZENROVEX_Default_Termination.Other])" & vbCrLf &
            "    FROM (" & vbCrLf &
            "        SELECT " & vbCrLf &
            "            T.FamilyNOAID AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.FamilyNOAID], " & vbCrLf &
            "            T.Programs AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.Programs], " & vbCrLf &
            "            T.TerminationDate AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.TerminationDate], " & vbCrLf &
            "            T.NotEligibleEligibilityDocumentsNotProvided AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleEligibilityDocumentsNotProvided], " & vbCrLf &
            "            T.NotEligibleNeedStatusDocumentsNotProvided AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleNeedStatusDocumentsNotProvided], " & vbCrLf &
            "            T.NotEligibleNotDocumentsProvided AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleNotDocumentsProvided], " & vbCrLf &
            "            T.NotEligibleFailedReportingFamilyCircumstances AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleFailedReportingFamilyCircumstances], " & vbCrLf &
            "            T.NotEligibleFailedComplyingContractorDelinquentFee AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleFailedComplyingContractorDelinquentFee], " & vbCrLf &
            "            T.NotEligibleFailedComplyingRecertificationRequirements AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleFailedComplyingRecertificationRequirements], " & vbCrLf &
            "            T.NotEligibleAge AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleAge], " & vbCrLf &
            "            T.NotEligibleFailedComplyingContractorWrittenPolicies AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleFailedComplyingContractorWrittenPolicies], " & vbCrLf &
            "            T.NotEligibleEligibilityNeedStatusNotVerified AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleEligibilityNeedStatusNotVerified], " & vbCrLf &
            "            T.NotEligibleOther AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.NotEligibleOther], " & vbCrLf &
            "            T.ChildName1 AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.ChildName1], " & vbCrLf &
            "            T.DOB1 AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.DOB1], " & vbCrLf &
            "            T.ChildName2 AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.ChildName2], " & vbCrLf &
            "            T.DOB2 AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.DOB2], " & vbCrLf &
            "            T.ChildName3 AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.ChildName3], " & vbCrLf &
            "            T.DOB3 AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.DOB3], " & vbCrLf &
            "            T.ChildName4 AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.ChildName4], " & vbCrLf &
            "            T.DOB4 AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.DOB4], " & vbCrLf &
            "            T.ChildName5 AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.ChildName5], " & vbCrLf &
            "            T.DOB5 AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.DOB5], " & vbCrLf &
            "            T.ChildName6 AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.ChildName6], " & vbCrLf &
            "            T.DOB6 AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.DOB6], " & vbCrLf &
            "            T.ChildName7 AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.ChildName7], " & vbCrLf &
            "            T.DOB7 AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.DOB7], " & vbCrLf &
            "            T.ChildName8 AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.ChildName8], " & vbCrLf &
            "            T.DOB8 AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.DOB8], " & vbCrLf &
            "            T.Other AS [tlnkFamilyNOA_ZENROVEX_Default_Termination.Other], " & vbCrLf &
            "            True AS _from0" & vbCrLf &
            "        FROM CAREEntities.FamilyNOA_ZENROVEX_Default_Termination AS T" & vbCrLf &
            "    ) AS T1")
    End Function

    ''' <summary>
    ''' Query view for termination notices: it reads
    ''' CAREDataStoreContainer.tlnkFamilyNOA_ZENROVEX_Default_Termination into the conceptual type
    ''' CAREData.FamilyNOA_ZENROVEX_Default_Termination. It mirrors the update view above, so a property
    ''' added to one side needs a matching argument in both views.
    ''' </summary>
    Private Shared Function GetView662() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
        ' Reading uses the same 30 arguments as GetView661, in the same order, but takes them from
        ' the store container and builds the conceptual type. Because there is no filter, every
        ' table row becomes an entity, even one whose reason flags and child slots are all empty.
        ' Unused ChildName and DOB slots come back with whatever their columns hold. The alias
        ' text is repeated in both halves of the string, so renaming a property means editing it
        ' in the inner SELECT, in the constructor call and in GetView661.
        Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(vbCrLf &
            "    SELECT VALUE -- Constructing FamilyNOA_ZENROVEX_Default_Termination" & vbCrLf &
            "        [CAREData.FamilyNOA_ZENROVEX_Default_Termination](T1.[FamilyNOA_ZENROVEX_Default_Termination.FamilyNOAID], T1.[FamilyNOA_ZENROVEX_Default_Termination.Programs], T1.[FamilyNOA_ZENROVEX_Default_Termination.TerminationDate], T1.[FamilyNOA_ZENROVEX_Default_Termination.NotEligibleEligibilityDocumentsNotProvided], T1.[FamilyNOA_ZENROVEX_Default_Termination.NotEligibleNeedStatusDocumentsNotProvided], T1.[FamilyNOA_ZENROVEX_Default_Termination.NotEligibleNotDocumentsProvided], T1.[FamilyNOA_ZENROVEX_Default_Termination.NotEligibleFailedReportingFamilyCircumstances], T1.[FamilyNOA_ZENROVEX_Default_Termination.NotEligibleFailedComplyingContractorDelinquentFee], T1.[FamilyNOA_ZENROVEX_Default_Termination.NotEligibleFailedComplyingRecertificationRequirements], T1.[FamilyNOA_ZENROVEX_Default_Termination.NotEligibleAge], T1.[FamilyNOA_ZENROVEX_Default_Termination.NotEligibleFailedComplyingContractorWrittenPolicies], T1.[FamilyNOA_ZENROVEX_Default_Termination.NotEligibleEligibilityNeedStatusNotVerified], T1.[FamilyNOA_ZENROVEX_Default_Termination.NotEligibleOther], T1.[FamilyNOA_ZENROVEX_Default_Termination.ChildName1], T1.[FamilyNOA_ZENROVEX_Default_Termination.DOB1], T1.[FamilyNOA_ZENROVEX_Default_Termination.ChildName2], T1.[FamilyNOA_ZENROVEX_Default_Termination.DOB2], T1.[FamilyNOA_ZENROVEX_Default_Termination.ChildName3], T1.[FamilyNOA_ZENROVEX_Default_Termination.DOB3], T1.[FamilyNOA_ZENROVEX_Default_Termination.ChildName4], T1.[FamilyNOA_ZENROVEX_Default_Termination.DOB4], T1.[FamilyNOA_ZENROVEX_Default_Termination.ChildName5], T1.[FamilyNOA_ZENROVEX_Default_Termination.DOB5], T1.[FamilyNOA_ZENROVEX_Default_Termination.ChildName6], T1.[FamilyNOA_ZENROVEX_Default_Termination.DOB6], T1.[FamilyNOA_ZENROVEX_Default_Termination.ChildName7], T1.[FamilyNOA_ZENROVEX_Default_Termination.DOB7], T1.[FamilyNOA_ZENROVEX_Default_Termination.ChildName8], T1.[FamilyNOA_ZENROVEX_Default_Termination.DOB8], T1.[FamilyNOA_ZENROVEX_Default_Termination.Other])" & vbCrLf &
            "    FROM (" & vbCrLf &
            "        SELECT " & vbCrLf &
            "            T.FamilyNOAID AS [FamilyNOA_ZENROVEX_Default_Termination.FamilyNOAID], " & vbCrLf &
            "            T.Programs AS [FamilyNOA_ZENROVEX_Default_Termination.Programs], " & vbCrLf &
            "            T.TerminationDate AS [FamilyNOA_ZENROVEX_Default_Termination.TerminationDate], " & vbCrLf &
            "            T.NotEligibleEligibilityDocumentsNotProvided AS [FamilyNOA_ZENROVEX_Default_Termination.NotEligibleEligibilityDocumentsNotProvided], " & vbCrLf &
            "            T.NotEligibleNeedStatusDocumentsNotProvided AS [FamilyNOA_ZENROVEX_Default_Termination.NotEligibleNeedStatusDocumentsNotProvided], " & vbCrLf &
            "            T.NotEligibleNotDocumentsProvided AS [FamilyNOA_ZENROVEX_Default_Termination.NotEligibleNotDocumentsProvided], " & vbCrLf &
            "            T.NotEligibleFailedReportingFamilyCircumstances AS [FamilyNOA_ZENROVEX_Default_Termination.NotEligibleFailedReportingFamilyCircumstances], " & vbCrLf &
            "            T.NotEligibleFailedComplyingContractorDelinquentFee AS [FamilyNOA_ZENROVEX_Default_Termination.NotEligibleFailedComplyingContractorDelinquentFee], " & vbCrLf &
            "            T.NotEligibleFailedComplyingRecertificationRequirements AS [FamilyNOA_ZENROVEX_Default_Termination.NotEligibleFailedComplyingRecertificationRequirements], " & vbCrLf &
            "            T.NotEligibleAge AS [FamilyNOA_ZENROVEX_Default_Termination.NotEligibleAge], " & vbCrLf &
            "            T.NotEligibleFailedComplyingContractorWrittenPolicies AS [FamilyNOA_ZENROVEX_Default_Termination.NotEligibleFailedComplyingContractorWrittenPolicies], " & vbCrLf &
            "            T.NotEligibleEligibilityNeedStatusNotVerified AS [FamilyNOA_ZENROVEX_Default_Termination.NotEligibleEligibilityNeedStatusNotVerified], " & vbCrLf &
            "            T.NotEligibleOther AS [FamilyNOA_ZENROVEX_Default_Termination.NotEligibleOther], " & vbCrLf &
            "            T.ChildName1 AS [FamilyNOA_ZENROVEX_Default_Termination.ChildName1], " & vbCrLf &
            "            T.DOB1 AS [FamilyNOA_ZENROVEX_Default_Termination.DOB1], " & vbCrLf &
            "            T.ChildName2 AS [FamilyNOA_ZENROVEX_Default_Termination.ChildName2], " & vbCrLf &
            "            T.DOB2 AS [FamilyNOA_ZENROVEX_Default_Termination.DOB2], " & vbCrLf &
            "            T.ChildName3 AS [FamilyNOA_ZENROVEX_Default_Termination.ChildName3], " & vbCrLf &
            "            T.DOB3 AS [FamilyNOA_ZENROVEX_Default_Termination.DOB3], " & vbCrLf &
            "            T.ChildName4 AS [FamilyNOA_ZENROVEX_Default_Termination.ChildName4], " & vbCrLf &
            "            T.DOB4 AS [FamilyNOA_ZENROVEX_Default_Termination.DOB4], " & vbCrLf &
            "            T.ChildName5 AS [FamilyNOA_ZENROVEX_Default_Termination.ChildName5], " & vbCrLf &
            "            T.DOB5 AS [FamilyNOA_ZENROVEX_Default_Termination.DOB5], " & vbCrLf &
            "            T.ChildName6 AS [FamilyNOA_ZENROVEX_Default_Termination.ChildName6], " & vbCrLf &
            "            T.DOB6 AS [FamilyNOA_ZENROVEX_Default_Termination.DOB6], " & vbCrLf &
            "            T.ChildName7 AS [FamilyNOA_ZENROVEX_Default_Termination.ChildName7], " & vbCrLf &
            "            T.DOB7 AS [FamilyNOA_ZENROVEX_Default_Termination.DOB7], " & vbCrLf &
            "            T.ChildName8 AS [FamilyNOA_ZENROVEX_Default_Termination.ChildName8], " & vbCrLf &
            "            T.DOB8 AS [FamilyNOA_ZENROVEX_Default_Termination.DOB8], " & vbCrLf &
            "            T.Other AS [FamilyNOA_ZENROVEX_Default_Termination.Other], " & vbCrLf &
            "            True AS _from0" & vbCrLf &
            "        FROM CAREDataStoreContainer.tlnkFamilyNOA_ZENROVEX_Default_Termination AS T" & vbCrLf &
            "    ) AS T1")
    End Function
End Class
End Namespace
