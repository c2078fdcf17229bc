' Supplies precompiled Entity Framework mapping views as Entity SQL text, with one shared method
' per view, for a cache derived from DbMappingViewCache. The methods come in pairs for each mapped
' table. The first of each pair builds a CAREData.Store row type from a conceptual entity set in
' the CAREEntities container. The second builds the conceptual CAREData entity from the matching
' table in CAREDataStoreContainer. The two views of a pair are inverses, so a renamed or reordered
' column must be changed on both sides together. No method keeps state; each call returns a new
' DbMappingView built from a constant string.
Imports System.Data.Entity
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Infrastructure
Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews
Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
    Inherits DbMappingViewCache
    
    ''' <summary>
    ''' Store-side view for the specialist worker number table. The conceptual property ID feeds the
    ''' store column SpecialistWorkerNumberID, and the other four columns keep their names. The
    ''' inner SELECT only renames columns, and the outer SELECT VALUE passes them by position to the
    ''' store type constructor.
    ''' </summary>
    Private Shared Function GetView663() As DbMappingView
        ' The constant _from0 column is projected by the inner query but never read by the outer
        ' constructor, so it does not reach the built row; the same holds in every view below.
        Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpSpecialistWorkerNumber
        [CAREData.Store.tlkpSpecialistWorkerNumber](T1.tlkpSpecialistWorkerNumber_SpecialistWorkerNumberID, T1.tlkpSpecialistWorkerNumber_SpecialistID, T1.tlkpSpecialistWorkerNumber_WorkerNumber, T1.tlkpSpecialistWorkerNumber_StartDate, T1.tlkpSpecialistWorkerNumber_StopDate)
    FROM (
        SELECT 
            T.ID AS tlkpSpecialistWorkerNumber_SpecialistWorkerNumberID, 
            T.SpecialistID AS tlkpSpecialistWorkerNumber_SpecialistID, 
            T.WorkerNumber AS tlkpSpecialistWorkerNumber_WorkerNumber, 
            T.StartDate AS tlkpSpecialistWorkerNumber_StartDate, 
            T.StopDate AS tlkpSpecialistWorkerNumber_StopDate, 
            True AS _from0
        FROM CAREEntities.SpecialistWorkerNumbers AS T
    ) AS T1")
    End Function
    
    ''' <summary>
    ''' Inverse of GetView663. It reads tlkpSpecialistWorkerNumber and renames
    ''' SpecialistWorkerNumberID back to ID, so a row with SpecialistWorkerNumberID 12 yields an
    ''' entity whose ID is 12. SpecialistID, WorkerNumber, StartDate and StopDate pass through
    ''' unchanged.
    ''' </summary>
    Private Shared Function GetView664() As DbMappingView
        Return New DbMappingView("
    SELECT VALUE -- Constructing SpecialistWorkerNumbers
        [CAREData.SpecialistWorkerNumber](T1.SpecialistWorkerNumber_ID, T1.SpecialistWorkerNumber_SpecialistID, T1.SpecialistWorkerNumber_WorkerNumber, T1.SpecialistWorkerNumber_StartDate, T1.SpecialistWorkerNumber_StopDate)
    FROM (
        SELECT 
            T.SpecialistWorkerNumberID AS SpecialistWorkerNumber_ID, 
            T.SpecialistID AS SpecialistWorkerNumber_SpecialistID, 
            T.WorkerNumber AS SpecialistWorkerNumber_WorkerNumber, 
            T.StartDate AS SpecialistWorkerNumber_StartDate, 
            T.StopDate AS SpecialistWorkerNumber_StopDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpSpecialistWorkerNumber AS T
    ) AS T1")
    End Function
    
    ''' <summary>
    ''' All three columns are renamed in this pair. ID, Name and Code on the entity map to
    ''' IntakeTransactionTypeID, IntakeTransactionType and IntakeTransactionTypeCode in the table.
    ''' </summary>
    Private Shared Function GetView665() As DbMappingView
        Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpIntakeTransactionType
        [CAREData.Store.tlkpIntakeTransactionType](T1.tlkpIntakeTransactionType_IntakeTransactionTypeID, T1.tlkpIntakeTransactionType_IntakeTransactionType, T1.tlkpIntakeTransactionType_IntakeTransactionTypeCode)
    FROM (
        SELECT 
            T.ID AS tlkpIntakeTransactionType_IntakeTransactionTypeID, 
            T.Name AS tlkpIntakeTransactionType_IntakeTransactionType, 
            T.Code AS tlkpIntakeTransactionType_IntakeTransactionTypeCode, 
            True AS _from0
        FROM CAREEntities.IntakeTransactionTypes AS T
    ) AS T1")
    End Function
    
    ''' <summary>
    ''' Example: a table row with IntakeTransactionTypeID 3, IntakeTransactionType 'Intake' and
    ''' IntakeTransactionTypeCode 'I' becomes an IntakeTransactionType with ID 3, Name 'Intake' and
    ''' Code 'I'. The constructor takes ID, Name and Code in that order.
    ''' </summary>
    Private Shared Function GetView666() As DbMappingView
        Return New DbMappingView("
    SELECT VALUE -- Constructing IntakeTransactionTypes
        [CAREData.IntakeTransactionType](T1.IntakeTransactionType_ID, T1.IntakeTransactionType_Name, T1.IntakeTransactionType_Code)
    FROM (
        SELECT 
            T.IntakeTransactionTypeID AS IntakeTransactionType_ID, 
            T.IntakeTransactionType AS IntakeTransactionType_Name, 
            T.IntakeTransactionTypeCode AS IntakeTransactionType_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpIntakeTransactionType AS T
    ) AS T1")
    End Function
    
    ''' <summary>
    ''' Only the key is renamed, from ID to ProgramTransferID. UserID, ProgramIDOriginal and
    ''' ProgramIDNew keep their names and their order in both directions.
    ''' </summary>
    Private Shared Function GetView667() As DbMappingView
        Return New DbMappingView("
    SELECT VALUE -- Constructing tblProgramTransfer
        [CAREData.Store.tblProgramTransfer](T1.tblProgramTransfer_ProgramTransferID, T1.tblProgramTransfer_UserID, T1.tblProgramTransfer_ProgramIDOriginal, T1.tblProgramTransfer_ProgramIDNew)
    FROM (
        SELECT 
            T.ID AS tblProgramTransfer_ProgramTransferID, 
            T.UserID AS tblProgramTransfer_UserID, 
            T.ProgramIDOriginal AS tblProgramTransfer_ProgramIDOriginal, 
            T.ProgramIDNew AS tblProgramTransfer_ProgramIDNew, 
            True AS _from0
        FROM CAREEntities.ProgramTransfers AS T
    ) AS T1")
    End Function
    
    ''' <summary>
    ''' Query view for ProgramTransfers. Its four constructor arguments follow the same order as the
    ''' store row built in GetView667, so the two views differ only in the key name and the source
    ''' container.
    ''' </summary>
    Private Shared Function GetView668() As DbMappingView
        Return New DbMappingView("
    SELECT VALUE -- Constructing ProgramTransfers
        [CAREData.ProgramTransfer](T1.ProgramTransfer_ID, T1.ProgramTransfer_UserID, T1.ProgramTransfer_ProgramIDOriginal, T1.ProgramTransfer_ProgramIDNew)
    FROM (
        SELECT 
            T.ProgramTransferID AS ProgramTransfer_ID, 
            T.UserID AS ProgramTransfer_UserID, 
            T.ProgramIDOriginal AS ProgramTransfer_ProgramIDOriginal, 
            T.ProgramIDNew AS ProgramTransfer_ProgramIDNew, 
            True AS _from0
        FROM CAREDataStoreContainer.tblProgramTransfer AS T
    ) AS T1")
    End Function
    
    ''' <summary>
    ''' The aliases here use the bracketed Type.Property form instead of an underscore. The brackets
    ''' are needed because each alias contains a dot, and the outer query must quote every reference
    ''' in exactly the same way.
    ''' </summary>
    Private Shared Function GetView669() As DbMappingView
        Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_DALLAFEN_Default_ST112
        [CAREData.Store.tlnkFamilyNOA_DALLAFEN_Default_ST112](T1.[tlnkFamilyNOA_DALLAFEN_Default_ST112.FamilyNOAID], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST112.Approved], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST112.StartDate], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST112.Children], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST112.LessThan30Days], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST112.EndDate], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST112.TrustlineApprovedProvider])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_DALLAFEN_Default_ST112.FamilyNOAID], 
            T.Approved AS [tlnkFamilyNOA_DALLAFEN_Default_ST112.Approved], 
            T.StartDate AS [tlnkFamilyNOA_DALLAFEN_Default_ST112.StartDate], 
            T.Children AS [tlnkFamilyNOA_DALLAFEN_Default_ST112.Children], 
            T.LessThan30Days AS [tlnkFamilyNOA_DALLAFEN_Default_ST112.LessThan30Days], 
            T.EndDate AS [tlnkFamilyNOA_DALLAFEN_Default_ST112.EndDate], 
            T.TrustlineApprovedProvider AS [tlnkFamilyNOA_DALLAFEN_Default_ST112.TrustlineApprovedProvider], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_Default_ST112 AS T
    ) AS T1")
    End Function
    
    ''' <summary>
    ''' Reads the link table in CAREDataStoreContainer directly, with no renames, so each entity
    ''' property takes the column of the same name.
    ''' </summary>
    Private Shared Function GetView670() As DbMappingView
        ' The constructor arguments follow the property order declared on
        ' CAREData.FamilyNOA_DALLAFEN_Default_ST112, not the column order used in GetView669. That is
        ' why Children moves to the end here. Entity SQL type constructors bind arguments by
        ' position, so a reordered list puts values into the wrong properties or fails on a type
        ' mismatch.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_Default_ST112
        [CAREData.FamilyNOA_DALLAFEN_Default_ST112](T1.[FamilyNOA_DALLAFEN_Default_ST112.FamilyNOAID], T1.[FamilyNOA_DALLAFEN_Default_ST112.Approved], T1.[FamilyNOA_DALLAFEN_Default_ST112.StartDate], T1.[FamilyNOA_DALLAFEN_Default_ST112.LessThan30Days], T1.[FamilyNOA_DALLAFEN_Default_ST112.TrustlineApprovedProvider], T1.[FamilyNOA_DALLAFEN_Default_ST112.EndDate], T1.[FamilyNOA_DALLAFEN_Default_ST112.Children])
    FROM (
        SELECT 
            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_Default_ST112.FamilyNOAID], 
            T.Approved AS [FamilyNOA_DALLAFEN_Default_ST112.Approved], 
            T.StartDate AS [FamilyNOA_DALLAFEN_Default_ST112.StartDate], 
            T.LessThan30Days AS [FamilyNOA_DALLAFEN_Default_ST112.LessThan30Days], 
            T.TrustlineApprovedProvider AS [FamilyNOA_DALLAFEN_Default_ST112.TrustlineApprovedProvider], 
            T.EndDate AS [FamilyNOA_DALLAFEN_Default_ST112.EndDate], 
            T.Children AS [FamilyNOA_DALLAFEN_Default_ST112.Children], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_DALLAFEN_Default_ST112 AS T
    ) AS T1")
    End Function
    
    ''' <summary>
    ''' The source set FENVARIO8501ReportHeader is named in the singular, unlike most entity sets in
    ''' this class, so references to it must use the name exactly as written.
    ''' </summary>
    Private Shared Function GetView671() As DbMappingView
        ' No column is renamed between the store table and FENVARIO8501ReportHeader. Only the argument
        ' order differs from GetView672.
        Return New DbMappingView("
    SELECT VALUE -- Constructing tblFENVARIO8501_Header
        [CAREData.Store.tblFENVARIO8501_Header](T1.[tblFENVARIO8501_Header.DivisionID], T1.[tblFENVARIO8501_Header.ProgramGroupID], T1.[tblFENVARIO8501_Header.AgencyName], T1.[tblFENVARIO8501_Header.County], T1.[tblFENVARIO8501_Header.VendorCode], T1.[tblFENVARIO8501_Header.FENVARIOAnalyst], T1.[tblFENVARIO8501_Header.ContractNumber])
    FROM (
        SELECT 
            T.DivisionID AS [tblFENVARIO8501_Header.DivisionID], 
            T.ProgramGroupID AS [tblFENVARIO8501_Header.ProgramGroupID], 
            T.AgencyName AS [tblFENVARIO8501_Header.AgencyName], 
            T.County AS [tblFENVARIO8501_Header.County], 
            T.VendorCode AS [tblFENVARIO8501_Header.VendorCode], 
            T.FENVARIOAnalyst AS [tblFENVARIO8501_Header.FENVARIOAnalyst], 
            T.ContractNumber AS [tblFENVARIO8501_Header.ContractNumber], 
            True AS _from0
        FROM CAREEntities.FENVARIO8501ReportHeader AS T
    ) AS T1")
    End Function
    
    ''' <summary>
    ''' ProgramGroupID is the last constructor argument here, while it comes second in GetView671.
    ''' Moving it to match the store order would shift every later value into the wrong property.
    ''' </summary>
    Private Shared Function GetView672() As DbMappingView
        Return New DbMappingView("
    SELECT VALUE -- Constructing FENVARIO8501ReportHeader
        [CAREData.FENVARIO8501ReportHeader](T1.FENVARIO8501ReportHeader_DivisionID, T1.FENVARIO8501ReportHeader_AgencyName, T1.FENVARIO8501ReportHeader_County, T1.FENVARIO8501ReportHeader_VendorCode, T1.FENVARIO8501ReportHeader_FENVARIOAnalyst, T1.FENVARIO8501ReportHeader_ContractNumber, T1.FENVARIO8501ReportHeader_ProgramGroupID)
    FROM (
        SELECT 
            T.DivisionID AS FENVARIO8501ReportHeader_DivisionID, 
            T.AgencyName AS FENVARIO8501ReportHeader_AgencyName, 
            T.County AS FENVARIO8501ReportHeader_County, 
            T.VendorCode AS FENVARIO8501ReportHeader_VendorCode, 
            T.FENVARIOAnalyst AS FENVARIO8501ReportHeader_FENVARIOAnalyst, 
            T.ContractNumber AS FENVARIO8501ReportHeader_ContractNumber, 
            T.ProgramGroupID AS FENVARIO8501ReportHeader_ProgramGroupID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFENVARIO8501_Header AS T
    ) AS T1")
    End Function
    
    ''' <summary>
    ''' The food program header pair keeps identical names and order on both sides, from DivisionID
    ''' through ZipCode. The two views differ only in source set, target type and alias style.
    ''' </summary>
    Private Shared Function GetView673() As DbMappingView
        Return New DbMappingView("
    SELECT VALUE -- Constructing tblFoodProgramApplicationReport_Header
        [CAREData.Store.tblFoodProgramApplicationReport_Header](T1.[tblFoodProgramApplicationReport_Header.DivisionID], T1.[tblFoodProgramApplicationReport_Header.CenterName], T1.[tblFoodProgramApplicationReport_Header.PhoneNumber], T1.[tblFoodProgramApplicationReport_Header.Address], T1.[tblFoodProgramApplicationReport_Header.City], T1.[tblFoodProgramApplicationReport_Header.ZipCode])
    FROM (
        SELECT 
            T.DivisionID AS [tblFoodProgramApplicationReport_Header.DivisionID], 
            T.CenterName AS [tblFoodProgramApplicationReport_Header.CenterName], 
            T.PhoneNumber AS [tblFoodProgramApplicationReport_Header.PhoneNumber], 
            T.Address AS [tblFoodProgramApplicationReport_Header.Address], 
            T.City AS [tblFoodProgramApplicationReport_Header.City], 
            T.ZipCode AS [tblFoodProgramApplicationReport_Header.ZipCode], 
            True AS _from0
        FROM CAREEntities.FoodProgramApplicationReportHeaders AS T
    ) AS T1")
    End Function
    
    ''' <summary>
    ''' Reads tblFoodProgramApplicationReport_Header and builds FoodProgramApplicationReportHeader
    ''' from six positional arguments. A column added to the table needs an argument here and in
    ''' GetView673, each at the position its type declares.
    ''' </summary>
    Private Shared Function GetView674() As DbMappingView
        Return New DbMappingView("
    SELECT VALUE -- Constructing FoodProgramApplicationReportHeaders
        [CAREData.FoodProgramApplicationReportHeader](T1.FoodProgramApplicationReportHeader_DivisionID, T1.FoodProgramApplicationReportHeader_CenterName, T1.FoodProgramApplicationReportHeader_PhoneNumber, T1.FoodProgramApplicationReportHeader_Address, T1.FoodProgramApplicationReportHeader_City, T1.FoodProgramApplicationReportHeader_ZipCode)
    FROM (
        SELECT 
            T.DivisionID AS FoodProgramApplicationReportHeader_DivisionID, 
            T.CenterName AS FoodProgramApplicationReportHeader_CenterName, 
            T.PhoneNumber AS FoodProgramApplicationReportHeader_PhoneNumber, 
            T.Address AS FoodProgramApplicationReportHeader_Address, 
            T.City AS FoodProgramApplicationReportHeader_City, 
            T.ZipCode AS FoodProgramApplicationReportHeader_ZipCode, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFoodProgramApplicationReport_Header AS T
    ) AS T1")
    End Function
    
End Class
End Namespace
