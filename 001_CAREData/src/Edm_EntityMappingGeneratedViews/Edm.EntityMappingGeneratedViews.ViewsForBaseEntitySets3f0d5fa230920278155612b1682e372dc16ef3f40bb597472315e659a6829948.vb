' Supplies Entity Framework with ready-made mapping views for a few entity sets, each one an
' Entity SQL query held in a DbMappingView. Views come in two directions, and the FROM clause and
' the constructed type tell them apart. A query view reads a CAREDataStoreContainer table and
' builds a CAREData entity, while an update view reads a CAREEntities set and builds a
' CAREData.Store row. Every method is Private Shared, keeps no state and returns a new
' DbMappingView from a constant string, so the calls need no particular order. Paired views for
' one set must list the same columns in matching positions.
Option Strict Off
Option Explicit On

Imports System.Data.Entity
Imports System.Data.Entity.Infrastructure
Imports System.Data.Entity.Core.Metadata.Edm

#Disable Warning CC1009
#Disable Warning CC1034
#Disable Warning BC42322
#Disable Warning CC1005
#Disable Warning CC1041
#Disable Warning BC36716

Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache
        
        ''' <summary>
        ''' Query view for the FENVARIO9500DORTANORReportAccountingEntry entity. It reads the
        ''' tblFENVARIO9500DORTANOR_Accounting table and constructs a CAREData entity rather than a
        ''' CAREData.Store row, which marks it as the load direction. There is no WHERE clause, so
        ''' each table row yields one entity and an empty table yields none. Every column passes
        ''' through under its own name with no arithmetic. Totals such as
        ''' SectionIVTotalAdministrativeCost and the indirect cost amounts are therefore read as
        ''' stored, and nothing here recomputes them from the percentage or from the other lines.
        ''' </summary>
        Private Shared Function GetView702() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The inner SELECT renames each column T.Name to
            ' FENVARIO9500DORTANORReportAccountingEntry_Name, and the outer SELECT VALUE passes
            ' those aliases to the type constructor by position. Unlike the other views here,
            ' these aliases are joined with an underscore, not a dot, so they are plain
            ' identifiers that need no square brackets. Position matters. Most values come in
            ' Prior then Current pairs, but the three Other descriptions and
            ' SectionIVIndirectCostsPercentage stand alone. SectionIVTotalStaffTrainingCost comes
            ' Current before Prior, after all of section VI, and ProgramGroupID comes last.
            ' Inserting or moving one argument shifts every later value by one place.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FENVARIO9500DORTANORReportAccountingEntries
        [CAREData.FENVARIO9500DORTANORReportAccountingEntry](T1.FENVARIO9500DORTANORReportAccountingEntry_FiscalYear, T1.FENVARIO9500DORTANORReportAccountingEntry_DivisionID, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIIChildNutritionProgramsPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIIChildNutritionProgramsCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIICountyMaintenanceOfEffortPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIICountyMaintenanceOfEffortCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIIRestrictedIncomeOtherDescription, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIIRestrictedIncomeOtherPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIIRestrictedIncomeOtherCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIITransferFromReservePrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIITransferFromReserveCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIIInterestEarnedOnChildDevPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIIInterestEarnedOnChildDevCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIIFamilyFeesForNoncertifiedChildrenPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIIFamilyFeesForNoncertifiedChildrenCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIIHeadStartPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIIHeadStartCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherDescription, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVDirectPaymentsToProvidersPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVDirectPaymentsToProvidersCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVCertificatedSalariesPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVCertificatedSalariesCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVClassifiedSalariesPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVClassifiedSalariesCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVEmployeeBenefitsPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVEmployeeBenefitsCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVBooksAndSuppliesPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVBooksAndSuppliesCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVServicesAndOtherOperatingExpensesPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVServicesAndOtherOperatingExpensesCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVOtherApprovedCapitalOutlayPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVOtherApprovedCapitalOutlayCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVNewEquipmentPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVNewEquipmentCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVEquipmentReplacementPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVEquipmentReplacementCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVDepreciationOrUseAllowancePrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVDepreciationOrUseAllowanceCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVStartUpExpensesPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVStartUpExpensesCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVBudgetImpasseCreditPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVBudgetImpasseCreditCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVIndirectCostsPercentage, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVIndirectCostsPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVIndirectCostsCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVTotalAdministrativeCostPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVTotalAdministrativeCostCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVEnhancementFundingPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVEnhancementFundingCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVOtherDescription, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVOtherPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVOtherCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVICertificatedSalariesPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVICertificatedSalariesCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVIClassifiedSalariesPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVIClassifiedSalariesCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVIEmployeeBenefitsPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVIEmployeeBenefitsCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVIBooksAndSuppliesPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVIBooksAndSuppliesCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVIServicesAndOtherOperatingExpensesPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVIServicesAndOtherOperatingExpensesCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVIEquipmentCapitalOutlayPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVIEquipmentCapitalOutlayCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVIDepreciationOrUseAllowancePrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVIDepreciationOrUseAllowanceCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVIIndirectCostsPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVIIndirectCostsCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVINonreimbursableCapitalOutlayPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVINonreimbursableCapitalOutlayCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVIOtherDescription, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVIOtherPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionVIOtherCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVTotalStaffTrainingCostCurrent, T1.FENVARIO9500DORTANORReportAccountingEntry_SectionIVTotalStaffTrainingCostPrior, T1.FENVARIO9500DORTANORReportAccountingEntry_ProgramGroupID)
    FROM (
        SELECT 
            T.FiscalYear AS FENVARIO9500DORTANORReportAccountingEntry_FiscalYear, 
            T.DivisionID AS FENVARIO9500DORTANORReportAccountingEntry_DivisionID, 
            T.SectionIIIChildNutritionProgramsPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIIChildNutritionProgramsPrior, 
            T.SectionIIIChildNutritionProgramsCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIIChildNutritionProgramsCurrent, 
            T.SectionIIICountyMaintenanceOfEffortPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIICountyMaintenanceOfEffortPrior, 
            T.SectionIIICountyMaintenanceOfEffortCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIICountyMaintenanceOfEffortCurrent, 
            T.SectionIIIRestrictedIncomeOtherDescription AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIIRestrictedIncomeOtherDescription, 
            T.SectionIIIRestrictedIncomeOtherPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIIRestrictedIncomeOtherPrior, 
            T.SectionIIIRestrictedIncomeOtherCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIIRestrictedIncomeOtherCurrent, 
            T.SectionIIITransferFromReservePrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIITransferFromReservePrior, 
            T.SectionIIITransferFromReserveCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIITransferFromReserveCurrent, 
            T.SectionIIIFamilyFeesForCertifiedChildrenPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenPrior, 
            T.SectionIIIFamilyFeesForCertifiedChildrenCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenCurrent, 
            T.SectionIIIInterestEarnedOnChildDevPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIIInterestEarnedOnChildDevPrior, 
            T.SectionIIIInterestEarnedOnChildDevCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIIInterestEarnedOnChildDevCurrent, 
            T.SectionIIIFamilyFeesForNoncertifiedChildrenPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIIFamilyFeesForNoncertifiedChildrenPrior, 
            T.SectionIIIFamilyFeesForNoncertifiedChildrenCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIIFamilyFeesForNoncertifiedChildrenCurrent, 
            T.SectionIIIHeadStartPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIIHeadStartPrior, 
            T.SectionIIIHeadStartCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIIHeadStartCurrent, 
            T.SectionIIIUnrestrictedIncomeOtherDescription AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherDescription, 
            T.SectionIIIUnrestrictedIncomeOtherPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherPrior, 
            T.SectionIIIUnrestrictedIncomeOtherCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherCurrent, 
            T.SectionIVDirectPaymentsToProvidersPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVDirectPaymentsToProvidersPrior, 
            T.SectionIVDirectPaymentsToProvidersCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVDirectPaymentsToProvidersCurrent, 
            T.SectionIVCertificatedSalariesPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVCertificatedSalariesPrior, 
            T.SectionIVCertificatedSalariesCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVCertificatedSalariesCurrent, 
            T.SectionIVClassifiedSalariesPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVClassifiedSalariesPrior, 
            T.SectionIVClassifiedSalariesCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVClassifiedSalariesCurrent, 
            T.SectionIVEmployeeBenefitsPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVEmployeeBenefitsPrior, 
            T.SectionIVEmployeeBenefitsCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVEmployeeBenefitsCurrent, 
            T.SectionIVBooksAndSuppliesPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVBooksAndSuppliesPrior, 
            T.SectionIVBooksAndSuppliesCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVBooksAndSuppliesCurrent, 
            T.SectionIVServicesAndOtherOperatingExpensesPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVServicesAndOtherOperatingExpensesPrior, 
            T.SectionIVServicesAndOtherOperatingExpensesCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVServicesAndOtherOperatingExpensesCurrent, 
            T.SectionIVOtherApprovedCapitalOutlayPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVOtherApprovedCapitalOutlayPrior, 
            T.SectionIVOtherApprovedCapitalOutlayCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVOtherApprovedCapitalOutlayCurrent, 
            T.SectionIVNewEquipmentPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVNewEquipmentPrior, 
            T.SectionIVNewEquipmentCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVNewEquipmentCurrent, 
            T.SectionIVEquipmentReplacementPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVEquipmentReplacementPrior, 
            T.SectionIVEquipmentReplacementCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVEquipmentReplacementCurrent, 
            T.SectionIVDepreciationOrUseAllowancePrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVDepreciationOrUseAllowancePrior, 
            T.SectionIVDepreciationOrUseAllowanceCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVDepreciationOrUseAllowanceCurrent, 
            T.SectionIVStartUpExpensesPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVStartUpExpensesPrior, 
            T.SectionIVStartUpExpensesCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVStartUpExpensesCurrent, 
            T.SectionIVBudgetImpasseCreditPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVBudgetImpasseCreditPrior, 
            T.SectionIVBudgetImpasseCreditCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVBudgetImpasseCreditCurrent, 
            T.SectionIVIndirectCostsPercentage AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVIndirectCostsPercentage, 
            T.SectionIVIndirectCostsPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVIndirectCostsPrior, 
            T.SectionIVIndirectCostsCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVIndirectCostsCurrent, 
            T.SectionIVTotalAdministrativeCostPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVTotalAdministrativeCostPrior, 
            T.SectionIVTotalAdministrativeCostCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVTotalAdministrativeCostCurrent, 
            T.SectionVEnhancementFundingPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionVEnhancementFundingPrior, 
            T.SectionVEnhancementFundingCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionVEnhancementFundingCurrent, 
            T.SectionVOtherDescription AS FENVARIO9500DORTANORReportAccountingEntry_SectionVOtherDescription, 
            T.SectionVOtherPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionVOtherPrior, 
            T.SectionVOtherCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionVOtherCurrent, 
            T.SectionVICertificatedSalariesPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionVICertificatedSalariesPrior, 
            T.SectionVICertificatedSalariesCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionVICertificatedSalariesCurrent, 
            T.SectionVIClassifiedSalariesPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionVIClassifiedSalariesPrior, 
            T.SectionVIClassifiedSalariesCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionVIClassifiedSalariesCurrent, 
            T.SectionVIEmployeeBenefitsPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionVIEmployeeBenefitsPrior, 
            T.SectionVIEmployeeBenefitsCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionVIEmployeeBenefitsCurrent, 
            T.SectionVIBooksAndSuppliesPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionVIBooksAndSuppliesPrior, 
            T.SectionVIBooksAndSuppliesCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionVIBooksAndSuppliesCurrent, 
            T.SectionVIServicesAndOtherOperatingExpensesPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionVIServicesAndOtherOperatingExpensesPrior, 
            T.SectionVIServicesAndOtherOperatingExpensesCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionVIServicesAndOtherOperatingExpensesCurrent, 
            T.SectionVIEquipmentCapitalOutlayPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionVIEquipmentCapitalOutlayPrior, 
            T.SectionVIEquipmentCapitalOutlayCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionVIEquipmentCapitalOutlayCurrent, 
            T.SectionVIDepreciationOrUseAllowancePrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionVIDepreciationOrUseAllowancePrior, 
            T.SectionVIDepreciationOrUseAllowanceCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionVIDepreciationOrUseAllowanceCurrent, 
            T.SectionVIIndirectCostsPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionVIIndirectCostsPrior, 
            T.SectionVIIndirectCostsCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionVIIndirectCostsCurrent, 
            T.SectionVINonreimbursableCapitalOutlayPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionVINonreimbursableCapitalOutlayPrior, 
            T.SectionVINonreimbursableCapitalOutlayCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionVINonreimbursableCapitalOutlayCurrent, 
            T.SectionVIOtherDescription AS FENVARIO9500DORTANORReportAccountingEntry_SectionVIOtherDescription, 
            T.SectionVIOtherPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionVIOtherPrior, 
            T.SectionVIOtherCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionVIOtherCurrent, 
            T.SectionIVTotalStaffTrainingCostCurrent AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVTotalStaffTrainingCostCurrent, 
            T.SectionIVTotalStaffTrainingCostPrior AS FENVARIO9500DORTANORReportAccountingEntry_SectionIVTotalStaffTrainingCostPrior, 
            T.ProgramGroupID AS FENVARIO9500DORTANORReportAccountingEntry_ProgramGroupID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFENVARIO9500DORTANOR_Accounting AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Update view for the tlnkFamilyNOA_VALSATRO_ST106 store table. It reads the conceptual set
        ''' CAREEntities.FamilyNOA_VALSATRO_ST106 and builds store rows from it, so this is the
        ''' direction taken when saved changes become table rows. Its mirror is GetView704, which
        ''' reads the same five columns in the other direction. The two must list the same columns,
        ''' or a value that loads would not save back, or the reverse. The aliases contain a dot, so
        ''' they stay in square brackets to remain single identifiers. Without the brackets Entity
        ''' SQL would read each one as a member access. Arguments to the store type constructor are
        ''' positional and follow the column order of the table, so the order of the five values
        ''' matters.
        ''' </summary>
        Private Shared Function GetView703() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The inner SELECT reads each property of the conceptual entity T and gives it a
            ' bracketed alias that carries the store table name as its prefix. The outer SELECT
            ' VALUE then hands those aliases to the store row constructor. There is no WHERE
            ' clause, so each entity in the set produces one store row and an empty set produces
            ' none. FamilyNOAST106ID, FamilyNOAID, DaysOfCare, HoursOfCare and LessThan30Days are
            ' copied with no conversion or default value applied.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_VALSATRO_ST106
        [CAREData.Store.tlnkFamilyNOA_VALSATRO_ST106](T1.[tlnkFamilyNOA_VALSATRO_ST106.FamilyNOAST106ID], T1.[tlnkFamilyNOA_VALSATRO_ST106.FamilyNOAID], T1.[tlnkFamilyNOA_VALSATRO_ST106.DaysOfCare], T1.[tlnkFamilyNOA_VALSATRO_ST106.HoursOfCare], T1.[tlnkFamilyNOA_VALSATRO_ST106.LessThan30Days])
    FROM (
        SELECT 
            T.FamilyNOAST106ID AS [tlnkFamilyNOA_VALSATRO_ST106.FamilyNOAST106ID], 
            T.FamilyNOAID AS [tlnkFamilyNOA_VALSATRO_ST106.FamilyNOAID], 
            T.DaysOfCare AS [tlnkFamilyNOA_VALSATRO_ST106.DaysOfCare], 
            T.HoursOfCare AS [tlnkFamilyNOA_VALSATRO_ST106.HoursOfCare], 
            T.LessThan30Days AS [tlnkFamilyNOA_VALSATRO_ST106.LessThan30Days], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_VALSATRO_ST106 AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Query view that loads FamilyNOA_VALSATRO_ST106 entities straight from the
        ''' tlnkFamilyNOA_VALSATRO_ST106 table. All five values are copied one for one, with no filter,
        ''' so every table row becomes exactly one entity and an empty table yields no entities.
        ''' DaysOfCare, HoursOfCare and LessThan30Days pass through unchanged, so any range or null
        ''' rule for them lives in the table and the model, not here. The argument order must match
        ''' the property order of the entity type.
        ''' </summary>
        Private Shared Function GetView704() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Here T is the tlnkFamilyNOA_VALSATRO_ST106 table row, while in GetView703 T is the
            ' conceptual entity. A renamed table column therefore means changing the T. references
            ' in this method, and a renamed entity property means changing them in GetView703. The
            ' aliases carry the entity type name as their prefix, not the table's tlnk prefix, so
            ' the two directions can also be told apart by their aliases.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_VALSATRO_ST106
        [CAREData.FamilyNOA_VALSATRO_ST106](T1.[FamilyNOA_VALSATRO_ST106.FamilyNOAST106ID], T1.[FamilyNOA_VALSATRO_ST106.FamilyNOAID], T1.[FamilyNOA_VALSATRO_ST106.DaysOfCare], T1.[FamilyNOA_VALSATRO_ST106.HoursOfCare], T1.[FamilyNOA_VALSATRO_ST106.LessThan30Days])
    FROM (
        SELECT 
            T.FamilyNOAST106ID AS [FamilyNOA_VALSATRO_ST106.FamilyNOAST106ID], 
            T.FamilyNOAID AS [FamilyNOA_VALSATRO_ST106.FamilyNOAID], 
            T.DaysOfCare AS [FamilyNOA_VALSATRO_ST106.DaysOfCare], 
            T.HoursOfCare AS [FamilyNOA_VALSATRO_ST106.HoursOfCare], 
            T.LessThan30Days AS [FamilyNOA_VALSATRO_ST106.LessThan30Days], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_VALSATRO_ST106 AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Update view for the tlnkFamilyNOA_VALSATRO_ST112 store table, built from the conceptual set
        ''' CAREEntities.FamilyNOA_VALSATRO_ST112. It holds ten positional values in the table's column
        ''' order. StartDate and StopDate are copied as they stand, so nothing here checks that
        ''' StopDate falls after StartDate. The same holds for ActiveChildren and
        ''' TrustlineRegistered, which are passed through without any check. It must stay column for
        ''' column in step with GetView706.
        ''' </summary>
        Private Shared Function GetView705() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Same shape as GetView703, but with ten values instead of five. The inner SELECT
            ' aliases each entity property under the tlnkFamilyNOA_VALSATRO_ST112 prefix, and the
            ' outer constructor takes those aliases by position. Compared with the ST106 views,
            ' StartDate, StopDate, ProviderName, ActiveChildren and TrustlineRegistered sit
            ' between HoursOfCare and LessThan30Days. As a result, LessThan30Days moves from
            ' position five to position ten, and an argument list copied from one set to the other
            ' would misplace it. There is no WHERE clause, so each entity yields one row.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_VALSATRO_ST112
        [CAREData.Store.tlnkFamilyNOA_VALSATRO_ST112](T1.[tlnkFamilyNOA_VALSATRO_ST112.FamilyNOAST112ID], T1.[tlnkFamilyNOA_VALSATRO_ST112.FamilyNOAID], T1.[tlnkFamilyNOA_VALSATRO_ST112.DaysOfCare], T1.[tlnkFamilyNOA_VALSATRO_ST112.HoursOfCare], T1.[tlnkFamilyNOA_VALSATRO_ST112.StartDate], T1.[tlnkFamilyNOA_VALSATRO_ST112.StopDate], T1.[tlnkFamilyNOA_VALSATRO_ST112.ProviderName], T1.[tlnkFamilyNOA_VALSATRO_ST112.ActiveChildren], T1.[tlnkFamilyNOA_VALSATRO_ST112.TrustlineRegistered], T1.[tlnkFamilyNOA_VALSATRO_ST112.LessThan30Days])
    FROM (
        SELECT 
            T.FamilyNOAST112ID AS [tlnkFamilyNOA_VALSATRO_ST112.FamilyNOAST112ID], 
            T.FamilyNOAID AS [tlnkFamilyNOA_VALSATRO_ST112.FamilyNOAID], 
            T.DaysOfCare AS [tlnkFamilyNOA_VALSATRO_ST112.DaysOfCare], 
            T.HoursOfCare AS [tlnkFamilyNOA_VALSATRO_ST112.HoursOfCare], 
            T.StartDate AS [tlnkFamilyNOA_VALSATRO_ST112.StartDate], 
            T.StopDate AS [tlnkFamilyNOA_VALSATRO_ST112.StopDate], 
            T.ProviderName AS [tlnkFamilyNOA_VALSATRO_ST112.ProviderName], 
            T.ActiveChildren AS [tlnkFamilyNOA_VALSATRO_ST112.ActiveChildren], 
            T.TrustlineRegistered AS [tlnkFamilyNOA_VALSATRO_ST112.TrustlineRegistered], 
            T.LessThan30Days AS [tlnkFamilyNOA_VALSATRO_ST112.LessThan30Days], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_VALSATRO_ST112 AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Query view that loads FamilyNOA_VALSATRO_ST112 entities from the tlnkFamilyNOA_VALSATRO_ST112
        ''' table. It is the reverse of GetView705, with the same ten columns in the same order.
        ''' Each table row gives exactly one entity, and no row is filtered out. If a column is
        ''' added to the table, it has to appear both here and in GetView705. Otherwise it is either
        ''' never loaded or never saved.
        ''' </summary>
        Private Shared Function GetView706() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' T is the table row and the constructed type is the conceptual
            ' CAREData.FamilyNOA_VALSATRO_ST112, the reverse of GetView705. Each alias has to be
            ' spelled identically in the inner SELECT and in the outer T1 reference. If the two
            ' differ, the Entity SQL names a column that does not exist and the query is invalid,
            ' rather than quietly dropping the value. The aliases only carry values from the inner
            ' SELECT to the outer constructor. They can be renamed as long as both places agree,
            ' because the constructor matches by position, not by name.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_VALSATRO_ST112
        [CAREData.FamilyNOA_VALSATRO_ST112](T1.[FamilyNOA_VALSATRO_ST112.FamilyNOAST112ID], T1.[FamilyNOA_VALSATRO_ST112.FamilyNOAID], T1.[FamilyNOA_VALSATRO_ST112.DaysOfCare], T1.[FamilyNOA_VALSATRO_ST112.HoursOfCare], T1.[FamilyNOA_VALSATRO_ST112.StartDate], T1.[FamilyNOA_VALSATRO_ST112.StopDate], T1.[FamilyNOA_VALSATRO_ST112.ProviderName], T1.[FamilyNOA_VALSATRO_ST112.ActiveChildren], T1.[FamilyNOA_VALSATRO_ST112.TrustlineRegistered], T1.[FamilyNOA_VALSATRO_ST112.LessThan30Days])
    FROM (
        SELECT 
            T.FamilyNOAST112ID AS [FamilyNOA_VALSATRO_ST112.FamilyNOAST112ID], 
            T.FamilyNOAID AS [FamilyNOA_VALSATRO_ST112.FamilyNOAID], 
            T.DaysOfCare AS [FamilyNOA_VALSATRO_ST112.DaysOfCare], 
            T.HoursOfCare AS [FamilyNOA_VALSATRO_ST112.HoursOfCare], 
            T.StartDate AS [FamilyNOA_VALSATRO_ST112.StartDate], 
            T.StopDate AS [FamilyNOA_VALSATRO_ST112.StopDate], 
            T.ProviderName AS [FamilyNOA_VALSATRO_ST112.ProviderName], 
            T.ActiveChildren AS [FamilyNOA_VALSATRO_ST112.ActiveChildren], 
            T.TrustlineRegistered AS [FamilyNOA_VALSATRO_ST112.TrustlineRegistered], 
            T.LessThan30Days AS [FamilyNOA_VALSATRO_ST112.LessThan30Days], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_VALSATRO_ST112 AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Update view for the tlnkFamilyNOA_VALSATRO_ST106_Termination store table, built from the
        ''' conceptual set CAREEntities.FamilyNOA_VALSATRO_ST106_Termination. It carries three
        ''' positional values: the termination ID, FamilyNOAID and LastDayOfService, in the table's
        ''' column order. LastDayOfService is copied without any conversion, so its store type must
        ''' match the property type.
        ''' </summary>
        Private Shared Function GetView707() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' T is the conceptual termination entity, so a renamed entity property means changing
            ' the T. references in this method. LastDayOfService is the third and last constructor
            ' argument, after the termination ID and FamilyNOAID. FamilyNOAID is copied unchanged
            ' here, just as in the ST106 and ST112 views above, and none of these views checks
            ' that it matches any other row. There is no WHERE clause, so each termination entity
            ' yields exactly one store row and an empty set yields none.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_VALSATRO_ST106_Termination
        [CAREData.Store.tlnkFamilyNOA_VALSATRO_ST106_Termination](T1.[tlnkFamilyNOA_VALSATRO_ST106_Termination.FamilyNOAST106TerminationID], T1.[tlnkFamilyNOA_VALSATRO_ST106_Termination.FamilyNOAID], T1.[tlnkFamilyNOA_VALSATRO_ST106_Termination.LastDayOfService])
    FROM (
        SELECT 
            T.FamilyNOAST106TerminationID AS [tlnkFamilyNOA_VALSATRO_ST106_Termination.FamilyNOAST106TerminationID], 
            T.FamilyNOAID AS [tlnkFamilyNOA_VALSATRO_ST106_Termination.FamilyNOAID], 
            T.LastDayOfService AS [tlnkFamilyNOA_VALSATRO_ST106_Termination.LastDayOfService], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_VALSATRO_ST106_Termination AS T
    ) AS T1")
        End Function
    End Class
    
End Namespace
