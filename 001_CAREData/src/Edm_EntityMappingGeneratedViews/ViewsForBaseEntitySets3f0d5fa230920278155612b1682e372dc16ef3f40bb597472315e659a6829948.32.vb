Namespace Edm_EntityMappingGeneratedViews

    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache

        ''' <summary>
        ''' This is the update view for the FENVARIO9500ReportAccountingEntries entity set. Entity
        ''' Framework reads it when saving changes, to work out which rows and columns of
        ''' tblFENVARIO9500_Accounting an added, changed or deleted entity touches.
        ''' </summary>
        Private Shared Function GetView675() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The constructor arguments of CAREData.Store.tblFENVARIO9500_Accounting are matched by
            ' position, not by name. Their order must follow the order in which the store type
            ' declares its properties.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(vbCrLf &
"    SELECT VALUE -- Constructing tblFENVARIO9500_Accounting" & vbCrLf &
"        [CAREData.Store.tblFENVARIO9500_Accounting](T1.[tblFENVARIO9500_Accounting.FiscalYear], T1.[tblFENVARIO9500_Accounting.DivisionID], T1.[tblFENVARIO9500_Accounting.ProgramGroupID], T1.[tblFENVARIO9500_Accounting.SectionIIIChildNutritionProgramsPrior], T1.[tblFENVARIO9500_Accounting.SectionIIIChildNutritionProgramsCurrent], T1.[tblFENVARIO9500_Accounting.SectionIIICountyMaintenanceOfEffortPrior], T1.[tblFENVARIO9500_Accounting.SectionIIICountyMaintenanceOfEffortCurrent], T1.[tblFENVARIO9500_Accounting.SectionIIIRestrictedIncomeOtherDescription], T1.[tblFENVARIO9500_Accounting.SectionIIIRestrictedIncomeOtherPrior], T1.[tblFENVARIO9500_Accounting.SectionIIIRestrictedIncomeOtherCurrent], T1.[tblFENVARIO9500_Accounting.SectionIIITransferFromReservePrior], T1.[tblFENVARIO9500_Accounting.SectionIIITransferFromReserveCurrent], T1.[tblFENVARIO9500_Accounting.SectionIIIFamilyFeesForCertifiedChildrenPrior], T1.[tblFENVARIO9500_Accounting.SectionIIIFamilyFeesForCertifiedChildrenCurrent], T1.[tblFENVARIO9500_Accounting.SectionIIIInterestEarnedOnChildDevPrior], T1.[tblFENVARIO9500_Accounting.SectionIIIInterestEarnedOnChildDevCurrent], T1.[tblFENVARIO9500_Accounting.SectionIIIFamilyFeesForNoncertifiedChildrenPrior], T1.[tblFENVARIO9500_Accounting.SectionIIIFamilyFeesForNoncertifiedChildrenCurrent], T1.[tblFENVARIO9500_Accounting.SectionIIIHeadStartPrior], T1.[tblFENVARIO9500_Accounting.SectionIIIHeadStartCurrent], T1.[tblFENVARIO9500_Accounting.SectionIIIUnrestrictedIncomeOtherDescription], T1.[tblFENVARIO9500_Accounting.SectionIIIUnrestrictedIncomeOtherPrior], T1.[tblFENVARIO9500_Accounting.SectionIIIUnrestrictedIncomeOtherCurrent], T1.[tblFENVARIO9500_Accounting.SectionIVDirectPaymentsToProvidersPrior], T1.[tblFENVARIO9500_Accounting.SectionIVDirectPaymentsToProvidersCurrent], T1.[tblFENVARIO9500_Accounting.SectionIVCertificatedSalariesPrior], T1.[tblFENVARIO9500_Accounting.SectionIVCertificatedSalariesCurrent], T1.[tblFENVARIO9500_Accounting.SectionIVClassifiedSalariesPrior], T1.[tblFENVARIO9500_Accounting.SectionIVClassifiedSalariesCurrent], T1.[tblFENVARIO9500_Accounting.SectionIVEmployeeBenefitsPrior], T1.[tblFENVARIO9500_Accounting.SectionIVEmployeeBenefitsCurrent], T1.[tblFENVARIO9500_Accounting.SectionIVBooksAndSuppliesPrior], T1.[tblFENVARIO9500_Accounting.SectionIVBooksAndSuppliesCurrent], T1.[tblFENVARIO9500_Accounting.SectionIVServicesAndOtherOperatingExpensesPrior], T1.[tblFENVARIO9500_Accounting.SectionIVServicesAndOtherOperatingExpensesCurrent], T1.[tblFENVARIO9500_Accounting.SectionIVOtherApprovedCapitalOutlayPrior], T1.[tblFENVARIO9500_Accounting.SectionIVOtherApprovedCapitalOutlayCurrent], T1.[tblFENVARIO9500_Accounting.SectionIVNewEquipmentPrior], T1.[tblFENVARIO9500_Accounting.SectionIVNewEquipmentCurrent], T1.[tblFENVARIO9500_Accounting.SectionIVEquipmentReplacementPrior], T1.[tblFENVARIO9500_Accounting.SectionIVEquipmentReplacementCurrent], T1.[tblFENVARIO9500_Accounting.SectionIVDepreciationOrUseAllowancePrior], T1.[tblFENVARIO9500_Accounting.SectionIVDepreciationOrUseAllowanceCurrent], T1.[tblFENVARIO9500_Accounting.SectionIVStartUpExpensesPrior], T1.[tblFENVARIO9500_Accounting.SectionIVStartUpExpensesCurrent], T1.[tblFENVARIO9500_Accounting.SectionIVBudgetImpasseCreditPrior], T1.[tblFENVARIO9500_Accounting.SectionIVBudgetImpasseCreditCurrent], T1.[tblFENVARIO9500_Accounting.SectionIVIndirectCostsPercentage], T1.[tblFENVARIO9500_Accounting.SectionIVIndirectCostsPrior], T1.[tblFENVARIO9500_Accounting.SectionIVIndirectCostsCurrent], T1.[tblFENVARIO9500_Accounting.SectionIVTotalAdministrativeCostPrior], T1.[tblFENVARIO9500_Accounting.SectionIVTotalAdministrativeCostCurrent], T1.[tblFENVARIO9500_Accounting.SectionVEnhancementFundingPrior], T1.[tblFENVARIO9500_Accounting.SectionVEnhancementFundingCurrent], T1.[tblFENVARIO9500_Accounting.SectionVOtherDescription], T1.[tblFENVARIO9500_Accounting.SectionVOtherPrior], T1.[tblFENVARIO9500_Accounting.SectionVOtherCurrent], T1.[tblFENVARIO9500_Accounting.SectionVICertificatedSalariesPrior], T1.[tblFENVARIO9500_Accounting.SectionVICertificatedSalariesCurrent], T1.[tblFENVARIO9500_Accounting.SectionVIClassifiedSalariesPrior], T1.[tblFENVARIO9500_Accounting.SectionVIClassifiedSalariesCurrent], T1.[tblFENVARIO9500_Accounting.SectionVIEmployeeBenefitsPrior], T1.[tblFENVARIO9500_Accounting.SectionVIEmployeeBenefitsCurrent], T1.[tblFENVARIO9500_Accounting.SectionVIBooksAndSuppliesPrior], T1.[tblFENVARIO9500_Accounting.SectionVIBooksAndSuppliesCurrent], T1.[tblFENVARIO9500_Accounting.SectionVIServicesAndOtherOperatingExpensesPrior], T1.[tblFENVARIO9500_Accounting.SectionVIServicesAndOtherOperatingExpensesCurrent], T1.[tblFENVARIO9500_Accounting.SectionVIEquipmentCapitalOutlayPrior], T1.[tblFENVARIO9500_Accounting.SectionVIEquipmentCapitalOutlayCurrent], T1.[tblFENVARIO9500_Accounting.SectionVIDepreciationOrUseAllowancePrior], T1.[tblFENVARIO9500_Accounting.SectionVIDepreciationOrUseAllowanceCurrent], T1.[tblFENVARIO9500_Accounting.SectionVIIndirectCostsPrior], T1.[tblFENVARIO9500_Accounting.SectionVIIndirectCostsCurrent], T1.[tblFENVARIO9500_Accounting.SectionVINonreimbursableCapitalOutlayPrior], T1.[tblFENVARIO9500_Accounting.SectionVINonreimbursableCapitalOutlayCurrent], T1.[tblFENVARIO9500_Accounting.SectionVIOtherDescription], T1.[tblFENVARIO9500_Accounting.SectionVIOtherPrior], T1.[tblFENVARIO9500_Accounting.SectionVIOtherCurrent], T1.[tblFENVARIO9500_Accounting.SectionIVTotalStaffTrainingCostPrior], T1.[tblFENVARIO9500_Accounting.SectionIVTotalStaffTrainingCostCurrent])" & vbCrLf &
"    FROM (" & vbCrLf &
"        SELECT " & vbCrLf &
"            T.FiscalYear AS [tblFENVARIO9500_Accounting.FiscalYear], " & vbCrLf &
"            T.DivisionID AS [tblFENVARIO9500_Accounting.DivisionID], " & vbCrLf &
"            T.ProgramGroupID AS [tblFENVARIO9500_Accounting.ProgramGroupID], " & vbCrLf &
"            T.SectionIIIChildNutritionProgramsPrior AS [tblFENVARIO9500_Accounting.SectionIIIChildNutritionProgramsPrior], " & vbCrLf &
"            T.SectionIIIChildNutritionProgramsCurrent AS [tblFENVARIO9500_Accounting.SectionIIIChildNutritionProgramsCurrent], " & vbCrLf &
"            T.SectionIIICountyMaintenanceOfEffortPrior AS [tblFENVARIO9500_Accounting.SectionIIICountyMaintenanceOfEffortPrior], " & vbCrLf &
"            T.SectionIIICountyMaintenanceOfEffortCurrent AS [tblFENVARIO9500_Accounting.SectionIIICountyMaintenanceOfEffortCurrent], " & vbCrLf &
"            T.SectionIIIRestrictedIncomeOtherDescription AS [tblFENVARIO9500_Accounting.SectionIIIRestrictedIncomeOtherDescription], " & vbCrLf &
"            T.SectionIIIRestrictedIncomeOtherPrior AS [tblFENVARIO9500_Accounting.SectionIIIRestrictedIncomeOtherPrior], " & vbCrLf &
"            T.SectionIIIRestrictedIncomeOtherCurrent AS [tblFENVARIO9500_Accounting.SectionIIIRestrictedIncomeOtherCurrent], " & vbCrLf &
"            T.SectionIIITransferFromReservePrior AS [tblFENVARIO9500_Accounting.SectionIIITransferFromReservePrior], " & vbCrLf &
"            T.SectionIIITransferFromReserveCurrent AS [tblFENVARIO9500_Accounting.SectionIIITransferFromReserveCurrent], " & vbCrLf &
"            T.SectionIIIFamilyFeesForCertifiedChildrenPrior AS [tblFENVARIO9500_Accounting.SectionIIIFamilyFeesForCertifiedChildrenPrior], " & vbCrLf &
"            T.SectionIIIFamilyFeesForCertifiedChildrenCurrent AS [tblFENVARIO9500_Accounting.SectionIIIFamilyFeesForCertifiedChildrenCurrent], " & vbCrLf &
"            T.SectionIIIInterestEarnedOnChildDevPrior AS [tblFENVARIO9500_Accounting.SectionIIIInterestEarnedOnChildDevPrior], " & vbCrLf &
"            T.SectionIIIInterestEarnedOnChildDevCurrent AS [tblFENVARIO9500_Accounting.SectionIIIInterestEarnedOnChildDevCurrent], " & vbCrLf &
"            T.SectionIIIFamilyFeesForNoncertifiedChildrenPrior AS [tblFENVARIO9500_Accounting.SectionIIIFamilyFeesForNoncertifiedChildrenPrior], " & vbCrLf &
"            T.SectionIIIFamilyFeesForNoncertifiedChildrenCurrent AS [tblFENVARIO9500_Accounting.SectionIIIFamilyFeesForNoncertifiedChildrenCurrent], " & vbCrLf &
"            T.SectionIIIHeadStartPrior AS [tblFENVARIO9500_Accounting.SectionIIIHeadStartPrior], " & vbCrLf &
"            T.SectionIIIHeadStartCurrent AS [tblFENVARIO9500_Accounting.SectionIIIHeadStartCurrent], " & vbCrLf &
"            T.SectionIIIUnrestrictedIncomeOtherDescription AS [tblFENVARIO9500_Accounting.SectionIIIUnrestrictedIncomeOtherDescription], " & vbCrLf &
"            T.SectionIIIUnrestrictedIncomeOtherPrior AS [tblFENVARIO9500_Accounting.SectionIIIUnrestrictedIncomeOtherPrior], " & vbCrLf &
"            T.SectionIIIUnrestrictedIncomeOtherCurrent AS [tblFENVARIO9500_Accounting.SectionIIIUnrestrictedIncomeOtherCurrent], " & vbCrLf &
"            T.SectionIVDirectPaymentsToProvidersPrior AS [tblFENVARIO9500_Accounting.SectionIVDirectPaymentsToProvidersPrior], " & vbCrLf &
"            T.SectionIVDirectPaymentsToProvidersCurrent AS [tblFENVARIO9500_Accounting.SectionIVDirectPaymentsToProvidersCurrent], " & vbCrLf &
"            T.SectionIVCertificatedSalariesPrior AS [tblFENVARIO9500_Accounting.SectionIVCertificatedSalariesPrior], " & vbCrLf &
"            T.SectionIVCertificatedSalariesCurrent AS [tblFENVARIO9500_Accounting.SectionIVCertificatedSalariesCurrent], " & vbCrLf &
"            T.SectionIVClassifiedSalariesPrior AS [tblFENVARIO9500_Accounting.SectionIVClassifiedSalariesPrior], " & vbCrLf &
"            T.SectionIVClassifiedSalariesCurrent AS [tblFENVARIO9500_Accounting.SectionIVClassifiedSalariesCurrent], " & vbCrLf &
"            T.SectionIVEmployeeBenefitsPrior AS [tblFENVARIO9500_Accounting.SectionIVEmployeeBenefitsPrior], " & vbCrLf &
"            T.SectionIVEmployeeBenefitsCurrent AS [tblFENVARIO9500_Accounting.SectionIVEmployeeBenefitsCurrent], " & vbCrLf &
"            T.SectionIVBooksAndSuppliesPrior AS [tblFENVARIO9500_Accounting.SectionIVBooksAndSuppliesPrior], " & vbCrLf &
"            T.SectionIVBooksAndSuppliesCurrent AS [tblFENVARIO9500_Accounting.SectionIVBooksAndSuppliesCurrent], " & vbCrLf &
"            T.SectionIVServicesAndOtherOperatingExpensesPrior AS [tblFENVARIO9500_Accounting.SectionIVServicesAndOtherOperatingExpensesPrior], " & vbCrLf &
"            T.SectionIVServicesAndOtherOperatingExpensesCurrent AS [tblFENVARIO9500_Accounting.SectionIVServicesAndOtherOperatingExpensesCurrent], " & vbCrLf &
"            T.SectionIVOtherApprovedCapitalOutlayPrior AS [tblFENVARIO9500_Accounting.SectionIVOtherApprovedCapitalOutlayPrior], " & vbCrLf &
"            T.SectionIVOtherApprovedCapitalOutlayCurrent AS [tblFENVARIO9500_Accounting.SectionIVOtherApprovedCapitalOutlayCurrent], " & vbCrLf &
"            T.SectionIVNewEquipmentPrior AS [tblFENVARIO9500_Accounting.SectionIVNewEquipmentPrior], " & vbCrLf &
"            T.SectionIVNewEquipmentCurrent AS [tblFENVARIO9500_Accounting.SectionIVNewEquipmentCurrent], " & vbCrLf &
"            T.SectionIVEquipmentReplacementPrior AS [tblFENVARIO9500_Accounting.SectionIVEquipmentReplacementPrior], " & vbCrLf &
"            T.SectionIVEquipmentReplacementCurrent AS [tblFENVARIO9500_Accounting.SectionIVEquipmentReplacementCurrent], " & vbCrLf &
"            T.SectionIVDepreciationOrUseAllowancePrior AS [tblFENVARIO9500_Accounting.SectionIVDepreciationOrUseAllowancePrior], " & vbCrLf &
"            T.SectionIVDepreciationOrUseAllowanceCurrent AS [tblFENVARIO9500_Accounting.SectionIVDepreciationOrUseAllowanceCurrent], " & vbCrLf &
"            T.SectionIVStartUpExpensesPrior AS [tblFENVARIO9500_Accounting.SectionIVStartUpExpensesPrior], " & vbCrLf &
"            T.SectionIVStartUpExpensesCurrent AS [tblFENVARIO9500_Accounting.SectionIVStartUpExpensesCurrent], " & vbCrLf &
"            T.SectionIVBudgetImpasseCreditPrior AS [tblFENVARIO9500_Accounting.SectionIVBudgetImpasseCreditPrior], " & vbCrLf &
"            T.SectionIVBudgetImpasseCreditCurrent AS [tblFENVARIO9500_Accounting.SectionIVBudgetImpasseCreditCurrent], " & vbCrLf &
"            T.SectionIVIndirectCostsPercentage AS [tblFENVARIO9500_Accounting.SectionIVIndirectCostsPercentage], " & vbCrLf &
"            T.SectionIVIndirectCostsPrior AS [tblFENVARIO9500_Accounting.SectionIVIndirectCostsPrior], " & vbCrLf &
"            T.SectionIVIndirectCostsCurrent AS [tblFENVARIO9500_Accounting.SectionIVIndirectCostsCurrent], " & vbCrLf &
"            T.SectionIVTotalAdministrativeCostPrior AS [tblFENVARIO9500_Accounting.SectionIVTotalAdministrativeCostPrior], " & vbCrLf &
"            T.SectionIVTotalAdministrativeCostCurrent AS [tblFENVARIO9500_Accounting.SectionIVTotalAdministrativeCostCurrent], " & vbCrLf &
"            T.SectionVEnhancementFundingPrior AS [tblFENVARIO9500_Accounting.SectionVEnhancementFundingPrior], " & vbCrLf &
"            T.SectionVEnhancementFundingCurrent AS [tblFENVARIO9500_Accounting.SectionVEnhancementFundingCurrent], " & vbCrLf &
"            T.SectionVOtherDescription AS [tblFENVARIO9500_Accounting.SectionVOtherDescription], " & vbCrLf &
"            T.SectionVOtherPrior AS [tblFENVARIO9500_Accounting.SectionVOtherPrior], " & vbCrLf &
"            T.SectionVOtherCurrent AS [tblFENVARIO9500_Accounting.SectionVOtherCurrent], " & vbCrLf &
"            T.SectionVICertificatedSalariesPrior AS [tblFENVARIO9500_Accounting.SectionVICertificatedSalariesPrior], " & vbCrLf &
"            T.SectionVICertificatedSalariesCurrent AS [tblFENVARIO9500_Accounting.SectionVICertificatedSalariesCurrent], " & vbCrLf &
"            T.SectionVIClassifiedSalariesPrior AS [tblFENVARIO9500_Accounting.SectionVIClassifiedSalariesPrior], " & vbCrLf &
"            T.SectionVIClassifiedSalariesCurrent AS [tblFENVARIO9500_Accounting.SectionVIClassifiedSalariesCurrent], " & vbCrLf &
"            T.SectionVIEmployeeBenefitsPrior AS [tblFENVARIO9500_Accounting.SectionVIEmployeeBenefitsPrior], " & vbCrLf &
"            T.SectionVIEmployeeBenefitsCurrent AS [tblFENVARIO9500_Accounting.SectionVIEmployeeBenefitsCurrent], " & vbCrLf &
"            T.SectionVIBooksAndSuppliesPrior AS [tblFENVARIO9500_Accounting.SectionVIBooksAndSuppliesPrior], " & vbCrLf &
"            T.SectionVIBooksAndSuppliesCurrent AS [tblFENVARIO9500_Accounting.SectionVIBooksAndSuppliesCurrent], " & vbCrLf &
"            T.SectionVIServicesAndOtherOperatingExpensesPrior AS [tblFENVARIO9500_Accounting.SectionVIServicesAndOtherOperatingExpensesPrior], " & vbCrLf &
"            T.SectionVIServicesAndOtherOperatingExpensesCurrent AS [tblFENVARIO9500_Accounting.SectionVIServicesAndOtherOperatingExpensesCurrent], " & vbCrLf &
"            T.SectionVIEquipmentCapitalOutlayPrior AS [tblFENVARIO9500_Accounting.SectionVIEquipmentCapitalOutlayPrior], " & vbCrLf &
"            T.SectionVIEquipmentCapitalOutlayCurrent AS [tblFENVARIO9500_Accounting.SectionVIEquipmentCapitalOutlayCurrent], " & vbCrLf &
"            T.SectionVIDepreciationOrUseAllowancePrior AS [tblFENVARIO9500_Accounting.SectionVIDepreciationOrUseAllowancePrior], " & vbCrLf &
"            T.SectionVIDepreciationOrUseAllowanceCurrent AS [tblFENVARIO9500_Accounting.SectionVIDepreciationOrUseAllowanceCurrent], " & vbCrLf &
"            T.SectionVIIndirectCostsPrior AS [tblFENVARIO9500_Accounting.SectionVIIndirectCostsPrior], " & vbCrLf &
"            T.SectionVIIndirectCostsCurrent AS [tblFENVARIO9500_Accounting.SectionVIIndirectCostsCurrent], " & vbCrLf &
"            T.SectionVINonreimbursableCapitalOutlayPrior AS [tblFENVARIO9500_Accounting.SectionVINonreimbursableCapitalOutlayPrior], " & vbCrLf &
"            T.SectionVINonreimbursableCapitalOutlayCurrent AS [tblFENVARIO9500_Accounting.SectionVINonreimbursableCapitalOutlayCurrent], " & vbCrLf &
"            T.SectionVIOtherDescription AS [tblFENVARIO9500_Accounting.SectionVIOtherDescription], " & vbCrLf &
"            T.SectionVIOtherPrior AS [tblFENVARIO9500_Accounting.SectionVIOtherPrior], " & vbCrLf &
"            T.SectionVIOtherCurrent AS [tblFENVARIO9500_Accounting.SectionVIOtherCurrent], " & vbCrLf &
"            T.SectionIVTotalStaffTrainingCostPrior AS [tblFENVARIO9500_Accounting.SectionIVTotalStaffTrainingCostPrior], " & vbCrLf &
"            T.SectionIVTotalStaffTrainingCostCurrent AS [tblFENVARIO9500_Accounting.SectionIVTotalStaffTrainingCostCurrent], " & vbCrLf &
"            True AS _from0" & vbCrLf &
"        FROM CAREEntities.FENVARIO9500ReportAccountingEntries AS T" & vbCrLf &
"    ) AS T1")

        End Function

    End Class

End Namespace
