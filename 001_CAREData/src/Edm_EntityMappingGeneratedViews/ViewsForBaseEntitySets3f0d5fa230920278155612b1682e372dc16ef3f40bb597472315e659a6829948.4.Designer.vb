Option Strict On
Option Explicit On

Imports System.CodeDom.Compiler
Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache
        
        Private Shared Function GetView453() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyReminders
        [CAREData.FamilyReminder](T1.FamilyReminder_ID, T1.FamilyReminder_FamilyID, T1.FamilyReminder_SpecialistID, T1.FamilyReminder_DueDate, T1.FamilyReminder_CompletionDate, T1.FamilyReminder_Description, T1.FamilyReminder_ComplianceEntry, T1.FamilyReminder_UpdateUserID, T1.FamilyReminder_UpdateDate, T1.FamilyReminder_EntryUserID, T1.FamilyReminder_EntryDate)
    FROM (
        SELECT 
            T.FamilyReminderID AS FamilyReminder_ID, 
            T.FamilyID AS FamilyReminder_FamilyID, 
            T.SpecialistID AS FamilyReminder_SpecialistID, 
            T.DueDate AS FamilyReminder_DueDate, 
            T.CompletionDate AS FamilyReminder_CompletionDate, 
            T.Description AS FamilyReminder_Description, 
            T.ComplianceEntry AS FamilyReminder_ComplianceEntry, 
            T.UpdateUserID AS FamilyReminder_UpdateUserID, 
            T.UpdateDate AS FamilyReminder_UpdateDate, 
            T.EntryUserID AS FamilyReminder_EntryUserID, 
            T.EntryDate AS FamilyReminder_EntryDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyReminder AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView454() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing AccreditationStatuses
        [CAREData.AccreditationStatus](T1.AccreditationStatus_ID, T1.AccreditationStatus_Code, T1.AccreditationStatus_Name)
    FROM (
        SELECT 
            T.ID AS AccreditationStatus_ID, 
            T.Code AS AccreditationStatus_Code, 
            T.Description AS AccreditationStatus_Name, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpAccreditation AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView455() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing QRISParticipationStatuses
        [CAREData.QRISParticipationStatus](T1.QRISParticipationStatus_ID, T1.QRISParticipationStatus_Code, T1.QRISParticipationStatus_Name)
    FROM (
        SELECT 
            T.ID AS QRISParticipationStatus_ID, 
            T.Code AS QRISParticipationStatus_Code, 
            T.Description AS QRISParticipationStatus_Name, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpQRISParticipation AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView456() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing ProviderRequestsForDocumentation
        [CAREData.ProviderRequestForDocumentation](T1.ProviderRequestForDocumentation_ID, T1.ProviderRequestForDocumentation_ProviderID, T1.ProviderRequestForDocumentation_CreationDate, T1.ProviderRequestForDocumentation_EffectiveDate, T1.ProviderRequestForDocumentation_Notes, T1.ProviderRequestForDocumentation_PrintAddress, T1.ProviderRequestForDocumentation_Spanish, T1.ProviderRequestForDocumentation_UserID, T1.ProviderRequestForDocumentation_TemplateID, T1.ProviderRequestForDocumentation_TemplateTypeID)
    FROM (
        SELECT 
            T.ProviderRequestDocumentationID AS ProviderRequestForDocumentation_ID, 
            T.ProviderID AS ProviderRequestForDocumentation_ProviderID, 
            T.CreationDate AS ProviderRequestForDocumentation_CreationDate, 
            T.EffectiveDate AS ProviderRequestForDocumentation_EffectiveDate, 
            T.Notes AS ProviderRequestForDocumentation_Notes, 
            T.PrintAddress AS ProviderRequestForDocumentation_PrintAddress, 
            T.Spanish AS ProviderRequestForDocumentation_Spanish, 
            T.UserID AS ProviderRequestForDocumentation_UserID, 
            T.TemplateID AS ProviderRequestForDocumentation_TemplateID, 
            T.TemplateTyepID AS ProviderRequestForDocumentation_TemplateTypeID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkProviderRequestDocumentation AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView457() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing ProviderRequestForDocumentationRequiredDocuments
        [CAREData.ProviderRequestForDocumentationRequiredDocument](T1.ProviderRequestForDocumentationRequiredDocument_ID, T1.ProviderRequestForDocumentationRequiredDocument_ProviderRequestForDocumentationID, T1.ProviderRequestForDocumentationRequiredDocument_ProviderRequiredDocumentID)
    FROM (
        SELECT 
            T.ProviderRequestDocumentationDetailID AS ProviderRequestForDocumentationRequiredDocument_ID, 
            T.ProviderRequestDocumentationID AS ProviderRequestForDocumentationRequiredDocument_ProviderRequestForDocumentationID, 
            T.ProviderRequiredDocumentID AS ProviderRequestForDocumentationRequiredDocument_ProviderRequiredDocumentID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkProviderRequestDocumentationDetail AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView458() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing RemittanceDeliveryTypes
        [CAREData.RemittanceDeliveryType](T1.RemittanceDeliveryType_ID, T1.RemittanceDeliveryType_Name)
    FROM (
        SELECT 
            T.RemittanceDeliveryID AS RemittanceDeliveryType_ID, 
            T.RemittanceDelivery AS RemittanceDeliveryType_Name, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpRemittanceDelivery AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView459() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing ScheduleProviderRequiredDocuments
        [CAREData.ScheduleProviderRequiredDocuments](T1.ScheduleProviderRequiredDocuments_ProviderNOARequiredDocumentID, T1.ScheduleProviderRequiredDocuments_CertificateID, T1.ScheduleProviderRequiredDocuments_ProviderRequiredDocumentID)
    FROM (
        SELECT 
            T.ProviderNOARequiredDocumentID AS ScheduleProviderRequiredDocuments_ProviderNOARequiredDocumentID, 
            T.CertificateID AS ScheduleProviderRequiredDocuments_CertificateID, 
            T.ProviderRequiredDocumentID AS ScheduleProviderRequiredDocuments_ProviderRequiredDocumentID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkProviderNOARequiredDocument AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView460() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing ScheduleCompliances
        [CAREData.ScheduleCompliance](T1.ScheduleCompliance_ID, T1.ScheduleCompliance_SourceScheduleComplianceID, T1.ScheduleCompliance_ScheduleID, T1.ScheduleCompliance_SpecialistID, T1.ScheduleCompliance_DueDate, T1.ScheduleCompliance_CompletionDate, T1.ScheduleCompliance_UpdateUserID, T1.ScheduleCompliance_UpdateDate, T1.ScheduleCompliance_EntryUserID, T1.ScheduleCompliance_EntryDate)
    FROM (
        SELECT 
            T.ScheduleComplianceID AS ScheduleCompliance_ID, 
            T.SourceScheduleComplianceID AS ScheduleCompliance_SourceScheduleComplianceID, 
            T.ScheduleID AS ScheduleCompliance_ScheduleID, 
            T.SpecialistID AS ScheduleCompliance_SpecialistID, 
            T.DueDate AS ScheduleCompliance_DueDate, 
            T.CompletionDate AS ScheduleCompliance_CompletionDate, 
            T.UpdateUserID AS ScheduleCompliance_UpdateUserID, 
            T.UpdateDate AS ScheduleCompliance_UpdateDate, 
            T.EntryUserID AS ScheduleCompliance_EntryUserID, 
            T.EntryDate AS ScheduleCompliance_EntryDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tblScheduleCompliance AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView461() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing ScheduleComplianceTasks
        [CAREData.ScheduleComplianceTask](T1.ScheduleComplianceTask_ScheduleComplianceTaskID, T1.ScheduleComplianceTask_ScheduleComplianceID, T1.ScheduleComplianceTask_ComplianceTaskID, T1.ScheduleComplianceTask_Memo, T1.ScheduleComplianceTask_CompletionDate)
    FROM (
        SELECT 
            T.ScheduleComplianceTaskID AS ScheduleComplianceTask_ScheduleComplianceTaskID, 
            T.ScheduleComplianceID AS ScheduleComplianceTask_ScheduleComplianceID, 
            T.ComplianceTaskID AS ScheduleComplianceTask_ComplianceTaskID, 
            T.Memo AS ScheduleComplianceTask_Memo, 
            T.CompletionDate AS ScheduleComplianceTask_CompletionDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tblScheduleComplianceTask AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView462() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyNOAParticipantOtherDocuments_ST110A
        [CAREData.FamilyNOAParticipantOtherDocuments_ST110A](T1.[FamilyNOAParticipantOtherDocuments_ST110A.FamilyNOAParticipantOtherDocumentsID], T1.[FamilyNOAParticipantOtherDocuments_ST110A.FamilyNOAID], T1.[FamilyNOAParticipantOtherDocuments_ST110A.ParticipantOtherDocumentsID])
    FROM (
        SELECT 
            T.FamilyNOAParticipantOtherDocumentsID AS [FamilyNOAParticipantOtherDocuments_ST110A.FamilyNOAParticipantOtherDocumentsID], 
            T.FamilyNOAID AS [FamilyNOAParticipantOtherDocuments_ST110A.FamilyNOAID], 
            T.ParticipantOtherDocumentsID AS [FamilyNOAParticipantOtherDocuments_ST110A.ParticipantOtherDocumentsID], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOAParticipantOtherDocuments_ST110A AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView463() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyNOAProviderOtherDocuments_ST110A
        [CAREData.FamilyNOAProviderOtherDocuments_ST110A](T1.[FamilyNOAProviderOtherDocuments_ST110A.FamilyNOAProviderOtherDocumentsID], T1.[FamilyNOAProviderOtherDocuments_ST110A.FamilyNOAID], T1.[FamilyNOAProviderOtherDocuments_ST110A.ProviderOtherDocumentsID])
    FROM (
        SELECT 
            T.FamilyNOAProviderOtherDocumentsID AS [FamilyNOAProviderOtherDocuments_ST110A.FamilyNOAProviderOtherDocumentsID], 
            T.FamilyNOAID AS [FamilyNOAProviderOtherDocuments_ST110A.FamilyNOAID], 
            T.ProviderOtherDocumentsID AS [FamilyNOAProviderOtherDocuments_ST110A.ProviderOtherDocumentsID], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOAProviderOtherDocuments_ST110A AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView464() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing ProviderReminders
        [CAREData.ProviderReminder](T1.ProviderReminder_ID, T1.ProviderReminder_ProviderID, T1.ProviderReminder_SpecialistID, T1.ProviderReminder_DueDate, T1.ProviderReminder_CompletionDate, T1.ProviderReminder_Description, T1.ProviderReminder_ComplianceEntry, T1.ProviderReminder_UpdateUserID, T1.ProviderReminder_UpdateDate, T1.ProviderReminder_EntryUserID, T1.ProviderReminder_EntryDate)
    FROM (
        SELECT 
            T.ProviderReminderID AS ProviderReminder_ID, 
            T.ProviderID AS ProviderReminder_ProviderID, 
            T.SpecialistID AS ProviderReminder_SpecialistID, 
            T.DueDate AS ProviderReminder_DueDate, 
            T.CompletionDate AS ProviderReminder_CompletionDate, 
            T.Description AS ProviderReminder_Description, 
            T.ComplianceEntry AS ProviderReminder_ComplianceEntry, 
            T.UpdateUserID AS ProviderReminder_UpdateUserID, 
            T.UpdateDate AS ProviderReminder_UpdateDate, 
            T.EntryUserID AS ProviderReminder_EntryUserID, 
            T.EntryDate AS ProviderReminder_EntryDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkProviderReminder AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView465() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_Default_ST111
        [CAREData.FamilyNOA_DALLAFEN_Default_ST111](T1.[FamilyNOA_DALLAFEN_Default_ST111.FamilyNOAID], T1.[FamilyNOA_DALLAFEN_Default_ST111.EffectiveDate], T1.[FamilyNOA_DALLAFEN_Default_ST111.DeniedCalWORKsService], T1.[FamilyNOA_DALLAFEN_Default_ST111.ReimbursementMonth], T1.[FamilyNOA_DALLAFEN_Default_ST111.ReimbursementProviderName], T1.[FamilyNOA_DALLAFEN_Default_ST111.DeniedReimbursementToProvider], T1.[FamilyNOA_DALLAFEN_Default_ST111.DeniedRaiseInReimbursement], T1.[FamilyNOA_DALLAFEN_Default_ST111.ReimbursementChildName], T1.[FamilyNOA_DALLAFEN_Default_ST111.DeniedChildCareReimbursemnet], T1.[FamilyNOA_DALLAFEN_Default_ST111.NotApprovedCalWORKsProgram], T1.[FamilyNOA_DALLAFEN_Default_ST111.OverCountyReimbursement], T1.[FamilyNOA_DALLAFEN_Default_ST111.NotWTWApprovedParent], T1.[FamilyNOA_DALLAFEN_Default_ST111.NoCalWORKsProgram], T1.[FamilyNOA_DALLAFEN_Default_ST111.OverAgeLimitChildName], T1.[FamilyNOA_DALLAFEN_Default_ST111.OverAgeLimit], T1.[FamilyNOA_DALLAFEN_Default_ST111.ChildSpecialNeedProofRequestDate], T1.[FamilyNOA_DALLAFEN_Default_ST111.NoChildSpecialNeedProof], T1.[FamilyNOA_DALLAFEN_Default_ST111.ProviderAsParentGuardian], T1.[FamilyNOA_DALLAFEN_Default_ST111.TrustLineDeniedProvider], T1.[FamilyNOA_DALLAFEN_Default_ST111.TrustLineDenied], T1.[FamilyNOA_DALLAFEN_Default_ST111.NoHeathAndSaftyForm], T1.[FamilyNOA_DALLAFEN_Default_ST111.IneligibleForPostAidChildCareReason], T1.[FamilyNOA_DALLAFEN_Default_ST111.IneligibleForPostAidChildCare], T1.[FamilyNOA_DALLAFEN_Default_ST111.NoParticipationInWelfarToWorkActivity], T1.[FamilyNOA_DALLAFEN_Default_ST111.Other], T1.[FamilyNOA_DALLAFEN_Default_ST111.OtherDescription], T1.[FamilyNOA_DALLAFEN_Default_ST111.ChildName], T1.[FamilyNOA_DALLAFEN_Default_ST111.ReferralAgencyName], T1.[FamilyNOA_DALLAFEN_Default_ST111.ReferralAgencyTelephone], T1.[FamilyNOA_DALLAFEN_Default_ST111.ReferralAgencyAddress])
    FROM (
        SELECT 
            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_Default_ST111.FamilyNOAID], 
            T.EffectiveDate AS [FamilyNOA_DALLAFEN_Default_ST111.EffectiveDate], 
            T.DeniedCalWORKsService AS [FamilyNOA_DALLAFEN_Default_ST111.DeniedCalWORKsService], 
            T.ReimbursementMonth AS [FamilyNOA_DALLAFEN_Default_ST111.ReimbursementMonth], 
            T.ReimbursementProviderName AS [FamilyNOA_DALLAFEN_Default_ST111.ReimbursementProviderName], 
            T.DeniedReimbursementToProvider AS [FamilyNOA_DALLAFEN_Default_ST111.DeniedReimbursementToProvider], 
            T.DeniedRaiseInReimbursement AS [FamilyNOA_DALLAFEN_Default_ST111.DeniedRaiseInReimbursement], 
            T.ReimbursementChildName AS [FamilyNOA_DALLAFEN_Default_ST111.ReimbursementChildName], 
            T.DeniedChildCareReimbursemnet AS [FamilyNOA_DALLAFEN_Default_ST111.DeniedChildCareReimbursemnet], 
            T.NotApprovedCalWORKsProgram AS [FamilyNOA_DALLAFEN_Default_ST111.NotApprovedCalWORKsProgram], 
            T.OverCountyReimbursement AS [FamilyNOA_DALLAFEN_Default_ST111.OverCountyReimbursement], 
            T.NotWTWApprovedParent AS [FamilyNOA_DALLAFEN_Default_ST111.NotWTWApprovedParent], 
            T.NoCalWORKsProgram AS [FamilyNOA_DALLAFEN_Default_ST111.NoCalWORKsProgram], 
            T.OverAgeLimitChildName AS [FamilyNOA_DALLAFEN_Default_ST111.OverAgeLimitChildName], 
            T.OverAgeLimit AS [FamilyNOA_DALLAFEN_Default_ST111.OverAgeLimit], 
            T.ChildSpecialNeedProofRequestDate AS [FamilyNOA_DALLAFEN_Default_ST111.ChildSpecialNeedProofRequestDate], 
            T.NoChildSpecialNeedProof AS [FamilyNOA_DALLAFEN_Default_ST111.NoChildSpecialNeedProof], 
            T.ProviderAsParentGuardian AS [FamilyNOA_DALLAFEN_Default_ST111.ProviderAsParentGuardian], 
            T.TrustLineDeniedProvider AS [FamilyNOA_DALLAFEN_Default_ST111.TrustLineDeniedProvider], 
            T.TrustLineDenied AS [FamilyNOA_DALLAFEN_Default_ST111.TrustLineDenied], 
            T.NoHeathAndSaftyForm AS [FamilyNOA_DALLAFEN_Default_ST111.NoHeathAndSaftyForm], 
            T.IneligibleForPostAidChildCareReason AS [FamilyNOA_DALLAFEN_Default_ST111.IneligibleForPostAidChildCareReason], 
            T.IneligibleForPostAidChildCare AS [FamilyNOA_DALLAFEN_Default_ST111.IneligibleForPostAidChildCare], 
            T.NoParticipationInWelfarToWorkActivity AS [FamilyNOA_DALLAFEN_Default_ST111.NoParticipationInWelfarToWorkActivity], 
            T.Other AS [FamilyNOA_DALLAFEN_Default_ST111.Other], 
            T.OtherDescription AS [FamilyNOA_DALLAFEN_Default_ST111.OtherDescription], 
            T.ChildName AS [FamilyNOA_DALLAFEN_Default_ST111.ChildName], 
            T.ReferralAgencyName AS [FamilyNOA_DALLAFEN_Default_ST111.ReferralAgencyName], 
            T.ReferralAgencyTelephone AS [FamilyNOA_DALLAFEN_Default_ST111.ReferralAgencyTelephone], 
            T.ReferralAgencyAddress AS [FamilyNOA_DALLAFEN_Default_ST111.ReferralAgencyAddress], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_DALLAFEN_Default_ST111 AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView466() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_Default_ST113
        [CAREData.FamilyNOA_DALLAFEN_Default_ST113](T1.[FamilyNOA_DALLAFEN_Default_ST113.FamilyNOAID], T1.[FamilyNOA_DALLAFEN_Default_ST113.NotApprovedCalWORKsProgram], T1.[FamilyNOA_DALLAFEN_Default_ST113.NotInCounty], T1.[FamilyNOA_DALLAFEN_Default_ST113.NotInWelfareToWorkProgram], T1.[FamilyNOA_DALLAFEN_Default_ST113.CalWORKsRequirementNotMet], T1.[FamilyNOA_DALLAFEN_Default_ST113.ExceedCalWORKsCashAidLimit], T1.[FamilyNOA_DALLAFEN_Default_ST113.RequestedStopReimbursement], T1.[FamilyNOA_DALLAFEN_Default_ST113.OverAgeLimit], T1.[FamilyNOA_DALLAFEN_Default_ST113.NotEligibileForChildCare], T1.[FamilyNOA_DALLAFEN_Default_ST113.ProviderCalWORKsAssistance], T1.[FamilyNOA_DALLAFEN_Default_ST113.NotEligibileForChildCareDescription], T1.[FamilyNOA_DALLAFEN_Default_ST113.TrustLineDeniedProvider], T1.[FamilyNOA_DALLAFEN_Default_ST113.TrustLineDenied], T1.[FamilyNOA_DALLAFEN_Default_ST113.IncomeExceed], T1.[FamilyNOA_DALLAFEN_Default_ST113.IncomeExceedAmount], T1.[FamilyNOA_DALLAFEN_Default_ST113.PostAidIneligibility], T1.[FamilyNOA_DALLAFEN_Default_ST113.Other], T1.[FamilyNOA_DALLAFEN_Default_ST113.OtherDescription], T1.[FamilyNOA_DALLAFEN_Default_ST113.ReferralAgencyName], T1.[FamilyNOA_DALLAFEN_Default_ST113.ReferralAgencyTelephone], T1.[FamilyNOA_DALLAFEN_Default_ST113.ReferralAgencyAddress], T1.[FamilyNOA_DALLAFEN_Default_ST113.EffectiveDate], T1.[FamilyNOA_DALLAFEN_Default_ST113.ChildName], T1.[FamilyNOA_DALLAFEN_Default_ST113.PostAidIneligibilityReason], T1.[FamilyNOA_DALLAFEN_Default_ST113.ProgramTransferEffectiveDate], T1.[FamilyNOA_DALLAFEN_Default_ST113.AuthorizationExpiring12MonthEffectiveDate], T1.[FamilyNOA_DALLAFEN_Default_ST113.ProgramTransfer], T1.[FamilyNOA_DALLAFEN_Default_ST113.AuthorizationExpiring12Month], T1.[FamilyNOA_DALLAFEN_Default_ST113.AuthorizationExpiring6Month], T1.[FamilyNOA_DALLAFEN_Default_ST113.MissingDoc])
    FROM (
        SELECT 
            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_Default_ST113.FamilyNOAID], 
            T.NotApprovedCalWORKsProgram AS [FamilyNOA_DALLAFEN_Default_ST113.NotApprovedCalWORKsProgram], 
            T.NotInCounty AS [FamilyNOA_DALLAFEN_Default_ST113.NotInCounty], 
            T.NotInWelfareToWorkProgram AS [FamilyNOA_DALLAFEN_Default_ST113.NotInWelfareToWorkProgram], 
            T.CalWORKsRequirementNotMet AS [FamilyNOA_DALLAFEN_Default_ST113.CalWORKsRequirementNotMet], 
            T.ExceedCalWORKsCashAidLimit AS [FamilyNOA_DALLAFEN_Default_ST113.ExceedCalWORKsCashAidLimit], 
            T.RequestedStopReimbursement AS [FamilyNOA_DALLAFEN_Default_ST113.RequestedStopReimbursement], 
            T.OverAgeLimit AS [FamilyNOA_DALLAFEN_Default_ST113.OverAgeLimit], 
            T.NotEligibileForChildCare AS [FamilyNOA_DALLAFEN_Default_ST113.NotEligibileForChildCare], 
            T.ProviderCalWORKsAssistance AS [FamilyNOA_DALLAFEN_Default_ST113.ProviderCalWORKsAssistance], 
            T.NotEligibileForChildCareDescription AS [FamilyNOA_DALLAFEN_Default_ST113.NotEligibileForChildCareDescription], 
            T.TrustLineDeniedProvider AS [FamilyNOA_DALLAFEN_Default_ST113.TrustLineDeniedProvider], 
            T.TrustLineDenied AS [FamilyNOA_DALLAFEN_Default_ST113.TrustLineDenied], 
            T.IncomeExceed AS [FamilyNOA_DALLAFEN_Default_ST113.IncomeExceed], 
            T.IncomeExceedAmount AS [FamilyNOA_DALLAFEN_Default_ST113.IncomeExceedAmount], 
            T.PostAidIneligibility AS [FamilyNOA_DALLAFEN_Default_ST113.PostAidIneligibility], 
            T.Other AS [FamilyNOA_DALLAFEN_Default_ST113.Other], 
            T.OtherDescription AS [FamilyNOA_DALLAFEN_Default_ST113.OtherDescription], 
            T.ReferralAgencyName AS [FamilyNOA_DALLAFEN_Default_ST113.ReferralAgencyName], 
            T.ReferralAgencyTelephone AS [FamilyNOA_DALLAFEN_Default_ST113.ReferralAgencyTelephone], 
            T.ReferralAgencyAddress AS [FamilyNOA_DALLAFEN_Default_ST113.ReferralAgencyAddress], 
            T.EffectiveDate AS [FamilyNOA_DALLAFEN_Default_ST113.EffectiveDate], 
            T.ChildName AS [FamilyNOA_DALLAFEN_Default_ST113.ChildName], 
            T.PostAidIneligibilityReason AS [FamilyNOA_DALLAFEN_Default_ST113.PostAidIneligibilityReason], 
            T.ProgramTransferEffectiveDate AS [FamilyNOA_DALLAFEN_Default_ST113.ProgramTransferEffectiveDate], 
            T.AuthorizationExpiring12MonthEffectiveDate AS [FamilyNOA_DALLAFEN_Default_ST113.AuthorizationExpiring12MonthEffectiveDate], 
            T.ProgramTransfer AS [FamilyNOA_DALLAFEN_Default_ST113.ProgramTransfer], 
            T.AuthorizationExpiring12Month AS [FamilyNOA_DALLAFEN_Default_ST113.AuthorizationExpiring12Month], 
            T.AuthorizationExpiring6Month AS [FamilyNOA_DALLAFEN_Default_ST113.AuthorizationExpiring6Month], 
            T.MissingDoc AS [FamilyNOA_DALLAFEN_Default_ST113.MissingDoc], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_DALLAFEN_Default_ST113 AS T
    ) AS T1")
        End Function
    End Class
End Namespace
