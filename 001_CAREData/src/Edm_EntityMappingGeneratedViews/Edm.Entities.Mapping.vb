' Holds Entity Framework mapping views, each an Entity SQL string that a shared function wraps in
' a DbMappingView, inside a class derived from DbMappingViewCache. The views come in pairs. One
' half builds a store row type (CAREData.Store.*) from a conceptual entity set in CAREEntities.
' The other rebuilds the conceptual type (CAREData.*) from the matching table set in
' CAREDataStoreContainer. Each view reads one source, aliases every column in an inner SELECT and
' passes the aliases positionally to a type constructor, so both halves of a pair must agree on
' column names for rows to round-trip.
Option Strict Off
Option Explicit On

Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache
        
        ''' <summary>
        ''' Builds the view that turns a ConfirmationImageIDs entity into a tsysConfirmationImage
        ''' store row, and GetView688 is its inverse. Both columns keep their names, ID to ID and
        ''' Description to Description, so the mapping is one to one. The function takes no
        ''' arguments and has no state. Each call builds a new DbMappingView from the same constant
        ''' text, so the result does not depend on when or how often it is called.
        ''' </summary>
        Private Shared Function GetView687() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The string is Entity SQL, so FROM names a conceptual entity set and the bracketed
            ' constructor names a store type. A misspelled name is not caught by the VB compiler
            ' and surfaces only when Entity Framework parses the view. The inner SELECT gives each
            ' column a type-prefixed alias that the outer constructor reads. The constant True
            ' column named _from0 is selected but never passed to the constructor, because with a
            ' single source there is no choice for it to record.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tsysConfirmationImage
        [CAREData.Store.tsysConfirmationImage](T1.tsysConfirmationImage_ID, T1.tsysConfirmationImage_Description)
    FROM (
        SELECT 
            T.ID AS tsysConfirmationImage_ID, 
            T.Description AS tsysConfirmationImage_Description, 
            True AS _from0
        FROM CAREEntities.ConfirmationImageIDs AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the reverse of GetView687, the view that reads the tsysConfirmationImage table
        ''' and produces ConfirmationImageID entities. For example, a table row with ID 5 and
        ''' Description "A" becomes a ConfirmationImageID built as (5, "A"). The outer constructor
        ''' names the type CAREData.ConfirmationImageID, while the FROM clause reads the store set.
        ''' The entity set name ConfirmationImageIDs appears only in the comment inside the string,
        ''' which Entity SQL ignores.
        ''' </summary>
        Private Shared Function GetView688() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The aliases here carry the conceptual prefix ConfirmationImageID_ rather than the
            ' table prefix used in GetView687. Aliases are local to each view, so the two views
            ' need not share them. The constructor receives ID first and Description second. That
            ' order has to match the property order of CAREData.ConfirmationImageID, because
            ' Entity SQL type constructors bind their arguments by position, not by name.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ConfirmationImageIDs
        [CAREData.ConfirmationImageID](T1.ConfirmationImageID_ID, T1.ConfirmationImageID_Description)
    FROM (
        SELECT 
            T.ID AS ConfirmationImageID_ID, 
            T.Description AS ConfirmationImageID_Description, 
            True AS _from0
        FROM CAREDataStoreContainer.tsysConfirmationImage AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the view that turns an IncomePeriods entity into a tsysIncomePeriod store row,
        ''' and unlike the confirmation-image pair it renames columns. The entity property Name
        ''' feeds the store column IncomePeriod, and Multiplier feeds IncomeMultiplier, while ID
        ''' passes through unchanged. For example, an entity with ID 2, Name "A" and Multiplier 4
        ''' becomes the row (2, "A", 4) in the table's column order ID, IncomePeriod,
        ''' IncomeMultiplier. GetView690 applies the opposite renaming.
        ''' </summary>
        Private Shared Function GetView689() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The renaming lives only in the inner SELECT. T.Name and T.Multiplier are conceptual
            ' property names, and the aliases end in the store column names that the constructor
            ' arguments follow. Renaming a property on either side means changing this view and
            ' GetView690 together. If only one is changed, saving and loading no longer agree on
            ' which column holds which value.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tsysIncomePeriod
        [CAREData.Store.tsysIncomePeriod](T1.tsysIncomePeriod_ID, T1.tsysIncomePeriod_IncomePeriod, T1.tsysIncomePeriod_IncomeMultiplier)
    FROM (
        SELECT 
            T.ID AS tsysIncomePeriod_ID, 
            T.Name AS tsysIncomePeriod_IncomePeriod, 
            T.Multiplier AS tsysIncomePeriod_IncomeMultiplier, 
            True AS _from0
        FROM CAREEntities.IncomePeriods AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the reverse of GetView689, the view that reads tsysIncomePeriod rows and produces
        ''' IncomePeriod entities. The store column IncomePeriod becomes the property Name, and
        ''' IncomeMultiplier becomes Multiplier. Tracing the example from GetView689, the row (2,
        ''' "A", 4) yields an IncomePeriod with ID 2, Name "A" and Multiplier 4. The entity that was
        ''' saved is therefore the one that comes back.
        ''' </summary>
        Private Shared Function GetView690() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The constructor takes ID, Name and Multiplier in that order, matching the properties
            ' of CAREData.IncomePeriod. Swapping the Name and Multiplier arguments would bind each
            ' value to the other property, or make the view fail to load where their types differ.
            ' The inner aliases such as IncomePeriod_Name only label the values on their way to
            ' the constructor. Changing an alias is harmless as long as the outer reference to it
            ' is changed too.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing IncomePeriods
        [CAREData.IncomePeriod](T1.IncomePeriod_ID, T1.IncomePeriod_Name, T1.IncomePeriod_Multiplier)
    FROM (
        SELECT 
            T.ID AS IncomePeriod_ID, 
            T.IncomePeriod AS IncomePeriod_Name, 
            T.IncomeMultiplier AS IncomePeriod_Multiplier, 
            True AS _from0
        FROM CAREDataStoreContainer.tsysIncomePeriod AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the view that turns an IncomeCalculationMethods entity into a
        ''' tsysIncomeCalculationMethod store row. It has the same two-column, same-name shape as
        ''' GetView687: ID maps to ID and Description to Description, with nothing computed or
        ''' converted. Because there is no WHERE clause, every entity in the set yields exactly one
        ''' row. An empty set yields no rows rather than an error.
        ''' </summary>
        Private Shared Function GetView691() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' FROM uses the plural entity set name IncomeCalculationMethods, while the matching
            ' type, CAREData.IncomeCalculationMethod, is singular and appears in GetView692.
            ' Entity SQL resolves sets and types separately. Putting a type name in FROM, or a set
            ' name in the bracketed constructor, makes the view fail to parse. The only new names
            ' in the string are the tsysIncomeCalculationMethod_ prefixed aliases, which the
            ' constructor reads by position.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tsysIncomeCalculationMethod
        [CAREData.Store.tsysIncomeCalculationMethod](T1.tsysIncomeCalculationMethod_ID, T1.tsysIncomeCalculationMethod_Description)
    FROM (
        SELECT 
            T.ID AS tsysIncomeCalculationMethod_ID, 
            T.Description AS tsysIncomeCalculationMethod_Description, 
            True AS _from0
        FROM CAREEntities.IncomeCalculationMethods AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the reverse of GetView691, the view that reads the tsysIncomeCalculationMethod
        ''' table and produces IncomeCalculationMethod entities. As in GetView688, a row with ID 7
        ''' and Description "B" becomes an IncomeCalculationMethod built as (7, "B"). Since both
        ''' directions copy the same two columns under the same names, an entity written through
        ''' GetView691 comes back unchanged through this view.
        ''' </summary>
        Private Shared Function GetView692() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The view has no filter and no discriminator column, so each row of the store set
            ' maps to exactly one entity of a single type. The _from0 flag is constant and takes
            ' no part in choosing the type. Adding a column to the table without listing it both
            ' here and in GetView691 leaves that column unread. A later save may then write it
            ' back without a value.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing IncomeCalculationMethods
        [CAREData.IncomeCalculationMethod](T1.IncomeCalculationMethod_ID, T1.IncomeCalculationMethod_Description)
    FROM (
        SELECT 
            T.ID AS IncomeCalculationMethod_ID, 
            T.Description AS IncomeCalculationMethod_Description, 
            True AS _from0
        FROM CAREDataStoreContainer.tsysIncomeCalculationMethod AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' This update view tells Entity Framework how to rebuild a tblFENVARIO8501DORTANOR_Accounting row
        ''' from a FENVARIO8501DORTANORReportAccountingEntries entity when changes are saved. Every column
        ''' is copied under its own name, so adding, removing or renaming a property on either side
        ''' means editing both the inner SELECT and the constructor list.
        ''' </summary>
        Private Shared Function GetView693() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The arguments to the store type constructor are positional, so they must follow the
            ' declared property order of CAREData.Store.tblFENVARIO8501DORTANOR_Accounting rather than the
            ' report's section order. That is why the SectionIVTotalStaffTrainingCost and
            ' SectionVOther2 columns come after the Section VI columns. Reordering them to read
            ' more naturally would bind values to the wrong columns, or fail where the types
            ' differ.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblFENVARIO8501DORTANOR_Accounting
        [CAREData.Store.tblFENVARIO8501DORTANOR_Accounting](T1.[tblFENVARIO8501DORTANOR_Accounting.FiscalYear], T1.[tblFENVARIO8501DORTANOR_Accounting.DivisionID], T1.[tblFENVARIO8501DORTANOR_Accounting.ProgramGroupID], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIChildNutritionProgramsPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIChildNutritionProgramsCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIICountyMaintenanceOfEffortPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIICountyMaintenanceOfEffortCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIRestrictedIncomeOtherDescription], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIRestrictedIncomeOtherPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIRestrictedIncomeOtherCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIITransferFromReserveContractNumber1], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIITransferFromReserveContractNumber2], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIITransferFromReserveGeneralPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIITransferFromReserveGeneralCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIITransferFromReserveProfessionalDevelopmentPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIITransferFromReserveProfessionalDevelopmentCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIFamilyFeesForCertifiedChildrenContractNumber1], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIFamilyFeesForCertifiedChildrenContractNumber2], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIFamilyFeesForCertifiedChildrenPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIFamilyFeesForCertifiedChildrenCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIInterestEarnedOnChildDevContractNumber], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIInterestEarnedOnChildDevPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIInterestEarnedOnChildDevCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIApportionmentPaymentsContractNumber], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIApportionmentPaymentsPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIApportionmentPaymentsCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIFamilyFeesForNoncertifiedChildrenPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIFamilyFeesForNoncertifiedChildrenCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIHeadStartPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIHeadStartCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIUnrestrictedIncomeOtherDescription], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIUnrestrictedIncomeOtherPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIIIUnrestrictedIncomeOtherCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVDirectPaymentsToProvidersPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVDirectPaymentsToProvidersCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVCertificatedSalariesPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVCertificatedSalariesCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVClassifiedSalariesPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVClassifiedSalariesCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVEmployeeBenefitsPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVEmployeeBenefitsCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVBooksAndSuppliesPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVBooksAndSuppliesCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVServicesAndOtherOperatingExpensesPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVServicesAndOtherOperatingExpensesCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVOtherApprovedCapitalOutlayPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVOtherApprovedCapitalOutlayCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVNewEquipmentPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVNewEquipmentCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVEquipmentReplacementPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVEquipmentReplacementCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVDepreciationOrUseAllowancePrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVDepreciationOrUseAllowanceCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVStartUpExpensesPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVStartUpExpensesCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVBudgetImpasseCreditPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVBudgetImpasseCreditCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVIndirectCostsPercentage], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVIndirectCostsPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVIndirectCostsCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVTotalAdministrativeCostPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVTotalAdministrativeCostCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVEnhancementFundingPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVEnhancementFundingCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVOtherDescription], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVOtherPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVOtherCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVICertificatedSalariesPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVICertificatedSalariesCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVIClassifiedSalariesPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVIClassifiedSalariesCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVIEmployeeBenefitsPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVIEmployeeBenefitsCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVIBooksAndSuppliesPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVIBooksAndSuppliesCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVIServicesAndOtherOperatingExpensesPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVIServicesAndOtherOperatingExpensesCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVIEquipmentCapitalOutlayPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVIEquipmentCapitalOutlayCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVIDepreciationOrUseAllowancePrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVIDepreciationOrUseAllowanceCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVIIndirectCostsPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVIIndirectCostsCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVINonreimbursableCapitalOutlayPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVINonreimbursableCapitalOutlayCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVIOtherDescription], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVIOtherPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVIOtherCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVTotalStaffTrainingCostPrior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionIVTotalStaffTrainingCostCurrent], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVOther2Description], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVOther2Prior], T1.[tblFENVARIO8501DORTANOR_Accounting.SectionVOther2Current])
    FROM (
        SELECT 
            T.FiscalYear AS [tblFENVARIO8501DORTANOR_Accounting.FiscalYear], 
            T.DivisionID AS [tblFENVARIO8501DORTANOR_Accounting.DivisionID], 
            T.ProgramGroupID AS [tblFENVARIO8501DORTANOR_Accounting.ProgramGroupID], 
            T.SectionIIIChildNutritionProgramsPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIChildNutritionProgramsPrior], 
            T.SectionIIIChildNutritionProgramsCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIChildNutritionProgramsCurrent], 
            T.SectionIIICountyMaintenanceOfEffortPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIICountyMaintenanceOfEffortPrior], 
            T.SectionIIICountyMaintenanceOfEffortCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIICountyMaintenanceOfEffortCurrent], 
            T.SectionIIIRestrictedIncomeOtherDescription AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIRestrictedIncomeOtherDescription], 
            T.SectionIIIRestrictedIncomeOtherPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIRestrictedIncomeOtherPrior], 
            T.SectionIIIRestrictedIncomeOtherCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIRestrictedIncomeOtherCurrent], 
            T.SectionIIITransferFromReserveContractNumber1 AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIITransferFromReserveContractNumber1], 
            T.SectionIIITransferFromReserveContractNumber2 AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIITransferFromReserveContractNumber2], 
            T.SectionIIITransferFromReserveGeneralPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIITransferFromReserveGeneralPrior], 
            T.SectionIIITransferFromReserveGeneralCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIITransferFromReserveGeneralCurrent], 
            T.SectionIIITransferFromReserveProfessionalDevelopmentPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIITransferFromReserveProfessionalDevelopmentPrior], 
            T.SectionIIITransferFromReserveProfessionalDevelopmentCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIITransferFromReserveProfessionalDevelopmentCurrent], 
            T.SectionIIIFamilyFeesForCertifiedChildrenContractNumber1 AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIFamilyFeesForCertifiedChildrenContractNumber1], 
            T.SectionIIIFamilyFeesForCertifiedChildrenContractNumber2 AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIFamilyFeesForCertifiedChildrenContractNumber2], 
            T.SectionIIIFamilyFeesForCertifiedChildrenPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIFamilyFeesForCertifiedChildrenPrior], 
            T.SectionIIIFamilyFeesForCertifiedChildrenCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIFamilyFeesForCertifiedChildrenCurrent], 
            T.SectionIIIInterestEarnedOnChildDevContractNumber AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIInterestEarnedOnChildDevContractNumber], 
            T.SectionIIIInterestEarnedOnChildDevPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIInterestEarnedOnChildDevPrior], 
            T.SectionIIIInterestEarnedOnChildDevCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIInterestEarnedOnChildDevCurrent], 
            T.SectionIIIApportionmentPaymentsContractNumber AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIApportionmentPaymentsContractNumber], 
            T.SectionIIIApportionmentPaymentsPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIApportionmentPaymentsPrior], 
            T.SectionIIIApportionmentPaymentsCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIApportionmentPaymentsCurrent], 
            T.SectionIIIFamilyFeesForNoncertifiedChildrenPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIFamilyFeesForNoncertifiedChildrenPrior], 
            T.SectionIIIFamilyFeesForNoncertifiedChildrenCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIFamilyFeesForNoncertifiedChildrenCurrent], 
            T.SectionIIIHeadStartPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIHeadStartPrior], 
            T.SectionIIIHeadStartCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIHeadStartCurrent], 
            T.SectionIIIUnrestrictedIncomeOtherDescription AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIUnrestrictedIncomeOtherDescription], 
            T.SectionIIIUnrestrictedIncomeOtherPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIUnrestrictedIncomeOtherPrior], 
            T.SectionIIIUnrestrictedIncomeOtherCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIIIUnrestrictedIncomeOtherCurrent], 
            T.SectionIVDirectPaymentsToProvidersPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVDirectPaymentsToProvidersPrior], 
            T.SectionIVDirectPaymentsToProvidersCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVDirectPaymentsToProvidersCurrent], 
            T.SectionIVCertificatedSalariesPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVCertificatedSalariesPrior], 
            T.SectionIVCertificatedSalariesCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVCertificatedSalariesCurrent], 
            T.SectionIVClassifiedSalariesPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVClassifiedSalariesPrior], 
            T.SectionIVClassifiedSalariesCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVClassifiedSalariesCurrent], 
            T.SectionIVEmployeeBenefitsPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVEmployeeBenefitsPrior], 
            T.SectionIVEmployeeBenefitsCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVEmployeeBenefitsCurrent], 
            T.SectionIVBooksAndSuppliesPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVBooksAndSuppliesPrior], 
            T.SectionIVBooksAndSuppliesCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVBooksAndSuppliesCurrent], 
            T.SectionIVServicesAndOtherOperatingExpensesPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVServicesAndOtherOperatingExpensesPrior], 
            T.SectionIVServicesAndOtherOperatingExpensesCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVServicesAndOtherOperatingExpensesCurrent], 
            T.SectionIVOtherApprovedCapitalOutlayPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVOtherApprovedCapitalOutlayPrior], 
            T.SectionIVOtherApprovedCapitalOutlayCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVOtherApprovedCapitalOutlayCurrent], 
            T.SectionIVNewEquipmentPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVNewEquipmentPrior], 
            T.SectionIVNewEquipmentCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVNewEquipmentCurrent], 
            T.SectionIVEquipmentReplacementPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVEquipmentReplacementPrior], 
            T.SectionIVEquipmentReplacementCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVEquipmentReplacementCurrent], 
            T.SectionIVDepreciationOrUseAllowancePrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVDepreciationOrUseAllowancePrior], 
            T.SectionIVDepreciationOrUseAllowanceCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVDepreciationOrUseAllowanceCurrent], 
            T.SectionIVStartUpExpensesPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVStartUpExpensesPrior], 
            T.SectionIVStartUpExpensesCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVStartUpExpensesCurrent], 
            T.SectionIVBudgetImpasseCreditPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVBudgetImpasseCreditPrior], 
            T.SectionIVBudgetImpasseCreditCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVBudgetImpasseCreditCurrent], 
            T.SectionIVIndirectCostsPercentage AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVIndirectCostsPercentage], 
            T.SectionIVIndirectCostsPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVIndirectCostsPrior], 
            T.SectionIVIndirectCostsCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVIndirectCostsCurrent], 
            T.SectionIVTotalAdministrativeCostPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVTotalAdministrativeCostPrior], 
            T.SectionIVTotalAdministrativeCostCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVTotalAdministrativeCostCurrent], 
            T.SectionVEnhancementFundingPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionVEnhancementFundingPrior], 
            T.SectionVEnhancementFundingCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionVEnhancementFundingCurrent], 
            T.SectionVOtherDescription AS [tblFENVARIO8501DORTANOR_Accounting.SectionVOtherDescription], 
            T.SectionVOtherPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionVOtherPrior], 
            T.SectionVOtherCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionVOtherCurrent], 
            T.SectionVICertificatedSalariesPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionVICertificatedSalariesPrior], 
            T.SectionVICertificatedSalariesCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionVICertificatedSalariesCurrent], 
            T.SectionVIClassifiedSalariesPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionVIClassifiedSalariesPrior], 
            T.SectionVIClassifiedSalariesCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionVIClassifiedSalariesCurrent], 
            T.SectionVIEmployeeBenefitsPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionVIEmployeeBenefitsPrior], 
            T.SectionVIEmployeeBenefitsCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionVIEmployeeBenefitsCurrent], 
            T.SectionVIBooksAndSuppliesPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionVIBooksAndSuppliesPrior], 
            T.SectionVIBooksAndSuppliesCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionVIBooksAndSuppliesCurrent], 
            T.SectionVIServicesAndOtherOperatingExpensesPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionVIServicesAndOtherOperatingExpensesPrior], 
            T.SectionVIServicesAndOtherOperatingExpensesCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionVIServicesAndOtherOperatingExpensesCurrent], 
            T.SectionVIEquipmentCapitalOutlayPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionVIEquipmentCapitalOutlayPrior], 
            T.SectionVIEquipmentCapitalOutlayCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionVIEquipmentCapitalOutlayCurrent], 
            T.SectionVIDepreciationOrUseAllowancePrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionVIDepreciationOrUseAllowancePrior], 
            T.SectionVIDepreciationOrUseAllowanceCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionVIDepreciationOrUseAllowanceCurrent], 
            T.SectionVIIndirectCostsPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionVIIndirectCostsPrior], 
            T.SectionVIIndirectCostsCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionVIIndirectCostsCurrent], 
            T.SectionVINonreimbursableCapitalOutlayPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionVINonreimbursableCapitalOutlayPrior], 
            T.SectionVINonreimbursableCapitalOutlayCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionVINonreimbursableCapitalOutlayCurrent], 
            T.SectionVIOtherDescription AS [tblFENVARIO8501DORTANOR_Accounting.SectionVIOtherDescription], 
            T.SectionVIOtherPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionVIOtherPrior], 
            T.SectionVIOtherCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionVIOtherCurrent], 
            T.SectionIVTotalStaffTrainingCostPrior AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVTotalStaffTrainingCostPrior], 
            T.SectionIVTotalStaffTrainingCostCurrent AS [tblFENVARIO8501DORTANOR_Accounting.SectionIVTotalStaffTrainingCostCurrent], 
            T.SectionVOther2Description AS [tblFENVARIO8501DORTANOR_Accounting.SectionVOther2Description], 
            T.SectionVOther2Prior AS [tblFENVARIO8501DORTANOR_Accounting.SectionVOther2Prior], 
            T.SectionVOther2Current AS [tblFENVARIO8501DORTANOR_Accounting.SectionVOther2Current], 
            True AS _from0
        FROM CAREEntities.FENVARIO8501DORTANORReportAccountingEntries AS T
    ) AS T1")
        End Function
        
    End Class
    
End Namespace
