' Supplies Entity Framework with mapping views for the CAREData model. Each view is an Entity SQL
' string that rebuilds the rows of one store table in CAREData.Store from the entity sets of the
' CAREEntities container. The class derives from DbMappingViewCache, and each GetViewN function
' wraps one such string in a new DbMappingView; the functions share no state and can be called in
' any order. Every view reads conceptual properties, renames them to store column names with AS
' aliases, and passes them by position to the store type's constructor. Twelve views copy a single
' entity set straight across, while the tblIncomeCalculator view joins one entity set with two
' association sets to recover its foreign-key columns.
Imports System.CodeDom.Compiler
Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache

        ''' <summary>
        ''' Gets the i-th view, that populates the extent CAREData.Store.tblFamily.
        ''' </summary>
        Private Shared Function [GetView0]() As DbMappingView
            ' The constructor's argument list and the inner SELECT must use the same aliases. The
            ' arguments must also follow the property order of the store type tblFamily, because
            ' an Entity SQL type constructor binds its arguments by position, not by name. Most
            ' columns keep their conceptual name behind a tblFamily_ prefix. The exceptions are
            ' the key, where conceptual ID becomes column FamilyID, and CountyID, which lands in
            ' column FIPSCountyID. So a Family entity with ID 42 and CountyID 19 yields a row with
            ' FamilyID 42 and FIPSCountyID 19. The _from0 flag is always True and is never passed
            ' to the constructor.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblFamily
        [CAREData.Store.tblFamily](T1.tblFamily_FamilyID, T1.tblFamily_FirstServedDate, T1.tblFamily_CertStartDate, T1.tblFamily_CertStopDate, T1.tblFamily_TermDate, T1.tblFamily_PrimaryRelationshipID, T1.tblFamily_PrimaryFirstName, T1.tblFamily_PrimaryLastName, T1.tblFamily_PrimarySSN, T1.tblFamily_PrimaryGEARSClientID, T1.tblFamily_PrimaryDOB, T1.tblFamily_PrimaryGenderID, T1.tblFamily_PrimaryEthnicityID, T1.tblFamily_PrimaryNativeLanguageID, T1.tblFamily_PrimaryHomePhone, T1.tblFamily_PrimaryAttendanceCode, T1.tblFamily_PrimaryBillingCategoryID, T1.tblFamily_SecondaryRelationshipID, T1.tblFamily_SecondaryFirstName, T1.tblFamily_SecondaryLastName, T1.tblFamily_SecondarySSN, T1.tblFamily_SecondaryGEARSClientID, T1.tblFamily_SecondaryDOB, T1.tblFamily_SecondaryGenderID, T1.tblFamily_SecondaryEthnicityID, T1.tblFamily_SecondaryNativeLanguageID, T1.tblFamily_SecondaryHomePhone, T1.tblFamily_SecondaryAttendanceCode, T1.tblFamily_SecondaryBillingCategoryID, T1.tblFamily_Address1, T1.tblFamily_Address2, T1.tblFamily_City, T1.tblFamily_State, T1.tblFamily_ZipCode, T1.tblFamily_MailAddress1, T1.tblFamily_MailAddress2, T1.tblFamily_MailCity, T1.tblFamily_MailState, T1.tblFamily_MailZipCode, T1.tblFamily_PrimaryEmailAddress, T1.tblFamily_SecondaryEmailAddress, T1.tblFamily_FIPSCountyID, T1.tblFamily_WaiveFee, T1.tblFamily_Spanish, T1.tblFamily_SingleParent, T1.tblFamily_Paperless, T1.tblFamily_CaseNumber, T1.tblFamily_PID, T1.tblFamily_FoodProgramCaseNumber, T1.tblFamily_CalWORKsID, T1.tblFamily_FDPIRID, T1.tblFamily_KINGAPID, T1.tblFamily_PaymentPlanDate, T1.tblFamily_FamilyWaitingListID, T1.tblFamily_DivisionID, T1.tblFamily_SSNConsent, T1.tblFamily_Certified, T1.tblFamily_FamilyFeeSchedule, T1.tblFamily_ActivityP, T1.tblFamily_ActivityS, T1.tblFamily_ActivityC, T1.tblFamily_DiversionP, T1.tblFamily_DiversionS, T1.tblFamily_DiversionC, T1.tblFamily_CashAidTermDate, T1.tblFamily_IneligibilityDate, T1.tblFamily_Stage1Date, T1.tblFamily_Stage2Date, T1.tblFamily_Stage3Date, T1.tblFamily_DiversionDate, T1.tblFamily_Stage1Stop, T1.tblFamily_Stage2Stop, T1.tblFamily_Stage3Stop, T1.tblFamily_OnAid, T1.tblFamily_NoLongerOnAid, T1.tblFamily_TwoParent, T1.tblFamily_TerminationReasonID, T1.tblFamily_IntakeIDP1, T1.tblFamily_IntakeIDP2, T1.tblFamily_UpdateUserID, T1.tblFamily_UpdateDate, T1.tblFamily_EntryUserID, T1.tblFamily_EntryDate, T1.tblFamily_FamilyUniqueID, T1.tblFamily_PrimaryMaritalStatusID, T1.tblFamily_PrimaryEducationLevelID, T1.tblFamily_PrimaryMiddleName, T1.tblFamily_PrimaryActiveUSMilitan, T1.tblFamily_SecondaryActiveUSMilitan, T1.tblFamily_PrimaryActiveNationalGuard, T1.tblFamily_SecondaryActiveNationalGuard, T1.tblFamily_DocumentLanguageID, T1.tblFamily_PrimaryAttendancePassword, T1.tblFamily_SecondaryAttendancePassword, T1.tblFamily_ReceiveTextMessages, T1.tblFamily_PrimaryCellPhone, T1.tblFamily_SecondaryCellPhone, T1.tblFamily_SecondaryAddSMS, T1.tblFamily_PrimaryAddSMS, T1.tblFamily_PreferredContactType, T1.tblFamily_SecondaryPreferredContactType, T1.tblFamily_PrimaryWorkPhone, T1.tblFamily_PrimaryWorkPhoneExtension, T1.tblFamily_SecondaryWorkPhone, T1.tblFamily_SecondaryWorkPhoneExtension, T1.tblFamily_ExcludeFromFoodProgram, T1.tblFamily_PrimaryMetaData, T1.tblFamily_SecondaryMetaData)
    FROM (
        SELECT 
            T.ID AS tblFamily_FamilyID, 
            T.FirstServedDate AS tblFamily_FirstServedDate, 
            T.CertStartDate AS tblFamily_CertStartDate, 
            T.CertStopDate AS tblFamily_CertStopDate, 
            T.TermDate AS tblFamily_TermDate, 
            T.PrimaryRelationshipID AS tblFamily_PrimaryRelationshipID, 
            T.PrimaryFirstName AS tblFamily_PrimaryFirstName, 
            T.PrimaryLastName AS tblFamily_PrimaryLastName, 
            T.PrimarySSN AS tblFamily_PrimarySSN, 
            T.PrimaryGEARSClientID AS tblFamily_PrimaryGEARSClientID, 
            T.PrimaryDOB AS tblFamily_PrimaryDOB, 
            T.PrimaryGenderID AS tblFamily_PrimaryGenderID, 
            T.PrimaryEthnicityID AS tblFamily_PrimaryEthnicityID, 
            T.PrimaryNativeLanguageID AS tblFamily_PrimaryNativeLanguageID, 
            T.PrimaryHomePhone AS tblFamily_PrimaryHomePhone, 
            T.PrimaryAttendanceCode AS tblFamily_PrimaryAttendanceCode, 
            T.PrimaryBillingCategoryID AS tblFamily_PrimaryBillingCategoryID, 
            T.SecondaryRelationshipID AS tblFamily_SecondaryRelationshipID, 
            T.SecondaryFirstName AS tblFamily_SecondaryFirstName, 
            T.SecondaryLastName AS tblFamily_SecondaryLastName, 
            T.SecondarySSN AS tblFamily_SecondarySSN, 
            T.SecondaryGEARSClientID AS tblFamily_SecondaryGEARSClientID, 
            T.SecondaryDOB AS tblFamily_SecondaryDOB, 
            T.SecondaryGenderID AS tblFamily_SecondaryGenderID, 
            T.SecondaryEthnicityID AS tblFamily_SecondaryEthnicityID, 
            T.SecondaryNativeLanguageID AS tblFamily_SecondaryNativeLanguageID, 
            T.SecondaryHomePhone AS tblFamily_SecondaryHomePhone, 
            T.SecondaryAttendanceCode AS tblFamily_SecondaryAttendanceCode, 
            T.SecondaryBillingCategoryID AS tblFamily_SecondaryBillingCategoryID, 
            T.Address1 AS tblFamily_Address1, 
            T.Address2 AS tblFamily_Address2, 
            T.City AS tblFamily_City, 
            T.State AS tblFamily_State, 
            T.ZipCode AS tblFamily_ZipCode, 
            T.MailAddress1 AS tblFamily_MailAddress1, 
            T.MailAddress2 AS tblFamily_MailAddress2, 
            T.MailCity AS tblFamily_MailCity, 
            T.MailState AS tblFamily_MailState, 
            T.MailZipCode AS tblFamily_MailZipCode, 
            T.PrimaryEmailAddress AS tblFamily_PrimaryEmailAddress, 
            T.SecondaryEmailAddress AS tblFamily_SecondaryEmailAddress, 
            T.CountyID AS tblFamily_FIPSCountyID, 
            T.WaiveFee AS tblFamily_WaiveFee, 
            T.Spanish AS tblFamily_Spanish, 
            T.SingleParent AS tblFamily_SingleParent, 
            T.Paperless AS tblFamily_Paperless, 
            T.CaseNumber AS tblFamily_CaseNumber, 
            T.PID AS tblFamily_PID, 
            T.FoodProgramCaseNumber AS tblFamily_FoodProgramCaseNumber, 
            T.CalWORKsID AS tblFamily_CalWORKsID, 
            T.FDPIRID AS tblFamily_FDPIRID, 
            T.KINGAPID AS tblFamily_KINGAPID, 
            T.PaymentPlanDate AS tblFamily_PaymentPlanDate, 
            T.FamilyWaitingListID AS tblFamily_FamilyWaitingListID, 
            T.DivisionID AS tblFamily_DivisionID, 
            T.SSNConsent AS tblFamily_SSNConsent, 
            T.Certified AS tblFamily_Certified, 
            T.FamilyFeeSchedule AS tblFamily_FamilyFeeSchedule, 
            T.ActivityP AS tblFamily_ActivityP, 
            T.ActivityS AS tblFamily_ActivityS, 
            T.ActivityC AS tblFamily_ActivityC, 
            T.DiversionP AS tblFamily_DiversionP, 
            T.DiversionS AS tblFamily_DiversionS, 
            T.DiversionC AS tblFamily_DiversionC, 
            T.CashAidTermDate AS tblFamily_CashAidTermDate, 
            T.IneligibilityDate AS tblFamily_IneligibilityDate, 
            T.Stage1Date AS tblFamily_Stage1Date, 
            T.Stage2Date AS tblFamily_Stage2Date, 
            T.Stage3Date AS tblFamily_Stage3Date, 
            T.DiversionDate AS tblFamily_DiversionDate, 
            T.Stage1Stop AS tblFamily_Stage1Stop, 
            T.Stage2Stop AS tblFamily_Stage2Stop, 
            T.Stage3Stop AS tblFamily_Stage3Stop, 
            T.OnAid AS tblFamily_OnAid, 
            T.NoLongerOnAid AS tblFamily_NoLongerOnAid, 
            T.TwoParent AS tblFamily_TwoParent, 
            T.TerminationReasonID AS tblFamily_TerminationReasonID, 
            T.IntakeIDP1 AS tblFamily_IntakeIDP1, 
            T.IntakeIDP2 AS tblFamily_IntakeIDP2, 
            T.UpdateUserID AS tblFamily_UpdateUserID, 
            T.UpdateDate AS tblFamily_UpdateDate, 
            T.EntryUserID AS tblFamily_EntryUserID, 
            T.EntryDate AS tblFamily_EntryDate, 
            T.FamilyUniqueID AS tblFamily_FamilyUniqueID, 
            T.PrimaryMaritalStatusID AS tblFamily_PrimaryMaritalStatusID, 
            T.PrimaryEducationLevelID AS tblFamily_PrimaryEducationLevelID, 
            T.PrimaryMiddleName AS tblFamily_PrimaryMiddleName, 
            T.PrimaryActiveUSMilitan AS tblFamily_PrimaryActiveUSMilitan, 
            T.SecondaryActiveUSMilitan AS tblFamily_SecondaryActiveUSMilitan, 
            T.PrimaryActiveNationalGuard AS tblFamily_PrimaryActiveNationalGuard, 
            T.SecondaryActiveNationalGuard AS tblFamily_SecondaryActiveNationalGuard, 
            T.DocumentLanguageID AS tblFamily_DocumentLanguageID, 
            T.PrimaryAttendancePassword AS tblFamily_PrimaryAttendancePassword, 
            T.SecondaryAttendancePassword AS tblFamily_SecondaryAttendancePassword, 
            T.ReceiveTextMessages AS tblFamily_ReceiveTextMessages, 
            T.PrimaryCellPhone AS tblFamily_PrimaryCellPhone, 
            T.SecondaryCellPhone AS tblFamily_SecondaryCellPhone, 
            T.SecondaryAddSMS AS tblFamily_SecondaryAddSMS, 
            T.PrimaryAddSMS AS tblFamily_PrimaryAddSMS, 
            T.PreferredContactType AS tblFamily_PreferredContactType, 
            T.SecondaryPreferredContactType AS tblFamily_SecondaryPreferredContactType, 
            T.PrimaryWorkPhone AS tblFamily_PrimaryWorkPhone, 
            T.PrimaryWorkPhoneExtension AS tblFamily_PrimaryWorkPhoneExtension, 
            T.SecondaryWorkPhone AS tblFamily_SecondaryWorkPhone, 
            T.SecondaryWorkPhoneExtension AS tblFamily_SecondaryWorkPhoneExtension, 
            T.ExcludeFromFoodProgram AS tblFamily_ExcludeFromFoodProgram, 
            T.PrimaryMetaData AS tblFamily_PrimaryMetaData, 
            T.SecondaryMetaData AS tblFamily_SecondaryMetaData, 
            True AS _from0
        FROM CAREEntities.Families AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Gets the i-th view, that populates the extent CAREData.Store.tblFamilyIncomeFeeHistory.
        ''' </summary>
        Private Shared Function [GetView1]() As DbMappingView
            ' Each FamilyIncomeFeeHistory entity becomes one tblFamilyIncomeFeeHistory row, with
            ' no filter or join. The key ID is written to column IncomeFeeID. FamilyID is read
            ' here as a plain scalar property, unlike the tblIncomeCalculator view, where related
            ' keys come from association sets. Adding or reordering a store column means editing
            ' both the alias list and the constructor arguments in the same order. Otherwise the
            ' positional constructor writes values into the wrong columns, for example swapping
            ' Rank and Size.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblFamilyIncomeFeeHistory
        [CAREData.Store.tblFamilyIncomeFeeHistory](T1.tblFamilyIncomeFeeHistory_IncomeFeeID, T1.tblFamilyIncomeFeeHistory_FamilyID, T1.tblFamilyIncomeFeeHistory_IncomeAssessment, T1.tblFamilyIncomeFeeHistory_EffectiveDate, T1.tblFamilyIncomeFeeHistory_FamilyFeeEffectiveDate, T1.tblFamilyIncomeFeeHistory_FoodProgramCertDate, T1.tblFamilyIncomeFeeHistory_Rank, T1.tblFamilyIncomeFeeHistory_Size, T1.tblFamilyIncomeFeeHistory_Percentile, T1.tblFamilyIncomeFeeHistory_IncomeTotal, T1.tblFamilyIncomeFeeHistory_FamilyFeeType, T1.tblFamilyIncomeFeeHistory_FoodProgramSize, T1.tblFamilyIncomeFeeHistory_FoodProgramIncomeTotal, T1.tblFamilyIncomeFeeHistory_WaiveFee, T1.tblFamilyIncomeFeeHistory_WaiveFoodProgramEligibility, T1.tblFamilyIncomeFeeHistory_UpdateUserID, T1.tblFamilyIncomeFeeHistory_UpdateDate, T1.tblFamilyIncomeFeeHistory_EntryUserID, T1.tblFamilyIncomeFeeHistory_EntryDate, T1.tblFamilyIncomeFeeHistory_InitialStateMedian, T1.tblFamilyIncomeFeeHistory_NewFamilyFeeSchedule, T1.tblFamilyIncomeFeeHistory_FamilyFeeScheduleDate, T1.tblFamilyIncomeFeeHistory_Report801Aand801BSize)
    FROM (
        SELECT 
            T.ID AS tblFamilyIncomeFeeHistory_IncomeFeeID, 
            T.FamilyID AS tblFamilyIncomeFeeHistory_FamilyID, 
            T.IncomeAssessment AS tblFamilyIncomeFeeHistory_IncomeAssessment, 
            T.EffectiveDate AS tblFamilyIncomeFeeHistory_EffectiveDate, 
            T.FamilyFeeEffectiveDate AS tblFamilyIncomeFeeHistory_FamilyFeeEffectiveDate, 
            T.FoodProgramCertDate AS tblFamilyIncomeFeeHistory_FoodProgramCertDate, 
            T.Rank AS tblFamilyIncomeFeeHistory_Rank, 
            T.Size AS tblFamilyIncomeFeeHistory_Size, 
            T.Percentile AS tblFamilyIncomeFeeHistory_Percentile, 
            T.IncomeTotal AS tblFamilyIncomeFeeHistory_IncomeTotal, 
            T.FamilyFeeType AS tblFamilyIncomeFeeHistory_FamilyFeeType, 
            T.FoodProgramSize AS tblFamilyIncomeFeeHistory_FoodProgramSize, 
            T.FoodProgramIncomeTotal AS tblFamilyIncomeFeeHistory_FoodProgramIncomeTotal, 
            T.WaiveFee AS tblFamilyIncomeFeeHistory_WaiveFee, 
            T.WaiveFoodProgramEligibility AS tblFamilyIncomeFeeHistory_WaiveFoodProgramEligibility, 
            T.UpdateUserID AS tblFamilyIncomeFeeHistory_UpdateUserID, 
            T.UpdateDate AS tblFamilyIncomeFeeHistory_UpdateDate, 
            T.EntryUserID AS tblFamilyIncomeFeeHistory_EntryUserID, 
            T.EntryDate AS tblFamilyIncomeFeeHistory_EntryDate, 
            T.InitialStateMedian AS tblFamilyIncomeFeeHistory_InitialStateMedian, 
            T.NewFamilyFeeSchedule AS tblFamilyIncomeFeeHistory_NewFamilyFeeSchedule, 
            T.FamilyFeeScheduleDate AS tblFamilyIncomeFeeHistory_FamilyFeeScheduleDate, 
            T.Report801Aand801BSize AS tblFamilyIncomeFeeHistory_Report801Aand801BSize, 
            True AS _from0
        FROM CAREEntities.FamilyIncomeFeeHistories AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Gets the i-th view, that populates the extent CAREData.Store.tblIncomeCalculator.
        ''' </summary>
        Private Shared Function [GetView2]() As DbMappingView
            ' Joins three sources on the calculator's ID: the pay-period association set (T1), the
            ' fee-history association set (T2) and the IncomeCalculators entity set (T3), which
            ' supplies IncomeAmount. Key(T.end).ID reads the key of an association end, and this
            ' is how both foreign-key columns are filled. Because both joins are INNER, a
            ' calculator appears only when it has an entry in both association sets. For example,
            ' calculator 7 linked to pay period 2 and fee history 15, with amount 500, becomes
            ' tblIncomeCalculator(7, 15, 2, 500), since IncomeFeeID precedes PayPeriodID in the
            ' constructor. The three _from flags are projected but unused.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblIncomeCalculator
        [CAREData.Store.tblIncomeCalculator](T4.tblIncomeCalculator_IncomeCalculatorID, T4.tblIncomeCalculator_IncomeFeeID, T4.tblIncomeCalculator_PayPeriodID, T4.tblIncomeCalculator_IncomeAmount)
    FROM (
        SELECT T1.tblIncomeCalculator_IncomeCalculatorID, T2.tblIncomeCalculator_IncomeFeeID, T1.tblIncomeCalculator_PayPeriodID, T3.tblIncomeCalculator_IncomeAmount, T3._from0, T2._from1, T1._from2
        FROM  (
            SELECT 
                Key(T.tblIncomeCalculator).ID AS tblIncomeCalculator_IncomeCalculatorID, 
                Key(T.tlkpPayPeriod).ID AS tblIncomeCalculator_PayPeriodID, 
                True AS _from2
            FROM CAREEntities.FK_tblIncomeCalculator_tlkpPayPeriod AS T) AS T1
            INNER JOIN (
            SELECT 
                Key(T.tblIncomeCalculator).ID AS tblIncomeCalculator_IncomeCalculatorID, 
                Key(T.tblFamilyIncomeFeeHistory).ID AS tblIncomeCalculator_IncomeFeeID, 
                True AS _from1
            FROM CAREEntities.FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory AS T) AS T2
            ON T1.tblIncomeCalculator_IncomeCalculatorID = T2.tblIncomeCalculator_IncomeCalculatorID
            INNER JOIN (
            SELECT 
                T.ID AS tblIncomeCalculator_IncomeCalculatorID, 
                T.IncomeAmount AS tblIncomeCalculator_IncomeAmount, 
                True AS _from0
            FROM CAREEntities.IncomeCalculators AS T) AS T3
            ON T1.tblIncomeCalculator_IncomeCalculatorID = T3.tblIncomeCalculator_IncomeCalculatorID
    ) AS T4")
        End Function

        ''' <summary>
        ''' Gets the i-th view, that populates the extent CAREData.Store.tlkpBillingCategory.
        ''' </summary>
        Private Shared Function [GetView3]() As DbMappingView
            ' Maps each BillingCategory entity to one tlkpBillingCategory row, renaming the
            ' generic conceptual properties ID, Name and Code to BillingCategoryID,
            ' BillingCategory and BillingCategoryCode. The ethnicity, family member, gender,
            ' native language, relationship and termination reason views below repeat the same ID,
            ' Name, Code pattern. Each view holds its own copy of it, so a change to that naming
            ' must be made in every one of them.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpBillingCategory
        [CAREData.Store.tlkpBillingCategory](T1.tlkpBillingCategory_BillingCategoryID, T1.tlkpBillingCategory_BillingCategory, T1.tlkpBillingCategory_BillingCategoryCode)
    FROM (
        SELECT 
            T.ID AS tlkpBillingCategory_BillingCategoryID, 
            T.Name AS tlkpBillingCategory_BillingCategory, 
            T.Code AS tlkpBillingCategory_BillingCategoryCode, 
            True AS _from0
        FROM CAREEntities.BillingCategories AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Gets the i-th view, that populates the extent CAREData.Store.tlkpDivision.
        ''' </summary>
        Private Shared Function [GetView4]() As DbMappingView
            ' Division departs from the Name and Code pattern: its code property is already called
            ' DivisionCode and keeps that column name, while Name becomes column Division. The
            ' constructor takes the code before the name, the reverse of the billing category
            ' view, so copying argument order between views would misplace values.
            ' ReferenceNumberRequired and Inactive pass through unchanged, so an entity with
            ' Inactive True gives a row with Inactive True.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpDivision
        [CAREData.Store.tlkpDivision](T1.tlkpDivision_DivisionID, T1.tlkpDivision_DivisionCode, T1.tlkpDivision_Division, T1.tlkpDivision_ReferenceNumberRequired, T1.tlkpDivision_Inactive)
    FROM (
        SELECT 
            T.ID AS tlkpDivision_DivisionID, 
            T.DivisionCode AS tlkpDivision_DivisionCode, 
            T.Name AS tlkpDivision_Division, 
            T.ReferenceNumberRequired AS tlkpDivision_ReferenceNumberRequired, 
            T.Inactive AS tlkpDivision_Inactive, 
            True AS _from0
        FROM CAREEntities.Divisions AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Gets the i-th view, that populates the extent CAREData.Store.tlkpEthnicity.
        ''' </summary>
        Private Shared Function [GetView5]() As DbMappingView
            ' Copies every Ethnicity entity into tlkpEthnicity with no filter, so the store extent
            ' has exactly one row per entity. Arguments go in the order ID, name, code, matching
            ' the positional binding of the tlkpEthnicity constructor. An entity with ID 3 becomes
            ' a row with EthnicityID 3, and its Name and Code land in columns Ethnicity and
            ' EthnicityCode.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpEthnicity
        [CAREData.Store.tlkpEthnicity](T1.tlkpEthnicity_EthnicityID, T1.tlkpEthnicity_Ethnicity, T1.tlkpEthnicity_EthnicityCode)
    FROM (
        SELECT 
            T.ID AS tlkpEthnicity_EthnicityID, 
            T.Name AS tlkpEthnicity_Ethnicity, 
            T.Code AS tlkpEthnicity_EthnicityCode, 
            True AS _from0
        FROM CAREEntities.Ethnicities AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Gets the i-th view, that populates the extent CAREData.Store.tlkpFamilyMember.
        ''' </summary>
        Private Shared Function [GetView6]() As DbMappingView
            ' Performs the same one-to-one copy for FamilyMembers. ID, Name and Code become
            ' FamilyMemberID, FamilyMember and FamilyMemberCode, so the Name value ends up in a
            ' column named after the table itself. Renaming a conceptual property here requires
            ' changing only the left side of its AS alias, because the constructor refers to the
            ' alias.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpFamilyMember
        [CAREData.Store.tlkpFamilyMember](T1.tlkpFamilyMember_FamilyMemberID, T1.tlkpFamilyMember_FamilyMember, T1.tlkpFamilyMember_FamilyMemberCode)
    FROM (
        SELECT 
            T.ID AS tlkpFamilyMember_FamilyMemberID, 
            T.Name AS tlkpFamilyMember_FamilyMember, 
            T.Code AS tlkpFamilyMember_FamilyMemberCode, 
            True AS _from0
        FROM CAREEntities.FamilyMembers AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Gets the i-th view, that populates the extent CAREData.Store.tlkpGender.
        ''' </summary>
        Private Shared Function [GetView7]() As DbMappingView
            ' Each Gender entity yields one tlkpGender row, with ID, Name and Code mapped to
            ' GenderID, Gender and GenderCode in that positional order. An entity with ID 1 and
            ' Code X produces a row with GenderID 1 and GenderCode X. The view reads only the
            ' Genders set and touches no association.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpGender
        [CAREData.Store.tlkpGender](T1.tlkpGender_GenderID, T1.tlkpGender_Gender, T1.tlkpGender_GenderCode)
    FROM (
        SELECT 
            T.ID AS tlkpGender_GenderID, 
            T.Name AS tlkpGender_Gender, 
            T.Code AS tlkpGender_GenderCode, 
            True AS _from0
        FROM CAREEntities.Genders AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Gets the i-th view, that populates the extent CAREData.Store.tlkpIncomeSource.
        ''' </summary>
        Private Shared Function [GetView8]() As DbMappingView
            ' Besides the ID, Name and Code renames, this view carries ApplyToSubsidy and
            ' ApplyToFoodProgram under their own names. These two flags are the last two
            ' constructor arguments, so swapping their aliases would silently exchange the subsidy
            ' flag and the food-program flag in the store row instead of raising an error.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpIncomeSource
        [CAREData.Store.tlkpIncomeSource](T1.tlkpIncomeSource_IncomeSourceID, T1.tlkpIncomeSource_IncomeSource, T1.tlkpIncomeSource_IncomeSourceCode, T1.tlkpIncomeSource_ApplyToSubsidy, T1.tlkpIncomeSource_ApplyToFoodProgram)
    FROM (
        SELECT 
            T.ID AS tlkpIncomeSource_IncomeSourceID, 
            T.Name AS tlkpIncomeSource_IncomeSource, 
            T.Code AS tlkpIncomeSource_IncomeSourceCode, 
            T.ApplyToSubsidy AS tlkpIncomeSource_ApplyToSubsidy, 
            T.ApplyToFoodProgram AS tlkpIncomeSource_ApplyToFoodProgram, 
            True AS _from0
        FROM CAREEntities.IncomeSources AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Gets the i-th view, that populates the extent CAREData.Store.tlkpNativeLanguage.
        ''' </summary>
        Private Shared Function [GetView9]() As DbMappingView
            ' Copies each NativeLanguage entity into tlkpNativeLanguage, with ID, Name and Code
            ' becoming NativeLanguageID, NativeLanguage and NativeLanguageCode. No filter or join
            ' applies, and the _from0 flag is constant and never passed to the constructor.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpNativeLanguage
        [CAREData.Store.tlkpNativeLanguage](T1.tlkpNativeLanguage_NativeLanguageID, T1.tlkpNativeLanguage_NativeLanguage, T1.tlkpNativeLanguage_NativeLanguageCode)
    FROM (
        SELECT 
            T.ID AS tlkpNativeLanguage_NativeLanguageID, 
            T.Name AS tlkpNativeLanguage_NativeLanguage, 
            T.Code AS tlkpNativeLanguage_NativeLanguageCode, 
            True AS _from0
        FROM CAREEntities.NativeLanguages AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Gets the i-th view, that populates the extent CAREData.Store.tlkpPayPeriod.
        ''' </summary>
        Private Shared Function [GetView10]() As DbMappingView
            ' Pay periods have no code column. Name is passed as PayPeriod, and
            ' AnnualConversionFactor goes through unchanged, so the store column receives exactly
            ' the value held by the entity. The view itself does no arithmetic; an entity with
            ' factor 12 gives a row with factor 12.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpPayPeriod
        [CAREData.Store.tlkpPayPeriod](T1.tlkpPayPeriod_PayPeriodID, T1.tlkpPayPeriod_PayPeriod, T1.tlkpPayPeriod_AnnualConversionFactor)
    FROM (
        SELECT 
            T.ID AS tlkpPayPeriod_PayPeriodID, 
            T.Name AS tlkpPayPeriod_PayPeriod, 
            T.AnnualConversionFactor AS tlkpPayPeriod_AnnualConversionFactor, 
            True AS _from0
        FROM CAREEntities.PayPeriods AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Gets the i-th view, that populates the extent CAREData.Store.tlkpRelationship.
        ''' </summary>
        Private Shared Function [GetView11]() As DbMappingView
            ' Maps each Relationship entity to one tlkpRelationship row, turning ID, Name and Code
            ' into RelationshipID, Relationship and RelationshipCode in the order the
            ' tlkpRelationship constructor expects.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpRelationship
        [CAREData.Store.tlkpRelationship](T1.tlkpRelationship_RelationshipID, T1.tlkpRelationship_Relationship, T1.tlkpRelationship_RelationshipCode)
    FROM (
        SELECT 
            T.ID AS tlkpRelationship_RelationshipID, 
            T.Name AS tlkpRelationship_Relationship, 
            T.Code AS tlkpRelationship_RelationshipCode, 
            True AS _from0
        FROM CAREEntities.Relationships AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Gets the i-th view, that populates the extent CAREData.Store.tlkpTerminationReason.
        ''' </summary>
        Private Shared Function [GetView12]() As DbMappingView
            ' Maps each TerminationReason entity to one tlkpTerminationReason row, turning ID,
            ' Name and Code into TerminationReasonID, TerminationReason and TerminationReasonCode.
            ' This is the last view in the class, and like the other single-source views it
            ' applies no filter.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpTerminationReason
        [CAREData.Store.tlkpTerminationReason](T1.tlkpTerminationReason_TerminationReasonID, T1.tlkpTerminationReason_TerminationReason, T1.tlkpTerminationReason_TerminationReasonCode)
    FROM (
        SELECT 
            T.ID AS tlkpTerminationReason_TerminationReasonID, 
            T.Name AS tlkpTerminationReason_TerminationReason, 
            T.Code AS tlkpTerminationReason_TerminationReasonCode, 
            True AS _from0
        FROM CAREEntities.TerminationReasons AS T
    ) AS T1")
        End Function

    End Class

End Namespace
