Option Strict Off
Option Explicit On

Namespace Edm_EntityMappingGeneratedViews

    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache
        
        Private Shared Function GetView478() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyDivisionHistoryItems
        [CAREData.FamilyDivisionHistoryItem](T1.FamilyDivisionHistoryItem_ID, T1.FamilyDivisionHistoryItem_TransferDate, T1.FamilyDivisionHistoryItem_FamilyID, T1.FamilyDivisionHistoryItem_FirstServedDate, T1.FamilyDivisionHistoryItem_CertStartDate, T1.FamilyDivisionHistoryItem_CertStopDate, T1.FamilyDivisionHistoryItem_TermDate, T1.FamilyDivisionHistoryItem_PrimaryRelationshipID, T1.FamilyDivisionHistoryItem_PrimaryFirstName, T1.FamilyDivisionHistoryItem_PrimaryLastName, T1.FamilyDivisionHistoryItem_PrimarySSN, T1.FamilyDivisionHistoryItem_PrimaryDOB, T1.FamilyDivisionHistoryItem_PrimaryGenderID, T1.FamilyDivisionHistoryItem_PrimaryEthnicityID, T1.FamilyDivisionHistoryItem_PrimaryNativeLanguageID, T1.FamilyDivisionHistoryItem_PrimaryHomePhone, T1.FamilyDivisionHistoryItem_PrimaryAttendanceCode, T1.FamilyDivisionHistoryItem_PrimaryBillingCategoryID, T1.FamilyDivisionHistoryItem_SecondaryRelationshipID, T1.FamilyDivisionHistoryItem_SecondaryFirstName, T1.FamilyDivisionHistoryItem_SecondaryLastName, T1.FamilyDivisionHistoryItem_SecondarySSN, T1.FamilyDivisionHistoryItem_SecondaryDOB, T1.FamilyDivisionHistoryItem_SecondaryGenderID, T1.FamilyDivisionHistoryItem_SecondaryEthnicityID, T1.FamilyDivisionHistoryItem_SecondaryNativeLanguageID, T1.FamilyDivisionHistoryItem_SecondaryHomePhone, T1.FamilyDivisionHistoryItem_SecondaryAttendanceCode, T1.FamilyDivisionHistoryItem_SecondaryBillingCategoryID, T1.FamilyDivisionHistoryItem_Address1, T1.FamilyDivisionHistoryItem_Address2, T1.FamilyDivisionHistoryItem_City, T1.FamilyDivisionHistoryItem_State, T1.FamilyDivisionHistoryItem_ZipCode, T1.FamilyDivisionHistoryItem_MailAddress1, T1.FamilyDivisionHistoryItem_MailAddress2, T1.FamilyDivisionHistoryItem_MailCity, T1.FamilyDivisionHistoryItem_MailState, T1.FamilyDivisionHistoryItem_MailZipCode, T1.FamilyDivisionHistoryItem_PrimaryEmailAddress, T1.FamilyDivisionHistoryItem_SecondaryEmailAddress, T1.FamilyDivisionHistoryItem_FIPSCountyID, T1.FamilyDivisionHistoryItem_WaiveFee, T1.FamilyDivisionHistoryItem_Spanish, T1.FamilyDivisionHistoryItem_SingleParent, T1.FamilyDivisionHistoryItem_CaseNumber, T1.FamilyDivisionHistoryItem_PID, T1.FamilyDivisionHistoryItem_FoodProgramCaseNumber, T1.FamilyDivisionHistoryItem_CalWORKsID, T1.FamilyDivisionHistoryItem_FDPIRID, T1.FamilyDivisionHistoryItem_KINGAPID, T1.FamilyDivisionHistoryItem_PaymentPlanDate, T1.FamilyDivisionHistoryItem_FamilyWaitingListID, T1.FamilyDivisionHistoryItem_DivisionID, T1.FamilyDivisionHistoryItem_SSNConsent, T1.FamilyDivisionHistoryItem_Certified, T1.FamilyDivisionHistoryItem_FamilyFeeSchedule, T1.FamilyDivisionHistoryItem_Activity, T1.FamilyDivisionHistoryItem_Diversion, T1.FamilyDivisionHistoryItem_CashAidTermDate, T1.FamilyDivisionHistoryItem_IneligibilityDate, T1.FamilyDivisionHistoryItem_Stage1Date, T1.FamilyDivisionHistoryItem_Stage2Date, T1.FamilyDivisionHistoryItem_Stage3Date, T1.FamilyDivisionHistoryItem_DiversionDate, T1.FamilyDivisionHistoryItem_Stage1Stop, T1.FamilyDivisionHistoryItem_Stage2Stop, T1.FamilyDivisionHistoryItem_Stage3Stop, T1.FamilyDivisionHistoryItem_OnAid, T1.FamilyDivisionHistoryItem_NoLongerOnAid, T1.FamilyDivisionHistoryItem_TwoParent, T1.FamilyDivisionHistoryItem_TerminationReasonID, T1.FamilyDivisionHistoryItem_SpecialistID, T1.FamilyDivisionHistoryItem_IntakeIDP1, T1.FamilyDivisionHistoryItem_IntakeIDP2, T1.FamilyDivisionHistoryItem_UpdateUserID, T1.FamilyDivisionHistoryItem_UpdateDate, T1.FamilyDivisionHistoryItem_EntryUserID, T1.FamilyDivisionHistoryItem_EntryDate)
    FROM (
        SELECT 
            T.FamilyDivisionHistoryID AS FamilyDivisionHistoryItem_ID, 
            T.TransferDate AS FamilyDivisionHistoryItem_TransferDate, 
            T.FamilyID AS FamilyDivisionHistoryItem_FamilyID, 
            T.FirstServedDate AS FamilyDivisionHistoryItem_FirstServedDate, 
            T.CertStartDate AS FamilyDivisionHistoryItem_CertStartDate, 
            T.CertStopDate AS FamilyDivisionHistoryItem_CertStopDate, 
            T.TermDate AS FamilyDivisionHistoryItem_TermDate, 
            T.PrimaryRelationshipID AS FamilyDivisionHistoryItem_PrimaryRelationshipID, 
            T.PrimaryFirstName AS FamilyDivisionHistoryItem_PrimaryFirstName, 
            T.PrimaryLastName AS FamilyDivisionHistoryItem_PrimaryLastName, 
            T.PrimarySSN AS FamilyDivisionHistoryItem_PrimarySSN, 
            T.PrimaryDOB AS FamilyDivisionHistoryItem_PrimaryDOB, 
            T.PrimaryGenderID AS FamilyDivisionHistoryItem_PrimaryGenderID, 
            T.PrimaryEthnicityID AS FamilyDivisionHistoryItem_PrimaryEthnicityID, 
            T.PrimaryNativeLanguageID AS FamilyDivisionHistoryItem_PrimaryNativeLanguageID, 
            T.PrimaryHomePhone AS FamilyDivisionHistoryItem_PrimaryHomePhone, 
            T.PrimaryAttendanceCode AS FamilyDivisionHistoryItem_PrimaryAttendanceCode, 
            T.PrimaryBillingCategoryID AS FamilyDivisionHistoryItem_PrimaryBillingCategoryID, 
            T.SecondaryRelationshipID AS FamilyDivisionHistoryItem_SecondaryRelationshipID, 
            T.SecondaryFirstName AS FamilyDivisionHistoryItem_SecondaryFirstName, 
            T.SecondaryLastName AS FamilyDivisionHistoryItem_SecondaryLastName, 
            T.SecondarySSN AS FamilyDivisionHistoryItem_SecondarySSN, 
            T.SecondaryDOB AS FamilyDivisionHistoryItem_SecondaryDOB, 
            T.SecondaryGenderID AS FamilyDivisionHistoryItem_SecondaryGenderID, 
            T.SecondaryEthnicityID AS FamilyDivisionHistoryItem_SecondaryEthnicityID, 
            T.SecondaryNativeLanguageID AS FamilyDivisionHistoryItem_SecondaryNativeLanguageID, 
            T.SecondaryHomePhone AS FamilyDivisionHistoryItem_SecondaryHomePhone, 
            T.SecondaryAttendanceCode AS FamilyDivisionHistoryItem_SecondaryAttendanceCode, 
            T.SecondaryBillingCategoryID AS FamilyDivisionHistoryItem_SecondaryBillingCategoryID, 
            T.Address1 AS FamilyDivisionHistoryItem_Address1, 
            T.Address2 AS FamilyDivisionHistoryItem_Address2, 
            T.City AS FamilyDivisionHistoryItem_City, 
            T.State AS FamilyDivisionHistoryItem_State, 
            T.ZipCode AS FamilyDivisionHistoryItem_ZipCode, 
            T.MailAddress1 AS FamilyDivisionHistoryItem_MailAddress1, 
            T.MailAddress2 AS FamilyDivisionHistoryItem_MailAddress2, 
            T.MailCity AS FamilyDivisionHistoryItem_MailCity, 
            T.MailState AS FamilyDivisionHistoryItem_MailState, 
            T.MailZipCode AS FamilyDivisionHistoryItem_MailZipCode, 
            T.PrimaryEmailAddress AS FamilyDivisionHistoryItem_PrimaryEmailAddress, 
            T.SecondaryEmailAddress AS FamilyDivisionHistoryItem_SecondaryEmailAddress, 
            T.FIPSCountyID AS FamilyDivisionHistoryItem_FIPSCountyID, 
            T.WaiveFee AS FamilyDivisionHistoryItem_WaiveFee, 
            T.Spanish AS FamilyDivisionHistoryItem_Spanish, 
            T.SingleParent AS FamilyDivisionHistoryItem_SingleParent, 
            T.CaseNumber AS FamilyDivisionHistoryItem_CaseNumber, 
            T.PID AS FamilyDivisionHistoryItem_PID, 
            T.FoodProgramCaseNumber AS FamilyDivisionHistoryItem_FoodProgramCaseNumber, 
            T.CalWORKsID AS FamilyDivisionHistoryItem_CalWORKsID, 
            T.FDPIRID AS FamilyDivisionHistoryItem_FDPIRID, 
            T.KINGAPID AS FamilyDivisionHistoryItem_KINGAPID, 
            T.PaymentPlanDate AS FamilyDivisionHistoryItem_PaymentPlanDate, 
            T.FamilyWaitingListID AS FamilyDivisionHistoryItem_FamilyWaitingListID, 
            T.DivisionID AS FamilyDivisionHistoryItem_DivisionID, 
            T.SSNConsent AS FamilyDivisionHistoryItem_SSNConsent, 
            T.Certified AS FamilyDivisionHistoryItem_Certified, 
            T.FamilyFeeSchedule AS FamilyDivisionHistoryItem_FamilyFeeSchedule, 
            T.Activity AS FamilyDivisionHistoryItem_Activity, 
            T.Diversion AS FamilyDivisionHistoryItem_Diversion, 
            T.CashAidTermDate AS FamilyDivisionHistoryItem_CashAidTermDate, 
            T.IneligibilityDate AS FamilyDivisionHistoryItem_IneligibilityDate, 
            T.Stage1Date AS FamilyDivisionHistoryItem_Stage1Date, 
            T.Stage2Date AS FamilyDivisionHistoryItem_Stage2Date, 
            T.Stage3Date AS FamilyDivisionHistoryItem_Stage3Date, 
            T.DiversionDate AS FamilyDivisionHistoryItem_DiversionDate, 
            T.Stage1Stop AS FamilyDivisionHistoryItem_Stage1Stop, 
            T.Stage2Stop AS FamilyDivisionHistoryItem_Stage2Stop, 
            T.Stage3Stop AS FamilyDivisionHistoryItem_Stage3Stop, 
            T.OnAid AS FamilyDivisionHistoryItem_OnAid, 
            T.NoLongerOnAid AS FamilyDivisionHistoryItem_NoLongerOnAid, 
            T.TwoParent AS FamilyDivisionHistoryItem_TwoParent, 
            T.TerminationReasonID AS FamilyDivisionHistoryItem_TerminationReasonID, 
            T.SpecialistID AS FamilyDivisionHistoryItem_SpecialistID, 
            T.IntakeIDP1 AS FamilyDivisionHistoryItem_IntakeIDP1, 
            T.IntakeIDP2 AS FamilyDivisionHistoryItem_IntakeIDP2, 
            T.UpdateUserID AS FamilyDivisionHistoryItem_UpdateUserID, 
            T.UpdateDate AS FamilyDivisionHistoryItem_UpdateDate, 
            T.EntryUserID AS FamilyDivisionHistoryItem_EntryUserID, 
            T.EntryDate AS FamilyDivisionHistoryItem_EntryDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilyDivisionHistory AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView479() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyIncomeCalculations
        [CAREData.FamilyIncomeCalculation](T1.FamilyIncomeCalculation_ID, T1.FamilyIncomeCalculation_FamilyIncomeID, T1.FamilyIncomeCalculation_IncomeCalculationMethod)
    FROM (
        SELECT 
            T.FamilyIncomeCalculationID AS FamilyIncomeCalculation_ID, 
            T.FamilyIncomeID AS FamilyIncomeCalculation_FamilyIncomeID, 
            T.IncomeCalculationMethod AS FamilyIncomeCalculation_IncomeCalculationMethod, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyIncomeCalculation AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView480() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyIncomeCalculationDetails
        [CAREData.FamilyIncomeCalculationDetail](T1.FamilyIncomeCalculationDetail_ID, T1.FamilyIncomeCalculationDetail_FamilyIncomeCalculationID, T1.FamilyIncomeCalculationDetail_CalcTotalAmount, T1.FamilyIncomeCalculationDetail_IncomePayPeriod, T1.FamilyIncomeCalculationDetail_IncomePayPeriodMultiplier, T1.FamilyIncomeCalculationDetail_IncomeDescription, T1.FamilyIncomeCalculationDetail_CalcWeeklyHours)
    FROM (
        SELECT 
            T.FamilyIncomeCalculationDetailID AS FamilyIncomeCalculationDetail_ID, 
            T.FamilyIncomeCalculationID AS FamilyIncomeCalculationDetail_FamilyIncomeCalculationID, 
            T.CalcTotalAmount AS FamilyIncomeCalculationDetail_CalcTotalAmount, 
            CAST(T.IncomePayPeriod AS [Edm.Byte]) AS FamilyIncomeCalculationDetail_IncomePayPeriod, 
            T.IncomePayPeriodMultiplier AS FamilyIncomeCalculationDetail_IncomePayPeriodMultiplier, 
            T.IncomeDescription AS FamilyIncomeCalculationDetail_IncomeDescription, 
            T.CalcWeeklyHours AS FamilyIncomeCalculationDetail_CalcWeeklyHours, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyIncomeCalculationDetail AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView481() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilySecurities
        [CAREData.FamilySecurity](T1.FamilySecurity_ID, T1.FamilySecurity_UserID, T1.FamilySecurity_FamilyID, T1.FamilySecurity_CanView, T1.FamilySecurity_CanAdd, T1.FamilySecurity_CanEdit, T1.FamilySecurity_CanDelete, T1.FamilySecurity_Notes)
    FROM (
        SELECT 
            T.FamlySecurityID AS FamilySecurity_ID, 
            T.UserID AS FamilySecurity_UserID, 
            T.FamilyID AS FamilySecurity_FamilyID, 
            T.CanView AS FamilySecurity_CanView, 
            T.CanAdd AS FamilySecurity_CanAdd, 
            T.CanEdit AS FamilySecurity_CanEdit, 
            T.CanDelete AS FamilySecurity_CanDelete, 
            T.Notes AS FamilySecurity_Notes, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilySecurity AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView482() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ProviderSecurities
        [CAREData.ProviderSecurity](T1.ProviderSecurity_ID, T1.ProviderSecurity_UserID, T1.ProviderSecurity_ProviderID, T1.ProviderSecurity_CanView, T1.ProviderSecurity_CanAdd, T1.ProviderSecurity_CanEdit, T1.ProviderSecurity_CanDelete, T1.ProviderSecurity_Notes)
    FROM (
        SELECT 
            T.ProviderSecurityID AS ProviderSecurity_ID, 
            T.UserID AS ProviderSecurity_UserID, 
            T.ProviderID AS ProviderSecurity_ProviderID, 
            T.CanView AS ProviderSecurity_CanView, 
            T.CanAdd AS ProviderSecurity_CanAdd, 
            T.CanEdit AS ProviderSecurity_CanEdit, 
            T.CanDelete AS ProviderSecurity_CanDelete, 
            T.Notes AS ProviderSecurity_Notes, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkProviderSecurity AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView483() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ProviderNoteTypes
        [CAREData.ProviderNoteType](T1.ProviderNoteType_ID, T1.ProviderNoteType_providerNoteType, T1.ProviderNoteType_providerNoteTypeCode, T1.ProviderNoteType_Message)
    FROM (
        SELECT 
            T.providerNoteTypeID AS ProviderNoteType_ID, 
            T.providerNoteType AS ProviderNoteType_providerNoteType, 
            T.providerNoteTypeCode AS ProviderNoteType_providerNoteTypeCode, 
            T.Message AS ProviderNoteType_Message, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpproviderNoteType AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView484() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ProviderContacts
        [CAREData.ProviderContact](T1.ProviderContact_ID, T1.ProviderContact_ProviderID, T1.ProviderContact_ContactTypeID, T1.ProviderContact_ParentTypeID, T1.ProviderContact_Detail, T1.ProviderContact_Extension, T1.ProviderContact_UpdateUserID, T1.ProviderContact_UpdateDate, T1.ProviderContact_EntryUserID, T1.ProviderContact_EntryDate, T1.ProviderContact_AddSMS, T1.ProviderContact_PhoneCarrierID)
    FROM (
        SELECT 
            T.providerCommunicationID AS ProviderContact_ID, 
            T.providerID AS ProviderContact_ProviderID, 
            T.CommTypeID AS ProviderContact_ContactTypeID, 
            T.ParentTypeID AS ProviderContact_ParentTypeID, 
            T.PhoneNumber AS ProviderContact_Detail, 
            T.Extension AS ProviderContact_Extension, 
            T.UpdateUserID AS ProviderContact_UpdateUserID, 
            T.UpdateDate AS ProviderContact_UpdateDate, 
            T.EntryUserID AS ProviderContact_EntryUserID, 
            T.EntryDate AS ProviderContact_EntryDate, 
            T.AddSMS AS ProviderContact_AddSMS, 
            T.PhoneCarrierID AS ProviderContact_PhoneCarrierID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkproviderCommunication AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView485() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ChildEmergencyContacts
        [CAREData.ChildEmergencyContact](T1.ChildEmergencyContact_ID, T1.ChildEmergencyContact_ChildID, T1.ChildEmergencyContact_CommTypeID, T1.ChildEmergencyContact_PhoneNumber, T1.ChildEmergencyContact_Extension, T1.ChildEmergencyContact_UpdateUserID, T1.ChildEmergencyContact_UpdateDate, T1.ChildEmergencyContact_EntryUserID, T1.ChildEmergencyContact_EntryDate, T1.ChildEmergencyContact_AddSMS, T1.ChildEmergencyContact_Name, T1.ChildEmergencyContact_ContactInfoTypeID, T1.ChildEmergencyContact_Address, T1.ChildEmergencyContact_City, T1.ChildEmergencyContact_State, T1.ChildEmergencyContact_ZipCode, T1.ChildEmergencyContact_RelationshipID, T1.ChildEmergencyContact_HomePhoneNumber, T1.ChildEmergencyContact_CellPhoneNumber, T1.ChildEmergencyContact_CellPhoneAddSMS, T1.ChildEmergencyContact_HomePhoneAddSMS, T1.ChildEmergencyContact_Relationship)
    FROM (
        SELECT 
            T.ChildEmergencyContactID AS ChildEmergencyContact_ID, 
            T.ChildID AS ChildEmergencyContact_ChildID, 
            T.CommTypeID AS ChildEmergencyContact_CommTypeID, 
            T.PhoneNumber AS ChildEmergencyContact_PhoneNumber, 
            T.Extension AS ChildEmergencyContact_Extension, 
            T.UpdateUserID AS ChildEmergencyContact_UpdateUserID, 
            T.UpdateDate AS ChildEmergencyContact_UpdateDate, 
            T.EntryUserID AS ChildEmergencyContact_EntryUserID, 
            T.EntryDate AS ChildEmergencyContact_EntryDate, 
            T.AddSMS AS ChildEmergencyContact_AddSMS, 
            T.ContactName AS ChildEmergencyContact_Name, 
            T.ContactInfoTypeID AS ChildEmergencyContact_ContactInfoTypeID, 
            T.Address AS ChildEmergencyContact_Address, 
            T.City AS ChildEmergencyContact_City, 
            T.State AS ChildEmergencyContact_State, 
            T.ZipCode AS ChildEmergencyContact_ZipCode, 
            T.RelationshipID AS ChildEmergencyContact_RelationshipID, 
            T.HomePhoneNumber AS ChildEmergencyContact_HomePhoneNumber, 
            T.CellPhoneNumber AS ChildEmergencyContact_CellPhoneNumber, 
            T.CellPhoneAddSMS AS ChildEmergencyContact_CellPhoneAddSMS, 
            T.HomePhoneAddSMS AS ChildEmergencyContact_HomePhoneAddSMS, 
            T.[Relationship] AS ChildEmergencyContact_Relationship, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkChildEmergencyContact AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView486() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_VALSATRO_ST106_Denied
        [CAREData.FamilyNOA_VALSATRO_ST106_Denied](T1.[FamilyNOA_VALSATRO_ST106_Denied.FamilyNOAST106DeniedID], T1.[FamilyNOA_VALSATRO_ST106_Denied.FamilyNOAID], T1.[FamilyNOA_VALSATRO_ST106_Denied.ProviderName], T1.[FamilyNOA_VALSATRO_ST106_Denied.ProviderAddress1], T1.[FamilyNOA_VALSATRO_ST106_Denied.ProviderAddress2], T1.[FamilyNOA_VALSATRO_ST106_Denied.ProviderCity], T1.[FamilyNOA_VALSATRO_ST106_Denied.ProviderState], T1.[FamilyNOA_VALSATRO_ST106_Denied.ProviderZipCode], T1.[FamilyNOA_VALSATRO_ST106_Denied.ProviderTypeID])
    FROM (
        SELECT 
            T.FamilyNOAST106DeniedID AS [FamilyNOA_VALSATRO_ST106_Denied.FamilyNOAST106DeniedID], 
            T.FamilyNOAID AS [FamilyNOA_VALSATRO_ST106_Denied.FamilyNOAID], 
            T.ProviderName AS [FamilyNOA_VALSATRO_ST106_Denied.ProviderName], 
            T.ProviderAddress1 AS [FamilyNOA_VALSATRO_ST106_Denied.ProviderAddress1], 
            T.ProviderAddress2 AS [FamilyNOA_VALSATRO_ST106_Denied.ProviderAddress2], 
            T.ProviderCity AS [FamilyNOA_VALSATRO_ST106_Denied.ProviderCity], 
            T.ProviderState AS [FamilyNOA_VALSATRO_ST106_Denied.ProviderState], 
            T.ProviderZipCode AS [FamilyNOA_VALSATRO_ST106_Denied.ProviderZipCode], 
            T.ProviderTypeID AS [FamilyNOA_VALSATRO_ST106_Denied.ProviderTypeID], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_VALSATRO_ST106_Denied AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView487() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyServiceNeeds
        [CAREData.FamilyServiceNeed](T1.FamilyServiceNeed_ID, T1.FamilyServiceNeed_FamilyID, T1.FamilyServiceNeed_NeedStatusID, T1.FamilyServiceNeed_FamilyMemberID, T1.FamilyServiceNeed_ServiceStartDate, T1.FamilyServiceNeed_ServiceStopDate, T1.FamilyServiceNeed_School, T1.FamilyServiceNeed_Employment, T1.FamilyServiceNeed_Name, T1.FamilyServiceNeed_Address1, T1.FamilyServiceNeed_Address2, T1.FamilyServiceNeed_City, T1.FamilyServiceNeed_State, T1.FamilyServiceNeed_ZipCode, T1.FamilyServiceNeed_StartDate, T1.FamilyServiceNeed_StopDate, T1.FamilyServiceNeed_Notes, T1.FamilyServiceNeed_UpdateUserID, T1.FamilyServiceNeed_UpdateDate, T1.FamilyServiceNeed_EntryUserID, T1.FamilyServiceNeed_EntryDate, T1.FamilyServiceNeed_GradesReceived, T1.FamilyServiceNeed_IndustryTypeID)
    FROM (
        SELECT 
            T.FamilyServiceNeedID AS FamilyServiceNeed_ID, 
            T.FamilyID AS FamilyServiceNeed_FamilyID, 
            T.NeedStatusID AS FamilyServiceNeed_NeedStatusID, 
            T.FamilyMemberID AS FamilyServiceNeed_FamilyMemberID, 
            T.ServiceStartDate AS FamilyServiceNeed_ServiceStartDate, 
            T.ServiceStopDate AS FamilyServiceNeed_ServiceStopDate, 
            T.School AS FamilyServiceNeed_School, 
            T.Employment AS FamilyServiceNeed_Employment, 
            T.Name AS FamilyServiceNeed_Name, 
            T.Address1 AS FamilyServiceNeed_Address1, 
            T.Address2 AS FamilyServiceNeed_Address2, 
            T.City AS FamilyServiceNeed_City, 
            T.State AS FamilyServiceNeed_State, 
            T.ZipCode AS FamilyServiceNeed_ZipCode, 
            T.StartDate AS FamilyServiceNeed_StartDate, 
            T.StopDate AS FamilyServiceNeed_StopDate, 
            T.Notes AS FamilyServiceNeed_Notes, 
            T.UpdateUserID AS FamilyServiceNeed_UpdateUserID, 
            T.UpdateDate AS FamilyServiceNeed_UpdateDate, 
            T.EntryUserID AS FamilyServiceNeed_EntryUserID, 
            T.EntryDate AS FamilyServiceNeed_EntryDate, 
            T.GradesReceived AS FamilyServiceNeed_GradesReceived, 
            T.IndustryTypeID AS FamilyServiceNeed_IndustryTypeID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilyServiceNeed AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView488() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyServiceNeedSchedules
        [CAREData.FamilyServiceNeedSchedule](T1.FamilyServiceNeedSchedule_ID, T1.FamilyServiceNeedSchedule_FamilyServiceNeedID, T1.FamilyServiceNeedSchedule_EffectiveDate, T1.FamilyServiceNeedSchedule_WeeklyHours, T1.FamilyServiceNeedSchedule_Memo)
    FROM (
        SELECT 
            T.FamilyServiceNeedScheduleID AS FamilyServiceNeedSchedule_ID, 
            T.FamilyServiceNeedID AS FamilyServiceNeedSchedule_FamilyServiceNeedID, 
            T.EffectiveDate AS FamilyServiceNeedSchedule_EffectiveDate, 
            T.WeeklyHours AS FamilyServiceNeedSchedule_WeeklyHours, 
            T.Memo AS FamilyServiceNeedSchedule_Memo, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilyServiceNeedSchedule AS T
    ) AS T1")
        End Function
    End Class
End Namespace
