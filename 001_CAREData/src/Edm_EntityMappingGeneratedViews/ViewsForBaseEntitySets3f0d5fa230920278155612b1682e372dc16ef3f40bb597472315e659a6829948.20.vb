' Supplies the Entity Framework with ready-made query views, one per entity set, so the mapping
' from store tables to conceptual entities does not have to be worked out when the model first
' loads. Each of the twenty-one shared functions returns a new DbMappingView wrapping an Entity
' SQL string. None shares state with another and none takes arguments, so they can be called in
' any order and any number of times. Every view follows one pattern: an inner SELECT reads all
' rows of a single table in CAREDataStoreContainer and aliases each column to an entity property
' name. An outer SELECT VALUE then feeds those aliases, in order, into the entity type's
' constructor.
Namespace Edm_EntityMappingGeneratedViews
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache

        ''' <summary>
        ''' Builds the query view for the TransactionTypes set. Because there is no WHERE clause,
        ''' every row of tlkpTransactionType becomes one TransactionType entity. A row with
        ''' TransactionTypeID 5 yields an entity whose ID is 5, with the name, code and cash-receipt
        ''' flag copied from the remaining three columns.
        ''' </summary>
        Private Shared Function GetView398() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The text after "--" is an Entity SQL line comment that runs to the end of the line,
            ' which is why the constructor expression starts on the following line; joining those
            ' lines would comment the constructor out.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing TransactionTypes
        [CAREData.TransactionType](T1.TransactionType_ID, T1.TransactionType_Name, T1.TransactionType_Code, T1.TransactionType_ShowInCashReceiptEntry)
    FROM (
        SELECT 
            T.TransactionTypeID AS TransactionType_ID, 
            T.TransactionType AS TransactionType_Name, 
            T.TransactionTypeCode AS TransactionType_Code, 
            T.ShowInCashReceiptEntry AS TransactionType_ShowInCashReceiptEntry, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpTransactionType AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for UserPreferences from tlkpUserPreference. The five constructor
        ''' arguments are positional, so their order must match the order in which the
        ''' UserPreference properties are declared in the conceptual model. Swapping two aliases in
        ''' the outer list would silently put, say, the category ID into the user ID.
        ''' </summary>
        Private Shared Function GetView399() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The inner query's aliases prefix each property with the entity name, which keeps the
            ' outer constructor call readable and ties every store column to exactly one argument.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing UserPreferences
        [CAREData.UserPreference](T1.UserPreference_ID, T1.UserPreference_UserID, T1.UserPreference_CategoryID, T1.UserPreference_Name, T1.UserPreference_Value)
    FROM (
        SELECT 
            T.UserPreferenceID AS UserPreference_ID, 
            T.UserID AS UserPreference_UserID, 
            T.UserPreferenceCategoryID AS UserPreference_CategoryID, 
            T.UserPreferenceName AS UserPreference_Name, 
            T.UserPreferenceValue AS UserPreference_Value, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpUserPreference AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for UserPreferenceCategories. Only two columns are read, ID and name, so
        ''' adding a property to UserPreferenceCategory needs a new alias here and a matching
        ''' constructor argument at the same position.
        ''' </summary>
        Private Shared Function GetView400() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing UserPreferenceCategories
        [CAREData.UserPreferenceCategory](T1.UserPreferenceCategory_ID, T1.UserPreferenceCategory_Name)
    FROM (
        SELECT 
            T.UserPreferenceCategoryID AS UserPreferenceCategory_ID, 
            T.UserPreferenceCategoryName AS UserPreferenceCategory_Name, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpUserPreferenceCategory AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for AuditLogEntries from tblAuditLog, with fifteen constructor arguments
        ''' matched to fifteen aliased columns. Family, child and provider names are read as plain
        ''' columns of the log table rather than through a join, so each entity carries exactly the
        ''' name values stored in its own row.
        ''' </summary>
        Private Shared Function GetView401() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing AuditLogEntries
        [CAREData.AuditLogEntry](T1.AuditLogEntry_ID, T1.AuditLogEntry_UserID, T1.AuditLogEntry_Date, T1.AuditLogEntry_ItemID, T1.AuditLogEntry_ActionID, T1.AuditLogEntry_FamilyID, T1.AuditLogEntry_FamilyFirstName, T1.AuditLogEntry_FamilyLastName, T1.AuditLogEntry_ChildID, T1.AuditLogEntry_ChildFirstName, T1.AuditLogEntry_ChildLastName, T1.AuditLogEntry_ScheduleID, T1.AuditLogEntry_ProviderID, T1.AuditLogEntry_ProviderName, T1.AuditLogEntry_Detail)
    FROM (
        SELECT 
            T.AuditLogID AS AuditLogEntry_ID, 
            T.UserID AS AuditLogEntry_UserID, 
            T.AuditLogDate AS AuditLogEntry_Date, 
            T.AuditLogItemID AS AuditLogEntry_ItemID, 
            T.AuditLogActionID AS AuditLogEntry_ActionID, 
            T.FamilyID AS AuditLogEntry_FamilyID, 
            T.FamilyFirstName AS AuditLogEntry_FamilyFirstName, 
            T.FamilyLastName AS AuditLogEntry_FamilyLastName, 
            T.ChildID AS AuditLogEntry_ChildID, 
            T.ChildFirstName AS AuditLogEntry_ChildFirstName, 
            T.ChildLastName AS AuditLogEntry_ChildLastName, 
            T.ScheduleID AS AuditLogEntry_ScheduleID, 
            T.ProviderID AS AuditLogEntry_ProviderID, 
            T.ProviderName AS AuditLogEntry_ProviderName, 
            T.AuditLogDetail AS AuditLogEntry_Detail, 
            True AS _from0
        FROM CAREDataStoreContainer.tblAuditLog AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for AuditLogActions. The store column AuditLogAction holds the text that
        ''' becomes the entity's Name, while AuditLogActionID becomes its ID, so the table and the
        ''' entity use different names for the same value.
        ''' </summary>
        Private Shared Function GetView402() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing AuditLogActions
        [CAREData.AuditLogAction](T1.AuditLogAction_ID, T1.AuditLogAction_Name)
    FROM (
        SELECT 
            T.AuditLogActionID AS AuditLogAction_ID, 
            T.AuditLogAction AS AuditLogAction_Name, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpAuditLogAction AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for AuditLogCategories from tlkpAuditLogCategory. It maps
        ''' AuditLogCategoryID to ID and the AuditLogCategory column to Name, in the same
        ''' two-argument shape as the audit-log actions.
        ''' </summary>
        Private Shared Function GetView403() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing AuditLogCategories
        [CAREData.AuditLogCategory](T1.AuditLogCategory_ID, T1.AuditLogCategory_Name)
    FROM (
        SELECT 
            T.AuditLogCategoryID AS AuditLogCategory_ID, 
            T.AuditLogCategory AS AuditLogCategory_Name, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpAuditLogCategory AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for AuditLogItems. Besides ID and name, it carries AuditLogCategoryID
        ''' through as CategoryID and copies CARENETEntityName under the same name, giving four
        ''' positional constructor arguments.
        ''' </summary>
        Private Shared Function GetView404() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing AuditLogItems
        [CAREData.AuditLogItem](T1.AuditLogItem_ID, T1.AuditLogItem_CategoryID, T1.AuditLogItem_Name, T1.AuditLogItem_CARENETEntityName)
    FROM (
        SELECT 
            T.AuditLogItemID AS AuditLogItem_ID, 
            T.AuditLogCategoryID AS AuditLogItem_CategoryID, 
            T.AuditLogItem AS AuditLogItem_Name, 
            T.CARENETEntityName AS AuditLogItem_CARENETEntityName, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpAuditLogItem AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for ProviderPaymentHistoryItems from tblAPLedger, the largest mapping
        ''' here, with thirty-eight constructor arguments, one per aliased column. Several columns
        ''' are renamed rather than copied: LedgerID becomes the entity ID and LedgerDate becomes
        ''' VoucherDate. Queries against the entity must therefore use the entity names, while SQL
        ''' against the table must use the store names.
        ''' </summary>
        Private Shared Function GetView405() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' When editing this list, count both sides. The inner SELECT must expose thirty-eight
            ' aliases plus the constant _from0 column, and the outer constructor must name those
            ' thirty-eight in declaration order. Dropping one, say Notes, leaves the constructor
            ' one argument short, and the view no longer fits the entity type.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ProviderPaymentHistoryItems
        [CAREData.ProviderPaymentHistoryItem](T1.ProviderPaymentHistoryItem_ID, T1.ProviderPaymentHistoryItem_VoucherDate, T1.ProviderPaymentHistoryItem_QueueSubmissionDate, T1.ProviderPaymentHistoryItem_ControlNumber, T1.ProviderPaymentHistoryItem_BatchID, T1.ProviderPaymentHistoryItem_VoucherID, T1.ProviderPaymentHistoryItem_FamilyID, T1.ProviderPaymentHistoryItem_ChildID, T1.ProviderPaymentHistoryItem_ProgramID, T1.ProviderPaymentHistoryItem_ScheduleID, T1.ProviderPaymentHistoryItem_ScheduleDetailID, T1.ProviderPaymentHistoryItem_ProviderID, T1.ProviderPaymentHistoryItem_ProviderGarnishmentID, T1.ProviderPaymentHistoryItem_StartDate, T1.ProviderPaymentHistoryItem_StopDate, T1.ProviderPaymentHistoryItem_PaymentTypeID, T1.ProviderPaymentHistoryItem_RateTypeID, T1.ProviderPaymentHistoryItem_CareTimeID, T1.ProviderPaymentHistoryItem_Rate, T1.ProviderPaymentHistoryItem_Units, T1.ProviderPaymentHistoryItem_Total, T1.ProviderPaymentHistoryItem_InExcessOfMonthlyRMR, T1.ProviderPaymentHistoryItem_UserID, T1.ProviderPaymentHistoryItem_WorkerNumber, T1.ProviderPaymentHistoryItem_Void, T1.ProviderPaymentHistoryItem_Exported, T1.ProviderPaymentHistoryItem_ExportDate, T1.ProviderPaymentHistoryItem_DirectDepositExport, T1.ProviderPaymentHistoryItem_DirectDepositExportDate, T1.ProviderPaymentHistoryItem_IssueDate, T1.ProviderPaymentHistoryItem_WarrantNumber, T1.ProviderPaymentHistoryItem_PayFamily, T1.ProviderPaymentHistoryItem_Breakfast, T1.ProviderPaymentHistoryItem_Lunch, T1.ProviderPaymentHistoryItem_Snack, T1.ProviderPaymentHistoryItem_Dinner, T1.ProviderPaymentHistoryItem_TransferDate, T1.ProviderPaymentHistoryItem_Notes)
    FROM (
        SELECT 
            T.LedgerID AS ProviderPaymentHistoryItem_ID, 
            T.LedgerDate AS ProviderPaymentHistoryItem_VoucherDate, 
            T.QueueSubmissionDate AS ProviderPaymentHistoryItem_QueueSubmissionDate, 
            T.ControlNumber AS ProviderPaymentHistoryItem_ControlNumber, 
            T.BatchID AS ProviderPaymentHistoryItem_BatchID, 
            T.VoucherID AS ProviderPaymentHistoryItem_VoucherID, 
            T.FamilyID AS ProviderPaymentHistoryItem_FamilyID, 
            T.ChildID AS ProviderPaymentHistoryItem_ChildID, 
            T.ProgramID AS ProviderPaymentHistoryItem_ProgramID, 
            T.ScheduleID AS ProviderPaymentHistoryItem_ScheduleID, 
            T.ScheduleDetailID AS ProviderPaymentHistoryItem_ScheduleDetailID, 
            T.ProviderID AS ProviderPaymentHistoryItem_ProviderID, 
            T.ProviderGarnishmentID AS ProviderPaymentHistoryItem_ProviderGarnishmentID, 
            T.StartDate AS ProviderPaymentHistoryItem_StartDate, 
            T.StopDate AS ProviderPaymentHistoryItem_StopDate, 
            T.PaymentTypeID AS ProviderPaymentHistoryItem_PaymentTypeID, 
            T.RateTypeID AS ProviderPaymentHistoryItem_RateTypeID, 
            T.CareTimeID AS ProviderPaymentHistoryItem_CareTimeID, 
            T.Rate AS ProviderPaymentHistoryItem_Rate, 
            T.Units AS ProviderPaymentHistoryItem_Units, 
            T.Total AS ProviderPaymentHistoryItem_Total, 
            T.InExcessOfMonthlyRMR AS ProviderPaymentHistoryItem_InExcessOfMonthlyRMR, 
            T.UserID AS ProviderPaymentHistoryItem_UserID, 
            T.WorkerNumber AS ProviderPaymentHistoryItem_WorkerNumber, 
            T.Void AS ProviderPaymentHistoryItem_Void, 
            T.Exported AS ProviderPaymentHistoryItem_Exported, 
            T.ExportDate AS ProviderPaymentHistoryItem_ExportDate, 
            T.DirectDepositExport AS ProviderPaymentHistoryItem_DirectDepositExport, 
            T.DirectDepositExportDate AS ProviderPaymentHistoryItem_DirectDepositExportDate, 
            T.IssueDate AS ProviderPaymentHistoryItem_IssueDate, 
            T.WarrantNumber AS ProviderPaymentHistoryItem_WarrantNumber, 
            T.PayFamily AS ProviderPaymentHistoryItem_PayFamily, 
            T.Breakfast AS ProviderPaymentHistoryItem_Breakfast, 
            T.Lunch AS ProviderPaymentHistoryItem_Lunch, 
            T.Snack AS ProviderPaymentHistoryItem_Snack, 
            T.Dinner AS ProviderPaymentHistoryItem_Dinner, 
            T.TransferDate AS ProviderPaymentHistoryItem_TransferDate, 
            T.Notes AS ProviderPaymentHistoryItem_Notes, 
            True AS _from0
        FROM CAREDataStoreContainer.tblAPLedger AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for FamilyFeeQueueItems from tblFamilyFeeQueue. QueueID becomes the
        ''' entity ID, and the remaining fourteen columns keep their store names behind the
        ''' FamilyFeeQueueItem_ prefix, for fifteen arguments in all.
        ''' </summary>
        Private Shared Function GetView406() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyFeeQueueItems
        [CAREData.FamilyFeeQueueItem](T1.FamilyFeeQueueItem_ID, T1.FamilyFeeQueueItem_UserID, T1.FamilyFeeQueueItem_FamilyID, T1.FamilyFeeQueueItem_ChildID, T1.FamilyFeeQueueItem_ProgramID, T1.FamilyFeeQueueItem_ProviderID, T1.FamilyFeeQueueItem_StartDate, T1.FamilyFeeQueueItem_StopDate, T1.FamilyFeeQueueItem_PaymentTypeID, T1.FamilyFeeQueueItem_RateTypeID, T1.FamilyFeeQueueItem_CareTimeID, T1.FamilyFeeQueueItem_Rate, T1.FamilyFeeQueueItem_Units, T1.FamilyFeeQueueItem_Total, T1.FamilyFeeQueueItem_QueueSubmissionDate)
    FROM (
        SELECT 
            T.QueueID AS FamilyFeeQueueItem_ID, 
            T.UserID AS FamilyFeeQueueItem_UserID, 
            T.FamilyID AS FamilyFeeQueueItem_FamilyID, 
            T.ChildID AS FamilyFeeQueueItem_ChildID, 
            T.ProgramID AS FamilyFeeQueueItem_ProgramID, 
            T.ProviderID AS FamilyFeeQueueItem_ProviderID, 
            T.StartDate AS FamilyFeeQueueItem_StartDate, 
            T.StopDate AS FamilyFeeQueueItem_StopDate, 
            T.PaymentTypeID AS FamilyFeeQueueItem_PaymentTypeID, 
            T.RateTypeID AS FamilyFeeQueueItem_RateTypeID, 
            T.CareTimeID AS FamilyFeeQueueItem_CareTimeID, 
            T.Rate AS FamilyFeeQueueItem_Rate, 
            T.Units AS FamilyFeeQueueItem_Units, 
            T.Total AS FamilyFeeQueueItem_Total, 
            T.QueueSubmissionDate AS FamilyFeeQueueItem_QueueSubmissionDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilyFeeQueue AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for ProviderLogs from tlnkProviderLog. It carries both the entry and the
        ''' update user-and-date pairs plus the note type and Viewed flag, ten arguments in all,
        ''' each column copied one-to-one.
        ''' </summary>
        Private Shared Function GetView407() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ProviderLogs
        [CAREData.ProviderLog](T1.ProviderLog_ID, T1.ProviderLog_ProviderID, T1.ProviderLog_LogDate, T1.ProviderLog_LogNotes, T1.ProviderLog_UpdateUserID, T1.ProviderLog_UpdateDate, T1.ProviderLog_EntryUserID, T1.ProviderLog_EntryDate, T1.ProviderLog_ProviderNoteTypeID, T1.ProviderLog_Viewed)
    FROM (
        SELECT 
            T.ProviderLogID AS ProviderLog_ID, 
            T.ProviderID AS ProviderLog_ProviderID, 
            T.LogDate AS ProviderLog_LogDate, 
            T.LogNotes AS ProviderLog_LogNotes, 
            T.UpdateUserID AS ProviderLog_UpdateUserID, 
            T.UpdateDate AS ProviderLog_UpdateDate, 
            T.EntryUserID AS ProviderLog_EntryUserID, 
            T.EntryDate AS ProviderLog_EntryDate, 
            T.ProviderNoteTypeID AS ProviderLog_ProviderNoteTypeID, 
            T.Viewed AS ProviderLog_Viewed, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkProviderLog AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for ProgramGroups. Three columns are renamed on the way in:
        ''' TSEPreventPresentMonth, TSEPreventFutureMonth and TSEPreventPriorFiscalStart become
        ''' PreventPresentMonthCalculation, PreventFutureMonthCalculation and
        ''' PreventPriorFiscalYearCalculation. A search for the entity property name will therefore
        ''' not find the store column.
        ''' </summary>
        Private Shared Function GetView408() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ProgramGroups
        [CAREData.ProgramGroup](T1.ProgramGroup_ID, T1.ProgramGroup_Name, T1.ProgramGroup_Code, T1.ProgramGroup_PreventPresentMonthCalculation, T1.ProgramGroup_PreventFutureMonthCalculation, T1.ProgramGroup_PreventPriorFiscalYearCalculation, T1.ProgramGroup_TimeSheetReportFormatID)
    FROM (
        SELECT 
            T.ProgramGroupID AS ProgramGroup_ID, 
            T.ProgramGroup AS ProgramGroup_Name, 
            T.ProgramGroupCode AS ProgramGroup_Code, 
            T.TSEPreventPresentMonth AS ProgramGroup_PreventPresentMonthCalculation, 
            T.TSEPreventFutureMonth AS ProgramGroup_PreventFutureMonthCalculation, 
            T.TSEPreventPriorFiscalStart AS ProgramGroup_PreventPriorFiscalYearCalculation, 
            T.TimeSheetReportFormatID AS ProgramGroup_TimeSheetReportFormatID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpProgramGroup AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for ProgramGroupPrograms from tlnkProgramGroupProgram. Each row supplies
        ''' three arguments: its own ID, a ProgramGroupID and a ProgramID.
        ''' </summary>
        Private Shared Function GetView409() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ProgramGroupPrograms
        [CAREData.ProgramGroupProgram](T1.ProgramGroupProgram_ID, T1.ProgramGroupProgram_ProgramGroupID, T1.ProgramGroupProgram_ProgramID)
    FROM (
        SELECT 
            T.ProgramGroupProgramID AS ProgramGroupProgram_ID, 
            T.ProgramGroupID AS ProgramGroupProgram_ProgramGroupID, 
            T.ProgramID AS ProgramGroupProgram_ProgramID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkProgramGroupProgram AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for AttendanceSheets, which are stored in tblTimeSheet. TimeSheetID
        ''' becomes the AttendanceSheet ID, while the other eleven columns, TimeSheetPPR among them,
        ''' keep their names behind the prefix, for twelve arguments.
        ''' </summary>
        Private Shared Function GetView410() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing AttendanceSheets
        [CAREData.AttendanceSheet](T1.AttendanceSheet_ID, T1.AttendanceSheet_ScheduleID, T1.AttendanceSheet_ChildID, T1.AttendanceSheet_ProviderID, T1.AttendanceSheet_ProgramID, T1.AttendanceSheet_StartDate, T1.AttendanceSheet_StopDate, T1.AttendanceSheet_DateCreated, T1.AttendanceSheet_UserID, T1.AttendanceSheet_TimeSheetPPR, T1.AttendanceSheet_ControlNumber, T1.AttendanceSheet_ProgramGroupID)
    FROM (
        SELECT 
            T.TimeSheetID AS AttendanceSheet_ID, 
            T.ScheduleID AS AttendanceSheet_ScheduleID, 
            T.ChildID AS AttendanceSheet_ChildID, 
            T.ProviderID AS AttendanceSheet_ProviderID, 
            T.ProgramID AS AttendanceSheet_ProgramID, 
            T.StartDate AS AttendanceSheet_StartDate, 
            T.StopDate AS AttendanceSheet_StopDate, 
            T.DateCreated AS AttendanceSheet_DateCreated, 
            T.UserID AS AttendanceSheet_UserID, 
            T.TimeSheetPPR AS AttendanceSheet_TimeSheetPPR, 
            T.ControlNumber AS AttendanceSheet_ControlNumber, 
            T.ProgramGroupID AS AttendanceSheet_ProgramGroupID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblTimeSheet AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for AttendanceSheetStatuses from tlkpTimeSheetStatus. TimeSheetStatus
        ''' becomes Name, TimeSheetStatusCode becomes Code and TimeSheetStatusInactive becomes
        ''' Inactive, while PortalDescription is copied as is.
        ''' </summary>
        Private Shared Function GetView411() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing AttendanceSheetStatuses
        [CAREData.AttendanceSheetStatus](T1.AttendanceSheetStatus_ID, T1.AttendanceSheetStatus_Name, T1.AttendanceSheetStatus_Code, T1.AttendanceSheetStatus_Inactive, T1.AttendanceSheetStatus_PortalDescription)
    FROM (
        SELECT 
            T.TimeSheetStatusID AS AttendanceSheetStatus_ID, 
            T.TimeSheetStatus AS AttendanceSheetStatus_Name, 
            T.TimeSheetStatusCode AS AttendanceSheetStatus_Code, 
            T.TimeSheetStatusInactive AS AttendanceSheetStatus_Inactive, 
            T.PortalDescription AS AttendanceSheetStatus_PortalDescription, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpTimeSheetStatus AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for AttendanceSheetStatusGroups from tlkpTimeSheetStatusGroup. It
        ''' follows the same TimeSheet-to-AttendanceSheet renaming, with ID, name and code as its
        ''' three arguments.
        ''' </summary>
        Private Shared Function GetView412() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing AttendanceSheetStatusGroups
        [CAREData.AttendanceSheetStatusGroup](T1.AttendanceSheetStatusGroup_ID, T1.AttendanceSheetStatusGroup_Name, T1.AttendanceSheetStatusGroup_Code)
    FROM (
        SELECT 
            T.TimeSheetStatusGroupID AS AttendanceSheetStatusGroup_ID, 
            T.TimeSheetStatusGroup AS AttendanceSheetStatusGroup_Name, 
            T.TimeSheetStatusGroupCode AS AttendanceSheetStatusGroup_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpTimeSheetStatusGroup AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for AttendanceSheetStatusGroupPrograms from
        ''' tlnkTimeSheetStatusGroupProgram. TimeSheetStatusGroupID surfaces as
        ''' AttendanceSheetStatusGroupID, so the entity's property name differs from the column it
        ''' reads.
        ''' </summary>
        Private Shared Function GetView413() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing AttendanceSheetStatusGroupPrograms
        [CAREData.AttendanceSheetStatusGroupProgram](T1.AttendanceSheetStatusGroupProgram_ID, T1.AttendanceSheetStatusGroupProgram_AttendanceSheetStatusGroupID, T1.AttendanceSheetStatusGroupProgram_ProgramID)
    FROM (
        SELECT 
            T.TimeSheetStatusGroupProgramID AS AttendanceSheetStatusGroupProgram_ID, 
            T.TimeSheetStatusGroupID AS AttendanceSheetStatusGroupProgram_AttendanceSheetStatusGroupID, 
            T.ProgramID AS AttendanceSheetStatusGroupProgram_ProgramID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkTimeSheetStatusGroupProgram AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for AttendanceSheetStatusEntries from tlnkTimeSheetTimeSheetStatus. Its
        ''' key comes from TimeSheetTimeSheetStatusID, and TimeSheetID and TimeSheetStatusID surface
        ''' as AttendanceSheetID and AttendanceSheetStatusID. With the status date, the entry and
        ''' update users and dates, and a control number, that makes nine arguments.
        ''' </summary>
        Private Shared Function GetView414() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing AttendanceSheetStatusEntries
        [CAREData.AttendanceSheetStatusEntry](T1.AttendanceSheetStatusEntry_ID, T1.AttendanceSheetStatusEntry_AttendanceSheetID, T1.AttendanceSheetStatusEntry_AttendanceSheetStatusID, T1.AttendanceSheetStatusEntry_StatusDate, T1.AttendanceSheetStatusEntry_EntryUserID, T1.AttendanceSheetStatusEntry_EntryDate, T1.AttendanceSheetStatusEntry_UpdateUserID, T1.AttendanceSheetStatusEntry_UpdateDate, T1.AttendanceSheetStatusEntry_ControlNumber)
    FROM (
        SELECT 
            T.TimeSheetTimeSheetStatusID AS AttendanceSheetStatusEntry_ID, 
            T.TimeSheetID AS AttendanceSheetStatusEntry_AttendanceSheetID, 
            T.TimeSheetStatusID AS AttendanceSheetStatusEntry_AttendanceSheetStatusID, 
            T.StatusDate AS AttendanceSheetStatusEntry_StatusDate, 
            T.EntryUserID AS AttendanceSheetStatusEntry_EntryUserID, 
            T.EntryDate AS AttendanceSheetStatusEntry_EntryDate, 
            T.UpdateUserID AS AttendanceSheetStatusEntry_UpdateUserID, 
            T.UpdateDate AS AttendanceSheetStatusEntry_UpdateDate, 
            T.ControlNumber AS AttendanceSheetStatusEntry_ControlNumber, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkTimeSheetTimeSheetStatus AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for AccountCodes from tlkpAccountCode. The AccountCode text column
        ''' becomes Name, while ProviderID and ProgramID pass through, four arguments in all.
        ''' </summary>
        Private Shared Function GetView415() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing AccountCodes
        [CAREData.AccountCode](T1.AccountCode_ID, T1.AccountCode_ProviderID, T1.AccountCode_ProgramID, T1.AccountCode_Name)
    FROM (
        SELECT 
            T.AccountCodeID AS AccountCode_ID, 
            T.ProviderID AS AccountCode_ProviderID, 
            T.ProgramID AS AccountCode_ProgramID, 
            T.AccountCode AS AccountCode_Name, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpAccountCode AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for AgeBrackets. The store key column is spelled AgeBracketId, and the
        ''' view maps it to AgeBracket_ID. MinAge and MaxAge are copied unchanged, and this query
        ''' applies no check on how the two relate.
        ''' </summary>
        Private Shared Function GetView416() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing AgeBrackets
        [CAREData.AgeBracket](T1.AgeBracket_ID, T1.AgeBracket_Name, T1.AgeBracket_MinAge, T1.AgeBracket_MaxAge)
    FROM (
        SELECT 
            T.AgeBracketId AS AgeBracket_ID, 
            T.AgeBracket AS AgeBracket_Name, 
            T.MinAge AS AgeBracket_MinAge, 
            T.MaxAge AS AgeBracket_MaxAge, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpAgeBracket AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for CD9608Reasons from tlkpCD9608Reason, copying ID, name and code in
        ''' the same three-argument shape as the other lookup tables.
        ''' </summary>
        Private Shared Function GetView417() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing CD9608Reasons
        [CAREData.CD9608Reason](T1.CD9608Reason_ID, T1.CD9608Reason_Name, T1.CD9608Reason_Code)
    FROM (
        SELECT 
            T.CD9608ReasonID AS CD9608Reason_ID, 
            T.CD9608Reason AS CD9608Reason_Name, 
            T.CD9608ReasonCode AS CD9608Reason_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpCD9608Reason AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for CertificateReportTypes, read from a table named tlkpCertificateType
        ''' whose generic columns TypeID, Type and Show become ID, Name and Show. Because the table
        ''' and entity names differ, the store side must be looked up under the table name.
        ''' </summary>
        Private Shared Function GetView418() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing CertificateReportTypes
        [CAREData.CertificateReportType](T1.CertificateReportType_ID, T1.CertificateReportType_Name, T1.CertificateReportType_Show)
    FROM (
        SELECT 
            T.TypeID AS CertificateReportType_ID, 
            T.Type AS CertificateReportType_Name, 
            T.Show AS CertificateReportType_Show, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpCertificateType AS T
    ) AS T1")
        End Function

    End Class

End Namespace
