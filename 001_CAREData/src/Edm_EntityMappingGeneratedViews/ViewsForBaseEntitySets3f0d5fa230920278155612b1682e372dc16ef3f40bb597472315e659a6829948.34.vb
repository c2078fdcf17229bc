' Supplies Entity Framework with fixed Entity SQL mapping views for the CAREData model through a
' partial class derived from DbMappingViewCache, so the views are read from these strings instead
' of being worked out from the mapping at startup. Each Private Shared function wraps one Entity
' SQL string in a DbMappingView and can be reached only from code inside this class. GetView699
' and GetView700 map the report header entity set and the tblFENVARIO9500DORTANOR_Header table
' onto each other, one in each direction. GetView701 builds accounting table rows from the
' accounting entity set. The functions share no state and can be called in any order.
Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache
        
        ''' <summary>
        ''' Entity SQL view that builds each tblFENVARIO9500DORTANOR_Header store row from one
        ''' FENVARIO9500DORTANORReportHeader entity. This is the direction used when header changes are
        ''' written back, while GetView700 maps the same seven columns the other way. A column added
        ''' to or renamed in either model must be reflected in both views. The text is parsed at run
        ''' time, so a misspelled or renamed property is not caught by the Visual Basic compiler. It
        ''' only surfaces when Entity Framework first needs this view. The aliases such as
        ''' [tblFENVARIO9500DORTANOR_Header.DivisionID] contain a dot, so the brackets are needed for each
        ''' alias to be read as one identifier. The outer constructor must refer to them with the
        ''' same bracketed spelling. The _from0 column is always True and is not used by the
        ''' constructor.
        ''' </summary>
        Private Shared Function GetView699() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The opening double quote starts a multi-line string literal, so the line breaks, the
            ' indentation and the -- Constructing note all become part of the Entity SQL text. The
            ' parser reads the whitespace as spacing and the note as a comment. A double quote
            ' inside the query would have to be written twice to stay in the string. SELECT VALUE
            ' yields the constructed store-type instance itself instead of a one-column row. For a
            ' header entity whose DivisionID is 3 and ProgramGroupID is 12, the inner SELECT gives
            ' one T1 row carrying 3 and 12 under their bracketed aliases, and the constructor
            ' receives 3 first and 12 second.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblFENVARIO9500DORTANOR_Header
        [CAREData.Store.tblFENVARIO9500DORTANOR_Header](T1.[tblFENVARIO9500DORTANOR_Header.DivisionID], T1.[tblFENVARIO9500DORTANOR_Header.ProgramGroupID], T1.[tblFENVARIO9500DORTANOR_Header.AgencyName], T1.[tblFENVARIO9500DORTANOR_Header.County], T1.[tblFENVARIO9500DORTANOR_Header.VendorCode], T1.[tblFENVARIO9500DORTANOR_Header.FENVARIOAnalyst], T1.[tblFENVARIO9500DORTANOR_Header.ContractNumber])
    FROM (
        SELECT 
            T.DivisionID AS [tblFENVARIO9500DORTANOR_Header.DivisionID], 
            T.ProgramGroupID AS [tblFENVARIO9500DORTANOR_Header.ProgramGroupID], 
            T.AgencyName AS [tblFENVARIO9500DORTANOR_Header.AgencyName], 
            T.County AS [tblFENVARIO9500DORTANOR_Header.County], 
            T.VendorCode AS [tblFENVARIO9500DORTANOR_Header.VendorCode], 
            T.FENVARIOAnalyst AS [tblFENVARIO9500DORTANOR_Header.FENVARIOAnalyst], 
            T.ContractNumber AS [tblFENVARIO9500DORTANOR_Header.ContractNumber], 
            True AS _from0
        FROM CAREEntities.FENVARIO9500DORTANORReportHeader AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Entity SQL view that builds every FENVARIO9500DORTANORReportHeader entity from one
        ''' tblFENVARIO9500DORTANOR_Header row. There is no WHERE clause, so each table row becomes exactly
        ''' one entity. The constructor passes ProgramGroupID last, while GetView699 passes it
        ''' second for the store type. Each constructor follows its own type's declared property
        ''' order, so the two argument lists legitimately differ. Copying one list's order onto the
        ''' other would bind values to the wrong properties. The inner SELECT happens to use the
        ''' same order as this constructor, but the constructor is what binds, not the SELECT. All
        ''' seven values pass through unchanged, so the entity and store columns must keep
        ''' compatible types. The _from0 column is always True and is not handed to the constructor.
        ''' </summary>
        Private Shared Function GetView700() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Here the source is CAREDataStoreContainer, the store side, whereas GetView699 reads
            ' from CAREEntities. Each FROM has to name the container on its own side of the
            ' mapping, or the name does not resolve when Entity Framework parses the view. The
            ' aliases are prefixed with the entity type name and joined by underscores, so unlike
            ' the store-side aliases they need no brackets. For a table row with DivisionID 3 and
            ' ProgramGroupID 12, T1 carries both values, and the new entity gets 3 as its first
            ' constructor argument and 12 as its seventh. Null column values reach the entity as
            ' they are, since nothing here filters or replaces them.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FENVARIO9500DORTANORReportHeader
        [CAREData.FENVARIO9500DORTANORReportHeader](T1.FENVARIO9500DORTANORReportHeader_DivisionID, T1.FENVARIO9500DORTANORReportHeader_AgencyName, T1.FENVARIO9500DORTANORReportHeader_County, T1.FENVARIO9500DORTANORReportHeader_VendorCode, T1.FENVARIO9500DORTANORReportHeader_FENVARIOAnalyst, T1.FENVARIO9500DORTANORReportHeader_ContractNumber, T1.FENVARIO9500DORTANORReportHeader_ProgramGroupID)
    FROM (
        SELECT 
            T.DivisionID AS FENVARIO9500DORTANORReportHeader_DivisionID, 
            T.AgencyName AS FENVARIO9500DORTANORReportHeader_AgencyName, 
            T.County AS FENVARIO9500DORTANORReportHeader_County, 
            T.VendorCode AS FENVARIO9500DORTANORReportHeader_VendorCode, 
            T.FENVARIOAnalyst AS FENVARIO9500DORTANORReportHeader_FENVARIOAnalyst, 
            T.ContractNumber AS FENVARIO9500DORTANORReportHeader_ContractNumber, 
            T.ProgramGroupID AS FENVARIO9500DORTANORReportHeader_ProgramGroupID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFENVARIO9500DORTANOR_Header AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds each tblFENVARIO9500DORTANOR_Accounting store row from one entity in the
        ''' FENVARIO9500DORTANORReportAccountingEntries set. It copies FiscalYear, DivisionID,
        ''' ProgramGroupID and every Section III to Section VI amount and description without
        ''' change. Nothing is calculated here, so values such as SectionIVIndirectCostsPrior or
        ''' SectionIVTotalAdministrativeCostCurrent are stored exactly as the entity holds them, and
        ''' this view derives none of them from the others. Most amounts come in Prior and Current
        ''' pairs, while the description columns and SectionIVIndirectCostsPercentage stand alone.
        ''' As with the header views, the text is checked only when Entity Framework first parses
        ''' it. _from0 is always True and never reaches the constructor.
        ''' </summary>
        Private Shared Function GetView701() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The constructor binds purely by position, so the argument order has to match the
            ' store type, not the inner SELECT or the column names. The final two arguments are
            ' SectionIVTotalStaffTrainingCostCurrent followed by
            ' SectionIVTotalStaffTrainingCostPrior, which puts Current before Prior and places the
            ' pair after the Section VI columns, unlike every other pair. For an entity holding
            ' 500 as that Current value and 400 as Prior, 500 is passed second to last and 400
            ' last. Swapping those two T1 references would store each value in the other's column
            ' without any error when both share a type. Adding a column takes a new aliased line
            ' in the inner SELECT and a matching T1 reference at the right constructor position.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblFENVARIO9500DORTANOR_Accounting
        [CAREData.Store.tblFENVARIO9500DORTANOR_Accounting](T1.[tblFENVARIO9500DORTANOR_Accounting.FiscalYear], T1.[tblFENVARIO9500DORTANOR_Accounting.DivisionID], T1.[tblFENVARIO9500DORTANOR_Accounting.ProgramGroupID], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIIChildNutritionProgramsPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIIChildNutritionProgramsCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIICountyMaintenanceOfEffortPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIICountyMaintenanceOfEffortCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIIRestrictedIncomeOtherDescription], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIIRestrictedIncomeOtherPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIIRestrictedIncomeOtherCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIITransferFromReservePrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIITransferFromReserveCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIIFamilyFeesForCertifiedChildrenPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIIFamilyFeesForCertifiedChildrenCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIIInterestEarnedOnChildDevPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIIInterestEarnedOnChildDevCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIIFamilyFeesForNoncertifiedChildrenPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIIFamilyFeesForNoncertifiedChildrenCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIIHeadStartPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIIHeadStartCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIIUnrestrictedIncomeOtherDescription], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIIUnrestrictedIncomeOtherPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIIIUnrestrictedIncomeOtherCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVDirectPaymentsToProvidersPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVDirectPaymentsToProvidersCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVCertificatedSalariesPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVCertificatedSalariesCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVClassifiedSalariesPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVClassifiedSalariesCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVEmployeeBenefitsPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVEmployeeBenefitsCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVBooksAndSuppliesPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVBooksAndSuppliesCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVServicesAndOtherOperatingExpensesPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVServicesAndOtherOperatingExpensesCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVOtherApprovedCapitalOutlayPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVOtherApprovedCapitalOutlayCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVNewEquipmentPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVNewEquipmentCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVEquipmentReplacementPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVEquipmentReplacementCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVDepreciationOrUseAllowancePrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVDepreciationOrUseAllowanceCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVStartUpExpensesPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVStartUpExpensesCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVBudgetImpasseCreditPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVBudgetImpasseCreditCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVIndirectCostsPercentage], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVIndirectCostsPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVIndirectCostsCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVTotalAdministrativeCostPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVTotalAdministrativeCostCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVEnhancementFundingPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVEnhancementFundingCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVOtherDescription], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVOtherPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVOtherCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVICertificatedSalariesPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVICertificatedSalariesCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVIClassifiedSalariesPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVIClassifiedSalariesCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVIEmployeeBenefitsPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVIEmployeeBenefitsCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVIBooksAndSuppliesPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVIBooksAndSuppliesCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVIServicesAndOtherOperatingExpensesPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVIServicesAndOtherOperatingExpensesCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVIEquipmentCapitalOutlayPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVIEquipmentCapitalOutlayCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVIDepreciationOrUseAllowancePrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVIDepreciationOrUseAllowanceCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVIIndirectCostsPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVIIndirectCostsCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVINonreimbursableCapitalOutlayPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVINonreimbursableCapitalOutlayCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVIOtherDescription], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVIOtherPrior], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionVIOtherCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVTotalStaffTrainingCostCurrent], T1.[tblFENVARIO9500DORTANOR_Accounting.SectionIVTotalStaffTrainingCostPrior])
    FROM (
        SELECT 
            T.FiscalYear AS [tblFENVARIO9500DORTANOR_Accounting.FiscalYear], 
            T.DivisionID AS [tblFENVARIO9500DORTANOR_Accounting.DivisionID], 
            T.ProgramGroupID AS [tblFENVARIO9500DORTANOR_Accounting.ProgramGroupID], 
            T.SectionIIIChildNutritionProgramsPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIIChildNutritionProgramsPrior], 
            T.SectionIIIChildNutritionProgramsCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIIChildNutritionProgramsCurrent], 
            T.SectionIIICountyMaintenanceOfEffortPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIICountyMaintenanceOfEffortPrior], 
            T.SectionIIICountyMaintenanceOfEffortCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIICountyMaintenanceOfEffortCurrent], 
            T.SectionIIIRestrictedIncomeOtherDescription AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIIRestrictedIncomeOtherDescription], 
            T.SectionIIIRestrictedIncomeOtherPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIIRestrictedIncomeOtherPrior], 
            T.SectionIIIRestrictedIncomeOtherCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIIRestrictedIncomeOtherCurrent], 
            T.SectionIIITransferFromReservePrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIITransferFromReservePrior], 
            T.SectionIIITransferFromReserveCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIITransferFromReserveCurrent], 
            T.SectionIIIFamilyFeesForCertifiedChildrenPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIIFamilyFeesForCertifiedChildrenPrior], 
            T.SectionIIIFamilyFeesForCertifiedChildrenCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIIFamilyFeesForCertifiedChildrenCurrent], 
            T.SectionIIIInterestEarnedOnChildDevPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIIInterestEarnedOnChildDevPrior], 
            T.SectionIIIInterestEarnedOnChildDevCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIIInterestEarnedOnChildDevCurrent], 
            T.SectionIIIFamilyFeesForNoncertifiedChildrenPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIIFamilyFeesForNoncertifiedChildrenPrior], 
            T.SectionIIIFamilyFeesForNoncertifiedChildrenCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIIFamilyFeesForNoncertifiedChildrenCurrent], 
            T.SectionIIIHeadStartPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIIHeadStartPrior], 
            T.SectionIIIHeadStartCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIIHeadStartCurrent], 
            T.SectionIIIUnrestrictedIncomeOtherDescription AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIIUnrestrictedIncomeOtherDescription], 
            T.SectionIIIUnrestrictedIncomeOtherPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIIUnrestrictedIncomeOtherPrior], 
            T.SectionIIIUnrestrictedIncomeOtherCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIIIUnrestrictedIncomeOtherCurrent], 
            T.SectionIVDirectPaymentsToProvidersPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVDirectPaymentsToProvidersPrior], 
            T.SectionIVDirectPaymentsToProvidersCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVDirectPaymentsToProvidersCurrent], 
            T.SectionIVCertificatedSalariesPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVCertificatedSalariesPrior], 
            T.SectionIVCertificatedSalariesCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVCertificatedSalariesCurrent], 
            T.SectionIVClassifiedSalariesPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVClassifiedSalariesPrior], 
            T.SectionIVClassifiedSalariesCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVClassifiedSalariesCurrent], 
            T.SectionIVEmployeeBenefitsPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVEmployeeBenefitsPrior], 
            T.SectionIVEmployeeBenefitsCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVEmployeeBenefitsCurrent], 
            T.SectionIVBooksAndSuppliesPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVBooksAndSuppliesPrior], 
            T.SectionIVBooksAndSuppliesCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVBooksAndSuppliesCurrent], 
            T.SectionIVServicesAndOtherOperatingExpensesPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVServicesAndOtherOperatingExpensesPrior], 
            T.SectionIVServicesAndOtherOperatingExpensesCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVServicesAndOtherOperatingExpensesCurrent], 
            T.SectionIVOtherApprovedCapitalOutlayPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVOtherApprovedCapitalOutlayPrior], 
            T.SectionIVOtherApprovedCapitalOutlayCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVOtherApprovedCapitalOutlayCurrent], 
            T.SectionIVNewEquipmentPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVNewEquipmentPrior], 
            T.SectionIVNewEquipmentCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVNewEquipmentCurrent], 
            T.SectionIVEquipmentReplacementPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVEquipmentReplacementPrior], 
            T.SectionIVEquipmentReplacementCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVEquipmentReplacementCurrent], 
            T.SectionIVDepreciationOrUseAllowancePrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVDepreciationOrUseAllowancePrior], 
            T.SectionIVDepreciationOrUseAllowanceCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVDepreciationOrUseAllowanceCurrent], 
            T.SectionIVStartUpExpensesPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVStartUpExpensesPrior], 
            T.SectionIVStartUpExpensesCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVStartUpExpensesCurrent], 
            T.SectionIVBudgetImpasseCreditPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVBudgetImpasseCreditPrior], 
            T.SectionIVBudgetImpasseCreditCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVBudgetImpasseCreditCurrent], 
            T.SectionIVIndirectCostsPercentage AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVIndirectCostsPercentage], 
            T.SectionIVIndirectCostsPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVIndirectCostsPrior], 
            T.SectionIVIndirectCostsCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVIndirectCostsCurrent], 
            T.SectionIVTotalAdministrativeCostPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVTotalAdministrativeCostPrior], 
            T.SectionIVTotalAdministrativeCostCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVTotalAdministrativeCostCurrent], 
            T.SectionVEnhancementFundingPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionVEnhancementFundingPrior], 
            T.SectionVEnhancementFundingCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionVEnhancementFundingCurrent], 
            T.SectionVOtherDescription AS [tblFENVARIO9500DORTANOR_Accounting.SectionVOtherDescription], 
            T.SectionVOtherPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionVOtherPrior], 
            T.SectionVOtherCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionVOtherCurrent], 
            T.SectionVICertificatedSalariesPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionVICertificatedSalariesPrior], 
            T.SectionVICertificatedSalariesCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionVICertificatedSalariesCurrent], 
            T.SectionVIClassifiedSalariesPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionVIClassifiedSalariesPrior], 
            T.SectionVIClassifiedSalariesCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionVIClassifiedSalariesCurrent], 
            T.SectionVIEmployeeBenefitsPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionVIEmployeeBenefitsPrior], 
            T.SectionVIEmployeeBenefitsCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionVIEmployeeBenefitsCurrent], 
            T.SectionVIBooksAndSuppliesPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionVIBooksAndSuppliesPrior], 
            T.SectionVIBooksAndSuppliesCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionVIBooksAndSuppliesCurrent], 
            T.SectionVIServicesAndOtherOperatingExpensesPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionVIServicesAndOtherOperatingExpensesPrior], 
            T.SectionVIServicesAndOtherOperatingExpensesCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionVIServicesAndOtherOperatingExpensesCurrent], 
            T.SectionVIEquipmentCapitalOutlayPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionVIEquipmentCapitalOutlayPrior], 
            T.SectionVIEquipmentCapitalOutlayCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionVIEquipmentCapitalOutlayCurrent], 
            T.SectionVIDepreciationOrUseAllowancePrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionVIDepreciationOrUseAllowancePrior], 
            T.SectionVIDepreciationOrUseAllowanceCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionVIDepreciationOrUseAllowanceCurrent], 
            T.SectionVIIndirectCostsPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionVIIndirectCostsPrior], 
            T.SectionVIIndirectCostsCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionVIIndirectCostsCurrent], 
            T.SectionVINonreimbursableCapitalOutlayPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionVINonreimbursableCapitalOutlayPrior], 
            T.SectionVINonreimbursableCapitalOutlayCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionVINonreimbursableCapitalOutlayCurrent], 
            T.SectionVIOtherDescription AS [tblFENVARIO9500DORTANOR_Accounting.SectionVIOtherDescription], 
            T.SectionVIOtherPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionVIOtherPrior], 
            T.SectionVIOtherCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionVIOtherCurrent], 
            T.SectionIVTotalStaffTrainingCostCurrent AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVTotalStaffTrainingCostCurrent], 
            T.SectionIVTotalStaffTrainingCostPrior AS [tblFENVARIO9500DORTANOR_Accounting.SectionIVTotalStaffTrainingCostPrior], 
            True AS _from0
        FROM CAREEntities.FENVARIO9500DORTANORReportAccountingEntries AS T
    ) AS T1")
        End Function
    End Class
End Namespace
