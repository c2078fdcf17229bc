' Supplies Entity Framework with ready-made query mapping views for seventeen entity sets of the
' CAREData model, each read from exactly one store table with no join or filter. Every GetView
' function wraps an Entity SQL string in a new DbMappingView: an inner SELECT renames the table's
' columns to entity-property aliases, and an outer SELECT VALUE passes those aliases by position
' to the entity type's constructor. The functions share no state, need no call order, and build a
' fresh DbMappingView on each call. Being Private Shared members of a DbMappingViewCache subclass,
' they can only be reached from code inside this class.
Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews

Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
    Inherits DbMappingViewCache

    ''' <summary>
    ''' Maps every row of tlnkFamilyEligibility to one FamilyEligibility entity; the table's key
    ''' column FamilyEligibilityID becomes the entity's ID property.
    ''' </summary>
    Private Shared Function GetView340() As DbMappingView
        ' SELECT VALUE yields the constructed entity itself rather than a row wrapper. Entity SQL
        ' type constructors take arguments by position in the type's property order, so swapping
        ' StopDate and StartDate here would put each date in the other's property without any
        ' error.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyEligibilities
        [CAREData.FamilyEligibility](T1.FamilyEligibility_ID, T1.FamilyEligibility_FamilyID, T1.FamilyEligibility_EligibilityID, T1.FamilyEligibility_UpdateUserID, T1.FamilyEligibility_UpdateDate, T1.FamilyEligibility_EntryUserID, T1.FamilyEligibility_EntryDate, T1.FamilyEligibility_StopDate, T1.FamilyEligibility_StartDate)
    FROM (
        SELECT 
            T.FamilyEligibilityID AS FamilyEligibility_ID, 
            T.FamilyID AS FamilyEligibility_FamilyID, 
            T.EligibilityID AS FamilyEligibility_EligibilityID, 
            T.UpdateUserID AS FamilyEligibility_UpdateUserID, 
            T.UpdateDate AS FamilyEligibility_UpdateDate, 
            T.EntryUserID AS FamilyEligibility_EntryUserID, 
            T.EntryDate AS FamilyEligibility_EntryDate, 
            T.StopDate AS FamilyEligibility_StopDate, 
            T.StartDate AS FamilyEligibility_StartDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyEligibility AS T
    ) AS T1")
    End Function

    ''' <summary>
    ''' Maps tlkpEmployer rows to Employer entities; the column named Employer feeds the Name
    ''' property, so a row (5, 'Acme', 2) becomes an Employer with ID 5, Name 'Acme' and
    ''' IndustryTypeID 2.
    ''' </summary>
    Private Shared Function GetView341() As DbMappingView
        ' Three constructor arguments must line up with the three Employer properties in declared
        ' order. Adding a property to the entity means adding both an inner alias and an outer
        ' argument in the matching position.
        Return New DbMappingView("
    SELECT VALUE -- Constructing Employers
        [CAREData.Employer](T1.Employer_ID, T1.Employer_Name, T1.Employer_IndustryTypeID)
    FROM (
        SELECT 
            T.EmployerID AS Employer_ID, 
            T.Employer AS Employer_Name, 
            T.IndustryTypeID AS Employer_IndustryTypeID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpEmployer AS T
    ) AS T1")
    End Function

    ''' <summary>
    ''' Maps tblFamilyEmploymentSchedule rows to FamilyEmploymentSchedule entities.
    ''' FamilyEmploymentID is carried as a plain scalar property, and the view itself does no
    ''' joining to the parent employment row.
    ''' </summary>
    Private Shared Function GetView342() As DbMappingView
        ' Column names and property names match one-for-one apart from the ID, so only the key
        ' column FamilyEmploymentScheduleID is renamed to ID.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyEmploymentSchedules
        [CAREData.FamilyEmploymentSchedule](T1.FamilyEmploymentSchedule_ID, T1.FamilyEmploymentSchedule_FamilyEmploymentID, T1.FamilyEmploymentSchedule_EffectiveDate, T1.FamilyEmploymentSchedule_WeeklyHours, T1.FamilyEmploymentSchedule_Memo)
    FROM (
        SELECT 
            T.FamilyEmploymentScheduleID AS FamilyEmploymentSchedule_ID, 
            T.FamilyEmploymentID AS FamilyEmploymentSchedule_FamilyEmploymentID, 
            T.EffectiveDate AS FamilyEmploymentSchedule_EffectiveDate, 
            T.WeeklyHours AS FamilyEmploymentSchedule_WeeklyHours, 
            T.Memo AS FamilyEmploymentSchedule_Memo, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilyEmploymentSchedule AS T
    ) AS T1")
    End Function

    ''' <summary>
    ''' Maps tblFamilyEmploymentScheduleDetail rows to detail entities, each tied to its schedule
    ''' only through the scalar FamilyEmploymentScheduleID value.
    ''' </summary>
    Private Shared Function GetView343() As DbMappingView
        ' Both Hours and WeeklyHours are read as stored columns. Neither is computed here from
        ' StartTime, StopTime or the day rows, so any relation between them has to be kept by
        ' whatever writes the table.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyEmploymentScheduleDetails
        [CAREData.FamilyEmploymentScheduleDetail](T1.FamilyEmploymentScheduleDetail_ID, T1.FamilyEmploymentScheduleDetail_FamilyEmploymentScheduleID, T1.FamilyEmploymentScheduleDetail_Variable, T1.FamilyEmploymentScheduleDetail_StartTime, T1.FamilyEmploymentScheduleDetail_StopTime, T1.FamilyEmploymentScheduleDetail_Hours, T1.FamilyEmploymentScheduleDetail_WeeklyHours)
    FROM (
        SELECT 
            T.FamilyEmploymentScheduleDetailID AS FamilyEmploymentScheduleDetail_ID, 
            T.FamilyEmploymentScheduleID AS FamilyEmploymentScheduleDetail_FamilyEmploymentScheduleID, 
            T.Variable AS FamilyEmploymentScheduleDetail_Variable, 
            T.StartTime AS FamilyEmploymentScheduleDetail_StartTime, 
            T.StopTime AS FamilyEmploymentScheduleDetail_StopTime, 
            T.Hours AS FamilyEmploymentScheduleDetail_Hours, 
            T.WeeklyHours AS FamilyEmploymentScheduleDetail_WeeklyHours, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilyEmploymentScheduleDetail AS T
    ) AS T1")
    End Function

    ''' <summary>
    ''' Maps tblFamilyEmploymentScheduleDetailDay rows, each pairing one schedule detail with one
    ''' DayID, to FamilyEmploymentScheduleDetailDay entities.
    ''' </summary>
    Private Shared Function GetView344() As DbMappingView
        ' The argument order is key, parent detail ID, then DayID. It must match the entity's
        ' property order, because arguments are bound by position and not by alias name.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyEmploymentScheduleDetailDays
        [CAREData.FamilyEmploymentScheduleDetailDay](T1.FamilyEmploymentScheduleDetailDay_ID, T1.FamilyEmploymentScheduleDetailDay_FamilyEmploymentScheduleDetailID, T1.FamilyEmploymentScheduleDetailDay_DayID)
    FROM (
        SELECT 
            T.FamilyEmploymentScheduleDetailDayID AS FamilyEmploymentScheduleDetailDay_ID, 
            T.FamilyEmploymentScheduleDetailID AS FamilyEmploymentScheduleDetailDay_FamilyEmploymentScheduleDetailID, 
            T.DayID AS FamilyEmploymentScheduleDetailDay_DayID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilyEmploymentScheduleDetailDay AS T
    ) AS T1")
    End Function

    ''' <summary>
    ''' Maps tlnkFamilyEmploymentCommunication rows to FamilyEmploymentContact entities, so the
    ''' entity name differs from the table name. Queries against FamilyEmploymentContacts read from
    ''' that communication table.
    ''' </summary>
    Private Shared Function GetView345() As DbMappingView
        ' Two columns are renamed on the way in: FamilyEmploymentCommunicationID becomes the ID
        ' and CommTypeID becomes ContactTypeID. A row with CommTypeID 4 therefore yields a contact
        ' whose ContactTypeID is 4.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyEmploymentContacts
        [CAREData.FamilyEmploymentContact](T1.FamilyEmploymentContact_ID, T1.FamilyEmploymentContact_FamilyEmploymentID, T1.FamilyEmploymentContact_Extension, T1.FamilyEmploymentContact_ContactTypeID, T1.FamilyEmploymentContact_UpdateUserID, T1.FamilyEmploymentContact_UpdateDate, T1.FamilyEmploymentContact_EntryUserID, T1.FamilyEmploymentContact_EntryDate, T1.FamilyEmploymentContact_PhoneNumber, T1.FamilyEmploymentContact_ContactName)
    FROM (
        SELECT 
            T.FamilyEmploymentCommunicationID AS FamilyEmploymentContact_ID, 
            T.FamilyEmploymentID AS FamilyEmploymentContact_FamilyEmploymentID, 
            T.Extension AS FamilyEmploymentContact_Extension, 
            T.CommTypeID AS FamilyEmploymentContact_ContactTypeID, 
            T.UpdateUserID AS FamilyEmploymentContact_UpdateUserID, 
            T.UpdateDate AS FamilyEmploymentContact_UpdateDate, 
            T.EntryUserID AS FamilyEmploymentContact_EntryUserID, 
            T.EntryDate AS FamilyEmploymentContact_EntryDate, 
            T.PhoneNumber AS FamilyEmploymentContact_PhoneNumber, 
            T.ContactName AS FamilyEmploymentContact_ContactName, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyEmploymentCommunication AS T
    ) AS T1")
    End Function

    ''' <summary>
    ''' Maps tlnkFamilyNotes rows to FamilyCaseNote entities. The key column FamilyNotesID becomes
    ''' ID, while ChildID, ProviderID and FamilyCommunicationID pass through as plain scalars.
    ''' </summary>
    Private Shared Function GetView346() As DbMappingView
        ' Sixteen arguments are passed by position, so their order must match FamilyCaseNote's
        ' property order exactly. Adjacent values of the same type, such as ServiceStartDate and
        ' ServiceStopDate, would swap silently if reordered.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyCaseNotes
        [CAREData.FamilyCaseNote](T1.FamilyCaseNote_ID, T1.FamilyCaseNote_FamilyID, T1.FamilyCaseNote_NotesDate, T1.FamilyCaseNote_Notes, T1.FamilyCaseNote_UpdateUserID, T1.FamilyCaseNote_UpdateDate, T1.FamilyCaseNote_EntryUserID, T1.FamilyCaseNote_EntryDate, T1.FamilyCaseNote_FamilyNoteTypeID, T1.FamilyCaseNote_FamilyCommunicationID, T1.FamilyCaseNote_LastSentDate, T1.FamilyCaseNote_Viewed, T1.FamilyCaseNote_ChildID, T1.FamilyCaseNote_ProviderID, T1.FamilyCaseNote_ServiceStartDate, T1.FamilyCaseNote_ServiceStopDate)
    FROM (
        SELECT 
            T.FamilyNotesID AS FamilyCaseNote_ID, 
            T.FamilyID AS FamilyCaseNote_FamilyID, 
            T.NotesDate AS FamilyCaseNote_NotesDate, 
            T.Notes AS FamilyCaseNote_Notes, 
            T.UpdateUserID AS FamilyCaseNote_UpdateUserID, 
            T.UpdateDate AS FamilyCaseNote_UpdateDate, 
            T.EntryUserID AS FamilyCaseNote_EntryUserID, 
            T.EntryDate AS FamilyCaseNote_EntryDate, 
            T.FamilyNoteTypeID AS FamilyCaseNote_FamilyNoteTypeID, 
            T.FamilyCommunicationID AS FamilyCaseNote_FamilyCommunicationID, 
            T.LastSentDate AS FamilyCaseNote_LastSentDate, 
            T.Viewed AS FamilyCaseNote_Viewed, 
            T.ChildID AS FamilyCaseNote_ChildID, 
            T.ProviderID AS FamilyCaseNote_ProviderID, 
            T.ServiceStartDate AS FamilyCaseNote_ServiceStartDate, 
            T.ServiceStopDate AS FamilyCaseNote_ServiceStopDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNotes AS T
    ) AS T1")
    End Function

    ''' <summary>
    ''' Maps tlnkFamilySchoolCommunication rows to FamilySchoolContact entities, renaming
    ''' FamilySchoolCommunicationID to ID and CommTypeID to ContactTypeID, the same pattern as the
    ''' employment contacts.
    ''' </summary>
    Private Shared Function GetView347() As DbMappingView
        ' Unlike the employment contact view, Entry fields come before Update fields here. Each
        ' constructor follows its own type's property order, so argument lists cannot be copied
        ' between the two views.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilySchoolContacts
        [CAREData.FamilySchoolContact](T1.FamilySchoolContact_ID, T1.FamilySchoolContact_FamilySchoolID, T1.FamilySchoolContact_Extension, T1.FamilySchoolContact_ContactTypeID, T1.FamilySchoolContact_EntryUserID, T1.FamilySchoolContact_EntryDate, T1.FamilySchoolContact_UpdateUserID, T1.FamilySchoolContact_UpdateDate, T1.FamilySchoolContact_PhoneNumber, T1.FamilySchoolContact_ContactName)
    FROM (
        SELECT 
            T.FamilySchoolCommunicationID AS FamilySchoolContact_ID, 
            T.FamilySchoolID AS FamilySchoolContact_FamilySchoolID, 
            T.Extension AS FamilySchoolContact_Extension, 
            T.CommTypeID AS FamilySchoolContact_ContactTypeID, 
            T.EntryUserID AS FamilySchoolContact_EntryUserID, 
            T.EntryDate AS FamilySchoolContact_EntryDate, 
            T.UpdateUserID AS FamilySchoolContact_UpdateUserID, 
            T.UpdateDate AS FamilySchoolContact_UpdateDate, 
            T.PhoneNumber AS FamilySchoolContact_PhoneNumber, 
            T.ContactName AS FamilySchoolContact_ContactName, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilySchoolCommunication AS T
    ) AS T1")
    End Function

    ''' <summary>
    ''' Maps tblFamilySchoolSchedule rows to FamilySchoolSchedule entities. It mirrors the
    ''' employment schedule view, with FamilySchoolID as the parent reference.
    ''' </summary>
    Private Shared Function GetView348() As DbMappingView
        ' Only the key column is renamed; EffectiveDate, WeeklyHours and Memo keep their column
        ' names as property names.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilySchoolSchedules
        [CAREData.FamilySchoolSchedule](T1.FamilySchoolSchedule_ID, T1.FamilySchoolSchedule_FamilySchoolID, T1.FamilySchoolSchedule_EffectiveDate, T1.FamilySchoolSchedule_WeeklyHours, T1.FamilySchoolSchedule_Memo)
    FROM (
        SELECT 
            T.FamilySchoolScheduleID AS FamilySchoolSchedule_ID, 
            T.FamilySchoolID AS FamilySchoolSchedule_FamilySchoolID, 
            T.EffectiveDate AS FamilySchoolSchedule_EffectiveDate, 
            T.WeeklyHours AS FamilySchoolSchedule_WeeklyHours, 
            T.Memo AS FamilySchoolSchedule_Memo, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilySchoolSchedule AS T
    ) AS T1")
    End Function

    ''' <summary>
    ''' Maps tblFamilySchoolScheduleDetail rows to FamilySchoolScheduleDetail entities, linked to
    ''' their schedule by the scalar FamilySchoolScheduleID.
    ''' </summary>
    Private Shared Function GetView349() As DbMappingView
        ' As with employment details, Hours and WeeklyHours come straight from stored columns, and
        ' the view derives nothing from the start and stop times.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilySchoolScheduleDetails
        [CAREData.FamilySchoolScheduleDetail](T1.FamilySchoolScheduleDetail_ID, T1.FamilySchoolScheduleDetail_FamilySchoolScheduleID, T1.FamilySchoolScheduleDetail_Variable, T1.FamilySchoolScheduleDetail_StartTime, T1.FamilySchoolScheduleDetail_StopTime, T1.FamilySchoolScheduleDetail_Hours, T1.FamilySchoolScheduleDetail_WeeklyHours)
    FROM (
        SELECT 
            T.FamilySchoolScheduleDetailID AS FamilySchoolScheduleDetail_ID, 
            T.FamilySchoolScheduleID AS FamilySchoolScheduleDetail_FamilySchoolScheduleID, 
            T.Variable AS FamilySchoolScheduleDetail_Variable, 
            T.StartTime AS FamilySchoolScheduleDetail_StartTime, 
            T.StopTime AS FamilySchoolScheduleDetail_StopTime, 
            T.Hours AS FamilySchoolScheduleDetail_Hours, 
            T.WeeklyHours AS FamilySchoolScheduleDetail_WeeklyHours, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilySchoolScheduleDetail AS T
    ) AS T1")
    End Function

    ''' <summary>
    ''' Maps tblFamilySchoolScheduleDetailDay rows, each pairing a school schedule detail with a
    ''' DayID, to FamilySchoolScheduleDetailDay entities.
    ''' </summary>
    Private Shared Function GetView350() As DbMappingView
        ' Three positional arguments: key, parent detail ID, DayID. Their order has to track the
        ' entity type's property order.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilySchoolScheduleDetailDays
        [CAREData.FamilySchoolScheduleDetailDay](T1.FamilySchoolScheduleDetailDay_ID, T1.FamilySchoolScheduleDetailDay_FamilySchoolScheduleDetailID, T1.FamilySchoolScheduleDetailDay_DayID)
    FROM (
        SELECT 
            T.FamilySchoolScheduleDetailDayID AS FamilySchoolScheduleDetailDay_ID, 
            T.FamilySchoolScheduleDetailID AS FamilySchoolScheduleDetailDay_FamilySchoolScheduleDetailID, 
            T.DayID AS FamilySchoolScheduleDetailDay_DayID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilySchoolScheduleDetailDay AS T
    ) AS T1")
    End Function

    ''' <summary>
    ''' Maps tlnkFamilyReviewDate rows to FamilyReviewDate entities; the key column is
    ''' FamilyReviewID, not FamilyReviewDateID.
    ''' </summary>
    Private Shared Function GetView351() As DbMappingView
        ' CompletionDate and SpecialistID are passed through unchanged, so a review with no
        ' completion keeps whatever the column holds, and the view supplies no default.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyReviewDates
        [CAREData.FamilyReviewDate](T1.FamilyReviewDate_ID, T1.FamilyReviewDate_FamilyID, T1.FamilyReviewDate_ReviewDate, T1.FamilyReviewDate_ReviewMemo, T1.FamilyReviewDate_UpdateUserID, T1.FamilyReviewDate_UpdateDate, T1.FamilyReviewDate_EntryUserID, T1.FamilyReviewDate_EntryDate, T1.FamilyReviewDate_SpecialistID, T1.FamilyReviewDate_CompletionDate)
    FROM (
        SELECT 
            T.FamilyReviewID AS FamilyReviewDate_ID, 
            T.FamilyID AS FamilyReviewDate_FamilyID, 
            T.ReviewDate AS FamilyReviewDate_ReviewDate, 
            T.ReviewMemo AS FamilyReviewDate_ReviewMemo, 
            T.UpdateUserID AS FamilyReviewDate_UpdateUserID, 
            T.UpdateDate AS FamilyReviewDate_UpdateDate, 
            T.EntryUserID AS FamilyReviewDate_EntryUserID, 
            T.EntryDate AS FamilyReviewDate_EntryDate, 
            T.SpecialistID AS FamilyReviewDate_SpecialistID, 
            T.CompletionDate AS FamilyReviewDate_CompletionDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyReviewDate AS T
    ) AS T1")
    End Function

    ''' <summary>
    ''' Maps tlnkUserDivision rows, each linking one UserID to one DivisionID, to UserDivision
    ''' entities.
    ''' </summary>
    Private Shared Function GetView352() As DbMappingView
        ' No filter is applied, so duplicate user and division pairs in the table surface as
        ' separate entities, each told apart only by its own UserDivisionID.
        Return New DbMappingView("
    SELECT VALUE -- Constructing UserDivisions
        [CAREData.UserDivision](T1.UserDivision_ID, T1.UserDivision_UserID, T1.UserDivision_DivisionID)
    FROM (
        SELECT 
            T.UserDivisionID AS UserDivision_ID, 
            T.UserID AS UserDivision_UserID, 
            T.DivisionID AS UserDivision_DivisionID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkUserDivision AS T
    ) AS T1")
    End Function

    ''' <summary>
    ''' Maps tlkpProperty rows to Property entities; the Prop-prefixed columns lose that prefix as
    ''' properties, and PropertyDesc becomes Description.
    ''' </summary>
    Private Shared Function GetView353() As DbMappingView
        ' The five arguments follow Property's declared order of ID, Type, Name, Alias,
        ' Description, matching the inner aliases one for one.
        Return New DbMappingView("
    SELECT VALUE -- Constructing Properties
        [CAREData.Property](T1.Property_ID, T1.Property_Type, T1.Property_Name, T1.Property_Alias, T1.Property_Description)
    FROM (
        SELECT 
            T.PropertyID AS Property_ID, 
            T.PropertyType AS Property_Type, 
            T.PropertyName AS Property_Name, 
            T.PropertyAlias AS Property_Alias, 
            T.PropertyDesc AS Property_Description, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpProperty AS T
    ) AS T1")
    End Function

    ''' <summary>
    ''' Maps tlnkObjectControlProperty rows to ObjectControlProperty entities, each linking an
    ''' object control to a property with a stored Value and a SysLock column.
    ''' </summary>
    Private Shared Function GetView354() As DbMappingView
        ' Value is bracketed because VALUE is an Entity SQL keyword, as in SELECT VALUE. Without
        ' the brackets the column reference would not parse, and the view would fail when loaded.
        Return New DbMappingView("
    SELECT VALUE -- Constructing ObjectControlProperties
        [CAREData.ObjectControlProperty](T1.ObjectControlProperty_ID, T1.ObjectControlProperty_ObjectControlID, T1.ObjectControlProperty_PropertyID, T1.ObjectControlProperty_Value, T1.ObjectControlProperty_SysLock)
    FROM (
        SELECT 
            T.ObjectControlPropertyID AS ObjectControlProperty_ID, 
            T.ObjectControlID AS ObjectControlProperty_ObjectControlID, 
            T.PropertyID AS ObjectControlProperty_PropertyID, 
            T.[Value] AS ObjectControlProperty_Value, 
            T.SysLock AS ObjectControlProperty_SysLock, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkObjectControlProperty AS T
    ) AS T1")
    End Function

    ''' <summary>
    ''' Maps tlnkFamilyNOA rows to FamilyNOA entities with sixty-one properties, all read straight
    ''' from same-named columns except the key and FamilyNOATypeID.
    ''' </summary>
    Private Shared Function GetView355() As DbMappingView
        ' FamilyNOATypeID is filled from the ReportFormat column, so a row with ReportFormat 2
        ' yields a FamilyNOA whose FamilyNOATypeID is 2. With sixty-one positional arguments, any
        ' property added to or reordered in FamilyNOA must be mirrored in this list at the same
        ' position.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyNOAs
        [CAREData.FamilyNOA](T1.FamilyNOA_ID, T1.FamilyNOA_FamilyID, T1.FamilyNOA_NOADate, T1.FamilyNOA_EffectiveDate, T1.FamilyNOA_AppealDate, T1.FamilyNOA_NOAText, T1.FamilyNOA_NOAText2, T1.FamilyNOA_NOAText3, T1.FamilyNOA_ActionJustification, T1.FamilyNOA_FamilyNOATypeID, T1.FamilyNOA_PrintAddress, T1.FamilyNOA_InitialApproval, T1.FamilyNOA_Denied, T1.FamilyNOA_Change, T1.FamilyNOA_Recertification, T1.FamilyNOA_Determination, T1.FamilyNOA_Terminated, T1.FamilyNOA_PaymentChange, T1.FamilyNOA_DelinquentFee, T1.FamilyNOA_Referral, T1.FamilyNOA_Ineligibility, T1.FamilyNOA_TypeOfChangeHours, T1.FamilyNOA_TypeOfChangeRate, T1.FamilyNOA_TypeOfChangeLeaveOfAbsence, T1.FamilyNOA_TypeOfChangeOther, T1.FamilyNOA_TypeOfChangeOtherDescription, T1.FamilyNOA_Given, T1.FamilyNOA_GiveDate, T1.FamilyNOA_CertifiedMail, T1.FamilyNOA_Mailed, T1.FamilyNOA_OtherDistribution, T1.FamilyNOA_OtherDistributionDesc, T1.FamilyNOA_TrackingNumber, T1.FamilyNOA_PaymentRequest, T1.FamilyNOA_OtherChildCareReceipts, T1.FamilyNOA_EligibilityEffectiveDate, T1.FamilyNOA_NeedEffectiveDate, T1.FamilyNOA_FamFeesEffectiveDate, T1.FamilyNOA_HoursEffectiveDate, T1.FamilyNOA_OtherEffectiveDate, T1.FamilyNOA_Title5, T1.FamilyNOA_Title22, T1.FamilyNOA_EducationCode, T1.FamilyNOA_BoardPolicy, T1.FamilyNOA_FundingTerms, T1.FamilyNOA_OtherJustification, T1.FamilyNOA_OtherText, T1.FamilyNOA_HoursText, T1.FamilyNOA_Printed, T1.FamilyNOA_SpecialistID, T1.FamilyNOA_EntryUserID, T1.FamilyNOA_EntryDate, T1.FamilyNOA_UpdateUserID, T1.FamilyNOA_UpdateDate, T1.FamilyNOA_ReqRcpt, T1.FamilyNOA_ReqChange, T1.FamilyNOA_Checklist, T1.FamilyNOA_Spanish, T1.FamilyNOA_ExcludePrivateScheduleHours, T1.FamilyNOA_DocumentLanguageID, T1.FamilyNOA_ServiceStartDate)
    FROM (
        SELECT 
            T.FamilyNOAID AS FamilyNOA_ID, 
            T.FamilyID AS FamilyNOA_FamilyID, 
            T.NOADate AS FamilyNOA_NOADate, 
            T.EffectiveDate AS FamilyNOA_EffectiveDate, 
            T.AppealDate AS FamilyNOA_AppealDate, 
            T.NOAText AS FamilyNOA_NOAText, 
            T.NOAText2 AS FamilyNOA_NOAText2, 
            T.NOAText3 AS FamilyNOA_NOAText3, 
            T.ActionJustification AS FamilyNOA_ActionJustification, 
            T.ReportFormat AS FamilyNOA_FamilyNOATypeID, 
            T.PrintAddress AS FamilyNOA_PrintAddress, 
            T.InitialApproval AS FamilyNOA_InitialApproval, 
            T.Denied AS FamilyNOA_Denied, 
            T.Change AS FamilyNOA_Change, 
            T.Recertification AS FamilyNOA_Recertification, 
            T.Determination AS FamilyNOA_Determination, 
            T.Terminated AS FamilyNOA_Terminated, 
            T.PaymentChange AS FamilyNOA_PaymentChange, 
            T.DelinquentFee AS FamilyNOA_DelinquentFee, 
            T.Referral AS FamilyNOA_Referral, 
            T.Ineligibility AS FamilyNOA_Ineligibility, 
            T.TypeOfChangeHours AS FamilyNOA_TypeOfChangeHours, 
            T.TypeOfChangeRate AS FamilyNOA_TypeOfChangeRate, 
            T.TypeOfChangeLeaveOfAbsence AS FamilyNOA_TypeOfChangeLeaveOfAbsence, 
            T.TypeOfChangeOther AS FamilyNOA_TypeOfChangeOther, 
            T.TypeOfChangeOtherDescription AS FamilyNOA_TypeOfChangeOtherDescription, 
            T.Given AS FamilyNOA_Given, 
            T.GiveDate AS FamilyNOA_GiveDate, 
            T.CertifiedMail AS FamilyNOA_CertifiedMail, 
            T.Mailed AS FamilyNOA_Mailed, 
            T.OtherDistribution AS FamilyNOA_OtherDistribution, 
            T.OtherDistributionDesc AS FamilyNOA_OtherDistributionDesc, 
            T.TrackingNumber AS FamilyNOA_TrackingNumber, 
            T.PaymentRequest AS FamilyNOA_PaymentRequest, 
            T.OtherChildCareReceipts AS FamilyNOA_OtherChildCareReceipts, 
            T.EligibilityEffectiveDate AS FamilyNOA_EligibilityEffectiveDate, 
            T.NeedEffectiveDate AS FamilyNOA_NeedEffectiveDate, 
            T.FamFeesEffectiveDate AS FamilyNOA_FamFeesEffectiveDate, 
            T.HoursEffectiveDate AS FamilyNOA_HoursEffectiveDate, 
            T.OtherEffectiveDate AS FamilyNOA_OtherEffectiveDate, 
            T.Title5 AS FamilyNOA_Title5, 
            T.Title22 AS FamilyNOA_Title22, 
            T.EducationCode AS FamilyNOA_EducationCode, 
            T.BoardPolicy AS FamilyNOA_BoardPolicy, 
            T.FundingTerms AS FamilyNOA_FundingTerms, 
            T.OtherJustification AS FamilyNOA_OtherJustification, 
            T.OtherText AS FamilyNOA_OtherText, 
            T.HoursText AS FamilyNOA_HoursText, 
            T.Printed AS FamilyNOA_Printed, 
            T.SpecialistID AS FamilyNOA_SpecialistID, 
            T.EntryUserID AS FamilyNOA_EntryUserID, 
            T.EntryDate AS FamilyNOA_EntryDate, 
            T.UpdateUserID AS FamilyNOA_UpdateUserID, 
            T.UpdateDate AS FamilyNOA_UpdateDate, 
            T.ReqRcpt AS FamilyNOA_ReqRcpt, 
            T.ReqChange AS FamilyNOA_ReqChange, 
            T.Checklist AS FamilyNOA_Checklist, 
            T.Spanish AS FamilyNOA_Spanish, 
            T.ExcludePrivateScheduleHours AS FamilyNOA_ExcludePrivateScheduleHours, 
            T.DocumentLanguageID AS FamilyNOA_DocumentLanguageID, 
            T.ServiceStartDate AS FamilyNOA_ServiceStartDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA AS T
    ) AS T1")
    End Function

    ''' <summary>
    ''' Maps tlnkFamilyNOA_TALREVAN_ST106_Denied rows to the entity type of the same name.
    ''' FamilyNOAID is held as a plain scalar that ties each record to a FamilyNOA.
    ''' </summary>
    Private Shared Function GetView356() As DbMappingView
        ' Here the aliases contain dots, so each one is bracketed to make it a single identifier
        ' rather than a member access. The outer SELECT has to refer to them in the same bracketed
        ' form, and the nine arguments follow the type's property order.
        Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_TALREVAN_ST106_Denied
        [CAREData.FamilyNOA_TALREVAN_ST106_Denied](T1.[FamilyNOA_TALREVAN_ST106_Denied.FamilyNOAST106DeniedID], T1.[FamilyNOA_TALREVAN_ST106_Denied.FamilyNOAID], T1.[FamilyNOA_TALREVAN_ST106_Denied.ProviderName], T1.[FamilyNOA_TALREVAN_ST106_Denied.ProviderAddress1], T1.[FamilyNOA_TALREVAN_ST106_Denied.ProviderAddress2], T1.[FamilyNOA_TALREVAN_ST106_Denied.ProviderCity], T1.[FamilyNOA_TALREVAN_ST106_Denied.ProviderState], T1.[FamilyNOA_TALREVAN_ST106_Denied.ProviderZipCode], T1.[FamilyNOA_TALREVAN_ST106_Denied.ProviderTypeID])
    FROM (
        SELECT 
            T.FamilyNOAST106DeniedID AS [FamilyNOA_TALREVAN_ST106_Denied.FamilyNOAST106DeniedID], 
            T.FamilyNOAID AS [FamilyNOA_TALREVAN_ST106_Denied.FamilyNOAID], 
            T.ProviderName AS [FamilyNOA_TALREVAN_ST106_Denied.ProviderName], 
            T.ProviderAddress1 AS [FamilyNOA_TALREVAN_ST106_Denied.ProviderAddress1], 
            T.ProviderAddress2 AS [FamilyNOA_TALREVAN_ST106_Denied.ProviderAddress2], 
            T.ProviderCity AS [FamilyNOA_TALREVAN_ST106_Denied.ProviderCity], 
            T.ProviderState AS [FamilyNOA_TALREVAN_ST106_Denied.ProviderState], 
            T.ProviderZipCode AS [FamilyNOA_TALREVAN_ST106_Denied.ProviderZipCode], 
            T.ProviderTypeID AS [FamilyNOA_TALREVAN_ST106_Denied.ProviderTypeID], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST106_Denied AS T
    ) AS T1")
    End Function

End Class

End Namespace
