' Supplies Entity Framework with ready-made mapping views, each an Entity SQL query that rebuilds
' one store-side table entity from the matching conceptual entity set. The class inherits
' DbMappingViewCache, and each shared GetView function wraps one query string in a new
' DbMappingView; the functions share no state and can be called in any order. Every query has the
' same two-level shape. An inner SELECT reads the conceptual set under the alias T and renames
' each property to a column alias. An outer SELECT VALUE then passes those aliases by position to
' the store type's constructor. The three views here cover providers, schedules and races, with no
' joins or filters in any of them.
Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache

        ''' <summary>
        ''' Builds the view for the provider store table from the CAREEntities.Providers set,
        ''' producing one store entity per provider. Most store columns take the conceptual
        ''' property's name behind a tblProvider_ prefix, but several are renamed, so a change on
        ''' either side must be traced through the inner aliases. For example, T.ID feeds
        ''' tblProvider_ProviderID, T.Category feeds tblProvider_ProviderCategory, T.CountyID feeds
        ''' tblProvider_FIPSCountyID, T.QRISParticipationStatusID feeds
        ''' tblProvider_QRISParticipationID, T.APID feeds tblProvider_ProviderAPID and
        ''' T.RemittanceDeliveryTypeID feeds tblProvider_RemittanceDelivery.
        ''' </summary>
        Private Shared Function GetView22() As DbMappingView
            ' Entity SQL type constructors take their arguments by position, so the list inside
            ' [CAREData.Store.tblProvider](...) must follow the property order of that store type;
            ' the inner SELECT merely supplies the named values. Here both lists run in the same
            ' order, from ProviderID through AlternativeProviderID. Adding or removing a column
            ' therefore means editing the inner alias list and the constructor list together.
            ' SELECT VALUE yields the constructed entities themselves rather than one-column rows.
            ' The inner constant True AS _from0 is not among the constructor arguments, and
            ' nothing filters on it, so every row of Providers comes through.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblProvider
        [CAREData.Store.tblProvider](T1.tblProvider_ProviderID, T1.tblProvider_ProviderTypeID, T1.tblProvider_ProviderCategory, T1.tblProvider_ProviderSpecialistID, T1.tblProvider_ProviderName, T1.tblProvider_ChildRegistrationPassword, T1.tblProvider_Address1, T1.tblProvider_Address2, T1.tblProvider_City, T1.tblProvider_State, T1.tblProvider_ZipCode, T1.tblProvider_FIPSCountyID, T1.tblProvider_MailAddress1, T1.tblProvider_MailAddress2, T1.tblProvider_MailCity, T1.tblProvider_MailState, T1.tblProvider_MailZipCode, T1.tblProvider_Phone, T1.tblProvider_Extension, T1.tblProvider_CellPhone, T1.tblProvider_Fax, T1.tblProvider_Email, T1.tblProvider_QRISParticipationID, T1.tblProvider_AccreditationStatusID, T1.tblProvider_ProviderAPID, T1.tblProvider_TaxID, T1.tblProvider_VacationsAllowed, T1.tblProvider_TermNotices, T1.tblProvider_HoldPayments, T1.tblProvider_AbsenceCharge, T1.tblProvider_FCCNetwork, T1.tblProvider_Relative, T1.tblProvider_Contact, T1.tblProvider_PayeeName, T1.tblProvider_Denied, T1.tblProvider_DenialDate, T1.tblProvider_ContractDate, T1.tblProvider_Description, T1.tblProvider_ProviderClassificationID, T1.tblProvider_SpanishSpeaking, T1.tblProvider_Paperless, T1.tblProvider_SecondaryProviderID, T1.tblProvider_TrustlinePacketDueDate, T1.tblProvider_TrustlineReturnedDate, T1.tblProvider_TrustlineResultsID, T1.tblProvider_TrustlineResultsDate, T1.tblProvider_TrustlineReAppDate, T1.tblProvider_TrustlineRetForCorrDate, T1.tblProvider_TrustlineForwardToDOJDate, T1.tblProvider_TrustlineSpecialistID, T1.tblProvider_TrustlineNotes, T1.tblProvider_TrustlineApproval, T1.tblProvider_AgencyOwnedCenter, T1.tblProvider_MaximumEnrollment, T1.tblProvider_NativeLanguageID, T1.tblProvider_RateBookID, T1.tblProvider_Purge, T1.tblProvider_DatePacketGiven, T1.tblProvider_CaseNumber, T1.tblProvider_ServiceStartDate, T1.tblProvider_ServiceStopDate, T1.tblProvider_ICReport, T1.tblProvider_DateUpdated, T1.tblProvider_HoursFrom, T1.tblProvider_HoursTo, T1.tblProvider_HoursMonday, T1.tblProvider_HoursTuesday, T1.tblProvider_HoursWednesday, T1.tblProvider_HoursThursday, T1.tblProvider_HoursFriday, T1.tblProvider_HoursSaturday, T1.tblProvider_HoursSunday, T1.tblProvider_HoursFlex, T1.tblProvider_Hours24, T1.tblProvider_NonTraditionalHours, T1.tblProvider_SchoolAgeOption, T1.tblProvider_AgesFrom, T1.tblProvider_AgesFromMonths, T1.tblProvider_AgesTo, T1.tblProvider_AgesToMonths, T1.tblProvider_ReasonClosed, T1.tblProvider_LicCapInf, T1.tblProvider_LicenseNoInfant, T1.tblProvider_LicCapPS, T1.tblProvider_LicenseNoPreSchool, T1.tblProvider_LicCapSA, T1.tblProvider_LicenseNoSchool, T1.tblProvider_LicCapFCC, T1.tblProvider_LicenseNoFCC, T1.tblProvider_LicenseDate, T1.tblProvider_DirectDeposit, T1.tblProvider_DirectDepositStartDate, T1.tblProvider_DirectDepositStopDate, T1.tblProvider_DirectDepositAccountTypeID, T1.tblProvider_BankTransitNumber, T1.tblProvider_BankAccountNumber, T1.tblProvider_RemittanceDelivery, T1.tblProvider_ZENROVEXPayment, T1.tblProvider_Stage1Payment, T1.tblProvider_InHomeCare, T1.tblProvider_SectarianCare, T1.tblProvider_RMRDescriptionID, T1.tblProvider_DataTransferID, T1.tblProvider_LimitPrograms, T1.tblProvider_UpdateUserID, T1.tblProvider_UpdateDate, T1.tblProvider_EntryUserID, T1.tblProvider_EntryDate, T1.tblProvider_AttendancePassword, T1.tblProvider_AttendanceLogin, T1.tblProvider_InitialSave, T1.tblProvider_ReceiveTextMessages, T1.tblProvider_AddressCode, T1.tblProvider_AddSMS, T1.tblProvider_PaymentTechnician, T1.tblProvider_MailFIPSCountyID, T1.tblProvider_FRPMSite, T1.tblProvider_SubsidyStartDate, T1.tblProvider_SubsidyStopDate, T1.tblProvider_SundayHoursFrom, T1.tblProvider_SundayHoursTo, T1.tblProvider_MondayHoursFrom, T1.tblProvider_MondayHoursTo, T1.tblProvider_TuesdayHoursFrom, T1.tblProvider_TuesdayHoursTo, T1.tblProvider_WednesdayHoursFrom, T1.tblProvider_WednesdayHoursTo, T1.tblProvider_ThursdayHoursFrom, T1.tblProvider_ThursdayHoursTo, T1.tblProvider_FridayHoursFrom, T1.tblProvider_FridayHoursTo, T1.tblProvider_SaturdayHoursFrom, T1.tblProvider_SaturdayHoursTo, T1.tblProvider_AlternativeProviderID)
    FROM (
        SELECT 
            T.ID AS tblProvider_ProviderID, 
            T.ProviderTypeID AS tblProvider_ProviderTypeID, 
            T.Category AS tblProvider_ProviderCategory, 
            T.SpecialistID AS tblProvider_ProviderSpecialistID, 
            T.Name AS tblProvider_ProviderName, 
            T.ChildRegistrationPassword AS tblProvider_ChildRegistrationPassword, 
            T.Address1 AS tblProvider_Address1, 
            T.Address2 AS tblProvider_Address2, 
            T.City AS tblProvider_City, 
            T.State AS tblProvider_State, 
            T.ZipCode AS tblProvider_ZipCode, 
            T.CountyID AS tblProvider_FIPSCountyID, 
            T.MailAddress1 AS tblProvider_MailAddress1, 
            T.MailAddress2 AS tblProvider_MailAddress2, 
            T.MailCity AS tblProvider_MailCity, 
            T.MailState AS tblProvider_MailState, 
            T.MailZipCode AS tblProvider_MailZipCode, 
            T.Phone AS tblProvider_Phone, 
            T.Extension AS tblProvider_Extension, 
            T.CellPhone AS tblProvider_CellPhone, 
            T.Fax AS tblProvider_Fax, 
            T.Email AS tblProvider_Email, 
            T.QRISParticipationStatusID AS tblProvider_QRISParticipationID, 
            T.AccreditationStatusID AS tblProvider_AccreditationStatusID, 
            T.APID AS tblProvider_ProviderAPID, 
            T.TaxID AS tblProvider_TaxID, 
            T.VacationsAllowed AS tblProvider_VacationsAllowed, 
            T.TermNotices AS tblProvider_TermNotices, 
            T.HoldPayments AS tblProvider_HoldPayments, 
            T.AbsenceCharge AS tblProvider_AbsenceCharge, 
            T.FCCNetwork AS tblProvider_FCCNetwork, 
            T.Relative AS tblProvider_Relative, 
            T.Contact AS tblProvider_Contact, 
            T.PayeeName AS tblProvider_PayeeName, 
            T.Denied AS tblProvider_Denied, 
            T.DenialDate AS tblProvider_DenialDate, 
            T.ContractDate AS tblProvider_ContractDate, 
            T.Description AS tblProvider_Description, 
            T.ClassificationID AS tblProvider_ProviderClassificationID, 
            T.SpanishSpeaking AS tblProvider_SpanishSpeaking, 
            T.Paperless AS tblProvider_Paperless, 
            T.SecondaryID AS tblProvider_SecondaryProviderID, 
            T.TrustlinePacketDueDate AS tblProvider_TrustlinePacketDueDate, 
            T.TrustlineReturnedDate AS tblProvider_TrustlineReturnedDate, 
            T.TrustlineResultID AS tblProvider_TrustlineResultsID, 
            T.TrustlineResultDate AS tblProvider_TrustlineResultsDate, 
            T.TrustlineReAppDate AS tblProvider_TrustlineReAppDate, 
            T.TrustlineReturnedForCorrectionDate AS tblProvider_TrustlineRetForCorrDate, 
            T.TrustlineForwardToDOJDate AS tblProvider_TrustlineForwardToDOJDate, 
            T.TrustlineSpecialistID AS tblProvider_TrustlineSpecialistID, 
            T.TrustlineNotes AS tblProvider_TrustlineNotes, 
            T.TrustlineApproval AS tblProvider_TrustlineApproval, 
            T.AgencyOwnedCenter AS tblProvider_AgencyOwnedCenter, 
            T.MaximumEnrollment AS tblProvider_MaximumEnrollment, 
            T.NativeLanguageID AS tblProvider_NativeLanguageID, 
            T.RateBookID AS tblProvider_RateBookID, 
            T.Purge AS tblProvider_Purge, 
            T.DatePacketGiven AS tblProvider_DatePacketGiven, 
            T.CaseNumber AS tblProvider_CaseNumber, 
            T.ServiceStartDate AS tblProvider_ServiceStartDate, 
            T.ServiceStopDate AS tblProvider_ServiceStopDate, 
            T.ICReport AS tblProvider_ICReport, 
            T.DateUpdated AS tblProvider_DateUpdated, 
            T.HoursFrom AS tblProvider_HoursFrom, 
            T.HoursTo AS tblProvider_HoursTo, 
            T.HoursMonday AS tblProvider_HoursMonday, 
            T.HoursTuesday AS tblProvider_HoursTuesday, 
            T.HoursWednesday AS tblProvider_HoursWednesday, 
            T.HoursThursday AS tblProvider_HoursThursday, 
            T.HoursFriday AS tblProvider_HoursFriday, 
            T.HoursSaturday AS tblProvider_HoursSaturday, 
            T.HoursSunday AS tblProvider_HoursSunday, 
            T.HoursFlex AS tblProvider_HoursFlex, 
            T.Hours24 AS tblProvider_Hours24, 
            T.NonTraditionalHours AS tblProvider_NonTraditionalHours, 
            T.SchoolAgeOption AS tblProvider_SchoolAgeOption, 
            T.AgesFrom AS tblProvider_AgesFrom, 
            T.AgesFromMonths AS tblProvider_AgesFromMonths, 
            T.AgesTo AS tblProvider_AgesTo, 
            T.AgesToMonths AS tblProvider_AgesToMonths, 
            T.ReasonClosed AS tblProvider_ReasonClosed, 
            T.LicCapInf AS tblProvider_LicCapInf, 
            T.LicenseNoInfant AS tblProvider_LicenseNoInfant, 
            T.LicCapPS AS tblProvider_LicCapPS, 
            T.LicenseNoPreSchool AS tblProvider_LicenseNoPreSchool, 
            T.LicCapSA AS tblProvider_LicCapSA, 
            T.LicenseNoSchool AS tblProvider_LicenseNoSchool, 
            T.LicCapFCC AS tblProvider_LicCapFCC, 
            T.LicenseNoFCC AS tblProvider_LicenseNoFCC, 
            T.LicenseDate AS tblProvider_LicenseDate, 
            T.DirectDeposit AS tblProvider_DirectDeposit, 
            T.DirectDepositStartDate AS tblProvider_DirectDepositStartDate, 
            T.DirectDepositStopDate AS tblProvider_DirectDepositStopDate, 
            T.DirectDepositAccountTypeID AS tblProvider_DirectDepositAccountTypeID, 
            T.BankTransitNumber AS tblProvider_BankTransitNumber, 
            T.BankAccountNumber AS tblProvider_BankAccountNumber, 
            T.RemittanceDeliveryTypeID AS tblProvider_RemittanceDelivery, 
            T.ZENROVEXPayment AS tblProvider_ZENROVEXPayment, 
            T.Stage1Payment AS tblProvider_Stage1Payment, 
            T.InHomeCare AS tblProvider_InHomeCare, 
            T.SectarianCare AS tblProvider_SectarianCare, 
            T.RMRDescriptionID AS tblProvider_RMRDescriptionID, 
            T.DataTransferID AS tblProvider_DataTransferID, 
            T.LimitPrograms AS tblProvider_LimitPrograms, 
            T.UpdateUserID AS tblProvider_UpdateUserID, 
            T.UpdateDate AS tblProvider_UpdateDate, 
            T.EntryUserID AS tblProvider_EntryUserID, 
            T.EntryDate AS tblProvider_EntryDate, 
            T.AttendancePassword AS tblProvider_AttendancePassword, 
            T.AttendanceLogin AS tblProvider_AttendanceLogin, 
            T.InitialSave AS tblProvider_InitialSave, 
            T.ReceiveTextMessages AS tblProvider_ReceiveTextMessages, 
            T.AddressCode AS tblProvider_AddressCode, 
            T.AddSMS AS tblProvider_AddSMS, 
            T.PaymentTechnician AS tblProvider_PaymentTechnician, 
            T.MailFIPSCountyID AS tblProvider_MailFIPSCountyID, 
            T.FRPMSite AS tblProvider_FRPMSite, 
            T.SubsidyStartDate AS tblProvider_SubsidyStartDate, 
            T.SubsidyStopDate AS tblProvider_SubsidyStopDate, 
            T.SundayHoursFrom AS tblProvider_SundayHoursFrom, 
            T.SundayHoursTo AS tblProvider_SundayHoursTo, 
            T.MondayHoursFrom AS tblProvider_MondayHoursFrom, 
            T.MondayHoursTo AS tblProvider_MondayHoursTo, 
            T.TuesdayHoursFrom AS tblProvider_TuesdayHoursFrom, 
            T.TuesdayHoursTo AS tblProvider_TuesdayHoursTo, 
            T.WednesdayHoursFrom AS tblProvider_WednesdayHoursFrom, 
            T.WednesdayHoursTo AS tblProvider_WednesdayHoursTo, 
            T.ThursdayHoursFrom AS tblProvider_ThursdayHoursFrom, 
            T.ThursdayHoursTo AS tblProvider_ThursdayHoursTo, 
            T.FridayHoursFrom AS tblProvider_FridayHoursFrom, 
            T.FridayHoursTo AS tblProvider_FridayHoursTo, 
            T.SaturdayHoursFrom AS tblProvider_SaturdayHoursFrom, 
            T.SaturdayHoursTo AS tblProvider_SaturdayHoursTo, 
            T.AlternativeProviderID AS tblProvider_AlternativeProviderID, 
            True AS _from0
        FROM CAREEntities.Providers AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the schedule store table's view from CAREEntities.Schedules, giving one
        ''' constructed entity per schedule with no filter or join. Watch for these renamed
        ''' properties: T.ID becomes tblSchedule_ScheduleID, T.ScheduleStatusID becomes
        ''' tblSchedule_CertificateStatusID and T.UniqueID becomes tblSchedule_ScheduleUniqueID.
        ''' ChildID, ProviderID and ChildUniqueID keep their names and are selected as plain scalar
        ''' values, so the links to children and providers reach the store table only as these key
        ''' columns.
        ''' </summary>
        Private Shared Function GetView23() As DbMappingView
            ' The last alias breaks the pattern. AVS_ECCBReferralNo is aliased as
            ' [tblSchedule.AVS_ECCBReferralNo], with a dot where the other aliases use an
            ' underscore. It must therefore sit in escaping brackets both where it is defined and
            ' where the outer query reads it as T1.[tblSchedule.AVS_ECCBReferralNo]; without the
            ' brackets, Entity SQL would read the dot as member access. The constructor takes 37
            ' arguments in store property order. The inner query must supply every one of them
            ' under exactly the alias the constructor names, or the view string will not resolve.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblSchedule
        [CAREData.Store.tblSchedule](T1.tblSchedule_ScheduleID, T1.tblSchedule_ChildID, T1.tblSchedule_ProviderID, T1.tblSchedule_StartDate, T1.tblSchedule_StopDate, T1.tblSchedule_BillingCategoryID, T1.tblSchedule_WeeklyHoursRegular, T1.tblSchedule_WeeklyHoursVacation, T1.tblSchedule_PrimaryProvider, T1.tblSchedule_IncludeInProjection, T1.tblSchedule_IncludeInFamilyFee, T1.tblSchedule_PayFamily, T1.tblSchedule_Related, T1.tblSchedule_SiblingDiscount, T1.tblSchedule_PayActual, T1.tblSchedule_PayEnrolled, T1.tblSchedule_Premium, T1.tblSchedule_SpecialNeedsRMRMultiplier, T1.tblSchedule_UseCurrentDate, T1.tblSchedule_ReferenceNumber, T1.tblSchedule_Memo, T1.tblSchedule_CertificateStatusID, T1.tblSchedule_ClassroomID, T1.tblSchedule_UserID, T1.tblSchedule_LastUpdated, T1.tblSchedule_UpdateUserID, T1.tblSchedule_UpdateDate, T1.tblSchedule_EntryUserID, T1.tblSchedule_EntryDate, T1.tblSchedule_ScheduleUniqueID, T1.tblSchedule_ChildUniqueID, T1.tblSchedule_AgeGroupID, T1.tblSchedule_ProviderPaymentNotes, T1.tblSchedule_PaymentTechnicianNotes, T1.tblSchedule_CertificationNoteRegular, T1.tblSchedule_CertificationNoteVacation, T1.[tblSchedule.AVS_ECCBReferralNo])
    FROM (
        SELECT 
            T.ID AS tblSchedule_ScheduleID, 
            T.ChildID AS tblSchedule_ChildID, 
            T.ProviderID AS tblSchedule_ProviderID, 
            T.StartDate AS tblSchedule_StartDate, 
            T.StopDate AS tblSchedule_StopDate, 
            T.BillingCategoryID AS tblSchedule_BillingCategoryID, 
            T.WeeklyHoursRegular AS tblSchedule_WeeklyHoursRegular, 
            T.WeeklyHoursVacation AS tblSchedule_WeeklyHoursVacation, 
            T.PrimaryProvider AS tblSchedule_PrimaryProvider, 
            T.IncludeInProjection AS tblSchedule_IncludeInProjection, 
            T.IncludeInFamilyFee AS tblSchedule_IncludeInFamilyFee, 
            T.PayFamily AS tblSchedule_PayFamily, 
            T.Related AS tblSchedule_Related, 
            T.SiblingDiscount AS tblSchedule_SiblingDiscount, 
            T.PayActual AS tblSchedule_PayActual, 
            T.PayEnrolled AS tblSchedule_PayEnrolled, 
            T.Premium AS tblSchedule_Premium, 
            T.SpecialNeedsRMRMultiplier AS tblSchedule_SpecialNeedsRMRMultiplier, 
            T.UseCurrentDate AS tblSchedule_UseCurrentDate, 
            T.ReferenceNumber AS tblSchedule_ReferenceNumber, 
            T.Memo AS tblSchedule_Memo, 
            T.ScheduleStatusID AS tblSchedule_CertificateStatusID, 
            T.ClassroomID AS tblSchedule_ClassroomID, 
            T.UserID AS tblSchedule_UserID, 
            T.LastUpdated AS tblSchedule_LastUpdated, 
            T.UpdateUserID AS tblSchedule_UpdateUserID, 
            T.UpdateDate AS tblSchedule_UpdateDate, 
            T.EntryUserID AS tblSchedule_EntryUserID, 
            T.EntryDate AS tblSchedule_EntryDate, 
            T.UniqueID AS tblSchedule_ScheduleUniqueID, 
            T.ChildUniqueID AS tblSchedule_ChildUniqueID, 
            T.AgeGroupID AS tblSchedule_AgeGroupID, 
            T.ProviderPaymentNotes AS tblSchedule_ProviderPaymentNotes, 
            T.PaymentTechnicianNotes AS tblSchedule_PaymentTechnicianNotes, 
            T.CertificationNoteRegular AS tblSchedule_CertificationNoteRegular, 
            T.CertificationNoteVacation AS tblSchedule_CertificationNoteVacation, 
            T.AVS_ECCBReferralNo AS [tblSchedule.AVS_ECCBReferralNo], 
            True AS _from0
        FROM CAREEntities.Schedules AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the race lookup table's view from CAREEntities.Races, the smallest of the three.
        ''' Three conceptual properties map to three store columns, and each one is renamed: ID goes
        ''' to tlkpRace_RaceID, Name goes to tlkpRace_Race and Code goes to tlkpRace_RaceCode. As in
        ''' the other views, every row of the set is kept.
        ''' </summary>
        Private Shared Function GetView24() As DbMappingView
            ' Traced for one race entity, its ID, Name and Code values leave the inner query as
            ' tlkpRace_RaceID, tlkpRace_Race and tlkpRace_RaceCode. The outer constructor then
            ' places them, in that order, into a new tlkpRace instance. Because matching is
            ' positional, swapping two constructor arguments whose types agree would put one
            ' property's value into the other's column. Argument order therefore matters even when
            ' the query still resolves.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpRace
        [CAREData.Store.tlkpRace](T1.tlkpRace_RaceID, T1.tlkpRace_Race, T1.tlkpRace_RaceCode)
    FROM (
        SELECT 
            T.ID AS tlkpRace_RaceID, 
            T.Name AS tlkpRace_Race, 
            T.Code AS tlkpRace_RaceCode, 
            True AS _from0
        FROM CAREEntities.Races AS T
    ) AS T1")
        End Function

    End Class

End Namespace
