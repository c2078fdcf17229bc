' Supplies Entity Framework with ready-made Entity SQL mapping views for a group of CAREData
' tables, each Private Shared function returning a new DbMappingView that wraps one query string.
' Every query reads one entity set of the CAREEntities container, renames its properties to the
' column names of a CAREData.Store table type, and builds one row of that type per entity with
' SELECT VALUE, so each view expresses a table's rows in terms of entities. The functions share no
' state, need no call order and build a fresh view object on every call. The class inherits
' DbMappingViewCache, the Entity Framework base through which such views are supplied.
Namespace Edm_EntityMappingGeneratedViews
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache

        ''' <summary>
        ''' Maps AttendanceSheetStatuses onto tlkpTimeSheetStatus: ID becomes TimeSheetStatusID,
        ''' Name becomes TimeSheetStatus, Code becomes TimeSheetStatusCode, and Inactive and
        ''' PortalDescription keep their meaning under prefixed aliases. The inner SELECT joins
        ''' entity properties to aliases by name, but the outer constructor takes its five arguments
        ''' by position, so their order must match the store type's members. The constant _from0
        ''' column is never read by the constructor and, with a single source set, is always True.
        ''' For example, an entity with ID 3 and Code "A" yields a row whose TimeSheetStatusID is 3
        ''' and TimeSheetStatusCode is "A".
        ''' </summary>
        Private Shared Function GetView144() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpTimeSheetStatus
        [CAREData.Store.tlkpTimeSheetStatus](T1.tlkpTimeSheetStatus_TimeSheetStatusID, T1.tlkpTimeSheetStatus_TimeSheetStatus, T1.tlkpTimeSheetStatus_TimeSheetStatusCode, T1.tlkpTimeSheetStatus_TimeSheetStatusInactive, T1.tlkpTimeSheetStatus_PortalDescription)
    FROM (
        SELECT 
            T.ID AS tlkpTimeSheetStatus_TimeSheetStatusID, 
            T.Name AS tlkpTimeSheetStatus_TimeSheetStatus, 
            T.Code AS tlkpTimeSheetStatus_TimeSheetStatusCode, 
            T.Inactive AS tlkpTimeSheetStatus_TimeSheetStatusInactive, 
            T.PortalDescription AS tlkpTimeSheetStatus_PortalDescription, 
            True AS _from0
        FROM CAREEntities.AttendanceSheetStatuses AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps AttendanceSheetStatusGroups onto tlkpTimeSheetStatusGroup using the same ID, Name
        ''' and Code pattern as GetView144, three positional arguments in store order. There is no
        ''' WHERE clause, so every entity in the set yields exactly one row, and an empty set yields
        ''' an empty view.
        ''' </summary>
        Private Shared Function GetView145() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpTimeSheetStatusGroup
        [CAREData.Store.tlkpTimeSheetStatusGroup](T1.tlkpTimeSheetStatusGroup_TimeSheetStatusGroupID, T1.tlkpTimeSheetStatusGroup_TimeSheetStatusGroup, T1.tlkpTimeSheetStatusGroup_TimeSheetStatusGroupCode)
    FROM (
        SELECT 
            T.ID AS tlkpTimeSheetStatusGroup_TimeSheetStatusGroupID, 
            T.Name AS tlkpTimeSheetStatusGroup_TimeSheetStatusGroup, 
            T.Code AS tlkpTimeSheetStatusGroup_TimeSheetStatusGroupCode, 
            True AS _from0
        FROM CAREEntities.AttendanceSheetStatusGroups AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps AttendanceSheetStatusGroupPrograms onto the link table
        ''' tlnkTimeSheetStatusGroupProgram. Only the group key is renamed, from
        ''' AttendanceSheetStatusGroupID to TimeSheetStatusGroupID, and ProgramID passes through as
        ''' is. No join or filter is applied, so a link entity pointing at a group or program that
        ''' does not exist is still projected unchanged.
        ''' </summary>
        Private Shared Function GetView146() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkTimeSheetStatusGroupProgram
        [CAREData.Store.tlnkTimeSheetStatusGroupProgram](T1.tlnkTimeSheetStatusGroupProgram_TimeSheetStatusGroupProgramID, T1.tlnkTimeSheetStatusGroupProgram_TimeSheetStatusGroupID, T1.tlnkTimeSheetStatusGroupProgram_ProgramID)
    FROM (
        SELECT 
            T.ID AS tlnkTimeSheetStatusGroupProgram_TimeSheetStatusGroupProgramID, 
            T.AttendanceSheetStatusGroupID AS tlnkTimeSheetStatusGroupProgram_TimeSheetStatusGroupID, 
            T.ProgramID AS tlnkTimeSheetStatusGroupProgram_ProgramID, 
            True AS _from0
        FROM CAREEntities.AttendanceSheetStatusGroupPrograms AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps AttendanceSheetStatusEntries onto tlnkTimeSheetTimeSheetStatus with nine positional
        ''' arguments. AttendanceSheetID becomes TimeSheetID and AttendanceSheetStatusID becomes
        ''' TimeSheetStatusID, while StatusDate, the four entry and update audit values and
        ''' ControlNumber keep their names. The query applies no defaults or conversions, so a null
        ''' property on the entity gives a null in the matching column.
        ''' </summary>
        Private Shared Function GetView147() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkTimeSheetTimeSheetStatus
        [CAREData.Store.tlnkTimeSheetTimeSheetStatus](T1.tlnkTimeSheetTimeSheetStatus_TimeSheetTimeSheetStatusID, T1.tlnkTimeSheetTimeSheetStatus_TimeSheetID, T1.tlnkTimeSheetTimeSheetStatus_TimeSheetStatusID, T1.tlnkTimeSheetTimeSheetStatus_StatusDate, T1.tlnkTimeSheetTimeSheetStatus_EntryUserID, T1.tlnkTimeSheetTimeSheetStatus_EntryDate, T1.tlnkTimeSheetTimeSheetStatus_UpdateUserID, T1.tlnkTimeSheetTimeSheetStatus_UpdateDate, T1.tlnkTimeSheetTimeSheetStatus_ControlNumber)
    FROM (
        SELECT 
            T.ID AS tlnkTimeSheetTimeSheetStatus_TimeSheetTimeSheetStatusID, 
            T.AttendanceSheetID AS tlnkTimeSheetTimeSheetStatus_TimeSheetID, 
            T.AttendanceSheetStatusID AS tlnkTimeSheetTimeSheetStatus_TimeSheetStatusID, 
            T.StatusDate AS tlnkTimeSheetTimeSheetStatus_StatusDate, 
            T.EntryUserID AS tlnkTimeSheetTimeSheetStatus_EntryUserID, 
            T.EntryDate AS tlnkTimeSheetTimeSheetStatus_EntryDate, 
            T.UpdateUserID AS tlnkTimeSheetTimeSheetStatus_UpdateUserID, 
            T.UpdateDate AS tlnkTimeSheetTimeSheetStatus_UpdateDate, 
            T.ControlNumber AS tlnkTimeSheetTimeSheetStatus_ControlNumber, 
            True AS _from0
        FROM CAREEntities.AttendanceSheetStatusEntries AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps AccountCodes onto tlkpAccountCode: ID becomes AccountCodeID and Name becomes
        ''' AccountCode, while ProviderID and ProgramID are copied unchanged. The four constructor
        ''' arguments must stay in the store type's order of key, provider, program and code.
        ''' </summary>
        Private Shared Function GetView148() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpAccountCode
        [CAREData.Store.tlkpAccountCode](T1.tlkpAccountCode_AccountCodeID, T1.tlkpAccountCode_ProviderID, T1.tlkpAccountCode_ProgramID, T1.tlkpAccountCode_AccountCode)
    FROM (
        SELECT 
            T.ID AS tlkpAccountCode_AccountCodeID, 
            T.ProviderID AS tlkpAccountCode_ProviderID, 
            T.ProgramID AS tlkpAccountCode_ProgramID, 
            T.Name AS tlkpAccountCode_AccountCode, 
            True AS _from0
        FROM CAREEntities.AccountCodes AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps AgeBrackets onto tlkpAgeBracket, turning ID into AgeBracketId and Name into
        ''' AgeBracket. MinAge and MaxAge are copied verbatim, and no relation between them is
        ''' imposed here; an entity with MinAge 0 and MaxAge 2 yields a row with exactly 0 and 2.
        ''' </summary>
        Private Shared Function GetView149() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpAgeBracket
        [CAREData.Store.tlkpAgeBracket](T1.tlkpAgeBracket_AgeBracketId, T1.tlkpAgeBracket_AgeBracket, T1.tlkpAgeBracket_MinAge, T1.tlkpAgeBracket_MaxAge)
    FROM (
        SELECT 
            T.ID AS tlkpAgeBracket_AgeBracketId, 
            T.Name AS tlkpAgeBracket_AgeBracket, 
            T.MinAge AS tlkpAgeBracket_MinAge, 
            T.MaxAge AS tlkpAgeBracket_MaxAge, 
            True AS _from0
        FROM CAREEntities.AgeBrackets AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps CD9608Reasons onto tlkpCD9608Reason with the ID, Name and Code renaming used by the
        ''' other lookup views, giving CD9608ReasonID, CD9608Reason and CD9608ReasonCode in that
        ''' positional order.
        ''' </summary>
        Private Shared Function GetView150() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpCD9608Reason
        [CAREData.Store.tlkpCD9608Reason](T1.tlkpCD9608Reason_CD9608ReasonID, T1.tlkpCD9608Reason_CD9608Reason, T1.tlkpCD9608Reason_CD9608ReasonCode)
    FROM (
        SELECT 
            T.ID AS tlkpCD9608Reason_CD9608ReasonID, 
            T.Name AS tlkpCD9608Reason_CD9608Reason, 
            T.Code AS tlkpCD9608Reason_CD9608ReasonCode, 
            True AS _from0
        FROM CAREEntities.CD9608Reasons AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps CertificateReportTypes onto tlkpCertificateType: ID becomes TypeID, Name becomes
        ''' Type, and Show is carried over under its prefixed alias. The entity set name and the
        ''' store type name differ, so a search by either name alone will not find both sides.
        ''' </summary>
        Private Shared Function GetView151() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpCertificateType
        [CAREData.Store.tlkpCertificateType](T1.tlkpCertificateType_TypeID, T1.tlkpCertificateType_Type, T1.tlkpCertificateType_Show)
    FROM (
        SELECT 
            T.ID AS tlkpCertificateType_TypeID, 
            T.Name AS tlkpCertificateType_Type, 
            T.Show AS tlkpCertificateType_Show, 
            True AS _from0
        FROM CAREEntities.CertificateReportTypes AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps ScheduleFixedFees onto tblScheduleFee with fourteen positional arguments.
        ''' Description becomes FeeDescription and Amount becomes FeeAmount, while the rest keep
        ''' their names. The update audit pair comes before the entry pair in both the inner aliases
        ''' and the constructor list; reordering only one of those lists would write update values
        ''' into entry columns and the reverse.
        ''' </summary>
        Private Shared Function GetView152() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblScheduleFee
        [CAREData.Store.tblScheduleFee](T1.tblScheduleFee_ScheduleFeeID, T1.tblScheduleFee_ScheduleID, T1.tblScheduleFee_ProgramID, T1.tblScheduleFee_FeeDescription, T1.tblScheduleFee_FeeAmount, T1.tblScheduleFee_FeeDate, T1.tblScheduleFee_AppliesTo, T1.tblScheduleFee_Recurrence, T1.tblScheduleFee_PaidByParent, T1.tblScheduleFee_FixedFeeTypeID, T1.tblScheduleFee_UpdateUserID, T1.tblScheduleFee_UpdateDate, T1.tblScheduleFee_EntryUserID, T1.tblScheduleFee_EntryDate)
    FROM (
        SELECT 
            T.ID AS tblScheduleFee_ScheduleFeeID, 
            T.ScheduleID AS tblScheduleFee_ScheduleID, 
            T.ProgramID AS tblScheduleFee_ProgramID, 
            T.Description AS tblScheduleFee_FeeDescription, 
            T.Amount AS tblScheduleFee_FeeAmount, 
            T.FeeDate AS tblScheduleFee_FeeDate, 
            T.AppliesTo AS tblScheduleFee_AppliesTo, 
            T.Recurrence AS tblScheduleFee_Recurrence, 
            T.PaidByParent AS tblScheduleFee_PaidByParent, 
            T.FixedFeeTypeID AS tblScheduleFee_FixedFeeTypeID, 
            T.UpdateUserID AS tblScheduleFee_UpdateUserID, 
            T.UpdateDate AS tblScheduleFee_UpdateDate, 
            T.EntryUserID AS tblScheduleFee_EntryUserID, 
            T.EntryDate AS tblScheduleFee_EntryDate, 
            True AS _from0
        FROM CAREEntities.ScheduleFixedFees AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps FixedFeeTypes onto tlkpFixedFeeType with the ID, Name and Code pattern. The
        ''' resulting FixedFeeTypeID carries the same name as the FixedFeeTypeID column that
        ''' GetView152 copies from ScheduleFixedFees.
        ''' </summary>
        Private Shared Function GetView153() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpFixedFeeType
        [CAREData.Store.tlkpFixedFeeType](T1.tlkpFixedFeeType_FixedFeeTypeID, T1.tlkpFixedFeeType_FixedFeeType, T1.tlkpFixedFeeType_FixedFeeTypeCode)
    FROM (
        SELECT 
            T.ID AS tlkpFixedFeeType_FixedFeeTypeID, 
            T.Name AS tlkpFixedFeeType_FixedFeeType, 
            T.Code AS tlkpFixedFeeType_FixedFeeTypeCode, 
            True AS _from0
        FROM CAREEntities.FixedFeeTypes AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps FullTimeCutoffsByProgram onto tlkpFTCutoffProgram with thirteen positional
        ''' arguments. Only ID is renamed, to FTCutoffProgramID, and ProgramID, EffectiveDate and
        ''' the ten cutoff values pass through under identical names. Because the provider-payment
        ''' and family-fee groups are near-identical, swapping two neighbours such as the
        ''' HourlyDailyPT and HourlyDailyFT arguments would still run and would silently exchange
        ''' their values.
        ''' </summary>
        Private Shared Function GetView154() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpFTCutoffProgram
        [CAREData.Store.tlkpFTCutoffProgram](T1.tlkpFTCutoffProgram_FTCutoffProgramID, T1.tlkpFTCutoffProgram_ProgramID, T1.tlkpFTCutoffProgram_EffectiveDate, T1.tlkpFTCutoffProgram_FTCutoffTypeProviderPayment, T1.tlkpFTCutoffProgram_HourlyDailyPTCutoffProviderPayment, T1.tlkpFTCutoffProgram_HourlyDailyFTCutoffProviderPayment, T1.tlkpFTCutoffProgram_WeeklyMonthlyPTCutoffProviderPayment, T1.tlkpFTCutoffProgram_WeeklyMonthlyFTCutoffProviderPayment, T1.tlkpFTCutoffProgram_FTCutoffTypeFamilyFee, T1.tlkpFTCutoffProgram_HourlyDailyPTCutoffFamilyFee, T1.tlkpFTCutoffProgram_HourlyDailyFTCutoffFamilyFee, T1.tlkpFTCutoffProgram_WeeklyMonthlyPTCutoffFamilyFee, T1.tlkpFTCutoffProgram_WeeklyMonthlyFTCutoffFamilyFee)
    FROM (
        SELECT 
            T.ID AS tlkpFTCutoffProgram_FTCutoffProgramID, 
            T.ProgramID AS tlkpFTCutoffProgram_ProgramID, 
            T.EffectiveDate AS tlkpFTCutoffProgram_EffectiveDate, 
            T.FTCutoffTypeProviderPayment AS tlkpFTCutoffProgram_FTCutoffTypeProviderPayment, 
            T.HourlyDailyPTCutoffProviderPayment AS tlkpFTCutoffProgram_HourlyDailyPTCutoffProviderPayment, 
            T.HourlyDailyFTCutoffProviderPayment AS tlkpFTCutoffProgram_HourlyDailyFTCutoffProviderPayment, 
            T.WeeklyMonthlyPTCutoffProviderPayment AS tlkpFTCutoffProgram_WeeklyMonthlyPTCutoffProviderPayment, 
            T.WeeklyMonthlyFTCutoffProviderPayment AS tlkpFTCutoffProgram_WeeklyMonthlyFTCutoffProviderPayment, 
            T.FTCutoffTypeFamilyFee AS tlkpFTCutoffProgram_FTCutoffTypeFamilyFee, 
            T.HourlyDailyPTCutoffFamilyFee AS tlkpFTCutoffProgram_HourlyDailyPTCutoffFamilyFee, 
            T.HourlyDailyFTCutoffFamilyFee AS tlkpFTCutoffProgram_HourlyDailyFTCutoffFamilyFee, 
            T.WeeklyMonthlyPTCutoffFamilyFee AS tlkpFTCutoffProgram_WeeklyMonthlyPTCutoffFamilyFee, 
            T.WeeklyMonthlyFTCutoffFamilyFee AS tlkpFTCutoffProgram_WeeklyMonthlyFTCutoffFamilyFee, 
            True AS _from0
        FROM CAREEntities.FullTimeCutoffsByProgram AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps ScheduleOtherRates onto tblOtherRateType. ID becomes OtherRateTypeID, and the
        ''' care-time, rate-type, payment-type and schedule keys, the Description and Rate values
        ''' and the audit fields keep their names, giving eleven positional arguments in store
        ''' order.
        ''' </summary>
        Private Shared Function GetView155() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblOtherRateType
        [CAREData.Store.tblOtherRateType](T1.tblOtherRateType_OtherRateTypeID, T1.tblOtherRateType_CareTimeID, T1.tblOtherRateType_RateTypeID, T1.tblOtherRateType_PaymentTypeID, T1.tblOtherRateType_Description, T1.tblOtherRateType_Rate, T1.tblOtherRateType_ScheduleID, T1.tblOtherRateType_UpdateUserID, T1.tblOtherRateType_UpdateDate, T1.tblOtherRateType_EntryUserID, T1.tblOtherRateType_EntryDate)
    FROM (
        SELECT 
            T.ID AS tblOtherRateType_OtherRateTypeID, 
            T.CareTimeID AS tblOtherRateType_CareTimeID, 
            T.RateTypeID AS tblOtherRateType_RateTypeID, 
            T.PaymentTypeID AS tblOtherRateType_PaymentTypeID, 
            T.Description AS tblOtherRateType_Description, 
            T.Rate AS tblOtherRateType_Rate, 
            T.ScheduleID AS tblOtherRateType_ScheduleID, 
            T.UpdateUserID AS tblOtherRateType_UpdateUserID, 
            T.UpdateDate AS tblOtherRateType_UpdateDate, 
            T.EntryUserID AS tblOtherRateType_EntryUserID, 
            T.EntryDate AS tblOtherRateType_EntryDate, 
            True AS _from0
        FROM CAREEntities.ScheduleOtherRates AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps FamilyNOACategories onto tlkpNOACategory using the ID, Name and Code pattern,
        ''' producing NOACategoryID, NOACategory and NOACategoryCode.
        ''' </summary>
        Private Shared Function GetView156() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpNOACategory
        [CAREData.Store.tlkpNOACategory](T1.tlkpNOACategory_NOACategoryID, T1.tlkpNOACategory_NOACategory, T1.tlkpNOACategory_NOACategoryCode)
    FROM (
        SELECT 
            T.ID AS tlkpNOACategory_NOACategoryID, 
            T.Name AS tlkpNOACategory_NOACategory, 
            T.Code AS tlkpNOACategory_NOACategoryCode, 
            True AS _from0
        FROM CAREEntities.FamilyNOACategories AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps FamilyNOAFormatItems onto tlkpNOAFormat. ID becomes NOAFormatID, Name becomes
        ''' NOAFormat, and FamilyNOATypeID is renamed to NOATypeID, the same name under which
        ''' GetView158 emits FamilyNOATypes.ID, so both views express that key under one column
        ''' name.
        ''' </summary>
        Private Shared Function GetView157() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpNOAFormat
        [CAREData.Store.tlkpNOAFormat](T1.tlkpNOAFormat_NOAFormatID, T1.tlkpNOAFormat_NOAFormat, T1.tlkpNOAFormat_NOATypeID)
    FROM (
        SELECT 
            T.ID AS tlkpNOAFormat_NOAFormatID, 
            T.Name AS tlkpNOAFormat_NOAFormat, 
            T.FamilyNOATypeID AS tlkpNOAFormat_NOATypeID, 
            True AS _from0
        FROM CAREEntities.FamilyNOAFormatItems AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps FamilyNOATypes onto tlkpNOAType with only two columns: ID becomes NOATypeID and
        ''' Name becomes NOAType.
        ''' </summary>
        Private Shared Function GetView158() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpNOAType
        [CAREData.Store.tlkpNOAType](T1.tlkpNOAType_NOATypeID, T1.tlkpNOAType_NOAType)
    FROM (
        SELECT 
            T.ID AS tlkpNOAType_NOATypeID, 
            T.Name AS tlkpNOAType_NOAType, 
            True AS _from0
        FROM CAREEntities.FamilyNOATypes AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps ProviderRequiredDocuments onto tlkpProviderRequiredDocument. Here Code comes before
        ''' Name in the constructor list, unlike views such as GetView144, because the arguments
        ''' follow this store type's own member order. PortalCode is copied under its prefixed
        ''' alias.
        ''' </summary>
        Private Shared Function GetView159() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpProviderRequiredDocument
        [CAREData.Store.tlkpProviderRequiredDocument](T1.tlkpProviderRequiredDocument_ProviderRequiredDocumentID, T1.tlkpProviderRequiredDocument_ProviderRequiredDocumentCode, T1.tlkpProviderRequiredDocument_ProviderRequiredDocument, T1.tlkpProviderRequiredDocument_PortalCode)
    FROM (
        SELECT 
            T.ID AS tlkpProviderRequiredDocument_ProviderRequiredDocumentID, 
            T.Code AS tlkpProviderRequiredDocument_ProviderRequiredDocumentCode, 
            T.Name AS tlkpProviderRequiredDocument_ProviderRequiredDocument, 
            T.PortalCode AS tlkpProviderRequiredDocument_PortalCode, 
            True AS _from0
        FROM CAREEntities.ProviderRequiredDocuments AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps FamilyRequiredDocuments onto tlkpRequiredDocument with six positional arguments.
        ''' NameSpanish becomes RequiredDocumentSpanish beside the Name-to-RequiredDocument rename,
        ''' and PortalCode and Inactive pass through. As in GetView254's view, Code precedes Name in
        ''' the argument order.
        ''' </summary>
        Private Shared Function GetView160() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpRequiredDocument
        [CAREData.Store.tlkpRequiredDocument](T1.tlkpRequiredDocument_RequiredDocumentID, T1.tlkpRequiredDocument_RequiredDocumentCode, T1.tlkpRequiredDocument_RequiredDocument, T1.tlkpRequiredDocument_RequiredDocumentSpanish, T1.tlkpRequiredDocument_PortalCode, T1.tlkpRequiredDocument_Inactive)
    FROM (
        SELECT 
            T.ID AS tlkpRequiredDocument_RequiredDocumentID, 
            T.Code AS tlkpRequiredDocument_RequiredDocumentCode, 
            T.Name AS tlkpRequiredDocument_RequiredDocument, 
            T.NameSpanish AS tlkpRequiredDocument_RequiredDocumentSpanish, 
            T.PortalCode AS tlkpRequiredDocument_PortalCode, 
            T.Inactive AS tlkpRequiredDocument_Inactive, 
            True AS _from0
        FROM CAREEntities.FamilyRequiredDocuments AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps RateBooks onto tblRateBook: ID becomes RateBookID, Name becomes RateBookName, and
        ''' ProviderID is copied unchanged.
        ''' </summary>
        Private Shared Function GetView161() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblRateBook
        [CAREData.Store.tblRateBook](T1.tblRateBook_RateBookID, T1.tblRateBook_ProviderID, T1.tblRateBook_RateBookName)
    FROM (
        SELECT 
            T.ID AS tblRateBook_RateBookID, 
            T.ProviderID AS tblRateBook_ProviderID, 
            T.Name AS tblRateBook_RateBookName, 
            True AS _from0
        FROM CAREEntities.RateBooks AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps RateBookDetails onto tblRateBookDetail. ID becomes RateBookDetailID, while
        ''' SourceRateBookDetailID, RateBookID, RateBookDetailDescriptionID and InactiveDate keep
        ''' their names. RateBookID and RateBookDetailDescriptionID match the names under which
        ''' GetView161 and GetView164 emit the IDs of their own sets.
        ''' </summary>
        Private Shared Function GetView162() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblRateBookDetail
        [CAREData.Store.tblRateBookDetail](T1.tblRateBookDetail_RateBookDetailID, T1.tblRateBookDetail_SourceRateBookDetailID, T1.tblRateBookDetail_RateBookID, T1.tblRateBookDetail_RateBookDetailDescriptionID, T1.tblRateBookDetail_InactiveDate)
    FROM (
        SELECT 
            T.ID AS tblRateBookDetail_RateBookDetailID, 
            T.SourceRateBookDetailID AS tblRateBookDetail_SourceRateBookDetailID, 
            T.RateBookID AS tblRateBookDetail_RateBookID, 
            T.RateBookDetailDescriptionID AS tblRateBookDetail_RateBookDetailDescriptionID, 
            T.InactiveDate AS tblRateBookDetail_InactiveDate, 
            True AS _from0
        FROM CAREEntities.RateBookDetails AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps RateBookDetailRates onto tblRateBookDetailRate with nine positional arguments. Only
        ''' ID is renamed, to RateBookDetailRateID. StartAge, StopAge, RateTypeID and the full-time,
        ''' part-time and full-fee rates are copied verbatim, with no range check or rounding in the
        ''' query.
        ''' </summary>
        Private Shared Function GetView163() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblRateBookDetailRate
        [CAREData.Store.tblRateBookDetailRate](T1.tblRateBookDetailRate_RateBookDetailRateID, T1.tblRateBookDetailRate_RateBookDetailID, T1.tblRateBookDetailRate_EffectiveDate, T1.tblRateBookDetailRate_StartAge, T1.tblRateBookDetailRate_StopAge, T1.tblRateBookDetailRate_RateTypeID, T1.tblRateBookDetailRate_FullTimeRate, T1.tblRateBookDetailRate_PartTimeRate, T1.tblRateBookDetailRate_FullFeeRate)
    FROM (
        SELECT 
            T.ID AS tblRateBookDetailRate_RateBookDetailRateID, 
            T.RateBookDetailID AS tblRateBookDetailRate_RateBookDetailID, 
            T.EffectiveDate AS tblRateBookDetailRate_EffectiveDate, 
            T.StartAge AS tblRateBookDetailRate_StartAge, 
            T.StopAge AS tblRateBookDetailRate_StopAge, 
            T.RateTypeID AS tblRateBookDetailRate_RateTypeID, 
            T.FullTimeRate AS tblRateBookDetailRate_FullTimeRate, 
            T.PartTimeRate AS tblRateBookDetailRate_PartTimeRate, 
            T.FullFeeRate AS tblRateBookDetailRate_FullFeeRate, 
            True AS _from0
        FROM CAREEntities.RateBookDetailRates AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps RateBookDetailDescriptions onto tlkpRateBookDetailDescription with eleven
        ''' positional arguments. ID becomes RateBookDetailDescriptionID and Name becomes
        ''' RateBookDetailDescription, while FullFee, InactiveDate, PaymentTypeID, the
        ''' SiblingDiscount, Weekend, Evening and SpecialNeeds values, ProgramID and
        ''' BillingCategoryID pass through unchanged and in store order.
        ''' </summary>
        Private Shared Function GetView164() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpRateBookDetailDescription
        [CAREData.Store.tlkpRateBookDetailDescription](T1.tlkpRateBookDetailDescription_RateBookDetailDescriptionID, T1.tlkpRateBookDetailDescription_RateBookDetailDescription, T1.tlkpRateBookDetailDescription_FullFee, T1.tlkpRateBookDetailDescription_InactiveDate, T1.tlkpRateBookDetailDescription_PaymentTypeID, T1.tlkpRateBookDetailDescription_SiblingDiscount, T1.tlkpRateBookDetailDescription_Weekend, T1.tlkpRateBookDetailDescription_Evening, T1.tlkpRateBookDetailDescription_SpecialNeeds, T1.tlkpRateBookDetailDescription_ProgramID, T1.tlkpRateBookDetailDescription_BillingCategoryID)
    FROM (
        SELECT 
            T.ID AS tlkpRateBookDetailDescription_RateBookDetailDescriptionID, 
            T.Name AS tlkpRateBookDetailDescription_RateBookDetailDescription, 
            T.FullFee AS tlkpRateBookDetailDescription_FullFee, 
            T.InactiveDate AS tlkpRateBookDetailDescription_InactiveDate, 
            T.PaymentTypeID AS tlkpRateBookDetailDescription_PaymentTypeID, 
            T.SiblingDiscount AS tlkpRateBookDetailDescription_SiblingDiscount, 
            T.Weekend AS tlkpRateBookDetailDescription_Weekend, 
            T.Evening AS tlkpRateBookDetailDescription_Evening, 
            T.SpecialNeeds AS tlkpRateBookDetailDescription_SpecialNeeds, 
            T.ProgramID AS tlkpRateBookDetailDescription_ProgramID, 
            T.BillingCategoryID AS tlkpRateBookDetailDescription_BillingCategoryID, 
            True AS _from0
        FROM CAREEntities.RateBookDetailDescriptions AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps RegionalMarketRates onto tlkpRegionalMarketRate with eight positional arguments.
        ''' Only ID is renamed, to RegionalMarketRateID. RMRDescriptionID, EffectiveDate, the
        ''' provider-type, age-bracket, care-time and rate-type keys and Rate are copied as they
        ''' are, so an entity with Rate 250 yields a row whose Rate is 250.
        ''' </summary>
        Private Shared Function GetView165() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpRegionalMarketRate
        [CAREData.Store.tlkpRegionalMarketRate](T1.tlkpRegionalMarketRate_RegionalMarketRateID, T1.tlkpRegionalMarketRate_RMRDescriptionID, T1.tlkpRegionalMarketRate_EffectiveDate, T1.tlkpRegionalMarketRate_ProviderTypeID, T1.tlkpRegionalMarketRate_AgeBracketID, T1.tlkpRegionalMarketRate_CareTimeID, T1.tlkpRegionalMarketRate_RateTypeID, T1.tlkpRegionalMarketRate_Rate)
    FROM (
        SELECT 
            T.ID AS tlkpRegionalMarketRate_RegionalMarketRateID, 
            T.RMRDescriptionID AS tlkpRegionalMarketRate_RMRDescriptionID, 
            T.EffectiveDate AS tlkpRegionalMarketRate_EffectiveDate, 
            T.ProviderTypeID AS tlkpRegionalMarketRate_ProviderTypeID, 
            T.AgeBracketID AS tlkpRegionalMarketRate_AgeBracketID, 
            T.CareTimeID AS tlkpRegionalMarketRate_CareTimeID, 
            T.RateTypeID AS tlkpRegionalMarketRate_RateTypeID, 
            T.Rate AS tlkpRegionalMarketRate_Rate, 
            True AS _from0
        FROM CAREEntities.RegionalMarketRates AS T
    ) AS T1")
        End Function

    End Class

End Namespace
