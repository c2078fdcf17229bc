' Pre-generated Entity Framework mapping views for part of the CAREData model, each held as Entity
' SQL text in a class that derives from DbMappingViewCache. Each Private Shared GetView function
' takes no input, reads no shared state, and returns a new DbMappingView wrapping one fixed query
' string. Query views read a store table from CAREDataStoreContainer and construct entity
' instances. Update views read an entity set from CAREEntities and construct store rows. The
' report header and the subsidized provider header each get both directions, while GetView694
' builds only the query direction for the accounting entries, and no view has a WHERE clause, so
' every source row appears in its result.
Namespace Edm_EntityMappingGeneratedViews

    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache

        ''' <summary>
        ''' Query view for the accounting entity set: each row of tblFENVARIO8501DORTANOR_Accounting
        ''' becomes one FENVARIO8501DORTANORReportAccountingEntry, with every column copied across
        ''' unchanged under the same property name. No value is computed, converted or combined, so
        ''' changing a column here only moves data and never alters it. FiscalYear and DivisionID
        ''' lead the argument list and ProgramGroupID comes last, the same tail position the header
        ''' query view in GetView696 gives ProgramGroupID. Each call builds a fresh DbMappingView
        ''' over the same literal string.
        ''' </summary>
        Private Shared Function GetView694() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' An Entity SQL type constructor is positional: the first argument fills the type's
            ' first property, the second fills the second, and so on. That is why
            ' SectionIVTotalStaffTrainingCostPrior and SectionIVTotalStaffTrainingCostCurrent sit
            ' after SectionVIOtherCurrent instead of with the other Section IV fields. Regrouping
            ' them by section would hand later values to the wrong properties. The inner SELECT is
            ' referenced through T1 by alias, so its own column order binds nothing. The "--
            ' Constructing" text is a line comment that runs to the line break, so that newline
            ' must stay or the rest of the query turns into comment.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FENVARIO8501DORTANORReportAccountingEntries
        [CAREData.FENVARIO8501DORTANORReportAccountingEntry](T1.FENVARIO8501DORTANORReportAccountingEntry_FiscalYear, T1.FENVARIO8501DORTANORReportAccountingEntry_DivisionID, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIChildNutritionProgramsPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIChildNutritionProgramsCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIICountyMaintenanceOfEffortPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIICountyMaintenanceOfEffortCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIRestrictedIncomeOtherDescription, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIRestrictedIncomeOtherPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIRestrictedIncomeOtherCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIITransferFromReserveContractNumber1, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIITransferFromReserveContractNumber2, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIITransferFromReserveGeneralPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIITransferFromReserveGeneralCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIITransferFromReserveProfessionalDevelopmentPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIITransferFromReserveProfessionalDevelopmentCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenContractNumber1, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenContractNumber2, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIInterestEarnedOnChildDevContractNumber, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIInterestEarnedOnChildDevPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIInterestEarnedOnChildDevCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIApportionmentPaymentsContractNumber, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIApportionmentPaymentsPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIApportionmentPaymentsCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIFamilyFeesForNoncertifiedChildrenPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIFamilyFeesForNoncertifiedChildrenCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIHeadStartPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIHeadStartCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherDescription, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVDirectPaymentsToProvidersPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVDirectPaymentsToProvidersCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVCertificatedSalariesPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVCertificatedSalariesCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVClassifiedSalariesPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVClassifiedSalariesCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVEmployeeBenefitsPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVEmployeeBenefitsCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVBooksAndSuppliesPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVBooksAndSuppliesCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVServicesAndOtherOperatingExpensesPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVServicesAndOtherOperatingExpensesCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVOtherApprovedCapitalOutlayPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVOtherApprovedCapitalOutlayCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVNewEquipmentPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVNewEquipmentCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVEquipmentReplacementPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVEquipmentReplacementCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVDepreciationOrUseAllowancePrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVDepreciationOrUseAllowanceCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVStartUpExpensesPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVStartUpExpensesCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVBudgetImpasseCreditPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVBudgetImpasseCreditCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVIndirectCostsPercentage, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVIndirectCostsPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVIndirectCostsCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVTotalAdministrativeCostPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVTotalAdministrativeCostCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVEnhancementFundingPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVEnhancementFundingCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVOtherDescription, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVOtherPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVOtherCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVICertificatedSalariesPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVICertificatedSalariesCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVIClassifiedSalariesPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVIClassifiedSalariesCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVIEmployeeBenefitsPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVIEmployeeBenefitsCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVIBooksAndSuppliesPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVIBooksAndSuppliesCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVIServicesAndOtherOperatingExpensesPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVIServicesAndOtherOperatingExpensesCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVIEquipmentCapitalOutlayPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVIEquipmentCapitalOutlayCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVIDepreciationOrUseAllowancePrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVIDepreciationOrUseAllowanceCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVIIndirectCostsPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVIIndirectCostsCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVINonreimbursableCapitalOutlayPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVINonreimbursableCapitalOutlayCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVIOtherDescription, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVIOtherPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVIOtherCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVTotalStaffTrainingCostPrior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionIVTotalStaffTrainingCostCurrent, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVOther2Description, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVOther2Prior, T1.FENVARIO8501DORTANORReportAccountingEntry_SectionVOther2Current, T1.FENVARIO8501DORTANORReportAccountingEntry_ProgramGroupID)
    FROM (
        SELECT 
            T.FiscalYear AS FENVARIO8501DORTANORReportAccountingEntry_FiscalYear, 
            T.DivisionID AS FENVARIO8501DORTANORReportAccountingEntry_DivisionID, 
            T.SectionIIIChildNutritionProgramsPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIChildNutritionProgramsPrior, 
            T.SectionIIIChildNutritionProgramsCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIChildNutritionProgramsCurrent, 
            T.SectionIIICountyMaintenanceOfEffortPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIICountyMaintenanceOfEffortPrior, 
            T.SectionIIICountyMaintenanceOfEffortCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIICountyMaintenanceOfEffortCurrent, 
            T.SectionIIIRestrictedIncomeOtherDescription AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIRestrictedIncomeOtherDescription, 
            T.SectionIIIRestrictedIncomeOtherPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIRestrictedIncomeOtherPrior, 
            T.SectionIIIRestrictedIncomeOtherCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIRestrictedIncomeOtherCurrent, 
            T.SectionIIITransferFromReserveContractNumber1 AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIITransferFromReserveContractNumber1, 
            T.SectionIIITransferFromReserveContractNumber2 AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIITransferFromReserveContractNumber2, 
            T.SectionIIITransferFromReserveGeneralPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIITransferFromReserveGeneralPrior, 
            T.SectionIIITransferFromReserveGeneralCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIITransferFromReserveGeneralCurrent, 
            T.SectionIIITransferFromReserveProfessionalDevelopmentPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIITransferFromReserveProfessionalDevelopmentPrior, 
            T.SectionIIITransferFromReserveProfessionalDevelopmentCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIITransferFromReserveProfessionalDevelopmentCurrent, 
            T.SectionIIIFamilyFeesForCertifiedChildrenContractNumber1 AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenContractNumber1, 
            T.SectionIIIFamilyFeesForCertifiedChildrenContractNumber2 AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenContractNumber2, 
            T.SectionIIIFamilyFeesForCertifiedChildrenPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenPrior, 
            T.SectionIIIFamilyFeesForCertifiedChildrenCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenCurrent, 
            T.SectionIIIInterestEarnedOnChildDevContractNumber AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIInterestEarnedOnChildDevContractNumber, 
            T.SectionIIIInterestEarnedOnChildDevPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIInterestEarnedOnChildDevPrior, 
            T.SectionIIIInterestEarnedOnChildDevCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIInterestEarnedOnChildDevCurrent, 
            T.SectionIIIApportionmentPaymentsContractNumber AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIApportionmentPaymentsContractNumber, 
            T.SectionIIIApportionmentPaymentsPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIApportionmentPaymentsPrior, 
            T.SectionIIIApportionmentPaymentsCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIApportionmentPaymentsCurrent, 
            T.SectionIIIFamilyFeesForNoncertifiedChildrenPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIFamilyFeesForNoncertifiedChildrenPrior, 
            T.SectionIIIFamilyFeesForNoncertifiedChildrenCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIFamilyFeesForNoncertifiedChildrenCurrent, 
            T.SectionIIIHeadStartPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIHeadStartPrior, 
            T.SectionIIIHeadStartCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIHeadStartCurrent, 
            T.SectionIIIUnrestrictedIncomeOtherDescription AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherDescription, 
            T.SectionIIIUnrestrictedIncomeOtherPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherPrior, 
            T.SectionIIIUnrestrictedIncomeOtherCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherCurrent, 
            T.SectionIVDirectPaymentsToProvidersPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVDirectPaymentsToProvidersPrior, 
            T.SectionIVDirectPaymentsToProvidersCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVDirectPaymentsToProvidersCurrent, 
            T.SectionIVCertificatedSalariesPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVCertificatedSalariesPrior, 
            T.SectionIVCertificatedSalariesCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVCertificatedSalariesCurrent, 
            T.SectionIVClassifiedSalariesPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVClassifiedSalariesPrior, 
            T.SectionIVClassifiedSalariesCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVClassifiedSalariesCurrent, 
            T.SectionIVEmployeeBenefitsPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVEmployeeBenefitsPrior, 
            T.SectionIVEmployeeBenefitsCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVEmployeeBenefitsCurrent, 
            T.SectionIVBooksAndSuppliesPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVBooksAndSuppliesPrior, 
            T.SectionIVBooksAndSuppliesCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVBooksAndSuppliesCurrent, 
            T.SectionIVServicesAndOtherOperatingExpensesPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVServicesAndOtherOperatingExpensesPrior, 
            T.SectionIVServicesAndOtherOperatingExpensesCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVServicesAndOtherOperatingExpensesCurrent, 
            T.SectionIVOtherApprovedCapitalOutlayPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVOtherApprovedCapitalOutlayPrior, 
            T.SectionIVOtherApprovedCapitalOutlayCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVOtherApprovedCapitalOutlayCurrent, 
            T.SectionIVNewEquipmentPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVNewEquipmentPrior, 
            T.SectionIVNewEquipmentCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVNewEquipmentCurrent, 
            T.SectionIVEquipmentReplacementPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVEquipmentReplacementPrior, 
            T.SectionIVEquipmentReplacementCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVEquipmentReplacementCurrent, 
            T.SectionIVDepreciationOrUseAllowancePrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVDepreciationOrUseAllowancePrior, 
            T.SectionIVDepreciationOrUseAllowanceCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVDepreciationOrUseAllowanceCurrent, 
            T.SectionIVStartUpExpensesPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVStartUpExpensesPrior, 
            T.SectionIVStartUpExpensesCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVStartUpExpensesCurrent, 
            T.SectionIVBudgetImpasseCreditPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVBudgetImpasseCreditPrior, 
            T.SectionIVBudgetImpasseCreditCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVBudgetImpasseCreditCurrent, 
            T.SectionIVIndirectCostsPercentage AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVIndirectCostsPercentage, 
            T.SectionIVIndirectCostsPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVIndirectCostsPrior, 
            T.SectionIVIndirectCostsCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVIndirectCostsCurrent, 
            T.SectionIVTotalAdministrativeCostPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVTotalAdministrativeCostPrior, 
            T.SectionIVTotalAdministrativeCostCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVTotalAdministrativeCostCurrent, 
            T.SectionVEnhancementFundingPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionVEnhancementFundingPrior, 
            T.SectionVEnhancementFundingCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionVEnhancementFundingCurrent, 
            T.SectionVOtherDescription AS FENVARIO8501DORTANORReportAccountingEntry_SectionVOtherDescription, 
            T.SectionVOtherPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionVOtherPrior, 
            T.SectionVOtherCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionVOtherCurrent, 
            T.SectionVICertificatedSalariesPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionVICertificatedSalariesPrior, 
            T.SectionVICertificatedSalariesCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionVICertificatedSalariesCurrent, 
            T.SectionVIClassifiedSalariesPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionVIClassifiedSalariesPrior, 
            T.SectionVIClassifiedSalariesCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionVIClassifiedSalariesCurrent, 
            T.SectionVIEmployeeBenefitsPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionVIEmployeeBenefitsPrior, 
            T.SectionVIEmployeeBenefitsCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionVIEmployeeBenefitsCurrent, 
            T.SectionVIBooksAndSuppliesPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionVIBooksAndSuppliesPrior, 
            T.SectionVIBooksAndSuppliesCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionVIBooksAndSuppliesCurrent, 
            T.SectionVIServicesAndOtherOperatingExpensesPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionVIServicesAndOtherOperatingExpensesPrior, 
            T.SectionVIServicesAndOtherOperatingExpensesCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionVIServicesAndOtherOperatingExpensesCurrent, 
            T.SectionVIEquipmentCapitalOutlayPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionVIEquipmentCapitalOutlayPrior, 
            T.SectionVIEquipmentCapitalOutlayCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionVIEquipmentCapitalOutlayCurrent, 
            T.SectionVIDepreciationOrUseAllowancePrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionVIDepreciationOrUseAllowancePrior, 
            T.SectionVIDepreciationOrUseAllowanceCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionVIDepreciationOrUseAllowanceCurrent, 
            T.SectionVIIndirectCostsPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionVIIndirectCostsPrior, 
            T.SectionVIIndirectCostsCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionVIIndirectCostsCurrent, 
            T.SectionVINonreimbursableCapitalOutlayPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionVINonreimbursableCapitalOutlayPrior, 
            T.SectionVINonreimbursableCapitalOutlayCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionVINonreimbursableCapitalOutlayCurrent, 
            T.SectionVIOtherDescription AS FENVARIO8501DORTANORReportAccountingEntry_SectionVIOtherDescription, 
            T.SectionVIOtherPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionVIOtherPrior, 
            T.SectionVIOtherCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionVIOtherCurrent, 
            T.SectionIVTotalStaffTrainingCostPrior AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVTotalStaffTrainingCostPrior, 
            T.SectionIVTotalStaffTrainingCostCurrent AS FENVARIO8501DORTANORReportAccountingEntry_SectionIVTotalStaffTrainingCostCurrent, 
            T.SectionVOther2Description AS FENVARIO8501DORTANORReportAccountingEntry_SectionVOther2Description, 
            T.SectionVOther2Prior AS FENVARIO8501DORTANORReportAccountingEntry_SectionVOther2Prior, 
            T.SectionVOther2Current AS FENVARIO8501DORTANORReportAccountingEntry_SectionVOther2Current, 
            T.ProgramGroupID AS FENVARIO8501DORTANORReportAccountingEntry_ProgramGroupID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFENVARIO8501DORTANOR_Accounting AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for the header: it runs the other way from GetView696, building store rows
        ''' of tblFENVARIO8501DORTANOR_Header from the FENVARIO8501DORTANORReportHeader entity set. Entity Framework
        ''' uses it to work out which table rows change when header entities are saved. The store
        ''' type's constructor takes DivisionID, ProgramGroupID and then the remaining columns,
        ''' which is the table's column order. The entity side in GetView696 puts ProgramGroupID
        ''' last, so the two argument lists cannot be copied from one to the other. The aliases hold
        ''' a dot, which is why they are bracketed in Entity SQL; without the brackets the dot would
        ''' be read as member access.
        ''' </summary>
        Private Shared Function GetView695() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The outer constructor fetches each inner column by its exact bracketed alias. If,
            ' for example, the alias on T.County were renamed,
            ' T1.[tblFENVARIO8501DORTANOR_Header.County] in the argument list would need the
            ' identical change. The type name carries the CAREData.Store prefix because it names a
            ' store row type, and the source is CAREEntities because this direction starts from
            ' entities. Swapping either one would point the view at the wrong side of the mapping.
            ' The inner SELECT lists ProgramGroupID second only to mirror the constructor, since
            ' the aliases alone decide which value goes where.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblFENVARIO8501DORTANOR_Header
        [CAREData.Store.tblFENVARIO8501DORTANOR_Header](T1.[tblFENVARIO8501DORTANOR_Header.DivisionID], T1.[tblFENVARIO8501DORTANOR_Header.ProgramGroupID], T1.[tblFENVARIO8501DORTANOR_Header.AgencyName], T1.[tblFENVARIO8501DORTANOR_Header.County], T1.[tblFENVARIO8501DORTANOR_Header.VendorCode], T1.[tblFENVARIO8501DORTANOR_Header.FENVARIOAnalyst], T1.[tblFENVARIO8501DORTANOR_Header.ContractNumber])
    FROM (
        SELECT 
            T.DivisionID AS [tblFENVARIO8501DORTANOR_Header.DivisionID], 
            T.ProgramGroupID AS [tblFENVARIO8501DORTANOR_Header.ProgramGroupID], 
            T.AgencyName AS [tblFENVARIO8501DORTANOR_Header.AgencyName], 
            T.County AS [tblFENVARIO8501DORTANOR_Header.County], 
            T.VendorCode AS [tblFENVARIO8501DORTANOR_Header.VendorCode], 
            T.FENVARIOAnalyst AS [tblFENVARIO8501DORTANOR_Header.FENVARIOAnalyst], 
            T.ContractNumber AS [tblFENVARIO8501DORTANOR_Header.ContractNumber], 
            True AS _from0
        FROM CAREEntities.FENVARIO8501DORTANORReportHeader AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for the header: each row of tblFENVARIO8501DORTANOR_Header becomes one
        ''' FENVARIO8501DORTANORReportHeader, mapping the same seven columns as the update view in
        ''' GetView695. The two views must stay in step: a column mapped here but not there would be
        ''' read but never written back, and the model validation would fail. The argument order
        ''' follows the entity's property order, with ProgramGroupID after ContractNumber.
        ''' </summary>
        Private Shared Function GetView696() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Here the aliases use an underscore, not a dot, so they are plain identifiers and
            ' need no brackets. The inner SELECT and the constructor list the seven columns in the
            ' same order, with ProgramGroupID last. Only the constructor order matters, because it
            ' is matched position by position to the entity's properties. For example, a store row
            ' with County c and VendorCode v yields an entity whose third property is c and whose
            ' fourth is v. Moving ProgramGroupID up to second place, as in GetView695, would push
            ' AgencyName and every later column one property down.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FENVARIO8501DORTANORReportHeader
        [CAREData.FENVARIO8501DORTANORReportHeader](T1.FENVARIO8501DORTANORReportHeader_DivisionID, T1.FENVARIO8501DORTANORReportHeader_AgencyName, T1.FENVARIO8501DORTANORReportHeader_County, T1.FENVARIO8501DORTANORReportHeader_VendorCode, T1.FENVARIO8501DORTANORReportHeader_FENVARIOAnalyst, T1.FENVARIO8501DORTANORReportHeader_ContractNumber, T1.FENVARIO8501DORTANORReportHeader_ProgramGroupID)
    FROM (
        SELECT 
            T.DivisionID AS FENVARIO8501DORTANORReportHeader_DivisionID, 
            T.AgencyName AS FENVARIO8501DORTANORReportHeader_AgencyName, 
            T.County AS FENVARIO8501DORTANORReportHeader_County, 
            T.VendorCode AS FENVARIO8501DORTANORReportHeader_VendorCode, 
            T.FENVARIOAnalyst AS FENVARIO8501DORTANORReportHeader_FENVARIOAnalyst, 
            T.ContractNumber AS FENVARIO8501DORTANORReportHeader_ContractNumber, 
            T.ProgramGroupID AS FENVARIO8501DORTANORReportHeader_ProgramGroupID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFENVARIO8501DORTANOR_Header AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for the subsidized provider header: it builds tblSubsidizedProvider_Header
        ''' rows from the SubsidizedProviderReportHeaders entity set using only DivisionID and
        ''' VendorNumber. Any column the table has beyond these two is not set through this mapping.
        ''' Note that the entity set is plural here, while the entity type named in GetView698 is
        ''' singular.
        ''' </summary>
        Private Shared Function GetView697() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' An Entity SQL type constructor takes one argument for each property of the type, in
            ' order. Passing exactly DivisionID then VendorNumber therefore means the store type,
            ' as the model defines it, has those two properties in that order. The FROM names the
            ' CAREEntities container, which is what makes this the entity-to-table direction. The
            ' _from0 column is True on every row because the inner query has a single source, and
            ' the constructor never reads it. It plays no part in which rows are produced or what
            ' values they carry.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblSubsidizedProvider_Header
        [CAREData.Store.tblSubsidizedProvider_Header](T1.[tblSubsidizedProvider_Header.DivisionID], T1.[tblSubsidizedProvider_Header.VendorNumber])
    FROM (
        SELECT 
            T.DivisionID AS [tblSubsidizedProvider_Header.DivisionID], 
            T.VendorNumber AS [tblSubsidizedProvider_Header.VendorNumber], 
            True AS _from0
        FROM CAREEntities.SubsidizedProviderReportHeaders AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for the subsidized provider header: each table row becomes one
        ''' SubsidizedProviderReportHeader, with DivisionID and VendorNumber copied unchanged. It
        ''' pairs with the update view in GetView697, and both must list the same two columns.
        ''' </summary>
        Private Shared Function GetView698() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The FROM reads CAREDataStoreContainer.tblSubsidizedProvider_Header, the store set,
            ' which is what makes this the table-to-entity direction matching GetView697. With no
            ' filter, a table of, say, three rows yields exactly three entities. Each entity
            ' carries its row's DivisionID as the first constructor argument and its VendorNumber
            ' as the second. The line comment names the entity set
            ' SubsidizedProviderReportHeaders, while the constructor names the type
            ' CAREData.SubsidizedProviderReportHeader. Only the constructor name is evaluated,
            ' because the line comment is ignored by the query parser.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing SubsidizedProviderReportHeaders
        [CAREData.SubsidizedProviderReportHeader](T1.SubsidizedProviderReportHeader_DivisionID, T1.SubsidizedProviderReportHeader_VendorNumber)
    FROM (
        SELECT 
            T.DivisionID AS SubsidizedProviderReportHeader_DivisionID, 
            T.VendorNumber AS SubsidizedProviderReportHeader_VendorNumber, 
            True AS _from0
        FROM CAREDataStoreContainer.tblSubsidizedProvider_Header AS T
    ) AS T1")
        End Function

    End Class

End Namespace
