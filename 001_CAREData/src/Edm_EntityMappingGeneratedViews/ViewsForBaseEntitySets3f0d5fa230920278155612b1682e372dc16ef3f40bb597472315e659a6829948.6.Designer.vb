Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache
        
        Private Shared Function GetView524() As DbMappingView
            Return New DbMappingView(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "    SELECT VALUE -- Constructing FENVARIO8501ReportAccountingEntries"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "        [CAREData.FENVARIO8501ReportAccountingEntry](" & _
                "T1.FENVARIO8501ReportAccountingEntry_DivisionID, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIChildNutritionProgramsPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIChildNutritionProgramsCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIICountyMaintenanceOfEffortPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIICountyMaintenanceOfEffortCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIRestrictedIncomeOtherDescription, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIRestrictedIncomeOtherPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIRestrictedIncomeOtherCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIITransferFromReserveContractNumber1, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIITransferFromReserveContractNumber2, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenContractNumber1, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenContractNumber2, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIInterestEarnedOnChildDevContractNumber, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIInterestEarnedOnChildDevPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIInterestEarnedOnChildDevCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIApportionmentPaymentsContractNumber, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIApportionmentPaymentsPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIApportionmentPaymentsCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIFamilyFeesForNoncertifiedChildrenPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIFamilyFeesForNoncertifiedChildrenCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIHeadStartPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIHeadStartCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherDescription, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVCertificatedSalariesPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVCertificatedSalariesCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVClassifiedSalariesPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVClassifiedSalariesCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVEmployeeBenefitsPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVEmployeeBenefitsCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVBooksAndSuppliesPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVBooksAndSuppliesCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVServicesAndOtherOperatingExpensesPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVServicesAndOtherOperatingExpensesCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVOtherApprovedCapitalOutlayPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVOtherApprovedCapitalOutlayCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVNewEquipmentPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVNewEquipmentCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVEquipmentReplacementPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVEquipmentReplacementCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVDepreciationOrUseAllowancePrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVDepreciationOrUseAllowanceCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVStartUpExpensesPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVStartUpExpensesCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVBudgetImpasseCreditPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVBudgetImpasseCreditCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVIndirectCostsPercentage, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVIndirectCostsPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVIndirectCostsCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVTotalAdministrativeCostPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVTotalAdministrativeCostCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVEnhancementFundingPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVEnhancementFundingCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVOtherDescription, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVOtherPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVOtherCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVICertificatedSalariesPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVICertificatedSalariesCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVIClassifiedSalariesPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVIClassifiedSalariesCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVIEmployeeBenefitsPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVIEmployeeBenefitsCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVIBooksAndSuppliesPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVIBooksAndSuppliesCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVIServicesAndOtherOperatingExpensesPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVIServicesAndOtherOperatingExpensesCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVIEquipmentCapitalOutlayPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVIEquipmentCapitalOutlayCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVIDepreciationOrUseAllowancePrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVIDepreciationOrUseAllowanceCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVIIndirectCostsPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVIIndirectCostsCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVINonreimbursableCapitalOutlayPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVINonreimbursableCapitalOutlayCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVIOtherDescription, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVIOtherPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVIOtherCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIITransferFromReserveGeneralPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIITransferFromReserveGeneralCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIITransferFromReserveProfessionalDevelopmentPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIIITransferFromReserveProfessionalDevelopmentCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVDirectPaymentsToProvidersPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVDirectPaymentsToProvidersCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_FiscalYear, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVTotalStaffTrainingCostPrior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionIVTotalStaffTrainingCostCurrent, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVOther2Description, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVOther2Prior, " & _
                "T1.FENVARIO8501ReportAccountingEntry_SectionVOther2Current, " & _
                "T1.FENVARIO8501ReportAccountingEntry_ProgramGroupID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "    FROM ("&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "        SELECT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.DivisionID AS FENVARIO8501ReportAccountingEntry_DivisionID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIChildNutritionProgramsPrior AS FENVARIO8501ReportAccountingEntry_SectionIIIChildNutritionProgramsPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIChildNutritionProgramsCurrent AS FENVARIO8501ReportAccountingEntry_SectionIIIChildNutritionProgramsCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIICountyMaintenanceOfEffortPrior AS FENVARIO8501ReportAccountingEntry_SectionIIICountyMaintenanceOfEffortPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIICountyMaintenanceOfEffortCurrent AS FENVARIO8501ReportAccountingEntry_SectionIIICountyMaintenanceOfEffortCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIRestrictedIncomeOtherDescription AS FENVARIO8501ReportAccountingEntry_SectionIIIRestrictedIncomeOtherDescription, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIRestrictedIncomeOtherPrior AS FENVARIO8501ReportAccountingEntry_SectionIIIRestrictedIncomeOtherPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIRestrictedIncomeOtherCurrent AS FENVARIO8501ReportAccountingEntry_SectionIIIRestrictedIncomeOtherCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIITransferFromReserveContractNumber1 AS FENVARIO8501ReportAccountingEntry_SectionIIITransferFromReserveContractNumber1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIITransferFromReserveContractNumber2 AS FENVARIO8501ReportAccountingEntry_SectionIIITransferFromReserveContractNumber2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIFamilyFeesForCertifiedChildrenContractNumber1 AS FENVARIO8501ReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenContractNumber1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIFamilyFeesForCertifiedChildrenContractNumber2 AS FENVARIO8501ReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenContractNumber2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIFamilyFeesForCertifiedChildrenPrior AS FENVARIO8501ReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIFamilyFeesForCertifiedChildrenCurrent AS FENVARIO8501ReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIInterestEarnedOnChildDevContractNumber AS FENVARIO8501ReportAccountingEntry_SectionIIIInterestEarnedOnChildDevContractNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIInterestEarnedOnChildDevPrior AS FENVARIO8501ReportAccountingEntry_SectionIIIInterestEarnedOnChildDevPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIInterestEarnedOnChildDevCurrent AS FENVARIO8501ReportAccountingEntry_SectionIIIInterestEarnedOnChildDevCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIApportionmentPaymentsContractNumber AS FENVARIO8501ReportAccountingEntry_SectionIIIApportionmentPaymentsContractNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIApportionmentPaymentsPrior AS FENVARIO8501ReportAccountingEntry_SectionIIIApportionmentPaymentsPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIApportionmentPaymentsCurrent AS FENVARIO8501ReportAccountingEntry_SectionIIIApportionmentPaymentsCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIFamilyFeesForNoncertifiedChildrenPrior AS FENVARIO8501ReportAccountingEntry_SectionIIIFamilyFeesForNoncertifiedChildrenPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIFamilyFeesForNoncertifiedChildrenCurrent AS FENVARIO8501ReportAccountingEntry_SectionIIIFamilyFeesForNoncertifiedChildrenCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIHeadStartPrior AS FENVARIO8501ReportAccountingEntry_SectionIIIHeadStartPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIHeadStartCurrent AS FENVARIO8501ReportAccountingEntry_SectionIIIHeadStartCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIUnrestrictedIncomeOtherDescription AS FENVARIO8501ReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherDescription, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIUnrestrictedIncomeOtherPrior AS FENVARIO8501ReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIIUnrestrictedIncomeOtherCurrent AS FENVARIO8501ReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVCertificatedSalariesPrior AS FENVARIO8501ReportAccountingEntry_SectionIVCertificatedSalariesPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVCertificatedSalariesCurrent AS FENVARIO8501ReportAccountingEntry_SectionIVCertificatedSalariesCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVClassifiedSalariesPrior AS FENVARIO8501ReportAccountingEntry_SectionIVClassifiedSalariesPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVClassifiedSalariesCurrent AS FENVARIO8501ReportAccountingEntry_SectionIVClassifiedSalariesCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVEmployeeBenefitsPrior AS FENVARIO8501ReportAccountingEntry_SectionIVEmployeeBenefitsPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVEmployeeBenefitsCurrent AS FENVARIO8501ReportAccountingEntry_SectionIVEmployeeBenefitsCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVBooksAndSuppliesPrior AS FENVARIO8501ReportAccountingEntry_SectionIVBooksAndSuppliesPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVBooksAndSuppliesCurrent AS FENVARIO8501ReportAccountingEntry_SectionIVBooksAndSuppliesCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVServicesAndOtherOperatingExpensesPrior AS FENVARIO8501ReportAccountingEntry_SectionIVServicesAndOtherOperatingExpensesPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVServicesAndOtherOperatingExpensesCurrent AS FENVARIO8501ReportAccountingEntry_SectionIVServicesAndOtherOperatingExpensesCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVOtherApprovedCapitalOutlayPrior AS FENVARIO8501ReportAccountingEntry_SectionIVOtherApprovedCapitalOutlayPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVOtherApprovedCapitalOutlayCurrent AS FENVARIO8501ReportAccountingEntry_SectionIVOtherApprovedCapitalOutlayCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVNewEquipmentPrior AS FENVARIO8501ReportAccountingEntry_SectionIVNewEquipmentPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVNewEquipmentCurrent AS FENVARIO8501ReportAccountingEntry_SectionIVNewEquipmentCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVEquipmentReplacementPrior AS FENVARIO8501ReportAccountingEntry_SectionIVEquipmentReplacementPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVEquipmentReplacementCurrent AS FENVARIO8501ReportAccountingEntry_SectionIVEquipmentReplacementCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVDepreciationOrUseAllowancePrior AS FENVARIO8501ReportAccountingEntry_SectionIVDepreciationOrUseAllowancePrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVDepreciationOrUseAllowanceCurrent AS FENVARIO8501ReportAccountingEntry_SectionIVDepreciationOrUseAllowanceCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVStartUpExpensesPrior AS FENVARIO8501ReportAccountingEntry_SectionIVStartUpExpensesPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVStartUpExpensesCurrent AS FENVARIO8501ReportAccountingEntry_SectionIVStartUpExpensesCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVBudgetImpasseCreditPrior AS FENVARIO8501ReportAccountingEntry_SectionIVBudgetImpasseCreditPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVBudgetImpasseCreditCurrent AS FENVARIO8501ReportAccountingEntry_SectionIVBudgetImpasseCreditCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVIndirectCostsPercentage AS FENVARIO8501ReportAccountingEntry_SectionIVIndirectCostsPercentage, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVIndirectCostsPrior AS FENVARIO8501ReportAccountingEntry_SectionIVIndirectCostsPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVIndirectCostsCurrent AS FENVARIO8501ReportAccountingEntry_SectionIVIndirectCostsCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVTotalAdministrativeCostPrior AS FENVARIO8501ReportAccountingEntry_SectionIVTotalAdministrativeCostPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVTotalAdministrativeCostCurrent AS FENVARIO8501ReportAccountingEntry_SectionIVTotalAdministrativeCostCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVEnhancementFundingPrior AS FENVARIO8501ReportAccountingEntry_SectionVEnhancementFundingPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVEnhancementFundingCurrent AS FENVARIO8501ReportAccountingEntry_SectionVEnhancementFundingCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVOtherDescription AS FENVARIO8501ReportAccountingEntry_SectionVOtherDescription, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVOtherPrior AS FENVARIO8501ReportAccountingEntry_SectionVOtherPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVOtherCurrent AS FENVARIO8501ReportAccountingEntry_SectionVOtherCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVICertificatedSalariesPrior AS FENVARIO8501ReportAccountingEntry_SectionVICertificatedSalariesPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVICertificatedSalariesCurrent AS FENVARIO8501ReportAccountingEntry_SectionVICertificatedSalariesCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVIClassifiedSalariesPrior AS FENVARIO8501ReportAccountingEntry_SectionVIClassifiedSalariesPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVIClassifiedSalariesCurrent AS FENVARIO8501ReportAccountingEntry_SectionVIClassifiedSalariesCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVIEmployeeBenefitsPrior AS FENVARIO8501ReportAccountingEntry_SectionVIEmployeeBenefitsPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVIEmployeeBenefitsCurrent AS FENVARIO8501ReportAccountingEntry_SectionVIEmployeeBenefitsCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVIBooksAndSuppliesPrior AS FENVARIO8501ReportAccountingEntry_SectionVIBooksAndSuppliesPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVIBooksAndSuppliesCurrent AS FENVARIO8501ReportAccountingEntry_SectionVIBooksAndSuppliesCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVIServicesAndOtherOperatingExpensesPrior AS FENVARIO8501ReportAccountingEntry_SectionVIServicesAndOtherOperatingExpensesPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVIServicesAndOtherOperatingExpensesCurrent AS FENVARIO8501ReportAccountingEntry_SectionVIServicesAndOtherOperatingExpensesCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVIEquipmentCapitalOutlayPrior AS FENVARIO8501ReportAccountingEntry_SectionVIEquipmentCapitalOutlayPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVIEquipmentCapitalOutlayCurrent AS FENVARIO8501ReportAccountingEntry_SectionVIEquipmentCapitalOutlayCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVIDepreciationOrUseAllowancePrior AS FENVARIO8501ReportAccountingEntry_SectionVIDepreciationOrUseAllowancePrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVIDepreciationOrUseAllowanceCurrent AS FENVARIO8501ReportAccountingEntry_SectionVIDepreciationOrUseAllowanceCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVIIndirectCostsPrior AS FENVARIO8501ReportAccountingEntry_SectionVIIndirectCostsPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVIIndirectCostsCurrent AS FENVARIO8501ReportAccountingEntry_SectionVIIndirectCostsCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVINonreimbursableCapitalOutlayPrior AS FENVARIO8501ReportAccountingEntry_SectionVINonreimbursableCapitalOutlayPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVINonreimbursableCapitalOutlayCurrent AS FENVARIO8501ReportAccountingEntry_SectionVINonreimbursableCapitalOutlayCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVIOtherDescription AS FENVARIO8501ReportAccountingEntry_SectionVIOtherDescription, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVIOtherPrior AS FENVARIO8501ReportAccountingEntry_SectionVIOtherPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVIOtherCurrent AS FENVARIO8501ReportAccountingEntry_SectionVIOtherCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIITransferFromReserveGeneralPrior AS FENVARIO8501ReportAccountingEntry_SectionIIITransferFromReserveGeneralPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIITransferFromReserveGeneralCurrent AS FENVARIO8501ReportAccountingEntry_SectionIIITransferFromReserveGeneralCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIITransferFromReserveProfessionalDevelopmentPrior AS FENVARIO8501ReportAccountingEntry_SectionIIITransferFromReserveProfessionalDevelopmentPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIIITransferFromReserveProfessionalDevelopmentCurrent AS FENVARIO8501ReportAccountingEntry_SectionIIITransferFromReserveProfessionalDevelopmentCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVDirectPaymentsToProvidersPrior AS FENVARIO8501ReportAccountingEntry_SectionIVDirectPaymentsToProvidersPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVDirectPaymentsToProvidersCurrent AS FENVARIO8501ReportAccountingEntry_SectionIVDirectPaymentsToProvidersCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.FiscalYear AS FENVARIO8501ReportAccountingEntry_FiscalYear, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVTotalStaffTrainingCostPrior AS FENVARIO8501ReportAccountingEntry_SectionIVTotalStaffTrainingCostPrior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionIVTotalStaffTrainingCostCurrent AS FENVARIO8501ReportAccountingEntry_SectionIVTotalStaffTrainingCostCurrent, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVOther2Description AS FENVARIO8501ReportAccountingEntry_SectionVOther2Description, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVOther2Prior AS FENVARIO8501ReportAccountingEntry_SectionVOther2Prior, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.SectionVOther2Current AS FENVARIO8501ReportAccountingEntry_SectionVOther2Current, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.ProgramGroupID AS FENVARIO8501ReportAccountingEntry_ProgramGroupID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            True AS _from0"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "        FROM CAREDataStoreContainer.tblFENVARIO8501_Accounting AS T"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "    ) AS T1")
        End Function
        
        Private Shared Function GetView525() As DbMappingView
            Return New DbMappingView(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "    SELECT VALUE -- Constructing tblFENVARIO9500Center_Header"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "        [CAREData.Store.tblFENVARIO9500Center_Header](T1.[tblFENVARIO9500Center_Header.DivisionID], T1.[tblFENVARIO9500Center_Header.ProgramGroupID], T1.[tblFENVARIO9500Center_Header.AgencyName], T1.[tblFENVARIO9500Center_Header.County], T1.[tblFENVARIO9500Center_Header.VendorCode], T1.[tblFENVARIO9500Center_Header.FENVARIOAnalyst], T1.[tblFENVARIO9500Center_Header.ContractNumber])"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "    FROM ("&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "        SELECT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.DivisionID AS [tblFENVARIO9500Center_Header.DivisionID], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.ProgramGroupID AS [tblFENVARIO9500Center_Header.ProgramGroupID], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.AgencyName AS [tblFENVARIO9500Center_Header.AgencyName], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.County AS [tblFENVARIO9500Center_Header.County], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.VendorCode AS [tblFENVARIO9500Center_Header.VendorCode], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.FENVARIOAnalyst AS [tblFENVARIO9500Center_Header.FENVARIOAnalyst], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.ContractNumber AS [tblFENVARIO9500Center_Header.ContractNumber], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            True AS _from0"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "        FROM CAREEntities.FENVARIO9500AttendanceReportHeaders AS T"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "    ) AS T1")
        End Function
        
        Private Shared Function GetView526() As DbMappingView
            Return New DbMappingView(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "    SELECT VALUE -- Constructing FENVARIO9500AttendanceReportHeaders"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "        [CAREData.FENVARIO9500AttendanceReportHeader](T1.FENVARIO9500AttendanceReportHeader_DivisionID, T1.FENVARIO9500AttendanceReportHeader_AgencyName, T1.FENVARIO9500AttendanceReportHeader_County, T1.FENVARIO9500AttendanceReportHeader_VendorCode, T1.FENVARIO9500AttendanceReportHeader_FENVARIOAnalyst, T1.FENVARIO9500AttendanceReportHeader_ContractNumber, T1.FENVARIO9500AttendanceReportHeader_ProgramGroupID)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "    FROM ("&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "        SELECT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.DivisionID AS FENVARIO9500AttendanceReportHeader_DivisionID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.AgencyName AS FENVARIO9500AttendanceReportHeader_AgencyName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.County AS FENVARIO9500AttendanceReportHeader_County, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.VendorCode AS FENVARIO9500AttendanceReportHeader_VendorCode, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.FENVARIOAnalyst AS FENVARIO9500AttendanceReportHeader_FENVARIOAnalyst, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.ContractNumber AS FENVARIO9500AttendanceReportHeader_ContractNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.ProgramGroupID AS FENVARIO9500AttendanceReportHeader_ProgramGroupID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            True AS _from0"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "        FROM CAREDataStoreContainer.tblFENVARIO9500Center_Header AS T"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "    ) AS T1")
        End Function
        
        Private Shared Function GetView527() As DbMappingView
            Return New DbMappingView(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "    SELECT VALUE -- Constructing tblFENVARIO9516D_Header"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "        [CAREData.Store.tblFENVARIO9516D_Header](T1.[tblFENVARIO9516D_Header.DivisionID], T1.[tblFENVARIO9516D_Header.AgencyName], T1.[tblFENVARIO9516D_Header.County], T1.[tblFENVARIO9516D_Header.VendorCode], T1.[tblFENVARIO9516D_Header.FENVARIOAnalyst], T1.[tblFENVARIO9516D_Header.ContractNumber])"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "    FROM ("&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "        SELECT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.DivisionID AS [tblFENVARIO9516D_Header.DivisionID], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.AgencyName AS [tblFENVARIO9516D_Header.AgencyName], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.County AS [tblFENVARIO9516D_Header.County], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.VendorCode AS [tblFENVARIO9516D_Header.VendorCode], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.FENVARIOAnalyst AS [tblFENVARIO9516D_Header.FENVARIOAnalyst], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.ContractNumber AS [tblFENVARIO9516D_Header.ContractNumber], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            True AS _from0"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "        FROM CAREEntities.FENVARIO9516DReportHeaders AS T"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "    ) AS T1")
        End Function
        
        Private Shared Function GetView528() As DbMappingView
            Return New DbMappingView(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "    SELECT VALUE -- Constructing FENVARIO9516DReportHeaders"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "        [CAREData.FENVARIO9516DReportHeader](T1.FENVARIO9516DReportHeader_DivisionID, T1.FENVARIO9516DReportHeader_AgencyName, T1.FENVARIO9516DReportHeader_County, T1.FENVARIO9516DReportHeader_VendorCode, T1.FENVARIO9516DReportHeader_FENVARIOAnalyst, T1.FENVARIO9516DReportHeader_ContractNumber)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "    FROM ("&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "        SELECT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.DivisionID AS FENVARIO9516DReportHeader_DivisionID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.AgencyName AS FENVARIO9516DReportHeader_AgencyName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.County AS FENVARIO9516DReportHeader_County, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.VendorCode AS FENVARIO9516DReportHeader_VendorCode, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.FENVARIOAnalyst AS FENVARIO9516DReportHeader_FENVARIOAnalyst, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.ContractNumber AS FENVARIO9516DReportHeader_ContractNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            True AS _from0"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "        FROM CAREDataStoreContainer.tblFENVARIO9516D_Header AS T"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "    ) AS T1")
        End Function
        
        Private Shared Function GetView529() As DbMappingView
            Return New DbMappingView(""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "    SELECT VALUE -- Constructing tblCW115_Header"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "        [CAREData.Store.tblCW115_Header](T1.[tblCW115_Header.DivisionID], T1.[tblCW115_Header.ContactPerson], T1.[tblCW115_Header.Title], T1.[tblCW115_Header.PhoneNumber], T1.[tblCW115_Header.Extension], T1.[tblCW115_Header.FaxNumber], T1.[tblCW115_Header.EMail], T1.[tblCW115_Header.CountyName], T1.[tblCW115_Header.Code], T1.[tblCW115_Header.HeaderDate])"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "    FROM ("&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "        SELECT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.DivisionID AS [tblCW115_Header.DivisionID], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.ContactPerson AS [tblCW115_Header.ContactPerson], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.Title AS [tblCW115_Header.Title], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.PhoneNumber AS [tblCW115_Header.PhoneNumber], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.Extension AS [tblCW115_Header.Extension], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.FaxNumber AS [tblCW115_Header.FaxNumber], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.EMail AS [tblCW115_Header.EMail], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.CountyName AS [tblCW115_Header.CountyName], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.Code AS [tblCW115_Header.Code], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            T.HeaderDate AS [tblCW115_Header.HeaderDate], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "            True AS _from0"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "        FROM CAREEntities.CW115ReportHeaders AS T"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "    ) AS T1")
        End Function
    End Class
    
End Namespace
