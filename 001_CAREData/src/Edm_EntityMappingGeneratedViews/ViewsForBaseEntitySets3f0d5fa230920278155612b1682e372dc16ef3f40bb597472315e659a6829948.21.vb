' Supplies pre-built Entity Framework query views that tell the runtime how to build conceptual
' CAREData entities from store tables in CAREDataStoreContainer, so these mappings need not be
' worked out at run time. Each Shared GetViewNNN function returns a new DbMappingView wrapping one
' Entity SQL string. None of them reads or changes shared state, so they can be called in any
' order and any number of times. Every view reads a single table with no join or filter and
' renames each store column to an EntityName_Property alias. It then passes those aliases by
' position to the entity type constructor in the outer SELECT VALUE.
Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews

    Friend NotInheritable Partial Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache
    
    ''' <summary>
    ''' Returns the query view for the ScheduleFixedFee entity set, read from tblScheduleFee; it
    ''' takes no input and builds a new object on each call.
    ''' </summary>
    Private Shared Function GetView419() As DbMappingView
    
        ' Entity SQL type constructor arguments are positional, so the fourteen aliases must
        ' appear in the same order as the properties of CAREData.ScheduleFixedFee. The inner query
        ' supplies them: ScheduleFeeID becomes the key ScheduleFixedFee_ID, and FeeDescription and
        ' FeeAmount become Description and Amount. The constant _from0 column is selected but
        ' never passed to the constructor, so it has no effect on the built entity. Because there
        ' is no WHERE clause, each row of tblScheduleFee yields exactly one ScheduleFixedFee.
        Return New DbMappingView("
    SELECT VALUE -- Constructing ScheduleFixedFees
        [CAREData.ScheduleFixedFee](T1.ScheduleFixedFee_ID, T1.ScheduleFixedFee_ScheduleID, T1.ScheduleFixedFee_ProgramID, T1.ScheduleFixedFee_Description, T1.ScheduleFixedFee_Amount, T1.ScheduleFixedFee_FeeDate, T1.ScheduleFixedFee_AppliesTo, T1.ScheduleFixedFee_Recurrence, T1.ScheduleFixedFee_PaidByParent, T1.ScheduleFixedFee_FixedFeeTypeID, T1.ScheduleFixedFee_UpdateUserID, T1.ScheduleFixedFee_UpdateDate, T1.ScheduleFixedFee_EntryUserID, T1.ScheduleFixedFee_EntryDate)
    FROM (
        SELECT 
            T.ScheduleFeeID AS ScheduleFixedFee_ID, 
            T.ScheduleID AS ScheduleFixedFee_ScheduleID, 
            T.ProgramID AS ScheduleFixedFee_ProgramID, 
            T.FeeDescription AS ScheduleFixedFee_Description, 
            T.FeeAmount AS ScheduleFixedFee_Amount, 
            T.FeeDate AS ScheduleFixedFee_FeeDate, 
            T.AppliesTo AS ScheduleFixedFee_AppliesTo, 
            T.Recurrence AS ScheduleFixedFee_Recurrence, 
            T.PaidByParent AS ScheduleFixedFee_PaidByParent, 
            T.FixedFeeTypeID AS ScheduleFixedFee_FixedFeeTypeID, 
            T.UpdateUserID AS ScheduleFixedFee_UpdateUserID, 
            T.UpdateDate AS ScheduleFixedFee_UpdateDate, 
            T.EntryUserID AS ScheduleFixedFee_EntryUserID, 
            T.EntryDate AS ScheduleFixedFee_EntryDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tblScheduleFee AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for the FixedFeeType lookup entity set, read from tlkpFixedFeeType.
    ''' </summary>
    Private Shared Function GetView420() As DbMappingView
    
        ' Three columns map in ID, Name, Code order: FixedFeeTypeID, then the FixedFeeType column,
        ' then FixedFeeTypeCode. If a store column is renamed, only its reference in the inner
        ' SELECT changes; the alias and the constructor argument can stay as they are.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FixedFeeTypes
        [CAREData.FixedFeeType](T1.FixedFeeType_ID, T1.FixedFeeType_Name, T1.FixedFeeType_Code)
    FROM (
        SELECT 
            T.FixedFeeTypeID AS FixedFeeType_ID, 
            T.FixedFeeType AS FixedFeeType_Name, 
            T.FixedFeeTypeCode AS FixedFeeType_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpFixedFeeType AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for FullTimeCutoffByProgram, read from tlkpFTCutoffProgram, with thirteen
    ''' properties keyed on FTCutoffProgramID.
    ''' </summary>
    Private Shared Function GetView421() As DbMappingView
    
        ' The cutoff columns form two parallel groups of five, one suffixed ProviderPayment and
        ' one FamilyFee. Each group holds a cutoff type plus part-time and full-time cutoffs for
        ' hourly/daily and for weekly/monthly. Since binding is by position, swapping two
        ' same-typed aliases in this argument list would put values into the wrong properties
        ' without any error.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FullTimeCutoffsByProgram
        [CAREData.FullTimeCutoffByProgram](T1.FullTimeCutoffByProgram_ID, T1.FullTimeCutoffByProgram_ProgramID, T1.FullTimeCutoffByProgram_EffectiveDate, T1.FullTimeCutoffByProgram_FTCutoffTypeProviderPayment, T1.FullTimeCutoffByProgram_HourlyDailyPTCutoffProviderPayment, T1.FullTimeCutoffByProgram_HourlyDailyFTCutoffProviderPayment, T1.FullTimeCutoffByProgram_WeeklyMonthlyPTCutoffProviderPayment, T1.FullTimeCutoffByProgram_WeeklyMonthlyFTCutoffProviderPayment, T1.FullTimeCutoffByProgram_FTCutoffTypeFamilyFee, T1.FullTimeCutoffByProgram_HourlyDailyPTCutoffFamilyFee, T1.FullTimeCutoffByProgram_HourlyDailyFTCutoffFamilyFee, T1.FullTimeCutoffByProgram_WeeklyMonthlyPTCutoffFamilyFee, T1.FullTimeCutoffByProgram_WeeklyMonthlyFTCutoffFamilyFee)
    FROM (
        SELECT 
            T.FTCutoffProgramID AS FullTimeCutoffByProgram_ID, 
            T.ProgramID AS FullTimeCutoffByProgram_ProgramID, 
            T.EffectiveDate AS FullTimeCutoffByProgram_EffectiveDate, 
            T.FTCutoffTypeProviderPayment AS FullTimeCutoffByProgram_FTCutoffTypeProviderPayment, 
            T.HourlyDailyPTCutoffProviderPayment AS FullTimeCutoffByProgram_HourlyDailyPTCutoffProviderPayment, 
            T.HourlyDailyFTCutoffProviderPayment AS FullTimeCutoffByProgram_HourlyDailyFTCutoffProviderPayment, 
            T.WeeklyMonthlyPTCutoffProviderPayment AS FullTimeCutoffByProgram_WeeklyMonthlyPTCutoffProviderPayment, 
            T.WeeklyMonthlyFTCutoffProviderPayment AS FullTimeCutoffByProgram_WeeklyMonthlyFTCutoffProviderPayment, 
            T.FTCutoffTypeFamilyFee AS FullTimeCutoffByProgram_FTCutoffTypeFamilyFee, 
            T.HourlyDailyPTCutoffFamilyFee AS FullTimeCutoffByProgram_HourlyDailyPTCutoffFamilyFee, 
            T.HourlyDailyFTCutoffFamilyFee AS FullTimeCutoffByProgram_HourlyDailyFTCutoffFamilyFee, 
            T.WeeklyMonthlyPTCutoffFamilyFee AS FullTimeCutoffByProgram_WeeklyMonthlyPTCutoffFamilyFee, 
            T.WeeklyMonthlyFTCutoffFamilyFee AS FullTimeCutoffByProgram_WeeklyMonthlyFTCutoffFamilyFee, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpFTCutoffProgram AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for the ScheduleOtherRate entity set, read from tblOtherRateType.
    ''' </summary>
    Private Shared Function GetView422() As DbMappingView
    
        ' The key ScheduleOtherRate_ID is read from the store column OtherRateTypeID, so entity
        ' identity follows that column. The other ten columns keep their store names behind the
        ' ScheduleOtherRate_ prefix, including ScheduleID and the update and entry audit fields.
        Return New DbMappingView("
    SELECT VALUE -- Constructing ScheduleOtherRates
        [CAREData.ScheduleOtherRate](T1.ScheduleOtherRate_ID, T1.ScheduleOtherRate_CareTimeID, T1.ScheduleOtherRate_RateTypeID, T1.ScheduleOtherRate_PaymentTypeID, T1.ScheduleOtherRate_Description, T1.ScheduleOtherRate_Rate, T1.ScheduleOtherRate_ScheduleID, T1.ScheduleOtherRate_UpdateUserID, T1.ScheduleOtherRate_UpdateDate, T1.ScheduleOtherRate_EntryUserID, T1.ScheduleOtherRate_EntryDate)
    FROM (
        SELECT 
            T.OtherRateTypeID AS ScheduleOtherRate_ID, 
            T.CareTimeID AS ScheduleOtherRate_CareTimeID, 
            T.RateTypeID AS ScheduleOtherRate_RateTypeID, 
            T.PaymentTypeID AS ScheduleOtherRate_PaymentTypeID, 
            T.Description AS ScheduleOtherRate_Description, 
            T.Rate AS ScheduleOtherRate_Rate, 
            T.ScheduleID AS ScheduleOtherRate_ScheduleID, 
            T.UpdateUserID AS ScheduleOtherRate_UpdateUserID, 
            T.UpdateDate AS ScheduleOtherRate_UpdateDate, 
            T.EntryUserID AS ScheduleOtherRate_EntryUserID, 
            T.EntryDate AS ScheduleOtherRate_EntryDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tblOtherRateType AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for the FamilyNOACategory lookup, read from tlkpNOACategory.
    ''' </summary>
    Private Shared Function GetView423() As DbMappingView
    
        ' Follows the same ID, Name, Code shape as FixedFeeType, filled in that order from
        ' NOACategoryID, NOACategory and NOACategoryCode.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyNOACategories
        [CAREData.FamilyNOACategory](T1.FamilyNOACategory_ID, T1.FamilyNOACategory_Name, T1.FamilyNOACategory_Code)
    FROM (
        SELECT 
            T.NOACategoryID AS FamilyNOACategory_ID, 
            T.NOACategory AS FamilyNOACategory_Name, 
            T.NOACategoryCode AS FamilyNOACategory_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpNOACategory AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for FamilyNOAFormatItem, read from tlkpNOAFormat.
    ''' </summary>
    Private Shared Function GetView424() As DbMappingView
    
        ' NOATypeID is exposed here as FamilyNOATypeID. GetView425 exposes the same store column
        ' as the FamilyNOAType key, so the two entity sets share that value.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyNOAFormatItems
        [CAREData.FamilyNOAFormatItem](T1.FamilyNOAFormatItem_ID, T1.FamilyNOAFormatItem_Name, T1.FamilyNOAFormatItem_FamilyNOATypeID)
    FROM (
        SELECT 
            T.NOAFormatID AS FamilyNOAFormatItem_ID, 
            T.NOAFormat AS FamilyNOAFormatItem_Name, 
            T.NOATypeID AS FamilyNOAFormatItem_FamilyNOATypeID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpNOAFormat AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for FamilyNOAType, read from tlkpNOAType.
    ''' </summary>
    Private Shared Function GetView425() As DbMappingView
    
        ' Only two properties are built: NOATypeID as the ID and NOAType as the Name.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyNOATypes
        [CAREData.FamilyNOAType](T1.FamilyNOAType_ID, T1.FamilyNOAType_Name)
    FROM (
        SELECT 
            T.NOATypeID AS FamilyNOAType_ID, 
            T.NOAType AS FamilyNOAType_Name, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpNOAType AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for ProviderRequiredDocument, read from tlkpProviderRequiredDocument.
    ''' </summary>
    Private Shared Function GetView426() As DbMappingView
    
        ' The argument order here is ID, Code, Name, PortalCode, with Code before Name. The lookup
        ' views above use ID, Name, Code instead, so copying one constructor pattern onto another
        ' would misplace values.
        Return New DbMappingView("
    SELECT VALUE -- Constructing ProviderRequiredDocuments
        [CAREData.ProviderRequiredDocument](T1.ProviderRequiredDocument_ID, T1.ProviderRequiredDocument_Code, T1.ProviderRequiredDocument_Name, T1.ProviderRequiredDocument_PortalCode)
    FROM (
        SELECT 
            T.ProviderRequiredDocumentID AS ProviderRequiredDocument_ID, 
            T.ProviderRequiredDocumentCode AS ProviderRequiredDocument_Code, 
            T.ProviderRequiredDocument AS ProviderRequiredDocument_Name, 
            T.PortalCode AS ProviderRequiredDocument_PortalCode, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpProviderRequiredDocument AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for FamilyRequiredDocument, read from tlkpRequiredDocument.
    ''' </summary>
    Private Shared Function GetView427() As DbMappingView
    
        ' Extends the ID, Code, Name, PortalCode layout with RequiredDocumentSpanish as
        ' NameSpanish and an Inactive column. The view has no filter, so rows are returned
        ' whatever their Inactive value.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyRequiredDocuments
        [CAREData.FamilyRequiredDocument](T1.FamilyRequiredDocument_ID, T1.FamilyRequiredDocument_Code, T1.FamilyRequiredDocument_Name, T1.FamilyRequiredDocument_NameSpanish, T1.FamilyRequiredDocument_PortalCode, T1.FamilyRequiredDocument_Inactive)
    FROM (
        SELECT 
            T.RequiredDocumentID AS FamilyRequiredDocument_ID, 
            T.RequiredDocumentCode AS FamilyRequiredDocument_Code, 
            T.RequiredDocument AS FamilyRequiredDocument_Name, 
            T.RequiredDocumentSpanish AS FamilyRequiredDocument_NameSpanish, 
            T.PortalCode AS FamilyRequiredDocument_PortalCode, 
            T.Inactive AS FamilyRequiredDocument_Inactive, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpRequiredDocument AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for RateBook, read from tblRateBook.
    ''' </summary>
    Private Shared Function GetView428() As DbMappingView
    
        ' Each rate book carries its ProviderID. RateBookID becomes the key, and it is the same
        ' store column that GetView429 maps as RateBookDetail_RateBookID.
        Return New DbMappingView("
    SELECT VALUE -- Constructing RateBooks
        [CAREData.RateBook](T1.RateBook_ID, T1.RateBook_ProviderID, T1.RateBook_Name)
    FROM (
        SELECT 
            T.RateBookID AS RateBook_ID, 
            T.ProviderID AS RateBook_ProviderID, 
            T.RateBookName AS RateBook_Name, 
            True AS _from0
        FROM CAREDataStoreContainer.tblRateBook AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for RateBookDetail, read from tblRateBookDetail.
    ''' </summary>
    Private Shared Function GetView429() As DbMappingView
    
        ' Carries RateBookID, the key column exposed by GetView428. It also carries
        ' RateBookDetailDescriptionID, the store column that GetView431 maps as its key.
        ' InactiveDate is passed through unchanged, and rows are not filtered on it.
        Return New DbMappingView("
    SELECT VALUE -- Constructing RateBookDetails
        [CAREData.RateBookDetail](T1.RateBookDetail_ID, T1.RateBookDetail_SourceRateBookDetailID, T1.RateBookDetail_RateBookID, T1.RateBookDetail_RateBookDetailDescriptionID, T1.RateBookDetail_InactiveDate)
    FROM (
        SELECT 
            T.RateBookDetailID AS RateBookDetail_ID, 
            T.SourceRateBookDetailID AS RateBookDetail_SourceRateBookDetailID, 
            T.RateBookID AS RateBookDetail_RateBookID, 
            T.RateBookDetailDescriptionID AS RateBookDetail_RateBookDetailDescriptionID, 
            T.InactiveDate AS RateBookDetail_InactiveDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tblRateBookDetail AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for RateBookDetailRate, read from tblRateBookDetailRate.
    ''' </summary>
    Private Shared Function GetView430() As DbMappingView
    
        ' Nine positional arguments are passed in this order: key, RateBookDetailID,
        ' EffectiveDate, StartAge, StopAge, RateTypeID, then FullTimeRate, PartTimeRate and
        ' FullFeeRate. Reordering the last three would swap rate values between properties.
        Return New DbMappingView("
    SELECT VALUE -- Constructing RateBookDetailRates
        [CAREData.RateBookDetailRate](T1.RateBookDetailRate_ID, T1.RateBookDetailRate_RateBookDetailID, T1.RateBookDetailRate_EffectiveDate, T1.RateBookDetailRate_StartAge, T1.RateBookDetailRate_StopAge, T1.RateBookDetailRate_RateTypeID, T1.RateBookDetailRate_FullTimeRate, T1.RateBookDetailRate_PartTimeRate, T1.RateBookDetailRate_FullFeeRate)
    FROM (
        SELECT 
            T.RateBookDetailRateID AS RateBookDetailRate_ID, 
            T.RateBookDetailID AS RateBookDetailRate_RateBookDetailID, 
            T.EffectiveDate AS RateBookDetailRate_EffectiveDate, 
            T.StartAge AS RateBookDetailRate_StartAge, 
            T.StopAge AS RateBookDetailRate_StopAge, 
            T.RateTypeID AS RateBookDetailRate_RateTypeID, 
            T.FullTimeRate AS RateBookDetailRate_FullTimeRate, 
            T.PartTimeRate AS RateBookDetailRate_PartTimeRate, 
            T.FullFeeRate AS RateBookDetailRate_FullFeeRate, 
            True AS _from0
        FROM CAREDataStoreContainer.tblRateBookDetailRate AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for RateBookDetailDescription, read from tlkpRateBookDetailDescription.
    ''' </summary>
    Private Shared Function GetView431() As DbMappingView
    
        ' The RateBookDetailDescription column becomes Name. The remaining nine columns, from
        ' FullFee through BillingCategoryID, keep their store names and their order in the
        ' constructor.
        Return New DbMappingView("
    SELECT VALUE -- Constructing RateBookDetailDescriptions
        [CAREData.RateBookDetailDescription](T1.RateBookDetailDescription_ID, T1.RateBookDetailDescription_Name, T1.RateBookDetailDescription_FullFee, T1.RateBookDetailDescription_InactiveDate, T1.RateBookDetailDescription_PaymentTypeID, T1.RateBookDetailDescription_SiblingDiscount, T1.RateBookDetailDescription_Weekend, T1.RateBookDetailDescription_Evening, T1.RateBookDetailDescription_SpecialNeeds, T1.RateBookDetailDescription_ProgramID, T1.RateBookDetailDescription_BillingCategoryID)
    FROM (
        SELECT 
            T.RateBookDetailDescriptionID AS RateBookDetailDescription_ID, 
            T.RateBookDetailDescription AS RateBookDetailDescription_Name, 
            T.FullFee AS RateBookDetailDescription_FullFee, 
            T.InactiveDate AS RateBookDetailDescription_InactiveDate, 
            T.PaymentTypeID AS RateBookDetailDescription_PaymentTypeID, 
            T.SiblingDiscount AS RateBookDetailDescription_SiblingDiscount, 
            T.Weekend AS RateBookDetailDescription_Weekend, 
            T.Evening AS RateBookDetailDescription_Evening, 
            T.SpecialNeeds AS RateBookDetailDescription_SpecialNeeds, 
            T.ProgramID AS RateBookDetailDescription_ProgramID, 
            T.BillingCategoryID AS RateBookDetailDescription_BillingCategoryID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpRateBookDetailDescription AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for RegionalMarketRate, read from tlkpRegionalMarketRate.
    ''' </summary>
    Private Shared Function GetView432() As DbMappingView
    
        ' Each rate row is identified by RegionalMarketRateID. It carries RMRDescriptionID,
        ' EffectiveDate, ProviderTypeID, AgeBracketID, CareTimeID and RateTypeID before the Rate
        ' value, all under unchanged names.
        Return New DbMappingView("
    SELECT VALUE -- Constructing RegionalMarketRates
        [CAREData.RegionalMarketRate](T1.RegionalMarketRate_ID, T1.RegionalMarketRate_RMRDescriptionID, T1.RegionalMarketRate_EffectiveDate, T1.RegionalMarketRate_ProviderTypeID, T1.RegionalMarketRate_AgeBracketID, T1.RegionalMarketRate_CareTimeID, T1.RegionalMarketRate_RateTypeID, T1.RegionalMarketRate_Rate)
    FROM (
        SELECT 
            T.RegionalMarketRateID AS RegionalMarketRate_ID, 
            T.RMRDescriptionID AS RegionalMarketRate_RMRDescriptionID, 
            T.EffectiveDate AS RegionalMarketRate_EffectiveDate, 
            T.ProviderTypeID AS RegionalMarketRate_ProviderTypeID, 
            T.AgeBracketID AS RegionalMarketRate_AgeBracketID, 
            T.CareTimeID AS RegionalMarketRate_CareTimeID, 
            T.RateTypeID AS RegionalMarketRate_RateTypeID, 
            T.Rate AS RegionalMarketRate_Rate, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpRegionalMarketRate AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for RMRMultiplier, read from tlkpRMRMultiplier.
    ''' </summary>
    Private Shared Function GetView433() As DbMappingView
    
        ' Carries the same RMRDescriptionID and EffectiveDate columns as RegionalMarketRate, and
        ' RMRMultiplierCode becomes Code. The evening/weekend From and To columns come in
        ' Relation, Percent pairs, and their order in the argument list must match the entity's
        ' properties.
        Return New DbMappingView("
    SELECT VALUE -- Constructing RMRMultipliers
        [CAREData.RMRMultiplier](T1.RMRMultiplier_ID, T1.RMRMultiplier_RMRDescriptionID, T1.RMRMultiplier_EffectiveDate, T1.RMRMultiplier_Multiplier, T1.RMRMultiplier_Code, T1.RMRMultiplier_EveningWeekendFromRelation, T1.RMRMultiplier_EveningWeekendFromPercent, T1.RMRMultiplier_EveningWeekendToRelation, T1.RMRMultiplier_EveningWeekendToPercent, T1.RMRMultiplier_AppliesToExempt, T1.RMRMultiplier_AppliesToNonExempt)
    FROM (
        SELECT 
            T.RMRMultiplierID AS RMRMultiplier_ID, 
            T.RMRDescriptionID AS RMRMultiplier_RMRDescriptionID, 
            T.EffectiveDate AS RMRMultiplier_EffectiveDate, 
            T.Multiplier AS RMRMultiplier_Multiplier, 
            T.RMRMultiplierCode AS RMRMultiplier_Code, 
            T.EveningWeekendFromRelation AS RMRMultiplier_EveningWeekendFromRelation, 
            T.EveningWeekendFromPercent AS RMRMultiplier_EveningWeekendFromPercent, 
            T.EveningWeekendToRelation AS RMRMultiplier_EveningWeekendToRelation, 
            T.EveningWeekendToPercent AS RMRMultiplier_EveningWeekendToPercent, 
            T.AppliesToExempt AS RMRMultiplier_AppliesToExempt, 
            T.AppliesToNonExempt AS RMRMultiplier_AppliesToNonExempt, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpRMRMultiplier AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for SchoolDistrict, read from tlkpSchoolDistrict.
    ''' </summary>
    Private Shared Function GetView434() As DbMappingView
    
        ' Only two properties are built: SchoolDistrictID as the ID and the SchoolDistrict column
        ' as the Name.
        Return New DbMappingView("
    SELECT VALUE -- Constructing SchoolDistricts
        [CAREData.SchoolDistrict](T1.SchoolDistrict_ID, T1.SchoolDistrict_Name)
    FROM (
        SELECT 
            T.SchoolDistrictID AS SchoolDistrict_ID, 
            T.SchoolDistrict AS SchoolDistrict_Name, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpSchoolDistrict AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for SchoolDistrictVacation, read from tlkpSchoolDistrictVacation.
    ''' </summary>
    Private Shared Function GetView435() As DbMappingView
    
        ' The store Description column becomes Name, and SchoolDistrictID is the same column that
        ' GetView434 maps as its key.
        Return New DbMappingView("
    SELECT VALUE -- Constructing SchoolDistrictVacations
        [CAREData.SchoolDistrictVacation](T1.SchoolDistrictVacation_ID, T1.SchoolDistrictVacation_SchoolDistrictID, T1.SchoolDistrictVacation_Name, T1.SchoolDistrictVacation_StartDate, T1.SchoolDistrictVacation_StopDate)
    FROM (
        SELECT 
            T.SchoolDistrictVacationID AS SchoolDistrictVacation_ID, 
            T.SchoolDistrictID AS SchoolDistrictVacation_SchoolDistrictID, 
            T.Description AS SchoolDistrictVacation_Name, 
            T.StartDate AS SchoolDistrictVacation_StartDate, 
            T.StopDate AS SchoolDistrictVacation_StopDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpSchoolDistrictVacation AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for SchoolTrackVacation, read from tlkpSchoolTrackVacation.
    ''' </summary>
    Private Shared Function GetView436() As DbMappingView
    
        ' TemplateSchoolTrackVacationID is exposed as SchoolTrackVacationTemplateID, the same
        ' store column that GetView438 maps as its key. Description becomes Name, as in the other
        ' vacation views.
        Return New DbMappingView("
    SELECT VALUE -- Constructing SchoolTrackVacations
        [CAREData.SchoolTrackVacation](T1.SchoolTrackVacation_ID, T1.SchoolTrackVacation_SchoolTrackVacationTemplateID, T1.SchoolTrackVacation_SchoolTrackID, T1.SchoolTrackVacation_Name, T1.SchoolTrackVacation_StartDate, T1.SchoolTrackVacation_StopDate)
    FROM (
        SELECT 
            T.SchoolTrackVacationID AS SchoolTrackVacation_ID, 
            T.TemplateSchoolTrackVacationID AS SchoolTrackVacation_SchoolTrackVacationTemplateID, 
            T.SchoolTrackID AS SchoolTrackVacation_SchoolTrackID, 
            T.Description AS SchoolTrackVacation_Name, 
            T.StartDate AS SchoolTrackVacation_StartDate, 
            T.StopDate AS SchoolTrackVacation_StopDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpSchoolTrackVacation AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for SchoolTrackTemplate, read from tlkpTemplateSchoolTrack.
    ''' </summary>
    Private Shared Function GetView437() As DbMappingView
    
        ' TemplateSchoolTrackID becomes the ID, and the table's SchoolTrack column becomes the
        ' Name.
        Return New DbMappingView("
    SELECT VALUE -- Constructing SchoolTrackTemplates
        [CAREData.SchoolTrackTemplate](T1.SchoolTrackTemplate_ID, T1.SchoolTrackTemplate_Name)
    FROM (
        SELECT 
            T.TemplateSchoolTrackID AS SchoolTrackTemplate_ID, 
            T.SchoolTrack AS SchoolTrackTemplate_Name, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpTemplateSchoolTrack AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for SchoolTrackVacationTemplate, read from tlkpTemplateSchoolTrackVacation.
    ''' </summary>
    Private Shared Function GetView438() As DbMappingView
    
        ' TemplateSchoolTrackID is the same column GetView437 maps as its key, exposed here as
        ' SchoolTrackVacationTemplate_SchoolTrackTemplateID.
        Return New DbMappingView("
    SELECT VALUE -- Constructing SchoolTrackVacationTemplates
        [CAREData.SchoolTrackVacationTemplate](T1.SchoolTrackVacationTemplate_ID, T1.SchoolTrackVacationTemplate_SchoolTrackTemplateID, T1.SchoolTrackVacationTemplate_Name, T1.SchoolTrackVacationTemplate_StartDate, T1.SchoolTrackVacationTemplate_StopDate)
    FROM (
        SELECT 
            T.TemplateSchoolTrackVacationID AS SchoolTrackVacationTemplate_ID, 
            T.TemplateSchoolTrackID AS SchoolTrackVacationTemplate_SchoolTrackTemplateID, 
            T.Description AS SchoolTrackVacationTemplate_Name, 
            T.StartDate AS SchoolTrackVacationTemplate_StartDate, 
            T.StopDate AS SchoolTrackVacationTemplate_StopDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpTemplateSchoolTrackVacation AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument, read from
    ''' tlkpParticipantOtherDocuments_ST110A.
    ''' </summary>
    Private Shared Function GetView439() As DbMappingView
    
        ' These aliases contain a period, so they are escaped with square brackets both where they
        ' are defined and where T1 references them. Without the brackets, Entity SQL would read
        ' the period as member access and fail to resolve the name.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocuments
        [CAREData.FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument](T1.[FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument.ID], T1.[FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument.Code], T1.[FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument.Name], T1.[FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument.NameSpanish])
    FROM (
        SELECT 
            T.ParticipantOtherDocumentsID AS [FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument.ID], 
            T.ParticipantOtherDocumentsCode AS [FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument.Code], 
            T.ParticipantOtherDocuments AS [FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument.Name], 
            T.ParticipantOtherDocumentsSpanish AS [FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument.NameSpanish], 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpParticipantOtherDocuments_ST110A AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument, read from
    ''' tlkpProviderOtherDocuments_ST110A.
    ''' </summary>
    Private Shared Function GetView440() As DbMappingView
    
        ' Uses the same bracketed-alias pattern and the ID, Code, Name, NameSpanish order as
        ' GetView439, but reads the ProviderOtherDocuments columns.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocuments
        [CAREData.FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument](T1.[FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument.ID], T1.[FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument.Code], T1.[FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument.Name], T1.[FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument.NameSpanish])
    FROM (
        SELECT 
            T.ProviderOtherDocumentsID AS [FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument.ID], 
            T.ProviderOtherDocumentsCode AS [FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument.Code], 
            T.ProviderOtherDocuments AS [FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument.Name], 
            T.ProviderOtherDocumentsSpanish AS [FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument.NameSpanish], 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpProviderOtherDocuments_ST110A AS T
    ) AS T1")
    
    End Function
    
    ''' <summary>
    ''' Returns the view for TrustlineResult, read from tlkpTrustlineResults.
    ''' </summary>
    Private Shared Function GetView441() As DbMappingView
    
        ' Builds ID, Name, Code in that order: ResultsDescription supplies Name, ResultsCode
        ' supplies Code, and TrustlineResultsID is the key.
        Return New DbMappingView("
    SELECT VALUE -- Constructing TrustlineResults
        [CAREData.TrustlineResult](T1.TrustlineResult_ID, T1.TrustlineResult_Name, T1.TrustlineResult_Code)
    FROM (
        SELECT 
            T.TrustlineResultsID AS TrustlineResult_ID, 
            T.ResultsDescription AS TrustlineResult_Name, 
            T.ResultsCode AS TrustlineResult_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpTrustlineResults AS T
    ) AS T1")
    
    End Function

End Class

End Namespace
