Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache
        
        Private Shared Function GetView632() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ImportFamilyNeedStatus
        [CAREData.ImportFamilyNeedStatus](T1.ImportFamilyNeedStatus_ID, T1.ImportFamilyNeedStatus_FamilyUniqueID, T1.ImportFamilyNeedStatus_NeedStatusID, T1.ImportFamilyNeedStatus_FamilyMemberID, T1.ImportFamilyNeedStatus_StartDate, T1.ImportFamilyNeedStatus_StopDate)
    FROM (
        SELECT 
            T.ID AS ImportFamilyNeedStatus_ID, 
            T.FamilyUniqueID AS ImportFamilyNeedStatus_FamilyUniqueID, 
            T.NeedStatusID AS ImportFamilyNeedStatus_NeedStatusID, 
            T.FamilyMemberID AS ImportFamilyNeedStatus_FamilyMemberID, 
            T.StartDate AS ImportFamilyNeedStatus_StartDate, 
            T.StopDate AS ImportFamilyNeedStatus_StopDate, 
            True AS _from0
        FROM CAREDataStoreContainer.timpFamilyNeedStatus AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView633() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing timpFamilyNotes
        [CAREData.Store.timpFamilyNotes](T1.timpFamilyNotes_ID, T1.timpFamilyNotes_FamilyUniqueID, T1.timpFamilyNotes_NotesDate, T1.timpFamilyNotes_Notes)
    FROM (
        SELECT 
            T.ID AS timpFamilyNotes_ID, 
            T.FamilyUniqueID AS timpFamilyNotes_FamilyUniqueID, 
            T.NotesDate AS timpFamilyNotes_NotesDate, 
            T.Notes AS timpFamilyNotes_Notes, 
            True AS _from0
        FROM CAREEntities.ImportFamilyNotes AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView634() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ImportFamilyNotes
        [CAREData.ImportFamilyNote](T1.ImportFamilyNote_ID, T1.ImportFamilyNote_FamilyUniqueID, T1.ImportFamilyNote_NotesDate, T1.ImportFamilyNote_Notes)
    FROM (
        SELECT 
            T.ID AS ImportFamilyNote_ID, 
            T.FamilyUniqueID AS ImportFamilyNote_FamilyUniqueID, 
            T.NotesDate AS ImportFamilyNote_NotesDate, 
            T.Notes AS ImportFamilyNote_Notes, 
            True AS _from0
        FROM CAREDataStoreContainer.timpFamilyNotes AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView635() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing timpFamilySchool
        [CAREData.Store.timpFamilySchool](T1.timpFamilySchool_ID, T1.timpFamilySchool_FamilyUniqueID, T1.timpFamilySchool_ParentTypeID, T1.timpFamilySchool_SchoolName, T1.timpFamilySchool_PhoneNumber, T1.timpFamilySchool_Extension, T1.timpFamilySchool_CommTypeID, T1.timpFamilySchool_Address1, T1.timpFamilySchool_Address2, T1.timpFamilySchool_City, T1.timpFamilySchool_State, T1.timpFamilySchool_ZipCode, T1.timpFamilySchool_StartDate, T1.timpFamilySchool_StopDate, T1.timpFamilySchool_Notes, T1.timpFamilySchool_EffectiveDate, T1.timpFamilySchool_GradesReceived, T1.timpFamilySchool_Memo, T1.timpFamilySchool_Sunday, T1.timpFamilySchool_Monday, T1.timpFamilySchool_Tuesday, T1.timpFamilySchool_Wednesday, T1.timpFamilySchool_Thursday, T1.timpFamilySchool_Friday, T1.timpFamilySchool_Saturday, T1.timpFamilySchool_Variable, T1.timpFamilySchool_Starttime, T1.timpFamilySchool_Stoptime, T1.timpFamilySchool_Hours, T1.timpFamilySchool_WeeklyHours)
    FROM (
        SELECT 
            T.ID AS timpFamilySchool_ID, 
            T.FamilyUniqueID AS timpFamilySchool_FamilyUniqueID, 
            T.ParentTypeID AS timpFamilySchool_ParentTypeID, 
            T.SchoolName AS timpFamilySchool_SchoolName, 
            T.PhoneNumber AS timpFamilySchool_PhoneNumber, 
            T.Extension AS timpFamilySchool_Extension, 
            T.CommTypeID AS timpFamilySchool_CommTypeID, 
            T.Address1 AS timpFamilySchool_Address1, 
            T.Address2 AS timpFamilySchool_Address2, 
            T.City AS timpFamilySchool_City, 
            T.State AS timpFamilySchool_State, 
            T.ZipCode AS timpFamilySchool_ZipCode, 
            T.StartDate AS timpFamilySchool_StartDate, 
            T.StopDate AS timpFamilySchool_StopDate, 
            T.Notes AS timpFamilySchool_Notes, 
            T.EffectiveDate AS timpFamilySchool_EffectiveDate, 
            T.GradesReceived AS timpFamilySchool_GradesReceived, 
            T.Memo AS timpFamilySchool_Memo, 
            T.Sunday AS timpFamilySchool_Sunday, 
            T.Monday AS timpFamilySchool_Monday, 
            T.Tuesday AS timpFamilySchool_Tuesday, 
            T.Wednesday AS timpFamilySchool_Wednesday, 
            T.Thursday AS timpFamilySchool_Thursday, 
            T.Friday AS timpFamilySchool_Friday, 
            T.Saturday AS timpFamilySchool_Saturday, 
            T.Variable AS timpFamilySchool_Variable, 
            T.Starttime AS timpFamilySchool_Starttime, 
            T.Stoptime AS timpFamilySchool_Stoptime, 
            T.Hours AS timpFamilySchool_Hours, 
            T.WeeklyHours AS timpFamilySchool_WeeklyHours, 
            True AS _from0
        FROM CAREEntities.ImportFamilySchools AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView636() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ImportFamilySchools
        [CAREData.ImportFamilySchool](T1.ImportFamilySchool_ID, T1.ImportFamilySchool_FamilyUniqueID, T1.ImportFamilySchool_ParentTypeID, T1.ImportFamilySchool_SchoolName, T1.ImportFamilySchool_PhoneNumber, T1.ImportFamilySchool_Extension, T1.ImportFamilySchool_CommTypeID, T1.ImportFamilySchool_Address1, T1.ImportFamilySchool_Address2, T1.ImportFamilySchool_City, T1.ImportFamilySchool_State, T1.ImportFamilySchool_ZipCode, T1.ImportFamilySchool_StartDate, T1.ImportFamilySchool_StopDate, T1.ImportFamilySchool_Notes, T1.ImportFamilySchool_EffectiveDate, T1.ImportFamilySchool_GradesReceived, T1.ImportFamilySchool_Memo, T1.ImportFamilySchool_Sunday, T1.ImportFamilySchool_Monday, T1.ImportFamilySchool_Tuesday, T1.ImportFamilySchool_Wednesday, T1.ImportFamilySchool_Thursday, T1.ImportFamilySchool_Friday, T1.ImportFamilySchool_Saturday, T1.ImportFamilySchool_Variable, T1.ImportFamilySchool_Starttime, T1.ImportFamilySchool_Stoptime, T1.ImportFamilySchool_Hours, T1.ImportFamilySchool_WeeklyHours)
    FROM (
        SELECT 
            T.ID AS ImportFamilySchool_ID, 
            T.FamilyUniqueID AS ImportFamilySchool_FamilyUniqueID, 
            T.ParentTypeID AS ImportFamilySchool_ParentTypeID, 
            T.SchoolName AS ImportFamilySchool_SchoolName, 
            T.PhoneNumber AS ImportFamilySchool_PhoneNumber, 
            T.Extension AS ImportFamilySchool_Extension, 
            T.CommTypeID AS ImportFamilySchool_CommTypeID, 
            T.Address1 AS ImportFamilySchool_Address1, 
            T.Address2 AS ImportFamilySchool_Address2, 
            T.City AS ImportFamilySchool_City, 
            T.State AS ImportFamilySchool_State, 
            T.ZipCode AS ImportFamilySchool_ZipCode, 
            T.StartDate AS ImportFamilySchool_StartDate, 
            T.StopDate AS ImportFamilySchool_StopDate, 
            T.Notes AS ImportFamilySchool_Notes, 
            T.EffectiveDate AS ImportFamilySchool_EffectiveDate, 
            T.GradesReceived AS ImportFamilySchool_GradesReceived, 
            T.Memo AS ImportFamilySchool_Memo, 
            T.Sunday AS ImportFamilySchool_Sunday, 
            T.Monday AS ImportFamilySchool_Monday, 
            T.Tuesday AS ImportFamilySchool_Tuesday, 
            T.Wednesday AS ImportFamilySchool_Wednesday, 
            T.Thursday AS ImportFamilySchool_Thursday, 
            T.Friday AS ImportFamilySchool_Friday, 
            T.Saturday AS ImportFamilySchool_Saturday, 
            T.Variable AS ImportFamilySchool_Variable, 
            T.Starttime AS ImportFamilySchool_Starttime, 
            T.Stoptime AS ImportFamilySchool_Stoptime, 
            T.Hours AS ImportFamilySchool_Hours, 
            T.WeeklyHours AS ImportFamilySchool_WeeklyHours, 
            True AS _from0
        FROM CAREDataStoreContainer.timpFamilySchool AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView637() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing timpFamilySpecialist
        [CAREData.Store.timpFamilySpecialist](T1.timpFamilySpecialist_ID, T1.timpFamilySpecialist_FamilyUniqueID, T1.timpFamilySpecialist_SpecialistID, T1.timpFamilySpecialist_Primary)
    FROM (
        SELECT 
            T.ID AS timpFamilySpecialist_ID, 
            T.FamilyUniqueID AS timpFamilySpecialist_FamilyUniqueID, 
            T.SpecialistID AS timpFamilySpecialist_SpecialistID, 
            T.Primary AS timpFamilySpecialist_Primary, 
            True AS _from0
        FROM CAREEntities.ImportFamilySpecialists AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView638() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ImportFamilySpecialists
        [CAREData.ImportFamilySpecialist](T1.ImportFamilySpecialist_ID, T1.ImportFamilySpecialist_FamilyUniqueID, T1.ImportFamilySpecialist_SpecialistID, T1.ImportFamilySpecialist_Primary)
    FROM (
        SELECT 
            T.ID AS ImportFamilySpecialist_ID, 
            T.FamilyUniqueID AS ImportFamilySpecialist_FamilyUniqueID, 
            T.SpecialistID AS ImportFamilySpecialist_SpecialistID, 
            T.Primary AS ImportFamilySpecialist_Primary, 
            True AS _from0
        FROM CAREDataStoreContainer.timpFamilySpecialist AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView639() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing timpProvider
        [CAREData.Store.timpProvider](T1.timpProvider_ID, T1.timpProvider_ProviderID, T1.timpProvider_ProviderTypeID, T1.timpProvider_ProviderName, T1.timpProvider_Address1, T1.timpProvider_Address2, T1.timpProvider_City, T1.timpProvider_State, T1.timpProvider_ZipCode, T1.timpProvider_MailAddress1, T1.timpProvider_MailAddress2, T1.timpProvider_MailCity, T1.timpProvider_MailState, T1.timpProvider_MailZipCode, T1.timpProvider_Phone, T1.timpProvider_Extension, T1.timpProvider_CellPhone, T1.timpProvider_Fax, T1.timpProvider_Email, T1.timpProvider_ProviderAPID, T1.timpProvider_TaxID, T1.timpProvider_VacationsAllowed, T1.timpProvider_TermNotices, T1.timpProvider_HoldPayments, T1.timpProvider_AbsenceCharge, T1.timpProvider_FCCNetwork, T1.timpProvider_Relative, T1.timpProvider_Contact, T1.timpProvider_PayeeName, T1.timpProvider_Denied, T1.timpProvider_DenialDate, T1.timpProvider_ContractDate, T1.timpProvider_Description, T1.timpProvider_ProviderClassificationID, T1.timpProvider_SpanishSpeaking, T1.timpProvider_SecondaryProviderID, T1.timpProvider_AgencyOwnedCenter, T1.timpProvider_MaximumEnrollment, T1.timpProvider_NativeLanguageID, T1.timpProvider_RateBookID, T1.timpProvider_Purge, T1.timpProvider_DatePacketGiven, T1.timpProvider_CaseNumber, T1.timpProvider_ServiceStartDate, T1.timpProvider_ServiceStopDate, T1.timpProvider_ICReport, T1.timpProvider_DateUpdated, T1.timpProvider_HoursFrom, T1.timpProvider_HoursTo, T1.timpProvider_HoursMonday, T1.timpProvider_HoursTuesday, T1.timpProvider_HoursWednesday, T1.timpProvider_HoursThursday, T1.timpProvider_HoursFriday, T1.timpProvider_HoursSaturday, T1.timpProvider_HoursSunday, T1.timpProvider_HoursFlex, T1.timpProvider_Hours24, T1.timpProvider_NonTraditionalHours, T1.timpProvider_SchoolAgeOption, T1.timpProvider_AgesFrom, T1.timpProvider_AgesFromMonths, T1.timpProvider_AgesTo, T1.timpProvider_AgesToMonths, T1.timpProvider_ReasonClosed, T1.timpProvider_LicCapInf, T1.timpProvider_LicenseNoInfant, T1.timpProvider_LicCapPS, T1.timpProvider_LicenseNoPreSchool, T1.timpProvider_LicCapSA, T1.timpProvider_LicenseNoSchool, T1.timpProvider_LicCapFCC, T1.timpProvider_LicenseNoFCC, T1.timpProvider_LicenseDate, T1.timpProvider_DirectDeposit, T1.timpProvider_DirectDepositStartDate, T1.timpProvider_DirectDepositStopDate, T1.timpProvider_DirectDepositAccountTypeID, T1.timpProvider_BankTransitNumber, T1.timpProvider_BankAccountNumber, T1.timpProvider_InHomeCare, T1.timpProvider_SectarianCare)
    FROM (
        SELECT 
            T.ID AS timpProvider_ID, 
            T.ProviderID AS timpProvider_ProviderID, 
            T.ProviderTypeID AS timpProvider_ProviderTypeID, 
            T.ProviderName AS timpProvider_ProviderName, 
            T.Address1 AS timpProvider_Address1, 
            T.Address2 AS timpProvider_Address2, 
            T.City AS timpProvider_City, 
            T.State AS timpProvider_State, 
            T.ZipCode AS timpProvider_ZipCode, 
            T.MailAddress1 AS timpProvider_MailAddress1, 
            T.MailAddress2 AS timpProvider_MailAddress2, 
            T.MailCity AS timpProvider_MailCity, 
            T.MailState AS timpProvider_MailState, 
            T.MailZipCode AS timpProvider_MailZipCode, 
            T.Phone AS timpProvider_Phone, 
            T.Extension AS timpProvider_Extension, 
            T.CellPhone AS timpProvider_CellPhone, 
            T.Fax AS timpProvider_Fax, 
            T.Email AS timpProvider_Email, 
            T.ProviderAPID AS timpProvider_ProviderAPID, 
            T.TaxID AS timpProvider_TaxID, 
            T.VacationsAllowed AS timpProvider_VacationsAllowed, 
            T.TermNotices AS timpProvider_TermNotices, 
            T.HoldPayments AS timpProvider_HoldPayments, 
            T.AbsenceCharge AS timpProvider_AbsenceCharge, 
            T.FCCNetwork AS timpProvider_FCCNetwork, 
            T.Relative AS timpProvider_Relative, 
            T.Contact AS timpProvider_Contact, 
            T.PayeeName AS timpProvider_PayeeName, 
            T.Denied AS timpProvider_Denied, 
            T.DenialDate AS timpProvider_DenialDate, 
            T.ContractDate AS timpProvider_ContractDate, 
            T.Description AS timpProvider_Description, 
            T.ProviderClassificationID AS timpProvider_ProviderClassificationID, 
            T.SpanishSpeaking AS timpProvider_SpanishSpeaking, 
            T.SecondaryProviderID AS timpProvider_SecondaryProviderID, 
            T.AgencyOwnedCenter AS timpProvider_AgencyOwnedCenter, 
            T.MaximumEnrollment AS timpProvider_MaximumEnrollment, 
            T.NativeLanguageID AS timpProvider_NativeLanguageID, 
            T.RateBookID AS timpProvider_RateBookID, 
            T.Purge AS timpProvider_Purge, 
            T.DatePacketGiven AS timpProvider_DatePacketGiven, 
            T.CaseNumber AS timpProvider_CaseNumber, 
            T.ServiceStartDate AS timpProvider_ServiceStartDate, 
            T.ServiceStopDate AS timpProvider_ServiceStopDate, 
            T.ICReport AS timpProvider_ICReport, 
            T.DateUpdated AS timpProvider_DateUpdated, 
            T.HoursFrom AS timpProvider_HoursFrom, 
            T.HoursTo AS timpProvider_HoursTo, 
            T.HoursMonday AS timpProvider_HoursMonday, 
            T.HoursTuesday AS timpProvider_HoursTuesday, 
            T.HoursWednesday AS timpProvider_HoursWednesday, 
            T.HoursThursday AS timpProvider_HoursThursday, 
            T.HoursFriday AS timpProvider_HoursFriday, 
            T.HoursSaturday AS timpProvider_HoursSaturday, 
            T.HoursSunday AS timpProvider_HoursSunday, 
            T.HoursFlex AS timpProvider_HoursFlex, 
            T.Hours24 AS timpProvider_Hours24, 
            T.NonTraditionalHours AS timpProvider_NonTraditionalHours, 
            T.SchoolAgeOption AS timpProvider_SchoolAgeOption, 
            T.AgesFrom AS timpProvider_AgesFrom, 
            T.AgesFromMonths AS timpProvider_AgesFromMonths, 
            T.AgesTo AS timpProvider_AgesTo, 
            T.AgesToMonths AS timpProvider_AgesToMonths, 
            T.ReasonClosed AS timpProvider_ReasonClosed, 
            T.LicCapInf AS timpProvider_LicCapInf, 
            T.LicenseNoInfant AS timpProvider_LicenseNoInfant, 
            T.LicCapPS AS timpProvider_LicCapPS, 
            T.LicenseNoPreSchool AS timpProvider_LicenseNoPreSchool, 
            T.LicCapSA AS timpProvider_LicCapSA, 
            T.LicenseNoSchool AS timpProvider_LicenseNoSchool, 
            T.LicCapFCC AS timpProvider_LicCapFCC, 
            T.LicenseNoFCC AS timpProvider_LicenseNoFCC, 
            T.LicenseDate AS timpProvider_LicenseDate, 
            T.DirectDeposit AS timpProvider_DirectDeposit, 
            T.DirectDepositStartDate AS timpProvider_DirectDepositStartDate, 
            T.DirectDepositStopDate AS timpProvider_DirectDepositStopDate, 
            T.DirectDepositAccountTypeID AS timpProvider_DirectDepositAccountTypeID, 
            T.BankTransitNumber AS timpProvider_BankTransitNumber, 
            T.BankAccountNumber AS timpProvider_BankAccountNumber, 
            T.InHomeCare AS timpProvider_InHomeCare, 
            T.SectarianCare AS timpProvider_SectarianCare, 
            True AS _from0
        FROM CAREEntities.ImportProviders AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView640() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ImportProviders
        [CAREData.ImportProvider](T1.ImportProvider_ID, T1.ImportProvider_ProviderID, T1.ImportProvider_ProviderTypeID, T1.ImportProvider_ProviderName, T1.ImportProvider_Address1, T1.ImportProvider_Address2, T1.ImportProvider_City, T1.ImportProvider_State, T1.ImportProvider_ZipCode, T1.ImportProvider_MailAddress1, T1.ImportProvider_MailAddress2, T1.ImportProvider_MailCity, T1.ImportProvider_MailState, T1.ImportProvider_MailZipCode, T1.ImportProvider_Phone, T1.ImportProvider_Extension, T1.ImportProvider_CellPhone, T1.ImportProvider_Fax, T1.ImportProvider_Email, T1.ImportProvider_ProviderAPID, T1.ImportProvider_TaxID, T1.ImportProvider_VacationsAllowed, T1.ImportProvider_TermNotices, T1.ImportProvider_HoldPayments, T1.ImportProvider_AbsenceCharge, T1.ImportProvider_FCCNetwork, T1.ImportProvider_Relative, T1.ImportProvider_Contact, T1.ImportProvider_PayeeName, T1.ImportProvider_Denied, T1.ImportProvider_DenialDate, T1.ImportProvider_ContractDate, T1.ImportProvider_Description, T1.ImportProvider_ProviderClassificationID, T1.ImportProvider_SpanishSpeaking, T1.ImportProvider_SecondaryProviderID, T1.ImportProvider_AgencyOwnedCenter, T1.ImportProvider_MaximumEnrollment, T1.ImportProvider_NativeLanguageID, T1.ImportProvider_RateBookID, T1.ImportProvider_Purge, T1.ImportProvider_DatePacketGiven, T1.ImportProvider_CaseNumber, T1.ImportProvider_ServiceStartDate, T1.ImportProvider_ServiceStopDate, T1.ImportProvider_ICReport, T1.ImportProvider_DateUpdated, T1.ImportProvider_HoursFrom, T1.ImportProvider_HoursTo, T1.ImportProvider_HoursMonday, T1.ImportProvider_HoursTuesday, T1.ImportProvider_HoursWednesday, T1.ImportProvider_HoursThursday, T1.ImportProvider_HoursFriday, T1.ImportProvider_HoursSaturday, T1.ImportProvider_HoursSunday, T1.ImportProvider_HoursFlex, T1.ImportProvider_Hours24, T1.ImportProvider_NonTraditionalHours, T1.ImportProvider_SchoolAgeOption, T1.ImportProvider_AgesFrom, T1.ImportProvider_AgesFromMonths, T1.ImportProvider_AgesTo, T1.ImportProvider_AgesToMonths, T1.ImportProvider_ReasonClosed, T1.ImportProvider_LicCapInf, T1.ImportProvider_LicenseNoInfant, T1.ImportProvider_LicCapPS, T1.ImportProvider_LicenseNoPreSchool, T1.ImportProvider_LicCapSA, T1.ImportProvider_LicenseNoSchool, T1.ImportProvider_LicCapFCC, T1.ImportProvider_LicenseNoFCC, T1.ImportProvider_LicenseDate, T1.ImportProvider_DirectDeposit, T1.ImportProvider_DirectDepositStartDate, T1.ImportProvider_DirectDepositStopDate, T1.ImportProvider_DirectDepositAccountTypeID, T1.ImportProvider_BankTransitNumber, T1.ImportProvider_BankAccountNumber, T1.ImportProvider_InHomeCare, T1.ImportProvider_SectarianCare)
    FROM (
        SELECT 
            T.ID AS ImportProvider_ID, 
            T.ProviderID AS ImportProvider_ProviderID, 
            T.ProviderTypeID AS ImportProvider_ProviderTypeID, 
            T.ProviderName AS ImportProvider_ProviderName, 
            T.Address1 AS ImportProvider_Address1, 
            T.Address2 AS ImportProvider_Address2, 
            T.City AS ImportProvider_City, 
            T.State AS ImportProvider_State, 
            T.ZipCode AS ImportProvider_ZipCode, 
            T.MailAddress1 AS ImportProvider_MailAddress1, 
            T.MailAddress2 AS ImportProvider_MailAddress2, 
            T.MailCity AS ImportProvider_MailCity, 
            T.MailState AS ImportProvider_MailState, 
            T.MailZipCode AS ImportProvider_MailZipCode, 
            T.Phone AS ImportProvider_Phone, 
            T.Extension AS ImportProvider_Extension, 
            T.CellPhone AS ImportProvider_CellPhone, 
            T.Fax AS ImportProvider_Fax, 
            T.Email AS ImportProvider_Email, 
            T.ProviderAPID AS ImportProvider_ProviderAPID, 
            T.TaxID AS ImportProvider_TaxID, 
            T.VacationsAllowed AS ImportProvider_VacationsAllowed, 
            T.TermNotices AS ImportProvider_TermNotices, 
            T.HoldPayments AS ImportProvider_HoldPayments, 
            T.AbsenceCharge AS ImportProvider_AbsenceCharge, 
            T.FCCNetwork AS ImportProvider_FCCNetwork, 
            T.Relative AS ImportProvider_Relative, 
            T.Contact AS ImportProvider_Contact, 
            T.PayeeName AS ImportProvider_PayeeName, 
            T.Denied AS ImportProvider_Denied, 
            T.DenialDate AS ImportProvider_DenialDate, 
            T.ContractDate AS ImportProvider_ContractDate, 
            T.Description AS ImportProvider_Description, 
            T.ProviderClassificationID AS ImportProvider_ProviderClassificationID, 
            T.SpanishSpeaking AS ImportProvider_SpanishSpeaking, 
            T.SecondaryProviderID AS ImportProvider_SecondaryProviderID, 
            T.AgencyOwnedCenter AS ImportProvider_AgencyOwnedCenter, 
            T.MaximumEnrollment AS ImportProvider_MaximumEnrollment, 
            T.NativeLanguageID AS ImportProvider_NativeLanguageID, 
            T.RateBookID AS ImportProvider_RateBookID, 
            T.Purge AS ImportProvider_Purge, 
            T.DatePacketGiven AS ImportProvider_DatePacketGiven, 
            T.CaseNumber AS ImportProvider_CaseNumber, 
            T.ServiceStartDate AS ImportProvider_ServiceStartDate, 
            T.ServiceStopDate AS ImportProvider_ServiceStopDate, 
            T.ICReport AS ImportProvider_ICReport, 
            T.DateUpdated AS ImportProvider_DateUpdated, 
            T.HoursFrom AS ImportProvider_HoursFrom, 
            T.HoursTo AS ImportProvider_HoursTo, 
            T.HoursMonday AS ImportProvider_HoursMonday, 
            T.HoursTuesday AS ImportProvider_HoursTuesday, 
            T.HoursWednesday AS ImportProvider_HoursWednesday, 
            T.HoursThursday AS ImportProvider_HoursThursday, 
            T.HoursFriday AS ImportProvider_HoursFriday, 
            T.HoursSaturday AS ImportProvider_HoursSaturday, 
            T.HoursSunday AS ImportProvider_HoursSunday, 
            T.HoursFlex AS ImportProvider_HoursFlex, 
            T.Hours24 AS ImportProvider_Hours24, 
            T.NonTraditionalHours AS ImportProvider_NonTraditionalHours, 
            T.SchoolAgeOption AS ImportProvider_SchoolAgeOption, 
            T.AgesFrom AS ImportProvider_AgesFrom, 
            T.AgesFromMonths AS ImportProvider_AgesFromMonths, 
            T.AgesTo AS ImportProvider_AgesTo, 
            T.AgesToMonths AS ImportProvider_AgesToMonths, 
            T.ReasonClosed AS ImportProvider_ReasonClosed, 
            T.LicCapInf AS ImportProvider_LicCapInf, 
            T.LicenseNoInfant AS ImportProvider_LicenseNoInfant, 
            T.LicCapPS AS ImportProvider_LicCapPS, 
            T.LicenseNoPreSchool AS ImportProvider_LicenseNoPreSchool, 
            T.LicCapSA AS ImportProvider_LicCapSA, 
            T.LicenseNoSchool AS ImportProvider_LicenseNoSchool, 
            T.LicCapFCC AS ImportProvider_LicCapFCC, 
            T.LicenseNoFCC AS ImportProvider_LicenseNoFCC, 
            T.LicenseDate AS ImportProvider_LicenseDate, 
            T.DirectDeposit AS ImportProvider_DirectDeposit, 
            T.DirectDepositStartDate AS ImportProvider_DirectDepositStartDate, 
            T.DirectDepositStopDate AS ImportProvider_DirectDepositStopDate, 
            T.DirectDepositAccountTypeID AS ImportProvider_DirectDepositAccountTypeID, 
            T.BankTransitNumber AS ImportProvider_BankTransitNumber, 
            T.BankAccountNumber AS ImportProvider_BankAccountNumber, 
            T.InHomeCare AS ImportProvider_InHomeCare, 
            T.SectarianCare AS ImportProvider_SectarianCare, 
            True AS _from0
        FROM CAREDataStoreContainer.timpProvider AS T
    ) AS T1")
        End Function
        
    End Class
    
End Namespace
