' Supplies Entity Framework with fixed Entity SQL mapping views, each describing how the rows of
' one store table in CAREData.Store are built from one entity set of the CAREEntities container.
' Every method returns a new DbMappingView around a string literal. In each string, an inner
' SELECT reads a single entity set and renames each property to a TableName_Column alias. An outer
' SELECT VALUE then passes those aliases to the store type's constructor. The methods share no
' state and none calls another, so they can run in any order and as often as needed.
Imports System.Data.Entity
Imports System.Data.Entity.Infrastructure
Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews

    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache

        ''' <summary>
        ''' Turns each ProviderPaymentHistoryArchiveItems entity into one tarcAPLedger row. With no
        ''' WHERE clause nothing is filtered, so the table has exactly one row per entity. All 38
        ''' properties keep their own names behind the tarcAPLedger_ prefix: an item with LedgerID 7
        ''' comes out as a row whose LedgerID is 7, and so on for every column.
        ''' </summary>
        Private Shared Function GetView184() As DbMappingView
            ' The constructor arguments are positional, and Entity SQL binds them to the store
            ' type's members in declared order. Inserting or reordering one argument without
            ' matching the store type therefore shifts every later value into the wrong member.
            ' The alias prefix only keeps names distinct inside T1; it does not become part of any
            ' column name.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tarcAPLedger
        [CAREData.Store.tarcAPLedger](T1.tarcAPLedger_LedgerID, T1.tarcAPLedger_LedgerDate, T1.tarcAPLedger_QueueSubmissionDate, T1.tarcAPLedger_ControlNumber, T1.tarcAPLedger_BatchID, T1.tarcAPLedger_VoucherID, T1.tarcAPLedger_FamilyID, T1.tarcAPLedger_ChildID, T1.tarcAPLedger_ProgramID, T1.tarcAPLedger_ScheduleID, T1.tarcAPLedger_ScheduleDetailID, T1.tarcAPLedger_ProviderID, T1.tarcAPLedger_ProviderGarnishmentID, T1.tarcAPLedger_StartDate, T1.tarcAPLedger_StopDate, T1.tarcAPLedger_PaymentTypeID, T1.tarcAPLedger_RateTypeID, T1.tarcAPLedger_CareTimeID, T1.tarcAPLedger_Rate, T1.tarcAPLedger_Units, T1.tarcAPLedger_Total, T1.tarcAPLedger_InExcessOfMonthlyRMR, T1.tarcAPLedger_UserID, T1.tarcAPLedger_WorkerNumber, T1.tarcAPLedger_Void, T1.tarcAPLedger_Exported, T1.tarcAPLedger_ExportDate, T1.tarcAPLedger_DirectDepositExport, T1.tarcAPLedger_DirectDepositExportDate, T1.tarcAPLedger_IssueDate, T1.tarcAPLedger_WarrantNumber, T1.tarcAPLedger_PayFamily, T1.tarcAPLedger_Breakfast, T1.tarcAPLedger_Lunch, T1.tarcAPLedger_Snack, T1.tarcAPLedger_Dinner, T1.tarcAPLedger_TransferDate, T1.tarcAPLedger_Notes)
    FROM (
        SELECT 
            T.LedgerID AS tarcAPLedger_LedgerID, 
            T.LedgerDate AS tarcAPLedger_LedgerDate, 
            T.QueueSubmissionDate AS tarcAPLedger_QueueSubmissionDate, 
            T.ControlNumber AS tarcAPLedger_ControlNumber, 
            T.BatchID AS tarcAPLedger_BatchID, 
            T.VoucherID AS tarcAPLedger_VoucherID, 
            T.FamilyID AS tarcAPLedger_FamilyID, 
            T.ChildID AS tarcAPLedger_ChildID, 
            T.ProgramID AS tarcAPLedger_ProgramID, 
            T.ScheduleID AS tarcAPLedger_ScheduleID, 
            T.ScheduleDetailID AS tarcAPLedger_ScheduleDetailID, 
            T.ProviderID AS tarcAPLedger_ProviderID, 
            T.ProviderGarnishmentID AS tarcAPLedger_ProviderGarnishmentID, 
            T.StartDate AS tarcAPLedger_StartDate, 
            T.StopDate AS tarcAPLedger_StopDate, 
            T.PaymentTypeID AS tarcAPLedger_PaymentTypeID, 
            T.RateTypeID AS tarcAPLedger_RateTypeID, 
            T.CareTimeID AS tarcAPLedger_CareTimeID, 
            T.Rate AS tarcAPLedger_Rate, 
            T.Units AS tarcAPLedger_Units, 
            T.Total AS tarcAPLedger_Total, 
            T.InExcessOfMonthlyRMR AS tarcAPLedger_InExcessOfMonthlyRMR, 
            T.UserID AS tarcAPLedger_UserID, 
            T.WorkerNumber AS tarcAPLedger_WorkerNumber, 
            T.Void AS tarcAPLedger_Void, 
            T.Exported AS tarcAPLedger_Exported, 
            T.ExportDate AS tarcAPLedger_ExportDate, 
            T.DirectDepositExport AS tarcAPLedger_DirectDepositExport, 
            T.DirectDepositExportDate AS tarcAPLedger_DirectDepositExportDate, 
            T.IssueDate AS tarcAPLedger_IssueDate, 
            T.WarrantNumber AS tarcAPLedger_WarrantNumber, 
            T.PayFamily AS tarcAPLedger_PayFamily, 
            T.Breakfast AS tarcAPLedger_Breakfast, 
            T.Lunch AS tarcAPLedger_Lunch, 
            T.Snack AS tarcAPLedger_Snack, 
            T.Dinner AS tarcAPLedger_Dinner, 
            T.TransferDate AS tarcAPLedger_TransferDate, 
            T.Notes AS tarcAPLedger_Notes, 
            True AS _from0
        FROM CAREEntities.ProviderPaymentHistoryArchiveItems AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Has the same shape as the payables view, but fills the 26-column tarcARLedger from
        ''' FamilyFeeHistoryArchiveItems. It carries invoice, posting, transaction-type,
        ''' payment-method and amount fields in place of the voucher, warrant, export and meal
        ''' fields, so the two ledger views cannot share one column list.
        ''' </summary>
        Private Shared Function GetView185() As DbMappingView
            ' Every property again lands in a member of the same name. A column added to both the
            ' entity and the table needs two edits: an alias in the inner list, and a constructor
            ' argument at the position the store type declares.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tarcARLedger
        [CAREData.Store.tarcARLedger](T1.tarcARLedger_LedgerID, T1.tarcARLedger_LedgerDate, T1.tarcARLedger_BatchID, T1.tarcARLedger_InvoiceID, T1.tarcARLedger_InvoiceDate, T1.tarcARLedger_FamilyID, T1.tarcARLedger_ChildID, T1.tarcARLedger_ProgramID, T1.tarcARLedger_ScheduleID, T1.tarcARLedger_ProviderID, T1.tarcARLedger_StartDate, T1.tarcARLedger_StopDate, T1.tarcARLedger_PaymentTypeID, T1.tarcARLedger_RateTypeID, T1.tarcARLedger_CareTimeID, T1.tarcARLedger_Rate, T1.tarcARLedger_Units, T1.tarcARLedger_Total, T1.tarcARLedger_PostingTotal, T1.tarcARLedger_TransactionTypeID, T1.tarcARLedger_PaymentMethodID, T1.tarcARLedger_ReferenceNo, T1.tarcARLedger_Description, T1.tarcARLedger_Amount, T1.tarcARLedger_UserID, T1.tarcARLedger_Void)
    FROM (
        SELECT 
            T.LedgerID AS tarcARLedger_LedgerID, 
            T.LedgerDate AS tarcARLedger_LedgerDate, 
            T.BatchID AS tarcARLedger_BatchID, 
            T.InvoiceID AS tarcARLedger_InvoiceID, 
            T.InvoiceDate AS tarcARLedger_InvoiceDate, 
            T.FamilyID AS tarcARLedger_FamilyID, 
            T.ChildID AS tarcARLedger_ChildID, 
            T.ProgramID AS tarcARLedger_ProgramID, 
            T.ScheduleID AS tarcARLedger_ScheduleID, 
            T.ProviderID AS tarcARLedger_ProviderID, 
            T.StartDate AS tarcARLedger_StartDate, 
            T.StopDate AS tarcARLedger_StopDate, 
            T.PaymentTypeID AS tarcARLedger_PaymentTypeID, 
            T.RateTypeID AS tarcARLedger_RateTypeID, 
            T.CareTimeID AS tarcARLedger_CareTimeID, 
            T.Rate AS tarcARLedger_Rate, 
            T.Units AS tarcARLedger_Units, 
            T.Total AS tarcARLedger_Total, 
            T.PostingTotal AS tarcARLedger_PostingTotal, 
            T.TransactionTypeID AS tarcARLedger_TransactionTypeID, 
            T.PaymentMethodID AS tarcARLedger_PaymentMethodID, 
            T.ReferenceNo AS tarcARLedger_ReferenceNo, 
            T.Description AS tarcARLedger_Description, 
            T.Amount AS tarcARLedger_Amount, 
            T.UserID AS tarcARLedger_UserID, 
            T.Void AS tarcARLedger_Void, 
            True AS _from0
        FROM CAREEntities.FamilyFeeHistoryArchiveItems AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tlnkFamilyReminder rows from FamilyReminders. The entity key is called ID, while
        ''' the store member is FamilyReminderID, so a reminder with ID 42 is stored with
        ''' FamilyReminderID 42. The other ten columns pass through under their own names.
        ''' </summary>
        Private Shared Function GetView186() As DbMappingView
            ' Renaming happens only in the inner AS clauses; the outer constructor sees nothing
            ' but aliases. Renaming the conceptual key therefore means editing only the T.ID
            ' reference.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyReminder
        [CAREData.Store.tlnkFamilyReminder](T1.tlnkFamilyReminder_FamilyReminderID, T1.tlnkFamilyReminder_FamilyID, T1.tlnkFamilyReminder_SpecialistID, T1.tlnkFamilyReminder_DueDate, T1.tlnkFamilyReminder_CompletionDate, T1.tlnkFamilyReminder_Description, T1.tlnkFamilyReminder_ComplianceEntry, T1.tlnkFamilyReminder_UpdateUserID, T1.tlnkFamilyReminder_UpdateDate, T1.tlnkFamilyReminder_EntryUserID, T1.tlnkFamilyReminder_EntryDate)
    FROM (
        SELECT 
            T.ID AS tlnkFamilyReminder_FamilyReminderID, 
            T.FamilyID AS tlnkFamilyReminder_FamilyID, 
            T.SpecialistID AS tlnkFamilyReminder_SpecialistID, 
            T.DueDate AS tlnkFamilyReminder_DueDate, 
            T.CompletionDate AS tlnkFamilyReminder_CompletionDate, 
            T.Description AS tlnkFamilyReminder_Description, 
            T.ComplianceEntry AS tlnkFamilyReminder_ComplianceEntry, 
            T.UpdateUserID AS tlnkFamilyReminder_UpdateUserID, 
            T.UpdateDate AS tlnkFamilyReminder_UpdateDate, 
            T.EntryUserID AS tlnkFamilyReminder_EntryUserID, 
            T.EntryDate AS tlnkFamilyReminder_EntryDate, 
            True AS _from0
        FROM CAREEntities.FamilyReminders AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Fills the three-column tlkpAccreditation lookup from AccreditationStatuses. The entity's
        ''' Name property is written to the store member Description, so a status with Code "X" and
        ''' Name "Sample" is stored with Code "X" and Description "Sample".
        ''' </summary>
        Private Shared Function GetView187() As DbMappingView
            ' ID and Code are copied under their own names; only Name changes, and only through
            ' its inner alias.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpAccreditation
        [CAREData.Store.tlkpAccreditation](T1.tlkpAccreditation_ID, T1.tlkpAccreditation_Code, T1.tlkpAccreditation_Description)
    FROM (
        SELECT 
            T.ID AS tlkpAccreditation_ID, 
            T.Code AS tlkpAccreditation_Code, 
            T.Name AS tlkpAccreditation_Description, 
            True AS _from0
        FROM CAREEntities.AccreditationStatuses AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Follows the accreditation pattern for QRISParticipationStatuses into
        ''' tlkpQRISParticipation: ID and Code keep their names, and Name becomes Description.
        ''' </summary>
        Private Shared Function GetView188() As DbMappingView
            ' Each lookup view names its own entity set and table. Although their columns line up
            ' one for one, changing one view does not affect the other.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpQRISParticipation
        [CAREData.Store.tlkpQRISParticipation](T1.tlkpQRISParticipation_ID, T1.tlkpQRISParticipation_Code, T1.tlkpQRISParticipation_Description)
    FROM (
        SELECT 
            T.ID AS tlkpQRISParticipation_ID, 
            T.Code AS tlkpQRISParticipation_Code, 
            T.Name AS tlkpQRISParticipation_Description, 
            True AS _from0
        FROM CAREEntities.QRISParticipationStatuses AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps ProviderRequestsForDocumentation to the ten-column
        ''' tlnkProviderRequestDocumentation. ID becomes ProviderRequestDocumentationID.
        ''' TemplateTypeID is carried under an alias spelled TemplateTyepID.
        ''' </summary>
        Private Shared Function GetView189() As DbMappingView
            ' The TemplateTyepID alias is read back under that exact spelling in the constructor
            ' list, so both occurrences must change together or the outer reference no longer
            ' resolves.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkProviderRequestDocumentation
        [CAREData.Store.tlnkProviderRequestDocumentation](T1.tlnkProviderRequestDocumentation_ProviderRequestDocumentationID, T1.tlnkProviderRequestDocumentation_ProviderID, T1.tlnkProviderRequestDocumentation_CreationDate, T1.tlnkProviderRequestDocumentation_EffectiveDate, T1.tlnkProviderRequestDocumentation_Notes, T1.tlnkProviderRequestDocumentation_PrintAddress, T1.tlnkProviderRequestDocumentation_Spanish, T1.tlnkProviderRequestDocumentation_UserID, T1.tlnkProviderRequestDocumentation_TemplateID, T1.tlnkProviderRequestDocumentation_TemplateTyepID)
    FROM (
        SELECT 
            T.ID AS tlnkProviderRequestDocumentation_ProviderRequestDocumentationID, 
            T.ProviderID AS tlnkProviderRequestDocumentation_ProviderID, 
            T.CreationDate AS tlnkProviderRequestDocumentation_CreationDate, 
            T.EffectiveDate AS tlnkProviderRequestDocumentation_EffectiveDate, 
            T.Notes AS tlnkProviderRequestDocumentation_Notes, 
            T.PrintAddress AS tlnkProviderRequestDocumentation_PrintAddress, 
            T.Spanish AS tlnkProviderRequestDocumentation_Spanish, 
            T.UserID AS tlnkProviderRequestDocumentation_UserID, 
            T.TemplateID AS tlnkProviderRequestDocumentation_TemplateID, 
            T.TemplateTypeID AS tlnkProviderRequestDocumentation_TemplateTyepID, 
            True AS _from0
        FROM CAREEntities.ProviderRequestsForDocumentation AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps ProviderRequestForDocumentationRequiredDocuments to
        ''' tlnkProviderRequestDocumentationDetail, where each row holds its own key plus two IDs.
        ''' The property ProviderRequestForDocumentationID is written to
        ''' ProviderRequestDocumentationID, so a detail pointing at request 42 keeps 42 under the
        ''' shorter name.
        ''' </summary>
        Private Shared Function GetView190() As DbMappingView
            ' The order is key, then request ID, then required-document ID. Swapping the last two
            ' constructor arguments would put each value in the other's member, and the parser
            ' accepts that whenever both share a type.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkProviderRequestDocumentationDetail
        [CAREData.Store.tlnkProviderRequestDocumentationDetail](T1.tlnkProviderRequestDocumentationDetail_ProviderRequestDocumentationDetailID, T1.tlnkProviderRequestDocumentationDetail_ProviderRequestDocumentationID, T1.tlnkProviderRequestDocumentationDetail_ProviderRequiredDocumentID)
    FROM (
        SELECT 
            T.ID AS tlnkProviderRequestDocumentationDetail_ProviderRequestDocumentationDetailID, 
            T.ProviderRequestForDocumentationID AS tlnkProviderRequestDocumentationDetail_ProviderRequestDocumentationID, 
            T.ProviderRequiredDocumentID AS tlnkProviderRequestDocumentationDetail_ProviderRequiredDocumentID, 
            True AS _from0
        FROM CAREEntities.ProviderRequestForDocumentationRequiredDocuments AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Fills the two-column tlkpRemittanceDelivery from RemittanceDeliveryTypes. ID becomes
        ''' RemittanceDeliveryID, and Name becomes a member called RemittanceDelivery, the same word
        ''' as the table.
        ''' </summary>
        Private Shared Function GetView191() As DbMappingView
            ' The constructor still needs both arguments in key-then-name order; giving the name
            ' first would place the text in the key member.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpRemittanceDelivery
        [CAREData.Store.tlkpRemittanceDelivery](T1.tlkpRemittanceDelivery_RemittanceDeliveryID, T1.tlkpRemittanceDelivery_RemittanceDelivery)
    FROM (
        SELECT 
            T.ID AS tlkpRemittanceDelivery_RemittanceDeliveryID, 
            T.Name AS tlkpRemittanceDelivery_RemittanceDelivery, 
            True AS _from0
        FROM CAREEntities.RemittanceDeliveryTypes AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tlnkProviderNOARequiredDocument rows from ScheduleProviderRequiredDocuments. The
        ''' set and table names differ, but all three members, including CertificateID, keep their
        ''' names, so only the source set is renamed.
        ''' </summary>
        Private Shared Function GetView192() As DbMappingView
            ' The arguments run key, CertificateID, ProviderRequiredDocumentID, matching the alias
            ' order of the inner select.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkProviderNOARequiredDocument
        [CAREData.Store.tlnkProviderNOARequiredDocument](T1.tlnkProviderNOARequiredDocument_ProviderNOARequiredDocumentID, T1.tlnkProviderNOARequiredDocument_CertificateID, T1.tlnkProviderNOARequiredDocument_ProviderRequiredDocumentID)
    FROM (
        SELECT 
            T.ProviderNOARequiredDocumentID AS tlnkProviderNOARequiredDocument_ProviderNOARequiredDocumentID, 
            T.CertificateID AS tlnkProviderNOARequiredDocument_CertificateID, 
            T.ProviderRequiredDocumentID AS tlnkProviderNOARequiredDocument_ProviderRequiredDocumentID, 
            True AS _from0
        FROM CAREEntities.ScheduleProviderRequiredDocuments AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Fills the ten-column tblScheduleCompliance from ScheduleCompliances. Only ID is renamed,
        ''' to ScheduleComplianceID. SourceScheduleComplianceID is copied as is; the view does not
        ''' check that it refers to an existing compliance row.
        ''' </summary>
        Private Shared Function GetView193() As DbMappingView
            ' The audit pairs UpdateUserID/UpdateDate and EntryUserID/EntryDate follow the due and
            ' completion dates in both lists. Any reordering has to follow the store type's
            ' declared member order.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblScheduleCompliance
        [CAREData.Store.tblScheduleCompliance](T1.tblScheduleCompliance_ScheduleComplianceID, T1.tblScheduleCompliance_SourceScheduleComplianceID, T1.tblScheduleCompliance_ScheduleID, T1.tblScheduleCompliance_SpecialistID, T1.tblScheduleCompliance_DueDate, T1.tblScheduleCompliance_CompletionDate, T1.tblScheduleCompliance_UpdateUserID, T1.tblScheduleCompliance_UpdateDate, T1.tblScheduleCompliance_EntryUserID, T1.tblScheduleCompliance_EntryDate)
    FROM (
        SELECT 
            T.ID AS tblScheduleCompliance_ScheduleComplianceID, 
            T.SourceScheduleComplianceID AS tblScheduleCompliance_SourceScheduleComplianceID, 
            T.ScheduleID AS tblScheduleCompliance_ScheduleID, 
            T.SpecialistID AS tblScheduleCompliance_SpecialistID, 
            T.DueDate AS tblScheduleCompliance_DueDate, 
            T.CompletionDate AS tblScheduleCompliance_CompletionDate, 
            T.UpdateUserID AS tblScheduleCompliance_UpdateUserID, 
            T.UpdateDate AS tblScheduleCompliance_UpdateDate, 
            T.EntryUserID AS tblScheduleCompliance_EntryUserID, 
            T.EntryDate AS tblScheduleCompliance_EntryDate, 
            True AS _from0
        FROM CAREEntities.ScheduleCompliances AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps ScheduleComplianceTasks to tblScheduleComplianceTask, and all five members keep
        ''' their names. Here the key is already called ScheduleComplianceTaskID on the entity,
        ''' unlike the compliance view, where ID is renamed.
        ''' </summary>
        Private Shared Function GetView194() As DbMappingView
            ' ScheduleComplianceID in each task row is copied unchanged, so it holds the same
            ' value the compliance view writes from that compliance's ID.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblScheduleComplianceTask
        [CAREData.Store.tblScheduleComplianceTask](T1.tblScheduleComplianceTask_ScheduleComplianceTaskID, T1.tblScheduleComplianceTask_ScheduleComplianceID, T1.tblScheduleComplianceTask_ComplianceTaskID, T1.tblScheduleComplianceTask_Memo, T1.tblScheduleComplianceTask_CompletionDate)
    FROM (
        SELECT 
            T.ScheduleComplianceTaskID AS tblScheduleComplianceTask_ScheduleComplianceTaskID, 
            T.ScheduleComplianceID AS tblScheduleComplianceTask_ScheduleComplianceID, 
            T.ComplianceTaskID AS tblScheduleComplianceTask_ComplianceTaskID, 
            T.Memo AS tblScheduleComplianceTask_Memo, 
            T.CompletionDate AS tblScheduleComplianceTask_CompletionDate, 
            True AS _from0
        FROM CAREEntities.ScheduleComplianceTasks AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps FamilyNOAParticipantOtherDocuments_ST110A to the tlnk table of the same suffix. The
        ''' aliases are bracketed because they contain a dot: Entity SQL reads an unbracketed dot as
        ''' member access, so T1.[a.b] names one column called a.b rather than member b of a.
        ''' </summary>
        Private Shared Function GetView195() As DbMappingView
            ' Each bracketed alias must be written identically, dot included, in the inner AS
            ' clause and in the outer T1 reference.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOAParticipantOtherDocuments_ST110A
        [CAREData.Store.tlnkFamilyNOAParticipantOtherDocuments_ST110A](T1.[tlnkFamilyNOAParticipantOtherDocuments_ST110A.FamilyNOAParticipantOtherDocumentsID], T1.[tlnkFamilyNOAParticipantOtherDocuments_ST110A.FamilyNOAID], T1.[tlnkFamilyNOAParticipantOtherDocuments_ST110A.ParticipantOtherDocumentsID])
    FROM (
        SELECT 
            T.FamilyNOAParticipantOtherDocumentsID AS [tlnkFamilyNOAParticipantOtherDocuments_ST110A.FamilyNOAParticipantOtherDocumentsID], 
            T.FamilyNOAID AS [tlnkFamilyNOAParticipantOtherDocuments_ST110A.FamilyNOAID], 
            T.ParticipantOtherDocumentsID AS [tlnkFamilyNOAParticipantOtherDocuments_ST110A.ParticipantOtherDocumentsID], 
            True AS _from0
        FROM CAREEntities.FamilyNOAParticipantOtherDocuments_ST110A AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Uses the same bracketed-alias pattern for FamilyNOAProviderOtherDocuments_ST110A. Its
        ''' key, FamilyNOAID and ProviderOtherDocumentsID all pass through under their own names.
        ''' </summary>
        Private Shared Function GetView196() As DbMappingView
            ' Only the member names differ from the participant view: ProviderOtherDocumentsID
            ' takes the third position where that view has ParticipantOtherDocumentsID.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOAProviderOtherDocuments_ST110A
        [CAREData.Store.tlnkFamilyNOAProviderOtherDocuments_ST110A](T1.[tlnkFamilyNOAProviderOtherDocuments_ST110A.FamilyNOAProviderOtherDocumentsID], T1.[tlnkFamilyNOAProviderOtherDocuments_ST110A.FamilyNOAID], T1.[tlnkFamilyNOAProviderOtherDocuments_ST110A.ProviderOtherDocumentsID])
    FROM (
        SELECT 
            T.FamilyNOAProviderOtherDocumentsID AS [tlnkFamilyNOAProviderOtherDocuments_ST110A.FamilyNOAProviderOtherDocumentsID], 
            T.FamilyNOAID AS [tlnkFamilyNOAProviderOtherDocuments_ST110A.FamilyNOAID], 
            T.ProviderOtherDocumentsID AS [tlnkFamilyNOAProviderOtherDocuments_ST110A.ProviderOtherDocumentsID], 
            True AS _from0
        FROM CAREEntities.FamilyNOAProviderOtherDocuments_ST110A AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tlnkProviderReminder rows from ProviderReminders, mirroring the family reminder
        ''' view with ProviderID in place of FamilyID. ID becomes ProviderReminderID, so a reminder
        ''' with ID 9 is stored with ProviderReminderID 9.
        ''' </summary>
        Private Shared Function GetView197() As DbMappingView
            ' The eleven constructor arguments follow the same order as in the family reminder
            ' view, so a column change made to one reminder table and its view can be copied to
            ' the other position for position.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkProviderReminder
        [CAREData.Store.tlnkProviderReminder](T1.tlnkProviderReminder_ProviderReminderID, T1.tlnkProviderReminder_ProviderID, T1.tlnkProviderReminder_SpecialistID, T1.tlnkProviderReminder_DueDate, T1.tlnkProviderReminder_CompletionDate, T1.tlnkProviderReminder_Description, T1.tlnkProviderReminder_ComplianceEntry, T1.tlnkProviderReminder_UpdateUserID, T1.tlnkProviderReminder_UpdateDate, T1.tlnkProviderReminder_EntryUserID, T1.tlnkProviderReminder_EntryDate)
    FROM (
        SELECT 
            T.ID AS tlnkProviderReminder_ProviderReminderID, 
            T.ProviderID AS tlnkProviderReminder_ProviderID, 
            T.SpecialistID AS tlnkProviderReminder_SpecialistID, 
            T.DueDate AS tlnkProviderReminder_DueDate, 
            T.CompletionDate AS tlnkProviderReminder_CompletionDate, 
            T.Description AS tlnkProviderReminder_Description, 
            T.ComplianceEntry AS tlnkProviderReminder_ComplianceEntry, 
            T.UpdateUserID AS tlnkProviderReminder_UpdateUserID, 
            T.UpdateDate AS tlnkProviderReminder_UpdateDate, 
            T.EntryUserID AS tlnkProviderReminder_EntryUserID, 
            T.EntryDate AS tlnkProviderReminder_EntryDate, 
            True AS _from0
        FROM CAREEntities.ProviderReminders AS T
    ) AS T1")
        End Function

    End Class

End Namespace
