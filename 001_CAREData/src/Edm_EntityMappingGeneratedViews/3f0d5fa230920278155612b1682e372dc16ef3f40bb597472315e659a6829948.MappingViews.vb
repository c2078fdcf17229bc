' Gives Entity Framework ready-made Entity SQL views for store entity sets, so it does not have to
' work out how the CAREEntities conceptual sets map onto the CAREData.Store tables at run time.
' Each GetViewN function wraps one query in a DbMappingView. Every query reads a single conceptual
' entity set, renames its properties to the store column names, and builds a store row type from
' them. The functions share no state and may run in any order. The query text must stay in step
' with the model's mapping, because Entity Framework checks the cache against that mapping before
' it uses the views.
Option Strict Off
Option Explicit On
Option Infer Off

Imports System.Data.Entity
Imports System.Data.Entity.Core
Imports System.Data.Entity.Core.Metadata.Edm
Imports System.Data.Entity.Infrastructure.MappingViews
Imports System.Data.Entity.Infrastructure

Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache
        
        ''' <summary>
        ''' Builds the view that fills tlkpNOATemplate rows from the FamilyNOATemplates set. The
        ''' function is Private Shared, so it holds no instance state. It returns a new
        ''' DbMappingView on every call, and two calls give two separate objects with equal query
        ''' text.
        ''' </summary>
        Private Shared Function GetView127() As DbMappingView
            ' The arguments of the outer constructor are positional: the first feeds the first
            ' member of the store type, the second the second, and so on. Here T.ID becomes
            ' NOATemplateID and T.FamilyNOATypeID becomes NOATypeID. If two arguments are swapped,
            ' values of the same type land in each other's columns, and values of different types
            ' make the view fail validation.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpNOATemplate
        [CAREData.Store.tlkpNOATemplate](T1.tlkpNOATemplate_NOATemplateID, T1.tlkpNOATemplate_NOATypeID, T1.tlkpNOATemplate_NOACategoryID, T1.tlkpNOATemplate_TemplateType, T1.tlkpNOATemplate_NOAText, T1.tlkpNOATemplate_ActionJustification, T1.tlkpNOATemplate_Spanish, T1.tlkpNOATemplate_Determination, T1.tlkpNOATemplate_InitialApproval, T1.tlkpNOATemplate_Change, T1.tlkpNOATemplate_Recertification, T1.tlkpNOATemplate_Denied, T1.tlkpNOATemplate_Terminated, T1.tlkpNOATemplate_ProgramID, T1.tlkpNOATemplate_PaymentChange, T1.tlkpNOATemplate_DelinquentFee, T1.tlkpNOATemplate_Referral, T1.tlkpNOATemplate_Ineligibility, T1.tlkpNOATemplate_ReqRcpt, T1.tlkpNOATemplate_ReqChange, T1.tlkpNOATemplate_Checklist)
    FROM (
        SELECT 
            T.ID AS tlkpNOATemplate_NOATemplateID, 
            T.FamilyNOATypeID AS tlkpNOATemplate_NOATypeID, 
            T.FamilyNOACategoryID AS tlkpNOATemplate_NOACategoryID, 
            T.TemplateType AS tlkpNOATemplate_TemplateType, 
            T.NOAText AS tlkpNOATemplate_NOAText, 
            T.ActionJustification AS tlkpNOATemplate_ActionJustification, 
            T.Spanish AS tlkpNOATemplate_Spanish, 
            T.Determination AS tlkpNOATemplate_Determination, 
            T.InitialApproval AS tlkpNOATemplate_InitialApproval, 
            T.Change AS tlkpNOATemplate_Change, 
            T.Recertification AS tlkpNOATemplate_Recertification, 
            T.Denied AS tlkpNOATemplate_Denied, 
            T.Terminated AS tlkpNOATemplate_Terminated, 
            T.ProgramID AS tlkpNOATemplate_ProgramID, 
            T.PaymentChange AS tlkpNOATemplate_PaymentChange, 
            T.DelinquentFee AS tlkpNOATemplate_DelinquentFee, 
            T.Referral AS tlkpNOATemplate_Referral, 
            T.Ineligibility AS tlkpNOATemplate_Ineligibility, 
            T.ReqRcpt AS tlkpNOATemplate_ReqRcpt, 
            T.ReqChange AS tlkpNOATemplate_ReqChange, 
            T.Checklist AS tlkpNOATemplate_Checklist, 
            True AS _from0
        FROM CAREEntities.FamilyNOATemplates AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the tblARLedger view from FamilyFeeHistoryItems. It maps 28 columns one to one
        ''' and has no WHERE clause, so each entity in the set matches exactly one store row.
        ''' </summary>
        Private Shared Function GetView128() As DbMappingView
            ' Most properties keep their names, but two are renamed: T.ID becomes LedgerID and
            ' T.ReferenceNumber becomes ReferenceNo. If a property is renamed on the entity, the
            ' matching T.name reference here must change too, or the query will not resolve.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblARLedger
        [CAREData.Store.tblARLedger](T1.tblARLedger_LedgerID, T1.tblARLedger_LedgerDate, T1.tblARLedger_BatchID, T1.tblARLedger_InvoiceID, T1.tblARLedger_InvoiceDate, T1.tblARLedger_FamilyID, T1.tblARLedger_ChildID, T1.tblARLedger_ProgramID, T1.tblARLedger_ScheduleID, T1.tblARLedger_ProviderID, T1.tblARLedger_StartDate, T1.tblARLedger_StopDate, T1.tblARLedger_PaymentTypeID, T1.tblARLedger_RateTypeID, T1.tblARLedger_CareTimeID, T1.tblARLedger_Rate, T1.tblARLedger_Units, T1.tblARLedger_Total, T1.tblARLedger_PostingTotal, T1.tblARLedger_TransactionTypeID, T1.tblARLedger_PaymentMethodID, T1.tblARLedger_ReferenceNo, T1.tblARLedger_Description, T1.tblARLedger_Amount, T1.tblARLedger_UserID, T1.tblARLedger_Void, T1.tblARLedger_QueueSubmissionDate, T1.tblARLedger_PortalPayment)
    FROM (
        SELECT 
            T.ID AS tblARLedger_LedgerID, 
            T.LedgerDate AS tblARLedger_LedgerDate, 
            T.BatchID AS tblARLedger_BatchID, 
            T.InvoiceID AS tblARLedger_InvoiceID, 
            T.InvoiceDate AS tblARLedger_InvoiceDate, 
            T.FamilyID AS tblARLedger_FamilyID, 
            T.ChildID AS tblARLedger_ChildID, 
            T.ProgramID AS tblARLedger_ProgramID, 
            T.ScheduleID AS tblARLedger_ScheduleID, 
            T.ProviderID AS tblARLedger_ProviderID, 
            T.StartDate AS tblARLedger_StartDate, 
            T.StopDate AS tblARLedger_StopDate, 
            T.PaymentTypeID AS tblARLedger_PaymentTypeID, 
            T.RateTypeID AS tblARLedger_RateTypeID, 
            T.CareTimeID AS tblARLedger_CareTimeID, 
            T.Rate AS tblARLedger_Rate, 
            T.Units AS tblARLedger_Units, 
            T.Total AS tblARLedger_Total, 
            T.PostingTotal AS tblARLedger_PostingTotal, 
            T.TransactionTypeID AS tblARLedger_TransactionTypeID, 
            T.PaymentMethodID AS tblARLedger_PaymentMethodID, 
            T.ReferenceNumber AS tblARLedger_ReferenceNo, 
            T.Description AS tblARLedger_Description, 
            T.Amount AS tblARLedger_Amount, 
            T.UserID AS tblARLedger_UserID, 
            T.Void AS tblARLedger_Void, 
            T.QueueSubmissionDate AS tblARLedger_QueueSubmissionDate, 
            T.PortalPayment AS tblARLedger_PortalPayment, 
            True AS _from0
        FROM CAREEntities.FamilyFeeHistoryItems AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the tblCashReceiptResult view from CashReceiptEntries. It has 16 columns, and
        ''' PaymentAmount and AppliedAmount are carried as two separate values with no arithmetic
        ''' between them.
        ''' </summary>
        Private Shared Function GetView129() As DbMappingView
            ' The inner query adds a constant True column, _from0, to every row. With one source
            ' set and no filter it is True for each row. The outer constructor reads only the
            ' renamed property columns, so it does not depend on _from0.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblCashReceiptResult
        [CAREData.Store.tblCashReceiptResult](T1.tblCashReceiptResult_CashReceiptID, T1.tblCashReceiptResult_InvoiceID, T1.tblCashReceiptResult_FamilyID, T1.tblCashReceiptResult_ProgramID, T1.tblCashReceiptResult_ProviderID, T1.tblCashReceiptResult_TransactionDate, T1.tblCashReceiptResult_TransactionTypeID, T1.tblCashReceiptResult_PaymentMethodID, T1.tblCashReceiptResult_ReferenceNo, T1.tblCashReceiptResult_Description, T1.tblCashReceiptResult_PaymentAmount, T1.tblCashReceiptResult_AppliedAmount, T1.tblCashReceiptResult_UserID, T1.tblCashReceiptResult_QueueSubmissionDate, T1.tblCashReceiptResult_PortalPayment, T1.tblCashReceiptResult_EntryDate)
    FROM (
        SELECT 
            T.ID AS tblCashReceiptResult_CashReceiptID, 
            T.InvoiceID AS tblCashReceiptResult_InvoiceID, 
            T.FamilyID AS tblCashReceiptResult_FamilyID, 
            T.ProgramID AS tblCashReceiptResult_ProgramID, 
            T.ProviderID AS tblCashReceiptResult_ProviderID, 
            T.TransactionDate AS tblCashReceiptResult_TransactionDate, 
            T.TransactionTypeID AS tblCashReceiptResult_TransactionTypeID, 
            T.PaymentMethodID AS tblCashReceiptResult_PaymentMethodID, 
            T.ReferenceNumber AS tblCashReceiptResult_ReferenceNo, 
            T.Description AS tblCashReceiptResult_Description, 
            T.PaymentAmount AS tblCashReceiptResult_PaymentAmount, 
            T.AppliedAmount AS tblCashReceiptResult_AppliedAmount, 
            T.UserID AS tblCashReceiptResult_UserID, 
            T.QueueSubmissionDate AS tblCashReceiptResult_QueueSubmissionDate, 
            T.PortalPayment AS tblCashReceiptResult_PortalPayment, 
            T.EntryDate AS tblCashReceiptResult_EntryDate, 
            True AS _from0
        FROM CAREEntities.CashReceiptEntries AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the three-column tlkpPaymentMethod view from PaymentMethods. Name becomes the
        ''' PaymentMethod column and Code becomes PaymentMethodCode.
        ''' </summary>
        Private Shared Function GetView130() As DbMappingView
            ' Only the order of the outer argument list matters, because it refers to the inner
            ' aliases by name. For example, an entity (ID, Name, Code) becomes the row
            ' (PaymentMethodID, PaymentMethod, PaymentMethodCode) even if the inner SELECT lists
            ' its aliases in another order.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpPaymentMethod
        [CAREData.Store.tlkpPaymentMethod](T1.tlkpPaymentMethod_PaymentMethodID, T1.tlkpPaymentMethod_PaymentMethod, T1.tlkpPaymentMethod_PaymentMethodCode)
    FROM (
        SELECT 
            T.ID AS tlkpPaymentMethod_PaymentMethodID, 
            T.Name AS tlkpPaymentMethod_PaymentMethod, 
            T.Code AS tlkpPaymentMethod_PaymentMethodCode, 
            True AS _from0
        FROM CAREEntities.PaymentMethods AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the tlkpTransactionType view from TransactionTypes. ID, Name and Code are
        ''' renamed, and the ShowInCashReceiptEntry flag passes through unchanged.
        ''' </summary>
        Private Shared Function GetView131() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpTransactionType
        [CAREData.Store.tlkpTransactionType](T1.tlkpTransactionType_TransactionTypeID, T1.tlkpTransactionType_TransactionType, T1.tlkpTransactionType_TransactionTypeCode, T1.tlkpTransactionType_ShowInCashReceiptEntry)
    FROM (
        SELECT 
            T.ID AS tlkpTransactionType_TransactionTypeID, 
            T.Name AS tlkpTransactionType_TransactionType, 
            T.Code AS tlkpTransactionType_TransactionTypeCode, 
            T.ShowInCashReceiptEntry AS tlkpTransactionType_ShowInCashReceiptEntry, 
            True AS _from0
        FROM CAREEntities.TransactionTypes AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the tlkpUserPreference view from UserPreferences. CategoryID becomes
        ''' UserPreferenceCategoryID, and Name and Value gain the UserPreference prefix.
        ''' </summary>
        Private Shared Function GetView132() As DbMappingView
            ' The property Value is written as T.[Value] because VALUE is a reserved word in
            ' Entity SQL, the same word used in SELECT VALUE. Without the brackets the query would
            ' not parse.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpUserPreference
        [CAREData.Store.tlkpUserPreference](T1.tlkpUserPreference_UserPreferenceID, T1.tlkpUserPreference_UserID, T1.tlkpUserPreference_UserPreferenceCategoryID, T1.tlkpUserPreference_UserPreferenceName, T1.tlkpUserPreference_UserPreferenceValue)
    FROM (
        SELECT 
            T.ID AS tlkpUserPreference_UserPreferenceID, 
            T.UserID AS tlkpUserPreference_UserID, 
            T.CategoryID AS tlkpUserPreference_UserPreferenceCategoryID, 
            T.Name AS tlkpUserPreference_UserPreferenceName, 
            T.[Value] AS tlkpUserPreference_UserPreferenceValue, 
            True AS _from0
        FROM CAREEntities.UserPreferences AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the two-column tlkpUserPreferenceCategory view from UserPreferenceCategories,
        ''' renaming ID and Name.
        ''' </summary>
        Private Shared Function GetView133() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpUserPreferenceCategory
        [CAREData.Store.tlkpUserPreferenceCategory](T1.tlkpUserPreferenceCategory_UserPreferenceCategoryID, T1.tlkpUserPreferenceCategory_UserPreferenceCategoryName)
    FROM (
        SELECT 
            T.ID AS tlkpUserPreferenceCategory_UserPreferenceCategoryID, 
            T.Name AS tlkpUserPreferenceCategory_UserPreferenceCategoryName, 
            True AS _from0
        FROM CAREEntities.UserPreferenceCategories AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the tblAuditLog view from AuditLogEntries. The query has no joins, so the family,
        ''' child and provider names in each row come straight from properties stored on the entity
        ''' and are not looked up from other sets.
        ''' </summary>
        Private Shared Function GetView134() As DbMappingView
            ' Date, ItemID, ActionID and Detail get the AuditLog prefix, so T.Date becomes
            ' AuditLogDate and T.Detail becomes AuditLogDetail. The other properties keep their
            ' names.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblAuditLog
        [CAREData.Store.tblAuditLog](T1.tblAuditLog_AuditLogID, T1.tblAuditLog_UserID, T1.tblAuditLog_AuditLogDate, T1.tblAuditLog_AuditLogItemID, T1.tblAuditLog_AuditLogActionID, T1.tblAuditLog_FamilyID, T1.tblAuditLog_FamilyFirstName, T1.tblAuditLog_FamilyLastName, T1.tblAuditLog_ChildID, T1.tblAuditLog_ChildFirstName, T1.tblAuditLog_ChildLastName, T1.tblAuditLog_ScheduleID, T1.tblAuditLog_ProviderID, T1.tblAuditLog_ProviderName, T1.tblAuditLog_AuditLogDetail)
    FROM (
        SELECT 
            T.ID AS tblAuditLog_AuditLogID, 
            T.UserID AS tblAuditLog_UserID, 
            T.Date AS tblAuditLog_AuditLogDate, 
            T.ItemID AS tblAuditLog_AuditLogItemID, 
            T.ActionID AS tblAuditLog_AuditLogActionID, 
            T.FamilyID AS tblAuditLog_FamilyID, 
            T.FamilyFirstName AS tblAuditLog_FamilyFirstName, 
            T.FamilyLastName AS tblAuditLog_FamilyLastName, 
            T.ChildID AS tblAuditLog_ChildID, 
            T.ChildFirstName AS tblAuditLog_ChildFirstName, 
            T.ChildLastName AS tblAuditLog_ChildLastName, 
            T.ScheduleID AS tblAuditLog_ScheduleID, 
            T.ProviderID AS tblAuditLog_ProviderID, 
            T.ProviderName AS tblAuditLog_ProviderName, 
            T.Detail AS tblAuditLog_AuditLogDetail, 
            True AS _from0
        FROM CAREEntities.AuditLogEntries AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the two-column tlkpAuditLogAction view from AuditLogActions. ID becomes
        ''' AuditLogActionID and Name becomes AuditLogAction.
        ''' </summary>
        Private Shared Function GetView135() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpAuditLogAction
        [CAREData.Store.tlkpAuditLogAction](T1.tlkpAuditLogAction_AuditLogActionID, T1.tlkpAuditLogAction_AuditLogAction)
    FROM (
        SELECT 
            T.ID AS tlkpAuditLogAction_AuditLogActionID, 
            T.Name AS tlkpAuditLogAction_AuditLogAction, 
            True AS _from0
        FROM CAREEntities.AuditLogActions AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the two-column tlkpAuditLogCategory view from AuditLogCategories. It has the same
        ''' shape as the action lookup above.
        ''' </summary>
        Private Shared Function GetView136() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpAuditLogCategory
        [CAREData.Store.tlkpAuditLogCategory](T1.tlkpAuditLogCategory_AuditLogCategoryID, T1.tlkpAuditLogCategory_AuditLogCategory)
    FROM (
        SELECT 
            T.ID AS tlkpAuditLogCategory_AuditLogCategoryID, 
            T.Name AS tlkpAuditLogCategory_AuditLogCategory, 
            True AS _from0
        FROM CAREEntities.AuditLogCategories AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the tlkpAuditLogItem view from AuditLogItems. CategoryID becomes
        ''' AuditLogCategoryID, and CARENETEntityName passes through unchanged.
        ''' </summary>
        Private Shared Function GetView137() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpAuditLogItem
        [CAREData.Store.tlkpAuditLogItem](T1.tlkpAuditLogItem_AuditLogItemID, T1.tlkpAuditLogItem_AuditLogCategoryID, T1.tlkpAuditLogItem_AuditLogItem, T1.tlkpAuditLogItem_CARENETEntityName)
    FROM (
        SELECT 
            T.ID AS tlkpAuditLogItem_AuditLogItemID, 
            T.CategoryID AS tlkpAuditLogItem_AuditLogCategoryID, 
            T.Name AS tlkpAuditLogItem_AuditLogItem, 
            T.CARENETEntityName AS tlkpAuditLogItem_CARENETEntityName, 
            True AS _from0
        FROM CAREEntities.AuditLogItems AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the tblAPLedger view from ProviderPaymentHistoryItems. At 38 positional columns
        ''' it is the widest view here, so argument order is easiest to get wrong when a column is
        ''' added.
        ''' </summary>
        Private Shared Function GetView138() As DbMappingView
            ' The date property is renamed: T.VoucherDate fills LedgerDate, and T.ID fills
            ' LedgerID. Export, direct deposit, warrant and meal columns keep their entity names.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblAPLedger
        [CAREData.Store.tblAPLedger](T1.tblAPLedger_LedgerID, T1.tblAPLedger_LedgerDate, T1.tblAPLedger_QueueSubmissionDate, T1.tblAPLedger_ControlNumber, T1.tblAPLedger_BatchID, T1.tblAPLedger_VoucherID, T1.tblAPLedger_FamilyID, T1.tblAPLedger_ChildID, T1.tblAPLedger_ProgramID, T1.tblAPLedger_ScheduleID, T1.tblAPLedger_ScheduleDetailID, T1.tblAPLedger_ProviderID, T1.tblAPLedger_ProviderGarnishmentID, T1.tblAPLedger_StartDate, T1.tblAPLedger_StopDate, T1.tblAPLedger_PaymentTypeID, T1.tblAPLedger_RateTypeID, T1.tblAPLedger_CareTimeID, T1.tblAPLedger_Rate, T1.tblAPLedger_Units, T1.tblAPLedger_Total, T1.tblAPLedger_InExcessOfMonthlyRMR, T1.tblAPLedger_UserID, T1.tblAPLedger_WorkerNumber, T1.tblAPLedger_Void, T1.tblAPLedger_Exported, T1.tblAPLedger_ExportDate, T1.tblAPLedger_DirectDepositExport, T1.tblAPLedger_DirectDepositExportDate, T1.tblAPLedger_IssueDate, T1.tblAPLedger_WarrantNumber, T1.tblAPLedger_PayFamily, T1.tblAPLedger_Breakfast, T1.tblAPLedger_Lunch, T1.tblAPLedger_Snack, T1.tblAPLedger_Dinner, T1.tblAPLedger_TransferDate, T1.tblAPLedger_Notes)
    FROM (
        SELECT 
            T.ID AS tblAPLedger_LedgerID, 
            T.VoucherDate AS tblAPLedger_LedgerDate, 
            T.QueueSubmissionDate AS tblAPLedger_QueueSubmissionDate, 
            T.ControlNumber AS tblAPLedger_ControlNumber, 
            T.BatchID AS tblAPLedger_BatchID, 
            T.VoucherID AS tblAPLedger_VoucherID, 
            T.FamilyID AS tblAPLedger_FamilyID, 
            T.ChildID AS tblAPLedger_ChildID, 
            T.ProgramID AS tblAPLedger_ProgramID, 
            T.ScheduleID AS tblAPLedger_ScheduleID, 
            T.ScheduleDetailID AS tblAPLedger_ScheduleDetailID, 
            T.ProviderID AS tblAPLedger_ProviderID, 
            T.ProviderGarnishmentID AS tblAPLedger_ProviderGarnishmentID, 
            T.StartDate AS tblAPLedger_StartDate, 
            T.StopDate AS tblAPLedger_StopDate, 
            T.PaymentTypeID AS tblAPLedger_PaymentTypeID, 
            T.RateTypeID AS tblAPLedger_RateTypeID, 
            T.CareTimeID AS tblAPLedger_CareTimeID, 
            T.Rate AS tblAPLedger_Rate, 
            T.Units AS tblAPLedger_Units, 
            T.Total AS tblAPLedger_Total, 
            T.InExcessOfMonthlyRMR AS tblAPLedger_InExcessOfMonthlyRMR, 
            T.UserID AS tblAPLedger_UserID, 
            T.WorkerNumber AS tblAPLedger_WorkerNumber, 
            T.Void AS tblAPLedger_Void, 
            T.Exported AS tblAPLedger_Exported, 
            T.ExportDate AS tblAPLedger_ExportDate, 
            T.DirectDepositExport AS tblAPLedger_DirectDepositExport, 
            T.DirectDepositExportDate AS tblAPLedger_DirectDepositExportDate, 
            T.IssueDate AS tblAPLedger_IssueDate, 
            T.WarrantNumber AS tblAPLedger_WarrantNumber, 
            T.PayFamily AS tblAPLedger_PayFamily, 
            T.Breakfast AS tblAPLedger_Breakfast, 
            T.Lunch AS tblAPLedger_Lunch, 
            T.Snack AS tblAPLedger_Snack, 
            T.Dinner AS tblAPLedger_Dinner, 
            T.TransferDate AS tblAPLedger_TransferDate, 
            T.Notes AS tblAPLedger_Notes, 
            True AS _from0
        FROM CAREEntities.ProviderPaymentHistoryItems AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the 15-column tblFamilyFeeQueue view from FamilyFeeQueueItems. T.ID becomes
        ''' QueueID. It carries Rate, Units and Total like the receivable ledger view, but has no
        ''' PostingTotal, payment method or reference columns.
        ''' </summary>
        Private Shared Function GetView139() As DbMappingView
            ' There is no filter, so every queued item in the set maps to a row, including its
            ' QueueSubmissionDate.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblFamilyFeeQueue
        [CAREData.Store.tblFamilyFeeQueue](T1.tblFamilyFeeQueue_QueueID, T1.tblFamilyFeeQueue_UserID, T1.tblFamilyFeeQueue_FamilyID, T1.tblFamilyFeeQueue_ChildID, T1.tblFamilyFeeQueue_ProgramID, T1.tblFamilyFeeQueue_ProviderID, T1.tblFamilyFeeQueue_StartDate, T1.tblFamilyFeeQueue_StopDate, T1.tblFamilyFeeQueue_PaymentTypeID, T1.tblFamilyFeeQueue_RateTypeID, T1.tblFamilyFeeQueue_CareTimeID, T1.tblFamilyFeeQueue_Rate, T1.tblFamilyFeeQueue_Units, T1.tblFamilyFeeQueue_Total, T1.tblFamilyFeeQueue_QueueSubmissionDate)
    FROM (
        SELECT 
            T.ID AS tblFamilyFeeQueue_QueueID, 
            T.UserID AS tblFamilyFeeQueue_UserID, 
            T.FamilyID AS tblFamilyFeeQueue_FamilyID, 
            T.ChildID AS tblFamilyFeeQueue_ChildID, 
            T.ProgramID AS tblFamilyFeeQueue_ProgramID, 
            T.ProviderID AS tblFamilyFeeQueue_ProviderID, 
            T.StartDate AS tblFamilyFeeQueue_StartDate, 
            T.StopDate AS tblFamilyFeeQueue_StopDate, 
            T.PaymentTypeID AS tblFamilyFeeQueue_PaymentTypeID, 
            T.RateTypeID AS tblFamilyFeeQueue_RateTypeID, 
            T.CareTimeID AS tblFamilyFeeQueue_CareTimeID, 
            T.Rate AS tblFamilyFeeQueue_Rate, 
            T.Units AS tblFamilyFeeQueue_Units, 
            T.Total AS tblFamilyFeeQueue_Total, 
            T.QueueSubmissionDate AS tblFamilyFeeQueue_QueueSubmissionDate, 
            True AS _from0
        FROM CAREEntities.FamilyFeeQueueItems AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the tlnkProviderLog view from ProviderLogs. T.ID becomes ProviderLogID, and the
        ''' update and entry user and date pairs pass through unchanged.
        ''' </summary>
        Private Shared Function GetView140() As DbMappingView
            ' For example, an entity with ID 5 and ProviderID 12 becomes a row whose first two
            ' columns are ProviderLogID 5 and ProviderID 12.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkProviderLog
        [CAREData.Store.tlnkProviderLog](T1.tlnkProviderLog_ProviderLogID, T1.tlnkProviderLog_ProviderID, T1.tlnkProviderLog_LogDate, T1.tlnkProviderLog_LogNotes, T1.tlnkProviderLog_UpdateUserID, T1.tlnkProviderLog_UpdateDate, T1.tlnkProviderLog_EntryUserID, T1.tlnkProviderLog_EntryDate, T1.tlnkProviderLog_ProviderNoteTypeID, T1.tlnkProviderLog_Viewed)
    FROM (
        SELECT 
            T.ID AS tlnkProviderLog_ProviderLogID, 
            T.ProviderID AS tlnkProviderLog_ProviderID, 
            T.LogDate AS tlnkProviderLog_LogDate, 
            T.LogNotes AS tlnkProviderLog_LogNotes, 
            T.UpdateUserID AS tlnkProviderLog_UpdateUserID, 
            T.UpdateDate AS tlnkProviderLog_UpdateDate, 
            T.EntryUserID AS tlnkProviderLog_EntryUserID, 
            T.EntryDate AS tlnkProviderLog_EntryDate, 
            T.ProviderNoteTypeID AS tlnkProviderLog_ProviderNoteTypeID, 
            T.Viewed AS tlnkProviderLog_Viewed, 
            True AS _from0
        FROM CAREEntities.ProviderLogs AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the tlkpProgramGroup view from ProgramGroups. Three PreventXCalculation
        ''' properties map to columns with a TSEPrevent prefix.
        ''' </summary>
        Private Shared Function GetView141() As DbMappingView
            ' One of these does not match by suffix: PreventPriorFiscalYearCalculation fills
            ' TSEPreventPriorFiscalStart. Pair them by their position in the argument list, not by
            ' their names.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpProgramGroup
        [CAREData.Store.tlkpProgramGroup](T1.tlkpProgramGroup_ProgramGroupID, T1.tlkpProgramGroup_ProgramGroup, T1.tlkpProgramGroup_ProgramGroupCode, T1.tlkpProgramGroup_TSEPreventPresentMonth, T1.tlkpProgramGroup_TSEPreventFutureMonth, T1.tlkpProgramGroup_TSEPreventPriorFiscalStart, T1.tlkpProgramGroup_TimeSheetReportFormatID)
    FROM (
        SELECT 
            T.ID AS tlkpProgramGroup_ProgramGroupID, 
            T.Name AS tlkpProgramGroup_ProgramGroup, 
            T.Code AS tlkpProgramGroup_ProgramGroupCode, 
            T.PreventPresentMonthCalculation AS tlkpProgramGroup_TSEPreventPresentMonth, 
            T.PreventFutureMonthCalculation AS tlkpProgramGroup_TSEPreventFutureMonth, 
            T.PreventPriorFiscalYearCalculation AS tlkpProgramGroup_TSEPreventPriorFiscalStart, 
            T.TimeSheetReportFormatID AS tlkpProgramGroup_TimeSheetReportFormatID, 
            True AS _from0
        FROM CAREEntities.ProgramGroups AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the three-column tlnkProgramGroupProgram view from ProgramGroupPrograms. Each row
        ''' holds its own ID together with a ProgramGroupID and a ProgramID.
        ''' </summary>
        Private Shared Function GetView142() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkProgramGroupProgram
        [CAREData.Store.tlnkProgramGroupProgram](T1.tlnkProgramGroupProgram_ProgramGroupProgramID, T1.tlnkProgramGroupProgram_ProgramGroupID, T1.tlnkProgramGroupProgram_ProgramID)
    FROM (
        SELECT 
            T.ID AS tlnkProgramGroupProgram_ProgramGroupProgramID, 
            T.ProgramGroupID AS tlnkProgramGroupProgram_ProgramGroupID, 
            T.ProgramID AS tlnkProgramGroupProgram_ProgramID, 
            True AS _from0
        FROM CAREEntities.ProgramGroupPrograms AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the tblTimeSheet view from AttendanceSheets, so the entity set and the store
        ''' table have different names. The view maps 12 columns, including ProgramGroupID and
        ''' ControlNumber.
        ''' </summary>
        Private Shared Function GetView143() As DbMappingView
            ' T.ID becomes TimeSheetID, and the other eleven properties keep their names under the
            ' tblTimeSheet prefix.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblTimeSheet
        [CAREData.Store.tblTimeSheet](T1.tblTimeSheet_TimeSheetID, T1.tblTimeSheet_ScheduleID, T1.tblTimeSheet_ChildID, T1.tblTimeSheet_ProviderID, T1.tblTimeSheet_ProgramID, T1.tblTimeSheet_StartDate, T1.tblTimeSheet_StopDate, T1.tblTimeSheet_DateCreated, T1.tblTimeSheet_UserID, T1.tblTimeSheet_TimeSheetPPR, T1.tblTimeSheet_ControlNumber, T1.tblTimeSheet_ProgramGroupID)
    FROM (
        SELECT 
            T.ID AS tblTimeSheet_TimeSheetID, 
            T.ScheduleID AS tblTimeSheet_ScheduleID, 
            T.ChildID AS tblTimeSheet_ChildID, 
            T.ProviderID AS tblTimeSheet_ProviderID, 
            T.ProgramID AS tblTimeSheet_ProgramID, 
            T.StartDate AS tblTimeSheet_StartDate, 
            T.StopDate AS tblTimeSheet_StopDate, 
            T.DateCreated AS tblTimeSheet_DateCreated, 
            T.UserID AS tblTimeSheet_UserID, 
            T.TimeSheetPPR AS tblTimeSheet_TimeSheetPPR, 
            T.ControlNumber AS tblTimeSheet_ControlNumber, 
            T.ProgramGroupID AS tblTimeSheet_ProgramGroupID, 
            True AS _from0
        FROM CAREEntities.AttendanceSheets AS T
    ) AS T1")
        End Function
    End Class
End Namespace
