Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews

    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache
    
        ''' <summary>
        ''' This method returns the fixed Entity SQL view that maps FENVARIO8501ReportAccountingEntries
        ''' onto the store table tblFENVARIO8501_Accounting. It is Shared and takes no arguments, so the
        ''' view text never varies at run time. Each call builds a new DbMappingView from the same
        ''' string.
        ''' </summary>
        Private Shared Function GetView523() As DbMappingView
            ' The arguments to the tblFENVARIO8501_Accounting constructor are matched by position, not
            ' by name, so their order must follow the store type's property order exactly. Most
            ' neighbouring columns share a type, such as a Prior and Current pair, so a swap would
            ' not fail. For example, exchanging SectionIIIHeadStartPrior and
            ' SectionIIIHeadStartCurrent would silently store each year's figure in the other
            ' column.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblFENVARIO8501_Accounting
        [CAREData.Store.tblFENVARIO8501_Accounting](T1.[tblFENVARIO8501_Accounting.FiscalYear], T1.[tblFENVARIO8501_Accounting.DivisionID], T1.[tblFENVARIO8501_Accounting.ProgramGroupID], T1.[tblFENVARIO8501_Accounting.SectionIIIChildNutritionProgramsPrior], T1.[tblFENVARIO8501_Accounting.SectionIIIChildNutritionProgramsCurrent], T1.[tblFENVARIO8501_Accounting.SectionIIICountyMaintenanceOfEffortPrior], T1.[tblFENVARIO8501_Accounting.SectionIIICountyMaintenanceOfEffortCurrent], T1.[tblFENVARIO8501_Accounting.SectionIIIRestrictedIncomeOtherDescription], T1.[tblFENVARIO8501_Accounting.SectionIIIRestrictedIncomeOtherPrior], T1.[tblFENVARIO8501_Accounting.SectionIIIRestrictedIncomeOtherCurrent], T1.[tblFENVARIO8501_Accounting.SectionIIITransferFromReserveContractNumber1], T1.[tblFENVARIO8501_Accounting.SectionIIITransferFromReserveContractNumber2], T1.[tblFENVARIO8501_Accounting.SectionIIITransferFromReserveGeneralPrior], T1.[tblFENVARIO8501_Accounting.SectionIIITransferFromReserveGeneralCurrent], T1.[tblFENVARIO8501_Accounting.SectionIIITransferFromReserveProfessionalDevelopmentPrior], T1.[tblFENVARIO8501_Accounting.SectionIIITransferFromReserveProfessionalDevelopmentCurrent], T1.[tblFENVARIO8501_Accounting.SectionIIIFamilyFeesForCertifiedChildrenContractNumber1], T1.[tblFENVARIO8501_Accounting.SectionIIIFamilyFeesForCertifiedChildrenContractNumber2], T1.[tblFENVARIO8501_Accounting.SectionIIIFamilyFeesForCertifiedChildrenPrior], T1.[tblFENVARIO8501_Accounting.SectionIIIFamilyFeesForCertifiedChildrenCurrent], T1.[tblFENVARIO8501_Accounting.SectionIIIInterestEarnedOnChildDevContractNumber], T1.[tblFENVARIO8501_Accounting.SectionIIIInterestEarnedOnChildDevPrior], T1.[tblFENVARIO8501_Accounting.SectionIIIInterestEarnedOnChildDevCurrent], T1.[tblFENVARIO8501_Accounting.SectionIIIApportionmentPaymentsContractNumber], T1.[tblFENVARIO8501_Accounting.SectionIIIApportionmentPaymentsPrior], T1.[tblFENVARIO8501_Accounting.SectionIIIApportionmentPaymentsCurrent], T1.[tblFENVARIO8501_Accounting.SectionIIIFamilyFeesForNoncertifiedChildrenPrior], T1.[tblFENVARIO8501_Accounting.SectionIIIFamilyFeesForNoncertifiedChildrenCurrent], T1.[tblFENVARIO8501_Accounting.SectionIIIHeadStartPrior], T1.[tblFENVARIO8501_Accounting.SectionIIIHeadStartCurrent], T1.[tblFENVARIO8501_Accounting.SectionIIIUnrestrictedIncomeOtherDescription], T1.[tblFENVARIO8501_Accounting.SectionIIIUnrestrictedIncomeOtherPrior], T1.[tblFENVARIO8501_Accounting.SectionIIIUnrestrictedIncomeOtherCurrent], T1.[tblFENVARIO8501_Accounting.SectionIVDirectPaymentsToProvidersPrior], T1.[tblFENVARIO8501_Accounting.SectionIVDirectPaymentsToProvidersCurrent], T1.[tblFENVARIO8501_Accounting.SectionIVCertificatedSalariesPrior], T1.[tblFENVARIO8501_Accounting.SectionIVCertificatedSalariesCurrent], T1.[tblFENVARIO8501_Accounting.SectionIVClassifiedSalariesPrior], T1.[tblFENVARIO8501_Accounting.SectionIVClassifiedSalariesCurrent], T1.[tblFENVARIO8501_Accounting.SectionIVEmployeeBenefitsPrior], T1.[tblFENVARIO8501_Accounting.SectionIVEmployeeBenefitsCurrent], T1.[tblFENVARIO8501_Accounting.SectionIVBooksAndSuppliesPrior], T1.[tblFENVARIO8501_Accounting.SectionIVBooksAndSuppliesCurrent], T1.[tblFENVARIO8501_Accounting.SectionIVServicesAndOtherOperatingExpensesPrior], T1.[tblFENVARIO8501_Accounting.SectionIVServicesAndOtherOperatingExpensesCurrent], T1.[tblFENVARIO8501_Accounting.SectionIVOtherApprovedCapitalOutlayPrior], T1.[tblFENVARIO8501_Accounting.SectionIVOtherApprovedCapitalOutlayCurrent], T1.[tblFENVARIO8501_Accounting.SectionIVNewEquipmentPrior], T1.[tblFENVARIO8501_Accounting.SectionIVNewEquipmentCurrent], T1.[tblFENVARIO8501_Accounting.SectionIVEquipmentReplacementPrior], T1.[tblFENVARIO8501_Accounting.SectionIVEquipmentReplacementCurrent], T1.[tblFENVARIO8501_Accounting.SectionIVDepreciationOrUseAllowancePrior], T1.[tblFENVARIO8501_Accounting.SectionIVDepreciationOrUseAllowanceCurrent], T1.[tblFENVARIO8501_Accounting.SectionIVStartUpExpensesPrior], T1.[tblFENVARIO8501_Accounting.SectionIVStartUpExpensesCurrent], T1.[tblFENVARIO8501_Accounting.SectionIVBudgetImpasseCreditPrior], T1.[tblFENVARIO8501_Accounting.SectionIVBudgetImpasseCreditCurrent], T1.[tblFENVARIO8501_Accounting.SectionIVIndirectCostsPercentage], T1.[tblFENVARIO8501_Accounting.SectionIVIndirectCostsPrior], T1.[tblFENVARIO8501_Accounting.SectionIVIndirectCostsCurrent], T1.[tblFENVARIO8501_Accounting.SectionIVTotalAdministrativeCostPrior], T1.[tblFENVARIO8501_Accounting.SectionIVTotalAdministrativeCostCurrent], T1.[tblFENVARIO8501_Accounting.SectionVEnhancementFundingPrior], T1.[tblFENVARIO8501_Accounting.SectionVEnhancementFundingCurrent], T1.[tblFENVARIO8501_Accounting.SectionVOtherDescription], T1.[tblFENVARIO8501_Accounting.SectionVOtherPrior], T1.[tblFENVARIO8501_Accounting.SectionVOtherCurrent], T1.[tblFENVARIO8501_Accounting.SectionVICertificatedSalariesPrior], T1.[tblFENVARIO8501_Accounting.SectionVICertificatedSalariesCurrent], T1.[tblFENVARIO8501_Accounting.SectionVIClassifiedSalariesPrior], T1.[tblFENVARIO8501_Accounting.SectionVIClassifiedSalariesCurrent], T1.[tblFENVARIO8501_Accounting.SectionVIEmployeeBenefitsPrior], T1.[tblFENVARIO8501_Accounting.SectionVIEmployeeBenefitsCurrent], T1.[tblFENVARIO8501_Accounting.SectionVIBooksAndSuppliesPrior], T1.[tblFENVARIO8501_Accounting.SectionVIBooksAndSuppliesCurrent], T1.[tblFENVARIO8501_Accounting.SectionVIServicesAndOtherOperatingExpensesPrior], T1.[tblFENVARIO8501_Accounting.SectionVIServicesAndOtherOperatingExpensesCurrent], T1.[tblFENVARIO8501_Accounting.SectionVIEquipmentCapitalOutlayPrior], T1.[tblFENVARIO8501_Accounting.SectionVIEquipmentCapitalOutlayCurrent], T1.[tblFENVARIO8501_Accounting.SectionVIDepreciationOrUseAllowancePrior], T1.[tblFENVARIO8501_Accounting.SectionVIDepreciationOrUseAllowanceCurrent], T1.[tblFENVARIO8501_Accounting.SectionVIIndirectCostsPrior], T1.[tblFENVARIO8501_Accounting.SectionVIIndirectCostsCurrent], T1.[tblFENVARIO8501_Accounting.SectionVINonreimbursableCapitalOutlayPrior], T1.[tblFENVARIO8501_Accounting.SectionVINonreimbursableCapitalOutlayCurrent], T1.[tblFENVARIO8501_Accounting.SectionVIOtherDescription], T1.[tblFENVARIO8501_Accounting.SectionVIOtherPrior], T1.[tblFENVARIO8501_Accounting.SectionVIOtherCurrent], T1.[tblFENVARIO8501_Accounting.SectionIVTotalStaffTrainingCostPrior], T1.[tblFENVARIO8501_Accounting.SectionIVTotalStaffTrainingCostCurrent], T1.[tblFENVARIO8501_Accounting.SectionVOther2Description], T1.[tblFENVARIO8501_Accounting.SectionVOther2Prior], T1.[tblFENVARIO8501_Accounting.SectionVOther2Current])
    FROM (
        SELECT 
            T.FiscalYear AS [tblFENVARIO8501_Accounting.FiscalYear], 
            T.DivisionID AS [tblFENVARIO8501_Accounting.DivisionID], 
            T.ProgramGroupID AS [tblFENVARIO8501_Accounting.ProgramGroupID], 
            T.SectionIIIChildNutritionProgramsPrior AS [tblFENVARIO8501_Accounting.SectionIIIChildNutritionProgramsPrior], 
            T.SectionIIIChildNutritionProgramsCurrent AS [tblFENVARIO8501_Accounting.SectionIIIChildNutritionProgramsCurrent], 
            T.SectionIIICountyMaintenanceOfEffortPrior AS [tblFENVARIO8501_Accounting.SectionIIICountyMaintenanceOfEffortPrior], 
            T.SectionIIICountyMaintenanceOfEffortCurrent AS [tblFENVARIO8501_Accounting.SectionIIICountyMaintenanceOfEffortCurrent], 
            T.SectionIIIRestrictedIncomeOtherDescription AS [tblFENVARIO8501_Accounting.SectionIIIRestrictedIncomeOtherDescription], 
            T.SectionIIIRestrictedIncomeOtherPrior AS [tblFENVARIO8501_Accounting.SectionIIIRestrictedIncomeOtherPrior], 
            T.SectionIIIRestrictedIncomeOtherCurrent AS [tblFENVARIO8501_Accounting.SectionIIIRestrictedIncomeOtherCurrent], 
            T.SectionIIITransferFromReserveContractNumber1 AS [tblFENVARIO8501_Accounting.SectionIIITransferFromReserveContractNumber1], 
            T.SectionIIITransferFromReserveContractNumber2 AS [tblFENVARIO8501_Accounting.SectionIIITransferFromReserveContractNumber2], 
            T.SectionIIITransferFromReserveGeneralPrior AS [tblFENVARIO8501_Accounting.SectionIIITransferFromReserveGeneralPrior], 
            T.SectionIIITransferFromReserveGeneralCurrent AS [tblFENVARIO8501_Accounting.SectionIIITransferFromReserveGeneralCurrent], 
            T.SectionIIITransferFromReserveProfessionalDevelopmentPrior AS [tblFENVARIO8501_Accounting.SectionIIITransferFromReserveProfessionalDevelopmentPrior], 
            T.SectionIIITransferFromReserveProfessionalDevelopmentCurrent AS [tblFENVARIO8501_Accounting.SectionIIITransferFromReserveProfessionalDevelopmentCurrent], 
            T.SectionIIIFamilyFeesForCertifiedChildrenContractNumber1 AS [tblFENVARIO8501_Accounting.SectionIIIFamilyFeesForCertifiedChildrenContractNumber1], 
            T.SectionIIIFamilyFeesForCertifiedChildrenContractNumber2 AS [tblFENVARIO8501_Accounting.SectionIIIFamilyFeesForCertifiedChildrenContractNumber2], 
            T.SectionIIIFamilyFeesForCertifiedChildrenPrior AS [tblFENVARIO8501_Accounting.SectionIIIFamilyFeesForCertifiedChildrenPrior], 
            T.SectionIIIFamilyFeesForCertifiedChildrenCurrent AS [tblFENVARIO8501_Accounting.SectionIIIFamilyFeesForCertifiedChildrenCurrent], 
            T.SectionIIIInterestEarnedOnChildDevContractNumber AS [tblFENVARIO8501_Accounting.SectionIIIInterestEarnedOnChildDevContractNumber], 
            T.SectionIIIInterestEarnedOnChildDevPrior AS [tblFENVARIO8501_Accounting.SectionIIIInterestEarnedOnChildDevPrior], 
            T.SectionIIIInterestEarnedOnChildDevCurrent AS [tblFENVARIO8501_Accounting.SectionIIIInterestEarnedOnChildDevCurrent], 
            T.SectionIIIApportionmentPaymentsContractNumber AS [tblFENVARIO8501_Accounting.SectionIIIApportionmentPaymentsContractNumber], 
            T.SectionIIIApportionmentPaymentsPrior AS [tblFENVARIO8501_Accounting.SectionIIIApportionmentPaymentsPrior], 
            T.SectionIIIApportionmentPaymentsCurrent AS [tblFENVARIO8501_Accounting.SectionIIIApportionmentPaymentsCurrent], 
            T.SectionIIIFamilyFeesForNoncertifiedChildrenPrior AS [tblFENVARIO8501_Accounting.SectionIIIFamilyFeesForNoncertifiedChildrenPrior], 
            T.SectionIIIFamilyFeesForNoncertifiedChildrenCurrent AS [tblFENVARIO8501_Accounting.SectionIIIFamilyFeesForNoncertifiedChildrenCurrent], 
            T.SectionIIIHeadStartPrior AS [tblFENVARIO8501_Accounting.SectionIIIHeadStartPrior], 
            T.SectionIIIHeadStartCurrent AS [tblFENVARIO8501_Accounting.SectionIIIHeadStartCurrent], 
            T.SectionIIIUnrestrictedIncomeOtherDescription AS [tblFENVARIO8501_Accounting.SectionIIIUnrestrictedIncomeOtherDescription], 
            T.SectionIIIUnrestrictedIncomeOtherPrior AS [tblFENVARIO8501_Accounting.SectionIIIUnrestrictedIncomeOtherPrior], 
            T.SectionIIIUnrestrictedIncomeOtherCurrent AS [tblFENVARIO8501_Accounting.SectionIIIUnrestrictedIncomeOtherCurrent], 
            T.SectionIVDirectPaymentsToProvidersPrior AS [tblFENVARIO8501_Accounting.SectionIVDirectPaymentsToProvidersPrior], 
            T.SectionIVDirectPaymentsToProvidersCurrent AS [tblFENVARIO8501_Accounting.SectionIVDirectPaymentsToProvidersCurrent], 
            T.SectionIVCertificatedSalariesPrior AS [tblFENVARIO8501_Accounting.SectionIVCertificatedSalariesPrior], 
            T.SectionIVCertificatedSalariesCurrent AS [tblFENVARIO8501_Accounting.SectionIVCertificatedSalariesCurrent], 
            T.SectionIVClassifiedSalariesPrior AS [tblFENVARIO8501_Accounting.SectionIVClassifiedSalariesPrior], 
            T.SectionIVClassifiedSalariesCurrent AS [tblFENVARIO8501_Accounting.SectionIVClassifiedSalariesCurrent], 
            T.SectionIVEmployeeBenefitsPrior AS [tblFENVARIO8501_Accounting.SectionIVEmployeeBenefitsPrior], 
            T.SectionIVEmployeeBenefitsCurrent AS [tblFENVARIO8501_Accounting.SectionIVEmployeeBenefitsCurrent], 
            T.SectionIVBooksAndSuppliesPrior AS [tblFENVARIO8501_Accounting.SectionIVBooksAndSuppliesPrior], 
            T.SectionIVBooksAndSuppliesCurrent AS [tblFENVARIO8501_Accounting.SectionIVBooksAndSuppliesCurrent], 
            T.SectionIVServicesAndOtherOperatingExpensesPrior AS [tblFENVARIO8501_Accounting.SectionIVServicesAndOtherOperatingExpensesPrior], 
            T.SectionIVServicesAndOtherOperatingExpensesCurrent AS [tblFENVARIO8501_Accounting.SectionIVServicesAndOtherOperatingExpensesCurrent], 
            T.SectionIVOtherApprovedCapitalOutlayPrior AS [tblFENVARIO8501_Accounting.SectionIVOtherApprovedCapitalOutlayPrior], 
            T.SectionIVOtherApprovedCapitalOutlayCurrent AS [tblFENVARIO8501_Accounting.SectionIVOtherApprovedCapitalOutlayCurrent], 
            T.SectionIVNewEquipmentPrior AS [tblFENVARIO8501_Accounting.SectionIVNewEquipmentPrior], 
            T.SectionIVNewEquipmentCurrent AS [tblFENVARIO8501_Accounting.SectionIVNewEquipmentCurrent], 
            T.SectionIVEquipmentReplacementPrior AS [tblFENVARIO8501_Accounting.SectionIVEquipmentReplacementPrior], 
            T.SectionIVEquipmentReplacementCurrent AS [tblFENVARIO8501_Accounting.SectionIVEquipmentReplacementCurrent], 
            T.SectionIVDepreciationOrUseAllowancePrior AS [tblFENVARIO8501_Accounting.SectionIVDepreciationOrUseAllowancePrior], 
            T.SectionIVDepreciationOrUseAllowanceCurrent AS [tblFENVARIO8501_Accounting.SectionIVDepreciationOrUseAllowanceCurrent], 
            T.SectionIVStartUpExpensesPrior AS [tblFENVARIO8501_Accounting.SectionIVStartUpExpensesPrior], 
            T.SectionIVStartUpExpensesCurrent AS [tblFENVARIO8501_Accounting.SectionIVStartUpExpensesCurrent], 
            T.SectionIVBudgetImpasseCreditPrior AS [tblFENVARIO8501_Accounting.SectionIVBudgetImpasseCreditPrior], 
            T.SectionIVBudgetImpasseCreditCurrent AS [tblFENVARIO8501_Accounting.SectionIVBudgetImpasseCreditCurrent], 
            T.SectionIVIndirectCostsPercentage AS [tblFENVARIO8501_Accounting.SectionIVIndirectCostsPercentage], 
            T.SectionIVIndirectCostsPrior AS [tblFENVARIO8501_Accounting.SectionIVIndirectCostsPrior], 
            T.SectionIVIndirectCostsCurrent AS [tblFENVARIO8501_Accounting.SectionIVIndirectCostsCurrent], 
            T.SectionIVTotalAdministrativeCostPrior AS [tblFENVARIO8501_Accounting.SectionIVTotalAdministrativeCostPrior], 
            T.SectionIVTotalAdministrativeCostCurrent AS [tblFENVARIO8501_Accounting.SectionIVTotalAdministrativeCostCurrent], 
            T.SectionVEnhancementFundingPrior AS [tblFENVARIO8501_Accounting.SectionVEnhancementFundingPrior], 
            T.SectionVEnhancementFundingCurrent AS [tblFENVARIO8501_Accounting.SectionVEnhancementFundingCurrent], 
            T.SectionVOtherDescription AS [tblFENVARIO8501_Accounting.SectionVOtherDescription], 
            T.SectionVOtherPrior AS [tblFENVARIO8501_Accounting.SectionVOtherPrior], 
            T.SectionVOtherCurrent AS [tblFENVARIO8501_Accounting.SectionVOtherCurrent], 
            T.SectionVICertificatedSalariesPrior AS [tblFENVARIO8501_Accounting.SectionVICertificatedSalariesPrior], 
            T.SectionVICertificatedSalariesCurrent AS [tblFENVARIO8501_Accounting.SectionVICertificatedSalariesCurrent], 
            T.SectionVIClassifiedSalariesPrior AS [tblFENVARIO8501_Accounting.SectionVIClassifiedSalariesPrior], 
            T.SectionVIClassifiedSalariesCurrent AS [tblFENVARIO8501_Accounting.SectionVIClassifiedSalariesCurrent], 
            T.SectionVIEmployeeBenefitsPrior AS [tblFENVARIO8501_Accounting.SectionVIEmployeeBenefitsPrior], 
            T.SectionVIEmployeeBenefitsCurrent AS [tblFENVARIO8501_Accounting.SectionVIEmployeeBenefitsCurrent], 
            T.SectionVIBooksAndSuppliesPrior AS [tblFENVARIO8501_Accounting.SectionVIBooksAndSuppliesPrior], 
            T.SectionVIBooksAndSuppliesCurrent AS [tblFENVARIO8501_Accounting.SectionVIBooksAndSuppliesCurrent], 
            T.SectionVIServicesAndOtherOperatingExpensesPrior AS [tblFENVARIO8501_Accounting.SectionVIServicesAndOtherOperatingExpensesPrior], 
            T.SectionVIServicesAndOtherOperatingExpensesCurrent AS [tblFENVARIO8501_Accounting.SectionVIServicesAndOtherOperatingExpensesCurrent], 
            T.SectionVIEquipmentCapitalOutlayPrior AS [tblFENVARIO8501_Accounting.SectionVIEquipmentCapitalOutlayPrior], 
            T.SectionVIEquipmentCapitalOutlayCurrent AS [tblFENVARIO8501_Accounting.SectionVIEquipmentCapitalOutlayCurrent], 
            T.SectionVIDepreciationOrUseAllowancePrior AS [tblFENVARIO8501_Accounting.SectionVIDepreciationOrUseAllowancePrior], 
            T.SectionVIDepreciationOrUseAllowanceCurrent AS [tblFENVARIO8501_Accounting.SectionVIDepreciationOrUseAllowanceCurrent], 
            T.SectionVIIndirectCostsPrior AS [tblFENVARIO8501_Accounting.SectionVIIndirectCostsPrior], 
            T.SectionVIIndirectCostsCurrent AS [tblFENVARIO8501_Accounting.SectionVIIndirectCostsCurrent], 
            T.SectionVINonreimbursableCapitalOutlayPrior AS [tblFENVARIO8501_Accounting.SectionVINonreimbursableCapitalOutlayPrior], 
            T.SectionVINonreimbursableCapitalOutlayCurrent AS [tblFENVARIO8501_Accounting.SectionVINonreimbursableCapitalOutlayCurrent], 
            T.SectionVIOtherDescription AS [tblFENVARIO8501_Accounting.SectionVIOtherDescription], 
            T.SectionVIOtherPrior AS [tblFENVARIO8501_Accounting.SectionVIOtherPrior], 
            T.SectionVIOtherCurrent AS [tblFENVARIO8501_Accounting.SectionVIOtherCurrent], 
            T.SectionIVTotalStaffTrainingCostPrior AS [tblFENVARIO8501_Accounting.SectionIVTotalStaffTrainingCostPrior], 
            T.SectionIVTotalStaffTrainingCostCurrent AS [tblFENVARIO8501_Accounting.SectionIVTotalStaffTrainingCostCurrent], 
            T.SectionVOther2Description AS [tblFENVARIO8501_Accounting.SectionVOther2Description], 
            T.SectionVOther2Prior AS [tblFENVARIO8501_Accounting.SectionVOther2Prior], 
            T.SectionVOther2Current AS [tblFENVARIO8501_Accounting.SectionVOther2Current], 
            True AS _from0
        FROM CAREEntities.FENVARIO8501ReportAccountingEntries AS T
    ) AS T1")
        End Function
         
    End Class
    
End Namespace
