' Supplies fixed Entity SQL mapping views through Entity Framework's DbMappingViewCache, so the
' views do not have to be built at runtime. Each view describes how one extent is read from the
' CAREDataStoreContainer store tables. Four functions map whole tables to entity sets
' (tblProvider, tblSchedule, tlkpRace and tblTimeSheetResult), and three rebuild association sets
' from foreign-key columns of tblTimeSheetResult. Every function creates a new DbMappingView from
' a string literal, so nothing is shared between calls. The association views and the RELATIONSHIP
' clauses of the ProviderPaymentEntry view read the same columns, so the two must stay consistent.
Option Strict Off
Option Explicit On

Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache
        
        '''<summary>
        '''Mapping View for the Extent [CAREDataStoreContainer].[tblProvider]
        '''</summary>
        Private Shared Function GetView260() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            
            ' Reads every row of tblProvider, with no filter, and returns one CAREData.Provider
            ' per row. The inner SELECT renames store columns to Provider_* aliases, and the outer
            ' constructor takes them by position, so its argument list must follow the order of
            ' the Provider type's properties. Adding a property means adding both an alias and an
            ' argument in the matching place. Several aliases do not echo their column:
            ' ProviderAPID feeds Provider_APID, TrustlineRetForCorrDate feeds
            ' Provider_TrustlineReturnedForCorrectionDate, and FIPSCountyID feeds
            ' Provider_CountyID. Trace any property rename to its column here. The constant _from0
            ' is not passed to the constructor.
            Return New  System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing Providers
        [CAREData.Provider](T1.Provider_ID, T1.Provider_Category, T1.Provider_Name, T1.Provider_AttendancePassword, T1.Provider_ChildRegistrationPassword, T1.Provider_Address1, T1.Provider_Address2, T1.Provider_City, T1.Provider_State, T1.Provider_ZipCode, T1.Provider_MailAddress1, T1.Provider_MailAddress2, T1.Provider_MailCity, T1.Provider_MailState, T1.Provider_MailZipCode, T1.Provider_Phone, T1.Provider_Extension, T1.Provider_CellPhone, T1.Provider_Fax, T1.Provider_Email, T1.Provider_APID, T1.Provider_TaxID, T1.Provider_VacationsAllowed, T1.Provider_TermNotices, T1.Provider_HoldPayments, T1.Provider_AbsenceCharge, T1.Provider_FCCNetwork, T1.Provider_Relative, T1.Provider_Contact, T1.Provider_PayeeName, T1.Provider_Denied, T1.Provider_DenialDate, T1.Provider_ContractDate, T1.Provider_Description, T1.Provider_SpanishSpeaking, T1.Provider_SecondaryID, T1.Provider_TrustlinePacketDueDate, T1.Provider_TrustlineReturnedDate, T1.Provider_TrustlineResultID, T1.Provider_TrustlineResultDate, T1.Provider_TrustlineReAppDate, T1.Provider_TrustlineReturnedForCorrectionDate, T1.Provider_TrustlineForwardToDOJDate, T1.Provider_TrustlineNotes, T1.Provider_TrustlineApproval, T1.Provider_AgencyOwnedCenter, T1.Provider_MaximumEnrollment, T1.Provider_RateBookID, T1.Provider_Purge, T1.Provider_DatePacketGiven, T1.Provider_CaseNumber, T1.Provider_ServiceStartDate, T1.Provider_ServiceStopDate, T1.Provider_ICReport, T1.Provider_DateUpdated, T1.Provider_HoursFrom, T1.Provider_HoursTo, T1.Provider_HoursMonday, T1.Provider_HoursTuesday, T1.Provider_HoursWednesday, T1.Provider_HoursThursday, T1.Provider_HoursFriday, T1.Provider_HoursSaturday, T1.Provider_HoursSunday, T1.Provider_HoursFlex, T1.Provider_Hours24, T1.Provider_NonTraditionalHours, T1.Provider_SchoolAgeOption, T1.Provider_AgesFrom, T1.Provider_AgesFromMonths, T1.Provider_AgesTo, T1.Provider_AgesToMonths, T1.Provider_ReasonClosed, T1.Provider_LicCapInf, T1.Provider_LicenseNoInfant, T1.Provider_LicCapPS, T1.Provider_LicenseNoPreSchool, T1.Provider_LicCapSA, T1.Provider_LicenseNoSchool, T1.Provider_LicCapFCC, T1.Provider_LicenseNoFCC, T1.Provider_LicenseDate, T1.Provider_DirectDeposit, T1.Provider_DirectDepositStartDate, T1.Provider_DirectDepositStopDate, T1.Provider_BankTransitNumber, T1.Provider_BankAccountNumber, T1.Provider_ZENROVEXPayment, T1.Provider_Stage1Payment, T1.Provider_InHomeCare, T1.Provider_SectarianCare, T1.Provider_DataTransferID, T1.Provider_UpdateUserID, T1.Provider_UpdateDate, T1.Provider_EntryUserID, T1.Provider_EntryDate, T1.Provider_DirectDepositAccountTypeID, T1.Provider_RemittanceDeliveryTypeID, T1.Provider_LimitPrograms, T1.Provider_ProviderTypeID, T1.Provider_RMRDescriptionID, T1.Provider_NativeLanguageID, T1.Provider_SpecialistID, T1.Provider_ClassificationID, T1.Provider_TrustlineSpecialistID, T1.Provider_CountyID, T1.Provider_QRISParticipationStatusID, T1.Provider_AccreditationStatusID, T1.Provider_Paperless, T1.Provider_AttendanceLogin, T1.Provider_InitialSave, T1.Provider_ReceiveTextMessages, T1.Provider_AddressCode, T1.Provider_AddSMS, T1.Provider_PaymentTechnician, T1.Provider_MailFIPSCountyID, T1.Provider_FRPMSite, T1.Provider_SubsidyStartDate, T1.Provider_SubsidyStopDate, T1.Provider_SundayHoursFrom, T1.Provider_SundayHoursTo, T1.Provider_MondayHoursFrom, T1.Provider_MondayHoursTo, T1.Provider_TuesdayHoursFrom, T1.Provider_TuesdayHoursTo, T1.Provider_WednesdayHoursFrom, T1.Provider_WednesdayHoursTo, T1.Provider_ThursdayHoursFrom, T1.Provider_ThursdayHoursTo, T1.Provider_FridayHoursFrom, T1.Provider_FridayHoursTo, T1.Provider_SaturdayHoursFrom, T1.Provider_SaturdayHoursTo, T1.Provider_AlternativeProviderID)
    FROM (
        SELECT 
            T.ProviderID AS Provider_ID, 
            T.ProviderCategory AS Provider_Category, 
            T.ProviderName AS Provider_Name, 
            T.AttendancePassword AS Provider_AttendancePassword, 
            T.ChildRegistrationPassword AS Provider_ChildRegistrationPassword, 
            T.Address1 AS Provider_Address1, 
            T.Address2 AS Provider_Address2, 
            T.City AS Provider_City, 
            T.State AS Provider_State, 
            T.ZipCode AS Provider_ZipCode, 
            T.MailAddress1 AS Provider_MailAddress1, 
            T.MailAddress2 AS Provider_MailAddress2, 
            T.MailCity AS Provider_MailCity, 
            T.MailState AS Provider_MailState, 
            T.MailZipCode AS Provider_MailZipCode, 
            T.Phone AS Provider_Phone, 
            T.Extension AS Provider_Extension, 
            T.CellPhone AS Provider_CellPhone, 
            T.Fax AS Provider_Fax, 
            T.Email AS Provider_Email, 
            T.ProviderAPID AS Provider_APID, 
            T.TaxID AS Provider_TaxID, 
            T.VacationsAllowed AS Provider_VacationsAllowed, 
            T.TermNotices AS Provider_TermNotices, 
            T.HoldPayments AS Provider_HoldPayments, 
            T.AbsenceCharge AS Provider_AbsenceCharge, 
            T.FCCNetwork AS Provider_FCCNetwork, 
            T.Relative AS Provider_Relative, 
            T.Contact AS Provider_Contact, 
            T.PayeeName AS Provider_PayeeName, 
            T.Denied AS Provider_Denied, 
            T.DenialDate AS Provider_DenialDate, 
            T.ContractDate AS Provider_ContractDate, 
            T.Description AS Provider_Description, 
            T.SpanishSpeaking AS Provider_SpanishSpeaking, 
            T.SecondaryProviderID AS Provider_SecondaryID, 
            T.TrustlinePacketDueDate AS Provider_TrustlinePacketDueDate, 
            T.TrustlineReturnedDate AS Provider_TrustlineReturnedDate, 
            T.TrustlineResultsID AS Provider_TrustlineResultID, 
            T.TrustlineResultsDate AS Provider_TrustlineResultDate, 
            T.TrustlineReAppDate AS Provider_TrustlineReAppDate, 
            T.TrustlineRetForCorrDate AS Provider_TrustlineReturnedForCorrectionDate, 
            T.TrustlineForwardToDOJDate AS Provider_TrustlineForwardToDOJDate, 
            T.TrustlineNotes AS Provider_TrustlineNotes, 
            T.TrustlineApproval AS Provider_TrustlineApproval, 
            T.AgencyOwnedCenter AS Provider_AgencyOwnedCenter, 
            T.MaximumEnrollment AS Provider_MaximumEnrollment, 
            T.RateBookID AS Provider_RateBookID, 
            T.Purge AS Provider_Purge, 
            T.DatePacketGiven AS Provider_DatePacketGiven, 
            T.CaseNumber AS Provider_CaseNumber, 
            T.ServiceStartDate AS Provider_ServiceStartDate, 
            T.ServiceStopDate AS Provider_ServiceStopDate, 
            T.ICReport AS Provider_ICReport, 
            T.DateUpdated AS Provider_DateUpdated, 
            T.HoursFrom AS Provider_HoursFrom, 
            T.HoursTo AS Provider_HoursTo, 
            T.HoursMonday AS Provider_HoursMonday, 
            T.HoursTuesday AS Provider_HoursTuesday, 
            T.HoursWednesday AS Provider_HoursWednesday, 
            T.HoursThursday AS Provider_HoursThursday, 
            T.HoursFriday AS Provider_HoursFriday, 
            T.HoursSaturday AS Provider_HoursSaturday, 
            T.HoursSunday AS Provider_HoursSunday, 
            T.HoursFlex AS Provider_HoursFlex, 
            T.Hours24 AS Provider_Hours24, 
            T.NonTraditionalHours AS Provider_NonTraditionalHours, 
            T.SchoolAgeOption AS Provider_SchoolAgeOption, 
            T.AgesFrom AS Provider_AgesFrom, 
            T.AgesFromMonths AS Provider_AgesFromMonths, 
            T.AgesTo AS Provider_AgesTo, 
            T.AgesToMonths AS Provider_AgesToMonths, 
            T.ReasonClosed AS Provider_ReasonClosed, 
            T.LicCapInf AS Provider_LicCapInf, 
            T.LicenseNoInfant AS Provider_LicenseNoInfant, 
            T.LicCapPS AS Provider_LicCapPS, 
            T.LicenseNoPreSchool AS Provider_LicenseNoPreSchool, 
            T.LicCapSA AS Provider_LicCapSA, 
            T.LicenseNoSchool AS Provider_LicenseNoSchool, 
            T.LicCapFCC AS Provider_LicCapFCC, 
            T.LicenseNoFCC AS Provider_LicenseNoFCC, 
            T.LicenseDate AS Provider_LicenseDate, 
            T.DirectDeposit AS Provider_DirectDeposit, 
            T.DirectDepositStartDate AS Provider_DirectDepositStartDate, 
            T.DirectDepositStopDate AS Provider_DirectDepositStopDate, 
            T.BankTransitNumber AS Provider_BankTransitNumber, 
            T.BankAccountNumber AS Provider_BankAccountNumber, 
            T.ZENROVEXPayment AS Provider_ZENROVEXPayment, 
            T.Stage1Payment AS Provider_Stage1Payment, 
            T.InHomeCare AS Provider_InHomeCare, 
            T.SectarianCare AS Provider_SectarianCare, 
            T.DataTransferID AS Provider_DataTransferID, 
            T.UpdateUserID AS Provider_UpdateUserID, 
            T.UpdateDate AS Provider_UpdateDate, 
            T.EntryUserID AS Provider_EntryUserID, 
            T.EntryDate AS Provider_EntryDate, 
            T.DirectDepositAccountTypeID AS Provider_DirectDepositAccountTypeID, 
            T.RemittanceDelivery AS Provider_RemittanceDeliveryTypeID, 
            T.LimitPrograms AS Provider_LimitPrograms, 
            T.ProviderTypeID AS Provider_ProviderTypeID, 
            T.RMRDescriptionID AS Provider_RMRDescriptionID, 
            T.NativeLanguageID AS Provider_NativeLanguageID, 
            T.ProviderSpecialistID AS Provider_SpecialistID, 
            T.ProviderClassificationID AS Provider_ClassificationID, 
            T.TrustlineSpecialistID AS Provider_TrustlineSpecialistID, 
            T.FIPSCountyID AS Provider_CountyID, 
            T.QRISParticipationID AS Provider_QRISParticipationStatusID, 
            T.AccreditationStatusID AS Provider_AccreditationStatusID, 
            T.Paperless AS Provider_Paperless, 
            T.AttendanceLogin AS Provider_AttendanceLogin, 
            T.InitialSave AS Provider_InitialSave, 
            T.ReceiveTextMessages AS Provider_ReceiveTextMessages, 
            T.AddressCode AS Provider_AddressCode, 
            T.AddSMS AS Provider_AddSMS, 
            T.PaymentTechnician AS Provider_PaymentTechnician, 
            T.MailFIPSCountyID AS Provider_MailFIPSCountyID, 
            T.FRPMSite AS Provider_FRPMSite, 
            T.SubsidyStartDate AS Provider_SubsidyStartDate, 
            T.SubsidyStopDate AS Provider_SubsidyStopDate, 
            T.SundayHoursFrom AS Provider_SundayHoursFrom, 
            T.SundayHoursTo AS Provider_SundayHoursTo, 
            T.MondayHoursFrom AS Provider_MondayHoursFrom, 
            T.MondayHoursTo AS Provider_MondayHoursTo, 
            T.TuesdayHoursFrom AS Provider_TuesdayHoursFrom, 
            T.TuesdayHoursTo AS Provider_TuesdayHoursTo, 
            T.WednesdayHoursFrom AS Provider_WednesdayHoursFrom, 
            T.WednesdayHoursTo AS Provider_WednesdayHoursTo, 
            T.ThursdayHoursFrom AS Provider_ThursdayHoursFrom, 
            T.ThursdayHoursTo AS Provider_ThursdayHoursTo, 
            T.FridayHoursFrom AS Provider_FridayHoursFrom, 
            T.FridayHoursTo AS Provider_FridayHoursTo, 
            T.SaturdayHoursFrom AS Provider_SaturdayHoursFrom, 
            T.SaturdayHoursTo AS Provider_SaturdayHoursTo, 
            T.AlternativeProviderID AS Provider_AlternativeProviderID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblProvider AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Mapping View for the Extent [CAREDataStoreContainer].[tblSchedule]
        '''</summary>
        Private Shared Function GetView261() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            
            ' Maps tblSchedule onto CAREData.Schedule, one entity per row with no filter, using
            ' the same alias-then-positional-constructor pattern as the Provider view. Unlike
            ' ProviderPaymentEntry, Schedule carries its foreign keys, such as ChildID, ProviderID
            ' and AgeGroupID, as plain scalar properties, so no RELATIONSHIP clause or reference
            ' is built here. Two mappings need care. CertificateStatusID is read into
            ' Schedule_ScheduleStatusID. AVS_ECCBReferralNo is aliased as the dotted name
            ' [Schedule.AVS_ECCBReferralNo], which must keep its brackets wherever it is
            ' referenced, because a bare dot would be read as member access.
            Return New  System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing Schedules
        [CAREData.Schedule](T1.Schedule_ID, T1.Schedule_StartDate, T1.Schedule_StopDate, T1.Schedule_WeeklyHoursRegular, T1.Schedule_WeeklyHoursVacation, T1.Schedule_PrimaryProvider, T1.Schedule_IncludeInProjection, T1.Schedule_IncludeInFamilyFee, T1.Schedule_PayFamily, T1.Schedule_Related, T1.Schedule_SiblingDiscount, T1.Schedule_PayActual, T1.Schedule_PayEnrolled, T1.Schedule_Premium, T1.Schedule_SpecialNeedsRMRMultiplier, T1.Schedule_UseCurrentDate, T1.Schedule_ReferenceNumber, T1.Schedule_Memo, T1.Schedule_UserID, T1.Schedule_LastUpdated, T1.Schedule_UpdateUserID, T1.Schedule_UpdateDate, T1.Schedule_EntryUserID, T1.Schedule_EntryDate, T1.Schedule_UniqueID, T1.Schedule_ChildUniqueID, T1.Schedule_AgeGroupID, T1.Schedule_ChildID, T1.Schedule_ProviderID, T1.Schedule_BillingCategoryID, T1.Schedule_ClassroomID, T1.Schedule_ScheduleStatusID, T1.Schedule_ProviderPaymentNotes, T1.Schedule_PaymentTechnicianNotes, T1.Schedule_CertificationNoteRegular, T1.Schedule_CertificationNoteVacation, T1.[Schedule.AVS_ECCBReferralNo])
    FROM (
        SELECT 
            T.ScheduleID AS Schedule_ID, 
            T.StartDate AS Schedule_StartDate, 
            T.StopDate AS Schedule_StopDate, 
            T.WeeklyHoursRegular AS Schedule_WeeklyHoursRegular, 
            T.WeeklyHoursVacation AS Schedule_WeeklyHoursVacation, 
            T.PrimaryProvider AS Schedule_PrimaryProvider, 
            T.IncludeInProjection AS Schedule_IncludeInProjection, 
            T.IncludeInFamilyFee AS Schedule_IncludeInFamilyFee, 
            T.PayFamily AS Schedule_PayFamily, 
            T.Related AS Schedule_Related, 
            T.SiblingDiscount AS Schedule_SiblingDiscount, 
            T.PayActual AS Schedule_PayActual, 
            T.PayEnrolled AS Schedule_PayEnrolled, 
            T.Premium AS Schedule_Premium, 
            T.SpecialNeedsRMRMultiplier AS Schedule_SpecialNeedsRMRMultiplier, 
            T.UseCurrentDate AS Schedule_UseCurrentDate, 
            T.ReferenceNumber AS Schedule_ReferenceNumber, 
            T.Memo AS Schedule_Memo, 
            T.UserID AS Schedule_UserID, 
            T.LastUpdated AS Schedule_LastUpdated, 
            T.UpdateUserID AS Schedule_UpdateUserID, 
            T.UpdateDate AS Schedule_UpdateDate, 
            T.EntryUserID AS Schedule_EntryUserID, 
            T.EntryDate AS Schedule_EntryDate, 
            T.ScheduleUniqueID AS Schedule_UniqueID, 
            T.ChildUniqueID AS Schedule_ChildUniqueID, 
            T.AgeGroupID AS Schedule_AgeGroupID, 
            T.ChildID AS Schedule_ChildID, 
            T.ProviderID AS Schedule_ProviderID, 
            T.BillingCategoryID AS Schedule_BillingCategoryID, 
            T.ClassroomID AS Schedule_ClassroomID, 
            T.CertificateStatusID AS Schedule_ScheduleStatusID, 
            T.ProviderPaymentNotes AS Schedule_ProviderPaymentNotes, 
            T.PaymentTechnicianNotes AS Schedule_PaymentTechnicianNotes, 
            T.CertificationNoteRegular AS Schedule_CertificationNoteRegular, 
            T.CertificationNoteVacation AS Schedule_CertificationNoteVacation, 
            T.AVS_ECCBReferralNo AS [Schedule.AVS_ECCBReferralNo], 
            True AS _from0
        FROM CAREDataStoreContainer.tblSchedule AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Mapping View for the Extent [CAREDataStoreContainer].[tlkpRace]
        '''</summary>
        Private Shared Function GetView262() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            
            ' Smallest view here: each tlkpRace row becomes a CAREData.Race built from three
            ' values in constructor order, which is ID, name, then code. The name comes from the
            ' column called Race, and RaceCode feeds Race_Code. If the entity is to expose another
            ' column, that column must be added to the inner SELECT and also, in the right
            ' position, to the constructor call. With no WHERE clause, every row maps, and an
            ' empty table simply yields an empty entity set.
            Return New  System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing Races
        [CAREData.Race](T1.Race_ID, T1.Race_Name, T1.Race_Code)
    FROM (
        SELECT 
            T.RaceID AS Race_ID, 
            T.Race AS Race_Name, 
            T.RaceCode AS Race_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpRace AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Mapping View for the Extent [CAREDataStoreContainer].[tblTimeSheetResult]
        '''</summary>
        Private Shared Function GetView263() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            
            ' Builds one CAREData.ProviderPaymentEntry per tblTimeSheetResult row, keyed by
            ' ResultID, from sixteen scalar values taken by position. Its ten foreign-key columns
            ' are not entity properties. Instead, each WITH RELATIONSHIP clause turns one key into
            ' a reference with CREATEREF. For example, a row with ChildID 7 gets a reference,
            ' through FK_tblTimeSheetResult_tblChild, to the Children entity whose key is 7. The
            ' last two names in each clause are the from and to roles. The first five clauses name
            ' the entry's role tblTimeSheetResult, and the last five name it ProviderPaymentEntry;
            ' each must match its association's role names.
            Return New  System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ProviderPaymentEntries
        [CAREData.ProviderPaymentEntry](T1.ProviderPaymentEntry_ID, T1.ProviderPaymentEntry_StartDate, T1.ProviderPaymentEntry_StopDate, T1.ProviderPaymentEntry_Evening, T1.ProviderPaymentEntry_Weekend, T1.ProviderPaymentEntry_Rate, T1.ProviderPaymentEntry_Units, T1.ProviderPaymentEntry_Total, T1.ProviderPaymentEntry_InExcessOfMonthlyRMR, T1.ProviderPaymentEntry_Breakfast, T1.ProviderPaymentEntry_Lunch, T1.ProviderPaymentEntry_Snack, T1.ProviderPaymentEntry_Dinner, T1.ProviderPaymentEntry_RMRCapped, T1.ProviderPaymentEntry_Notes, T1.ProviderPaymentEntry_FamilySpecialistNotes) WITH 
        RELATIONSHIP(CREATEREF(CAREEntities.Children, ROW(T1.[FK_tblTimeSheetResult_tblChild.Child.ID]),[CAREData.Child]),[CAREData.FK_tblTimeSheetResult_tblChild],tblTimeSheetResult,Child) 
        RELATIONSHIP(CREATEREF(CAREEntities.Families, ROW(T1.[FK_tblTimeSheetResult_tblFamily.Family.ID]),[CAREData.Family]),[CAREData.FK_tblTimeSheetResult_tblFamily],tblTimeSheetResult,Family) 
        RELATIONSHIP(CREATEREF(CAREEntities.Providers, ROW(T1.[FK_tblTimeSheetResult_tblProvider.Provider.ID]),[CAREData.Provider]),[CAREData.FK_tblTimeSheetResult_tblProvider],tblTimeSheetResult,Provider) 
        RELATIONSHIP(CREATEREF(CAREEntities.Schedules, ROW(T1.[FK_tblTimeSheetResult_tblSchedule.Schedule.ID]),[CAREData.Schedule]),[CAREData.FK_tblTimeSheetResult_tblSchedule],tblTimeSheetResult,Schedule) 
        RELATIONSHIP(CREATEREF(CAREEntities.Users, ROW(T1.[FK_tblTimeSheetResult_tlkpUser.User.ID]),[CAREData.User]),[CAREData.FK_tblTimeSheetResult_tlkpUser],tblTimeSheetResult,User) 
        RELATIONSHIP(CREATEREF(CAREEntities.CareTimes, ROW(T1.[FK_tblTimeSheetResult_tlkpCareTime.tlkpCareTime.ID]),[CAREData.CareTime]),[CAREData.FK_tblTimeSheetResult_tlkpCareTime],ProviderPaymentEntry,tlkpCareTime) 
        RELATIONSHIP(CREATEREF(CAREEntities.PaymentTypes, ROW(T1.[FK_tblTimeSheetResult_tlkpPaymentType.tlkpPaymentType.ID]),[CAREData.PaymentType]),[CAREData.FK_tblTimeSheetResult_tlkpPaymentType],ProviderPaymentEntry,tlkpPaymentType) 
        RELATIONSHIP(CREATEREF(CAREEntities.RateTypes, ROW(T1.[FK_tblTimeSheetResult_tlkpRateType.tlkpRateType.ID]),[CAREData.RateType]),[CAREData.FK_tblTimeSheetResult_tlkpRateType],ProviderPaymentEntry,tlkpRateType) 
        RELATIONSHIP(CREATEREF(CAREEntities.Programs, ROW(T1.[FK_tblTimeSheetResult_tblProgram.tblProgram.ID]),[CAREData.Program]),[CAREData.FK_tblTimeSheetResult_tblProgram],ProviderPaymentEntry,tblProgram) 
        RELATIONSHIP(CREATEREF(CAREEntities.ScheduleDetails, ROW(T1.[FK_tblTimeSheetResult_tblScheduleDetail.tblScheduleDetail.ID]),[CAREData.ScheduleDetail]),[CAREData.FK_tblTimeSheetResult_tblScheduleDetail],ProviderPaymentEntry,tblScheduleDetail) 
    FROM (
        SELECT 
            T.ResultID AS ProviderPaymentEntry_ID, 
            T.StartDate AS ProviderPaymentEntry_StartDate, 
            T.StopDate AS ProviderPaymentEntry_StopDate, 
            T.Evening AS ProviderPaymentEntry_Evening, 
            T.Weekend AS ProviderPaymentEntry_Weekend, 
            T.Rate AS ProviderPaymentEntry_Rate, 
            T.Units AS ProviderPaymentEntry_Units, 
            T.Total AS ProviderPaymentEntry_Total, 
            T.InExcessOfMonthlyRMR AS ProviderPaymentEntry_InExcessOfMonthlyRMR, 
            T.Breakfast AS ProviderPaymentEntry_Breakfast, 
            T.Lunch AS ProviderPaymentEntry_Lunch, 
            T.Snack AS ProviderPaymentEntry_Snack, 
            T.Dinner AS ProviderPaymentEntry_Dinner, 
            T.RMRCapped AS ProviderPaymentEntry_RMRCapped, 
            T.Notes AS ProviderPaymentEntry_Notes, 
            T.FamilySpecialistNotes AS ProviderPaymentEntry_FamilySpecialistNotes, 
            True AS _from0, 
            T.ChildID AS [FK_tblTimeSheetResult_tblChild.Child.ID], 
            T.FamilyID AS [FK_tblTimeSheetResult_tblFamily.Family.ID], 
            T.ProviderID AS [FK_tblTimeSheetResult_tblProvider.Provider.ID], 
            T.ScheduleID AS [FK_tblTimeSheetResult_tblSchedule.Schedule.ID], 
            T.UserID AS [FK_tblTimeSheetResult_tlkpUser.User.ID], 
            T.CareTimeID AS [FK_tblTimeSheetResult_tlkpCareTime.tlkpCareTime.ID], 
            T.PaymentTypeID AS [FK_tblTimeSheetResult_tlkpPaymentType.tlkpPaymentType.ID], 
            T.RateTypeID AS [FK_tblTimeSheetResult_tlkpRateType.tlkpRateType.ID], 
            T.ProgramID AS [FK_tblTimeSheetResult_tblProgram.tblProgram.ID], 
            T.ScheduleDetailID AS [FK_tblTimeSheetResult_tblScheduleDetail.tblScheduleDetail.ID]
        FROM CAREDataStoreContainer.tblTimeSheetResult AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Mapping View for the Extent [CAREData].[FK_tblTimeSheetResult_tblChild]
        '''</summary>
        Private Shared Function GetView264() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            
            ' Rebuilds the FK_tblTimeSheetResult_tblChild association set from tblTimeSheetResult
            ' alone, one link per row, working outward in three layers. T1 picks ChildID and
            ' ResultID, T2 turns ResultID into a reference to ProviderPaymentEntries, and T3 turns
            ' ChildID into a reference to Children. The outer constructor takes the Child end
            ' first and the tblTimeSheetResult end second, matching the association's role order.
            ' A row with ResultID 42 and ChildID 7 links entry 42 to child 7. ChildID also drives
            ' the Child RELATIONSHIP clause of the ProviderPaymentEntry view, so any change here
            ' must be mirrored there.
            Return New  System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblTimeSheetResult_tblChild
        [CAREData.FK_tblTimeSheetResult_tblChild](T3.[FK_tblTimeSheetResult_tblChild.Child], T3.[FK_tblTimeSheetResult_tblChild.tblTimeSheetResult])
    FROM (
        SELECT -- Constructing Child
            CreateRef(CAREEntities.Children, row(T2.[FK_tblTimeSheetResult_tblChild.Child.ID]), [CAREData.Child]) AS [FK_tblTimeSheetResult_tblChild.Child], 
            T2.[FK_tblTimeSheetResult_tblChild.tblTimeSheetResult]
        FROM (
            SELECT -- Constructing tblTimeSheetResult
                T1.[FK_tblTimeSheetResult_tblChild.Child.ID], 
                CreateRef(CAREEntities.ProviderPaymentEntries, row(T1.[FK_tblTimeSheetResult_tblChild.tblTimeSheetResult.ID]), [CAREData.ProviderPaymentEntry]) AS [FK_tblTimeSheetResult_tblChild.tblTimeSheetResult]
            FROM (
                SELECT 
                    T.ChildID AS [FK_tblTimeSheetResult_tblChild.Child.ID], 
                    T.ResultID AS [FK_tblTimeSheetResult_tblChild.tblTimeSheetResult.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblTimeSheetResult AS T
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function
        
        '''<summary>
        '''Mapping View for the Extent [CAREData].[FK_tblTimeSheetResult_tblFamily]
        '''</summary>
        Private Shared Function GetView265() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            
            ' Same three-layer shape as the Child association view, but for
            ' FK_tblTimeSheetResult_tblFamily. FamilyID becomes a reference into Families,
            ' ResultID becomes a reference into ProviderPaymentEntries, and the Family end is
            ' passed before the tblTimeSheetResult end. Each tblTimeSheetResult row yields one
            ' link. For example, ResultID 42 with FamilyID 3 links entry 42 to family 3. The
            ' Family RELATIONSHIP clause in the ProviderPaymentEntry view reads the same FamilyID
            ' column, so both must change together.
            Return New  System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblTimeSheetResult_tblFamily
        [CAREData.FK_tblTimeSheetResult_tblFamily](T3.[FK_tblTimeSheetResult_tblFamily.Family], T3.[FK_tblTimeSheetResult_tblFamily.tblTimeSheetResult])
    FROM (
        SELECT -- Constructing Family
            CreateRef(CAREEntities.Families, row(T2.[FK_tblTimeSheetResult_tblFamily.Family.ID]), [CAREData.Family]) AS [FK_tblTimeSheetResult_tblFamily.Family], 
            T2.[FK_tblTimeSheetResult_tblFamily.tblTimeSheetResult]
        FROM (
            SELECT -- Constructing tblTimeSheetResult
                T1.[FK_tblTimeSheetResult_tblFamily.Family.ID], 
                CreateRef(CAREEntities.ProviderPaymentEntries, row(T1.[FK_tblTimeSheetResult_tblFamily.tblTimeSheetResult.ID]), [CAREData.ProviderPaymentEntry]) AS [FK_tblTimeSheetResult_tblFamily.tblTimeSheetResult]
            FROM (
                SELECT 
                    T.FamilyID AS [FK_tblTimeSheetResult_tblFamily.Family.ID], 
                    T.ResultID AS [FK_tblTimeSheetResult_tblFamily.tblTimeSheetResult.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblTimeSheetResult AS T
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function
        
        '''<summary>
        '''Mapping View for the Extent [CAREData].[FK_tblTimeSheetResult_tblProvider]
        '''</summary>
        Private Shared Function GetView266() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            
            ' Third association view with the same layering, here over ProviderID. T1 reads
            ' ProviderID and ResultID, T2 makes the ProviderPaymentEntries reference, T3 makes the
            ' Providers reference, and the outer constructor places the Provider end before the
            ' tblTimeSheetResult end. Many rows may share one ProviderID, so several links can
            ' point at the same provider while each entry appears once. For instance, ResultID 42
            ' and 43 both carrying ProviderID 9 give two links to provider 9. Keep ProviderID in
            ' step with the Provider RELATIONSHIP clause of the ProviderPaymentEntry view and with
            ' the ProviderID key read by the Provider view above.
            Return New  System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblTimeSheetResult_tblProvider
        [CAREData.FK_tblTimeSheetResult_tblProvider](T3.[FK_tblTimeSheetResult_tblProvider.Provider], T3.[FK_tblTimeSheetResult_tblProvider.tblTimeSheetResult])
    FROM (
        SELECT -- Constructing Provider
            CreateRef(CAREEntities.Providers, row(T2.[FK_tblTimeSheetResult_tblProvider.Provider.ID]), [CAREData.Provider]) AS [FK_tblTimeSheetResult_tblProvider.Provider], 
            T2.[FK_tblTimeSheetResult_tblProvider.tblTimeSheetResult]
        FROM (
            SELECT -- Constructing tblTimeSheetResult
                T1.[FK_tblTimeSheetResult_tblProvider.Provider.ID], 
                CreateRef(CAREEntities.ProviderPaymentEntries, row(T1.[FK_tblTimeSheetResult_tblProvider.tblTimeSheetResult.ID]), [CAREData.ProviderPaymentEntry]) AS [FK_tblTimeSheetResult_tblProvider.tblTimeSheetResult]
            FROM (
                SELECT 
                    T.ProviderID AS [FK_tblTimeSheetResult_tblProvider.Provider.ID], 
                    T.ResultID AS [FK_tblTimeSheetResult_tblProvider.tblTimeSheetResult.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblTimeSheetResult AS T
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function
        
    End Class
    
End Namespace
