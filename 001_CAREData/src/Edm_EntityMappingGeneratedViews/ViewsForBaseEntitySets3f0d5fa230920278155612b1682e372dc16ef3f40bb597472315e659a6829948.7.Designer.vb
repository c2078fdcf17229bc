Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache
        
        Private Shared Function GetView676() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FENVARIO9500ReportAccountingEntries
        [CAREData.FENVARIO9500ReportAccountingEntry](T1.FENVARIO9500ReportAccountingEntry_DivisionID, T1.FENVARIO9500ReportAccountingEntry_SectionIIIChildNutritionProgramsPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIIIChildNutritionProgramsCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIIICountyMaintenanceOfEffortPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIIICountyMaintenanceOfEffortCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIIIRestrictedIncomeOtherDescription, T1.FENVARIO9500ReportAccountingEntry_SectionIIIRestrictedIncomeOtherPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIIIRestrictedIncomeOtherCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIIIInterestEarnedOnChildDevPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIIIInterestEarnedOnChildDevCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIIIFamilyFeesForNoncertifiedChildrenPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIIIFamilyFeesForNoncertifiedChildrenCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIIIHeadStartPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIIIHeadStartCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherDescription, T1.FENVARIO9500ReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIVDirectPaymentsToProvidersPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIVDirectPaymentsToProvidersCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIVCertificatedSalariesPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIVCertificatedSalariesCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIVClassifiedSalariesPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIVClassifiedSalariesCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIVEmployeeBenefitsPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIVEmployeeBenefitsCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIVBooksAndSuppliesPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIVBooksAndSuppliesCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIVServicesAndOtherOperatingExpensesPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIVServicesAndOtherOperatingExpensesCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIVOtherApprovedCapitalOutlayPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIVOtherApprovedCapitalOutlayCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIVNewEquipmentPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIVNewEquipmentCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIVEquipmentReplacementPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIVEquipmentReplacementCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIVDepreciationOrUseAllowancePrior, T1.FENVARIO9500ReportAccountingEntry_SectionIVDepreciationOrUseAllowanceCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIVStartUpExpensesPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIVStartUpExpensesCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIVBudgetImpasseCreditPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIVBudgetImpasseCreditCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIVIndirectCostsPercentage, T1.FENVARIO9500ReportAccountingEntry_SectionIVIndirectCostsPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIVIndirectCostsCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIVTotalAdministrativeCostPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIVTotalAdministrativeCostCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionVEnhancementFundingPrior, T1.FENVARIO9500ReportAccountingEntry_SectionVEnhancementFundingCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionVOtherDescription, T1.FENVARIO9500ReportAccountingEntry_SectionVOtherPrior, T1.FENVARIO9500ReportAccountingEntry_SectionVOtherCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionVICertificatedSalariesPrior, T1.FENVARIO9500ReportAccountingEntry_SectionVICertificatedSalariesCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionVIClassifiedSalariesPrior, T1.FENVARIO9500ReportAccountingEntry_SectionVIClassifiedSalariesCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionVIEmployeeBenefitsPrior, T1.FENVARIO9500ReportAccountingEntry_SectionVIEmployeeBenefitsCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionVIBooksAndSuppliesPrior, T1.FENVARIO9500ReportAccountingEntry_SectionVIBooksAndSuppliesCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionVIServicesAndOtherOperatingExpensesPrior, T1.FENVARIO9500ReportAccountingEntry_SectionVIServicesAndOtherOperatingExpensesCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionVIEquipmentCapitalOutlayPrior, T1.FENVARIO9500ReportAccountingEntry_SectionVIEquipmentCapitalOutlayCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionVIDepreciationOrUseAllowancePrior, T1.FENVARIO9500ReportAccountingEntry_SectionVIDepreciationOrUseAllowanceCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionVIIndirectCostsPrior, T1.FENVARIO9500ReportAccountingEntry_SectionVIIndirectCostsCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionVINonreimbursableCapitalOutlayPrior, T1.FENVARIO9500ReportAccountingEntry_SectionVINonreimbursableCapitalOutlayCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionVIOtherDescription, T1.FENVARIO9500ReportAccountingEntry_SectionVIOtherPrior, T1.FENVARIO9500ReportAccountingEntry_SectionVIOtherCurrent, T1.FENVARIO9500ReportAccountingEntry_SectionIIITransferFromReservePrior, T1.FENVARIO9500ReportAccountingEntry_SectionIIITransferFromReserveCurrent, T1.FENVARIO9500ReportAccountingEntry_FiscalYear, T1.FENVARIO9500ReportAccountingEntry_SectionIVTotalStaffTrainingCostPrior, T1.FENVARIO9500ReportAccountingEntry_SectionIVTotalStaffTrainingCostCurrent, T1.FENVARIO9500ReportAccountingEntry_ProgramGroupID)
    FROM (
        SELECT 
            T.DivisionID AS FENVARIO9500ReportAccountingEntry_DivisionID, 
            T.SectionIIIChildNutritionProgramsPrior AS FENVARIO9500ReportAccountingEntry_SectionIIIChildNutritionProgramsPrior, 
            T.SectionIIIChildNutritionProgramsCurrent AS FENVARIO9500ReportAccountingEntry_SectionIIIChildNutritionProgramsCurrent, 
            T.SectionIIICountyMaintenanceOfEffortPrior AS FENVARIO9500ReportAccountingEntry_SectionIIICountyMaintenanceOfEffortPrior, 
            T.SectionIIICountyMaintenanceOfEffortCurrent AS FENVARIO9500ReportAccountingEntry_SectionIIICountyMaintenanceOfEffortCurrent, 
            T.SectionIIIRestrictedIncomeOtherDescription AS FENVARIO9500ReportAccountingEntry_SectionIIIRestrictedIncomeOtherDescription, 
            T.SectionIIIRestrictedIncomeOtherPrior AS FENVARIO9500ReportAccountingEntry_SectionIIIRestrictedIncomeOtherPrior, 
            T.SectionIIIRestrictedIncomeOtherCurrent AS FENVARIO9500ReportAccountingEntry_SectionIIIRestrictedIncomeOtherCurrent, 
            T.SectionIIIFamilyFeesForCertifiedChildrenPrior AS FENVARIO9500ReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenPrior, 
            T.SectionIIIFamilyFeesForCertifiedChildrenCurrent AS FENVARIO9500ReportAccountingEntry_SectionIIIFamilyFeesForCertifiedChildrenCurrent, 
            T.SectionIIIInterestEarnedOnChildDevPrior AS FENVARIO9500ReportAccountingEntry_SectionIIIInterestEarnedOnChildDevPrior, 
            T.SectionIIIInterestEarnedOnChildDevCurrent AS FENVARIO9500ReportAccountingEntry_SectionIIIInterestEarnedOnChildDevCurrent, 
            T.SectionIIIFamilyFeesForNoncertifiedChildrenPrior AS FENVARIO9500ReportAccountingEntry_SectionIIIFamilyFeesForNoncertifiedChildrenPrior, 
            T.SectionIIIFamilyFeesForNoncertifiedChildrenCurrent AS FENVARIO9500ReportAccountingEntry_SectionIIIFamilyFeesForNoncertifiedChildrenCurrent, 
            T.SectionIIIHeadStartPrior AS FENVARIO9500ReportAccountingEntry_SectionIIIHeadStartPrior, 
            T.SectionIIIHeadStartCurrent AS FENVARIO9500ReportAccountingEntry_SectionIIIHeadStartCurrent, 
            T.SectionIIIUnrestrictedIncomeOtherDescription AS FENVARIO9500ReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherDescription, 
            T.SectionIIIUnrestrictedIncomeOtherPrior AS FENVARIO9500ReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherPrior, 
            T.SectionIIIUnrestrictedIncomeOtherCurrent AS FENVARIO9500ReportAccountingEntry_SectionIIIUnrestrictedIncomeOtherCurrent, 
            T.SectionIVDirectPaymentsToProvidersPrior AS FENVARIO9500ReportAccountingEntry_SectionIVDirectPaymentsToProvidersPrior, 
            T.SectionIVDirectPaymentsToProvidersCurrent AS FENVARIO9500ReportAccountingEntry_SectionIVDirectPaymentsToProvidersCurrent, 
            T.SectionIVCertificatedSalariesPrior AS FENVARIO9500ReportAccountingEntry_SectionIVCertificatedSalariesPrior, 
            T.SectionIVCertificatedSalariesCurrent AS FENVARIO9500ReportAccountingEntry_SectionIVCertificatedSalariesCurrent, 
            T.SectionIVClassifiedSalariesPrior AS FENVARIO9500ReportAccountingEntry_SectionIVClassifiedSalariesPrior, 
            T.SectionIVClassifiedSalariesCurrent AS FENVARIO9500ReportAccountingEntry_SectionIVClassifiedSalariesCurrent, 
            T.SectionIVEmployeeBenefitsPrior AS FENVARIO9500ReportAccountingEntry_SectionIVEmployeeBenefitsPrior, 
            T.SectionIVEmployeeBenefitsCurrent AS FENVARIO9500ReportAccountingEntry_SectionIVEmployeeBenefitsCurrent, 
            T.SectionIVBooksAndSuppliesPrior AS FENVARIO9500ReportAccountingEntry_SectionIVBooksAndSuppliesPrior, 
            T.SectionIVBooksAndSuppliesCurrent AS FENVARIO9500ReportAccountingEntry_SectionIVBooksAndSuppliesCurrent, 
            T.SectionIVServicesAndOtherOperatingExpensesPrior AS FENVARIO9500ReportAccountingEntry_SectionIVServicesAndOtherOperatingExpensesPrior, 
            T.SectionIVServicesAndOtherOperatingExpensesCurrent AS FENVARIO9500ReportAccountingEntry_SectionIVServicesAndOtherOperatingExpensesCurrent, 
            T.SectionIVOtherApprovedCapitalOutlayPrior AS FENVARIO9500ReportAccountingEntry_SectionIVOtherApprovedCapitalOutlayPrior, 
            T.SectionIVOtherApprovedCapitalOutlayCurrent AS FENVARIO9500ReportAccountingEntry_SectionIVOtherApprovedCapitalOutlayCurrent, 
            T.SectionIVNewEquipmentPrior AS FENVARIO9500ReportAccountingEntry_SectionIVNewEquipmentPrior, 
            T.SectionIVNewEquipmentCurrent AS FENVARIO9500ReportAccountingEntry_SectionIVNewEquipmentCurrent, 
            T.SectionIVEquipmentReplacementPrior AS FENVARIO9500ReportAccountingEntry_SectionIVEquipmentReplacementPrior, 
            T.SectionIVEquipmentReplacementCurrent AS FENVARIO9500ReportAccountingEntry_SectionIVEquipmentReplacementCurrent, 
            T.SectionIVDepreciationOrUseAllowancePrior AS FENVARIO9500ReportAccountingEntry_SectionIVDepreciationOrUseAllowancePrior, 
            T.SectionIVDepreciationOrUseAllowanceCurrent AS FENVARIO9500ReportAccountingEntry_SectionIVDepreciationOrUseAllowanceCurrent, 
            T.SectionIVStartUpExpensesPrior AS FENVARIO9500ReportAccountingEntry_SectionIVStartUpExpensesPrior, 
            T.SectionIVStartUpExpensesCurrent AS FENVARIO9500ReportAccountingEntry_SectionIVStartUpExpensesCurrent, 
            T.SectionIVBudgetImpasseCreditPrior AS FENVARIO9500ReportAccountingEntry_SectionIVBudgetImpasseCreditPrior, 
            T.SectionIVBudgetImpasseCreditCurrent AS FENVARIO9500ReportAccountingEntry_SectionIVBudgetImpasseCreditCurrent, 
            T.SectionIVIndirectCostsPercentage AS FENVARIO9500ReportAccountingEntry_SectionIVIndirectCostsPercentage, 
            T.SectionIVIndirectCostsPrior AS FENVARIO9500ReportAccountingEntry_SectionIVIndirectCostsPrior, 
            T.SectionIVIndirectCostsCurrent AS FENVARIO9500ReportAccountingEntry_SectionIVIndirectCostsCurrent, 
            T.SectionIVTotalAdministrativeCostPrior AS FENVARIO9500ReportAccountingEntry_SectionIVTotalAdministrativeCostPrior, 
            T.SectionIVTotalAdministrativeCostCurrent AS FENVARIO9500ReportAccountingEntry_SectionIVTotalAdministrativeCostCurrent, 
            T.SectionVEnhancementFundingPrior AS FENVARIO9500ReportAccountingEntry_SectionVEnhancementFundingPrior, 
            T.SectionVEnhancementFundingCurrent AS FENVARIO9500ReportAccountingEntry_SectionVEnhancementFundingCurrent, 
            T.SectionVOtherDescription AS FENVARIO9500ReportAccountingEntry_SectionVOtherDescription, 
            T.SectionVOtherPrior AS FENVARIO9500ReportAccountingEntry_SectionVOtherPrior, 
            T.SectionVOtherCurrent AS FENVARIO9500ReportAccountingEntry_SectionVOtherCurrent, 
            T.SectionVICertificatedSalariesPrior AS FENVARIO9500ReportAccountingEntry_SectionVICertificatedSalariesPrior, 
            T.SectionVICertificatedSalariesCurrent AS FENVARIO9500ReportAccountingEntry_SectionVICertificatedSalariesCurrent, 
            T.SectionVIClassifiedSalariesPrior AS FENVARIO9500ReportAccountingEntry_SectionVIClassifiedSalariesPrior, 
            T.SectionVIClassifiedSalariesCurrent AS FENVARIO9500ReportAccountingEntry_SectionVIClassifiedSalariesCurrent, 
            T.SectionVIEmployeeBenefitsPrior AS FENVARIO9500ReportAccountingEntry_SectionVIEmployeeBenefitsPrior, 
            T.SectionVIEmployeeBenefitsCurrent AS FENVARIO9500ReportAccountingEntry_SectionVIEmployeeBenefitsCurrent, 
            T.SectionVIBooksAndSuppliesPrior AS FENVARIO9500ReportAccountingEntry_SectionVIBooksAndSuppliesPrior, 
            T.SectionVIBooksAndSuppliesCurrent AS FENVARIO9500ReportAccountingEntry_SectionVIBooksAndSuppliesCurrent, 
            T.SectionVIServicesAndOtherOperatingExpensesPrior AS FENVARIO9500ReportAccountingEntry_SectionVIServicesAndOtherOperatingExpensesPrior, 
            T.SectionVIServicesAndOtherOperatingExpensesCurrent AS FENVARIO9500ReportAccountingEntry_SectionVIServicesAndOtherOperatingExpensesCurrent, 
            T.SectionVIEquipmentCapitalOutlayPrior AS FENVARIO9500ReportAccountingEntry_SectionVIEquipmentCapitalOutlayPrior, 
            T.SectionVIEquipmentCapitalOutlayCurrent AS FENVARIO9500ReportAccountingEntry_SectionVIEquipmentCapitalOutlayCurrent, 
            T.SectionVIDepreciationOrUseAllowancePrior AS FENVARIO9500ReportAccountingEntry_SectionVIDepreciationOrUseAllowancePrior, 
            T.SectionVIDepreciationOrUseAllowanceCurrent AS FENVARIO9500ReportAccountingEntry_SectionVIDepreciationOrUseAllowanceCurrent, 
            T.SectionVIIndirectCostsPrior AS FENVARIO9500ReportAccountingEntry_SectionVIIndirectCostsPrior, 
            T.SectionVIIndirectCostsCurrent AS FENVARIO9500ReportAccountingEntry_SectionVIIndirectCostsCurrent, 
            T.SectionVINonreimbursableCapitalOutlayPrior AS FENVARIO9500ReportAccountingEntry_SectionVINonreimbursableCapitalOutlayPrior, 
            T.SectionVINonreimbursableCapitalOutlayCurrent AS FENVARIO9500ReportAccountingEntry_SectionVINonreimbursableCapitalOutlayCurrent, 
            T.SectionVIOtherDescription AS FENVARIO9500ReportAccountingEntry_SectionVIOtherDescription, 
            T.SectionVIOtherPrior AS FENVARIO9500ReportAccountingEntry_SectionVIOtherPrior, 
            T.SectionVIOtherCurrent AS FENVARIO9500ReportAccountingEntry_SectionVIOtherCurrent, 
            T.SectionIIITransferFromReservePrior AS FENVARIO9500ReportAccountingEntry_SectionIIITransferFromReservePrior, 
            T.SectionIIITransferFromReserveCurrent AS FENVARIO9500ReportAccountingEntry_SectionIIITransferFromReserveCurrent, 
            T.FiscalYear AS FENVARIO9500ReportAccountingEntry_FiscalYear, 
            T.SectionIVTotalStaffTrainingCostPrior AS FENVARIO9500ReportAccountingEntry_SectionIVTotalStaffTrainingCostPrior, 
            T.SectionIVTotalStaffTrainingCostCurrent AS FENVARIO9500ReportAccountingEntry_SectionIVTotalStaffTrainingCostCurrent, 
            T.ProgramGroupID AS FENVARIO9500ReportAccountingEntry_ProgramGroupID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFENVARIO9500_Accounting AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView677() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tsysLock
        [CAREData.Store.tsysLock](T1.tsysLock_Item, T1.tsysLock_Locked, T1.tsysLock_UserID)
    FROM (
        SELECT 
            T.Item AS tsysLock_Item, 
            T.Locked AS tsysLock_Locked, 
            T.UserID AS tsysLock_UserID, 
            True AS _from0
        FROM CAREEntities.Locks AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView678() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing Locks
        [CAREData.Lock](T1.Lock_Item, T1.Lock_Locked, T1.Lock_UserID)
    FROM (
        SELECT 
            T.Item AS Lock_Item, 
            T.Locked AS Lock_Locked, 
            T.UserID AS Lock_UserID, 
            True AS _from0
        FROM CAREDataStoreContainer.tsysLock AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView679() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyCaseNumber
        [CAREData.Store.tlnkFamilyCaseNumber](T1.tlnkFamilyCaseNumber_FamilyCaseNumberID, T1.tlnkFamilyCaseNumber_FamilyID, T1.tlnkFamilyCaseNumber_CaseNumber, T1.tlnkFamilyCaseNumber_StartDate, T1.tlnkFamilyCaseNumber_StopDate)
    FROM (
        SELECT 
            T.ID AS tlnkFamilyCaseNumber_FamilyCaseNumberID, 
            T.FamilyID AS tlnkFamilyCaseNumber_FamilyID, 
            T.CaseNumber AS tlnkFamilyCaseNumber_CaseNumber, 
            T.StartDate AS tlnkFamilyCaseNumber_StartDate, 
            T.StopDate AS tlnkFamilyCaseNumber_StopDate, 
            True AS _from0
        FROM CAREEntities.FamilyCaseNumbers AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView680() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyCaseNumbers
        [CAREData.FamilyCaseNumber](T1.FamilyCaseNumber_ID, T1.FamilyCaseNumber_FamilyID, T1.FamilyCaseNumber_CaseNumber, T1.FamilyCaseNumber_StartDate, T1.FamilyCaseNumber_StopDate)
    FROM (
        SELECT 
            T.FamilyCaseNumberID AS FamilyCaseNumber_ID, 
            T.FamilyID AS FamilyCaseNumber_FamilyID, 
            T.CaseNumber AS FamilyCaseNumber_CaseNumber, 
            T.StartDate AS FamilyCaseNumber_StartDate, 
            T.StopDate AS FamilyCaseNumber_StopDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyCaseNumber AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView681() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpEducationLevel
        [CAREData.Store.tlkpEducationLevel](T1.tlkpEducationLevel_EducationLevelID, T1.tlkpEducationLevel_Description)
    FROM (
        SELECT 
            T.ID AS tlkpEducationLevel_EducationLevelID, 
            T.Description AS tlkpEducationLevel_Description, 
            True AS _from0
        FROM CAREEntities.EducationLevels AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView682() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing EducationLevels
        [CAREData.EducationLevel](T1.EducationLevel_ID, T1.EducationLevel_Description)
    FROM (
        SELECT 
            T.EducationLevelID AS EducationLevel_ID, 
            T.Description AS EducationLevel_Description, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpEducationLevel AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView683() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpMaritalStatus
        [CAREData.Store.tlkpMaritalStatus](T1.tlkpMaritalStatus_MaritalStatusID, T1.tlkpMaritalStatus_Description)
    FROM (
        SELECT 
            T.ID AS tlkpMaritalStatus_MaritalStatusID, 
            T.Description AS tlkpMaritalStatus_Description, 
            True AS _from0
        FROM CAREEntities.MaritalStatus AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView684() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing MaritalStatus
        [CAREData.MaritalStatus](T1.MaritalStatus_ID, T1.MaritalStatus_Description)
    FROM (
        SELECT 
            T.MaritalStatusID AS MaritalStatus_ID, 
            T.Description AS MaritalStatus_Description, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpMaritalStatus AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView685() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblCCB18_Header
        [CAREData.Store.tblCCB18_Header](T1.[tblCCB18_Header.DivisionID], T1.[tblCCB18_Header.ContactPerson], T1.[tblCCB18_Header.PhoneNumber], T1.[tblCCB18_Header.Extension], T1.[tblCCB18_Header.Title], T1.[tblCCB18_Header.EMail], T1.[tblCCB18_Header.SupervisorContactPerson], T1.[tblCCB18_Header.SupervisorPhoneNumber], T1.[tblCCB18_Header.SupervisorExtension], T1.[tblCCB18_Header.SupervisorTitle], T1.[tblCCB18_Header.SupervisorEMail], T1.[tblCCB18_Header.Comments])
    FROM (
        SELECT 
            T.DivisionID AS [tblCCB18_Header.DivisionID], 
            T.ContactPerson AS [tblCCB18_Header.ContactPerson], 
            T.PhoneNumber AS [tblCCB18_Header.PhoneNumber], 
            T.Extension AS [tblCCB18_Header.Extension], 
            T.Title AS [tblCCB18_Header.Title], 
            T.EMail AS [tblCCB18_Header.EMail], 
            T.SupervisorContactPerson AS [tblCCB18_Header.SupervisorContactPerson], 
            T.SupervisorPhoneNumber AS [tblCCB18_Header.SupervisorPhoneNumber], 
            T.SupervisorExtension AS [tblCCB18_Header.SupervisorExtension], 
            T.SupervisorTitle AS [tblCCB18_Header.SupervisorTitle], 
            T.SupervisorEMail AS [tblCCB18_Header.SupervisorEMail], 
            T.Comments AS [tblCCB18_Header.Comments], 
            True AS _from0
        FROM CAREEntities.CCB18ReportHeaders AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView686() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing CCB18ReportHeaders
        [CAREData.CCB18ReportHeader](T1.CCB18ReportHeader_DivisionID, T1.CCB18ReportHeader_ContactPerson, T1.CCB18ReportHeader_PhoneNumber, T1.CCB18ReportHeader_Extension, T1.CCB18ReportHeader_Title, T1.CCB18ReportHeader_EMail, T1.CCB18ReportHeader_SupervisorContactPerson, T1.CCB18ReportHeader_SupervisorPhoneNumber, T1.CCB18ReportHeader_SupervisorExtension, T1.CCB18ReportHeader_SupervisorTitle, T1.CCB18ReportHeader_SupervisorEMail, T1.CCB18ReportHeader_Comments)
    FROM (
        SELECT 
            T.DivisionID AS CCB18ReportHeader_DivisionID, 
            T.ContactPerson AS CCB18ReportHeader_ContactPerson, 
            T.PhoneNumber AS CCB18ReportHeader_PhoneNumber, 
            T.Extension AS CCB18ReportHeader_Extension, 
            T.Title AS CCB18ReportHeader_Title, 
            T.EMail AS CCB18ReportHeader_EMail, 
            T.SupervisorContactPerson AS CCB18ReportHeader_SupervisorContactPerson, 
            T.SupervisorPhoneNumber AS CCB18ReportHeader_SupervisorPhoneNumber, 
            T.SupervisorExtension AS CCB18ReportHeader_SupervisorExtension, 
            T.SupervisorTitle AS CCB18ReportHeader_SupervisorTitle, 
            T.SupervisorEMail AS CCB18ReportHeader_SupervisorEMail, 
            T.Comments AS CCB18ReportHeader_Comments, 
            True AS _from0
        FROM CAREDataStoreContainer.tblCCB18_Header AS T
    ) AS T1")
        End Function
        
    End Class
    
End Namespace
