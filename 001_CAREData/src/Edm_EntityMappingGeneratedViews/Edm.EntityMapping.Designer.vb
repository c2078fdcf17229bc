Namespace Edm_EntityMappingGeneratedViews

    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache

        Private Shared Function GetView623() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
"
    SELECT VALUE -- Constructing timpFamily
        [CAREData.Store.timpFamily](T1.timpFamily_ID, T1.timpFamily_FamilyUniqueID, T1.timpFamily_FirstServedDate, T1.timpFamily_CertStartDate, T1.timpFamily_CertStopDate, T1.timpFamily_TermDate, T1.timpFamily_PrimaryRelationshipID, T1.timpFamily_PrimaryFirstName, T1.timpFamily_PrimaryLastName, T1.timpFamily_PrimarySSN, T1.timpFamily_PrimaryDOB, T1.timpFamily_PrimaryGenderID, T1.timpFamily_PrimaryEthnicityID, T1.timpFamily_PrimaryNativeLanguageID, T1.timpFamily_PrimaryHomePhone, T1.timpFamily_SecondaryRelationshipID, T1.timpFamily_SecondaryFirstName, T1.timpFamily_SecondaryLastName, T1.timpFamily_SecondarySSN, T1.timpFamily_SecondaryDOB, T1.timpFamily_SecondaryGenderID, T1.timpFamily_SecondaryEthnicityID, T1.timpFamily_SecondaryNativeLanguageID, T1.timpFamily_SecondaryHomePhone, T1.timpFamily_Address1, T1.timpFamily_Address2, T1.timpFamily_City, T1.timpFamily_State, T1.timpFamily_ZipCode, T1.timpFamily_MailAddress1, T1.timpFamily_MailAddress2, T1.timpFamily_MailCity, T1.timpFamily_MailState, T1.timpFamily_MailZipCode, T1.timpFamily_PrimaryEmailAddress, T1.timpFamily_SecondaryEmailAddress, T1.timpFamily_FIPSCountyID, T1.timpFamily_WaiveFee, T1.timpFamily_Spanish, T1.timpFamily_SingleParent, T1.timpFamily_CaseNumber, T1.timpFamily_PID, T1.timpFamily_FoodProgramCaseNumber, T1.timpFamily_CalWORKsID, T1.timpFamily_FDPIRID, T1.timpFamily_KINGAPID, T1.timpFamily_PaymentPlanDate, T1.timpFamily_DivisionID, T1.timpFamily_SSNConsent, T1.timpFamily_Certified, T1.timpFamily_FamilyFeeSchedule, T1.timpFamily_Activity, T1.timpFamily_Diversion, T1.timpFamily_CashAidTermDate, T1.timpFamily_IneligibilityDate, T1.timpFamily_Stage1Date, T1.timpFamily_Stage2Date, T1.timpFamily_Stage3Date, T1.timpFamily_DiversionDate, T1.timpFamily_Stage1Stop, T1.timpFamily_Stage2Stop, T1.timpFamily_Stage3Stop, T1.timpFamily_OnAid, T1.timpFamily_NoLongerOnAid, T1.timpFamily_TwoParent, T1.timpFamily_TerminationReasonID)
    FROM (
        SELECT 
            T.ID AS timpFamily_ID, 
            T.FamilyUniqueID AS timpFamily_FamilyUniqueID, 
            T.FirstServedDate AS timpFamily_FirstServedDate, 
            T.CertStartDate AS timpFamily_CertStartDate, 
            T.CertStopDate AS timpFamily_CertStopDate, 
            T.TermDate AS timpFamily_TermDate, 
            T.PrimaryRelationshipID AS timpFamily_PrimaryRelationshipID, 
            T.PrimaryFirstName AS timpFamily_PrimaryFirstName, 
            T.PrimaryLastName AS timpFamily_PrimaryLastName, 
            T.PrimarySSN AS timpFamily_PrimarySSN, 
            T.PrimaryDOB AS timpFamily_PrimaryDOB, 
            T.PrimaryGenderID AS timpFamily_PrimaryGenderID, 
            T.PrimaryEthnicityID AS timpFamily_PrimaryEthnicityID, 
            T.PrimaryNativeLanguageID AS timpFamily_PrimaryNativeLanguageID, 
            T.PrimaryHomePhone AS timpFamily_PrimaryHomePhone, 
            T.SecondaryRelationshipID AS timpFamily_SecondaryRelationshipID, 
            T.SecondaryFirstName AS timpFamily_SecondaryFirstName, 
            T.SecondaryLastName AS timpFamily_SecondaryLastName, 
            T.SecondarySSN AS timpFamily_SecondarySSN, 
            T.SecondaryDOB AS timpFamily_SecondaryDOB, 
            T.SecondaryGenderID AS timpFamily_SecondaryGenderID, 
            T.SecondaryEthnicityID AS timpFamily_SecondaryEthnicityID, 
            T.SecondaryNativeLanguageID AS timpFamily_SecondaryNativeLanguageID, 
            T.SecondaryHomePhone AS timpFamily_SecondaryHomePhone, 
            T.Address1 AS timpFamily_Address1, 
            T.Address2 AS timpFamily_Address2, 
            T.City AS timpFamily_City, 
            T.State AS timpFamily_State, 
            T.ZipCode AS timpFamily_ZipCode, 
            T.MailAddress1 AS timpFamily_MailAddress1, 
            T.MailAddress2 AS timpFamily_MailAddress2, 
            T.MailCity AS timpFamily_MailCity, 
            T.MailState AS timpFamily_MailState, 
            T.MailZipCode AS timpFamily_MailZipCode, 
            T.PrimaryEmailAddress AS timpFamily_PrimaryEmailAddress, 
            T.SecondaryEmailAddress AS timpFamily_SecondaryEmailAddress, 
            T.FIPSCountyID AS timpFamily_FIPSCountyID, 
            T.WaiveFee AS timpFamily_WaiveFee, 
            T.Spanish AS timpFamily_Spanish, 
            T.SingleParent AS timpFamily_SingleParent, 
            T.CaseNumber AS timpFamily_CaseNumber, 
            T.PID AS timpFamily_PID, 
            T.FoodProgramCaseNumber AS timpFamily_FoodProgramCaseNumber, 
            T.CalWORKsID AS timpFamily_CalWORKsID, 
            T.FDPIRID AS timpFamily_FDPIRID, 
            T.KINGAPID AS timpFamily_KINGAPID, 
            T.PaymentPlanDate AS timpFamily_PaymentPlanDate, 
            T.DivisionID AS timpFamily_DivisionID, 
            T.SSNConsent AS timpFamily_SSNConsent, 
            T.Certified AS timpFamily_Certified, 
            T.FamilyFeeSchedule AS timpFamily_FamilyFeeSchedule, 
            T.Activity AS timpFamily_Activity, 
            T.Diversion AS timpFamily_Diversion, 
            T.CashAidTermDate AS timpFamily_CashAidTermDate, 
            T.IneligibilityDate AS timpFamily_IneligibilityDate, 
            T.Stage1Date AS timpFamily_Stage1Date, 
            T.Stage2Date AS timpFamily_Stage2Date, 
            T.Stage3Date AS timpFamily_Stage3Date, 
            T.DiversionDate AS timpFamily_DiversionDate, 
            T.Stage1Stop AS timpFamily_Stage1Stop, 
            T.Stage2Stop AS timpFamily_Stage2Stop, 
            T.Stage3Stop AS timpFamily_Stage3Stop, 
            T.OnAid AS timpFamily_OnAid, 
            T.NoLongerOnAid AS timpFamily_NoLongerOnAid, 
            T.TwoParent AS timpFamily_TwoParent, 
            T.TerminationReasonID AS timpFamily_TerminationReasonID, 
            True AS _from0
        FROM CAREEntities.ImporFamilies AS T
    ) AS T1")
        End Function

        Private Shared Function GetView624() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
"
    SELECT VALUE -- Constructing ImporFamilies
        [CAREData.ImportFamily](T1.ImportFamily_ID, T1.ImportFamily_FamilyUniqueID, T1.ImportFamily_FirstServedDate, T1.ImportFamily_CertStartDate, T1.ImportFamily_CertStopDate, T1.ImportFamily_TermDate, T1.ImportFamily_PrimaryRelationshipID, T1.ImportFamily_PrimaryFirstName, T1.ImportFamily_PrimaryLastName, T1.ImportFamily_PrimarySSN, T1.ImportFamily_PrimaryDOB, T1.ImportFamily_PrimaryGenderID, T1.ImportFamily_PrimaryEthnicityID, T1.ImportFamily_PrimaryNativeLanguageID, T1.ImportFamily_PrimaryHomePhone, T1.ImportFamily_SecondaryRelationshipID, T1.ImportFamily_SecondaryFirstName, T1.ImportFamily_SecondaryLastName, T1.ImportFamily_SecondarySSN, T1.ImportFamily_SecondaryDOB, T1.ImportFamily_SecondaryGenderID, T1.ImportFamily_SecondaryEthnicityID, T1.ImportFamily_SecondaryNativeLanguageID, T1.ImportFamily_SecondaryHomePhone, T1.ImportFamily_Address1, T1.ImportFamily_Address2, T1.ImportFamily_City, T1.ImportFamily_State, T1.ImportFamily_ZipCode, T1.ImportFamily_MailAddress1, T1.ImportFamily_MailAddress2, T1.ImportFamily_MailCity, T1.ImportFamily_MailState, T1.ImportFamily_MailZipCode, T1.ImportFamily_PrimaryEmailAddress, T1.ImportFamily_SecondaryEmailAddress, T1.ImportFamily_FIPSCountyID, T1.ImportFamily_WaiveFee, T1.ImportFamily_Spanish, T1.ImportFamily_SingleParent, T1.ImportFamily_CaseNumber, T1.ImportFamily_PID, T1.ImportFamily_FoodProgramCaseNumber, T1.ImportFamily_CalWORKsID, T1.ImportFamily_FDPIRID, T1.ImportFamily_KINGAPID, T1.ImportFamily_PaymentPlanDate, T1.ImportFamily_DivisionID, T1.ImportFamily_SSNConsent, T1.ImportFamily_Certified, T1.ImportFamily_FamilyFeeSchedule, T1.ImportFamily_Activity, T1.ImportFamily_Diversion, T1.ImportFamily_CashAidTermDate, T1.ImportFamily_IneligibilityDate, T1.ImportFamily_Stage1Date, T1.ImportFamily_Stage2Date, T1.ImportFamily_Stage3Date, T1.ImportFamily_DiversionDate, T1.ImportFamily_Stage1Stop, T1.ImportFamily_Stage2Stop, T1.ImportFamily_Stage3Stop, T1.ImportFamily_OnAid, T1.ImportFamily_NoLongerOnAid, T1.ImportFamily_TwoParent, T1.ImportFamily_TerminationReasonID)
    FROM (
        SELECT 
            T.ID AS ImportFamily_ID, 
            T.FamilyUniqueID AS ImportFamily_FamilyUniqueID, 
            T.FirstServedDate AS ImportFamily_FirstServedDate, 
            T.CertStartDate AS ImportFamily_CertStartDate, 
            T.CertStopDate AS ImportFamily_CertStopDate, 
            T.TermDate AS ImportFamily_TermDate, 
            T.PrimaryRelationshipID AS ImportFamily_PrimaryRelationshipID, 
            T.PrimaryFirstName AS ImportFamily_PrimaryFirstName, 
            T.PrimaryLastName AS ImportFamily_PrimaryLastName, 
            T.PrimarySSN AS ImportFamily_PrimarySSN, 
            T.PrimaryDOB AS ImportFamily_PrimaryDOB, 
            T.PrimaryGenderID AS ImportFamily_PrimaryGenderID, 
            T.PrimaryEthnicityID AS ImportFamily_PrimaryEthnicityID, 
            T.PrimaryNativeLanguageID AS ImportFamily_PrimaryNativeLanguageID, 
            T.PrimaryHomePhone AS ImportFamily_PrimaryHomePhone, 
            T.SecondaryRelationshipID AS ImportFamily_SecondaryRelationshipID, 
            T.SecondaryFirstName AS ImportFamily_SecondaryFirstName, 
            T.SecondaryLastName AS ImportFamily_SecondaryLastName, 
            T.SecondarySSN AS ImportFamily_SecondarySSN, 
            T.SecondaryDOB AS ImportFamily_SecondaryDOB, 
            T.SecondaryGenderID AS ImportFamily_SecondaryGenderID, 
            T.SecondaryEthnicityID AS ImportFamily_SecondaryEthnicityID, 
            T.SecondaryNativeLanguageID AS ImportFamily_SecondaryNativeLanguageID, 
            T.SecondaryHomePhone AS ImportFamily_SecondaryHomePhone, 
            T.Address1 AS ImportFamily_Address1, 
            T.Address2 AS ImportFamily_Address2, 
            T.City AS ImportFamily_City, 
            T.State AS ImportFamily_State, 
            T.ZipCode AS ImportFamily_ZipCode, 
            T.MailAddress1 AS ImportFamily_MailAddress1, 
            T.MailAddress2 AS ImportFamily_MailAddress2, 
            T.MailCity AS ImportFamily_MailCity, 
            T.MailState AS ImportFamily_MailState, 
            T.MailZipCode AS ImportFamily_MailZipCode, 
            T.PrimaryEmailAddress AS ImportFamily_PrimaryEmailAddress, 
            T.SecondaryEmailAddress AS ImportFamily_SecondaryEmailAddress, 
            T.FIPSCountyID AS ImportFamily_FIPSCountyID, 
            T.WaiveFee AS ImportFamily_WaiveFee, 
            T.Spanish AS ImportFamily_Spanish, 
            T.SingleParent AS ImportFamily_SingleParent, 
            T.CaseNumber AS ImportFamily_CaseNumber, 
            T.PID AS ImportFamily_PID, 
            T.FoodProgramCaseNumber AS ImportFamily_FoodProgramCaseNumber, 
            T.CalWORKsID AS ImportFamily_CalWORKsID, 
            T.FDPIRID AS ImportFamily_FDPIRID, 
            T.KINGAPID AS ImportFamily_KINGAPID, 
            T.PaymentPlanDate AS ImportFamily_PaymentPlanDate, 
            T.DivisionID AS ImportFamily_DivisionID, 
            T.SSNConsent AS ImportFamily_SSNConsent, 
            T.Certified AS ImportFamily_Certified, 
            T.FamilyFeeSchedule AS ImportFamily_FamilyFeeSchedule, 
            T.Activity AS ImportFamily_Activity, 
            T.Diversion AS ImportFamily_Diversion, 
            T.CashAidTermDate AS ImportFamily_CashAidTermDate, 
            T.IneligibilityDate AS ImportFamily_IneligibilityDate, 
            T.Stage1Date AS ImportFamily_Stage1Date, 
            T.Stage2Date AS ImportFamily_Stage2Date, 
            T.Stage3Date AS ImportFamily_Stage3Date, 
            T.DiversionDate AS ImportFamily_DiversionDate, 
            T.Stage1Stop AS ImportFamily_Stage1Stop, 
            T.Stage2Stop AS ImportFamily_Stage2Stop, 
            T.Stage3Stop AS ImportFamily_Stage3Stop, 
            T.OnAid AS ImportFamily_OnAid, 
            T.NoLongerOnAid AS ImportFamily_NoLongerOnAid, 
            T.TwoParent AS ImportFamily_TwoParent, 
            T.TerminationReasonID AS ImportFamily_TerminationReasonID, 
            True AS _from0
        FROM CAREDataStoreContainer.timpFamily AS T
    ) AS T1")
        End Function

        Private Shared Function GetView625() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
"
    SELECT VALUE -- Constructing timpFamilyEligibility
        [CAREData.Store.timpFamilyEligibility](T1.timpFamilyEligibility_ID, T1.timpFamilyEligibility_FamilyUniqueID, T1.timpFamilyEligibility_EligibilityID)
    FROM (
        SELECT 
            T.ID AS timpFamilyEligibility_ID, 
            T.FamilyUniqueID AS timpFamilyEligibility_FamilyUniqueID, 
            T.EligibilityID AS timpFamilyEligibility_EligibilityID, 
            True AS _from0
        FROM CAREEntities.ImportFamilyEligibilities AS T
    ) AS T1")
        End Function

        Private Shared Function GetView626() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
"
    SELECT VALUE -- Constructing ImportFamilyEligibilities
        [CAREData.ImportFamilyEligibility](T1.ImportFamilyEligibility_ID, T1.ImportFamilyEligibility_FamilyUniqueID, T1.ImportFamilyEligibility_EligibilityID)
    FROM (
        SELECT 
            T.ID AS ImportFamilyEligibility_ID, 
            T.FamilyUniqueID AS ImportFamilyEligibility_FamilyUniqueID, 
            T.EligibilityID AS ImportFamilyEligibility_EligibilityID, 
            True AS _from0
        FROM CAREDataStoreContainer.timpFamilyEligibility AS T
    ) AS T1")
        End Function

        Private Shared Function GetView627() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
"
    SELECT VALUE -- Constructing timpFamilyEmployment
        [CAREData.Store.timpFamilyEmployment](T1.timpFamilyEmployment_ID, T1.timpFamilyEmployment_FamilyUniqueID, T1.timpFamilyEmployment_ParentTypeID, T1.timpFamilyEmployment_CompanyName, T1.timpFamilyEmployment_IndustryTypeID, T1.timpFamilyEmployment_PhoneNumber, T1.timpFamilyEmployment_Extension, T1.timpFamilyEmployment_CommTypeID, T1.timpFamilyEmployment_Address1, T1.timpFamilyEmployment_Address2, T1.timpFamilyEmployment_City, T1.timpFamilyEmployment_State, T1.timpFamilyEmployment_ZipCode, T1.timpFamilyEmployment_StartDate, T1.timpFamilyEmployment_StopDate, T1.timpFamilyEmployment_Notes, T1.timpFamilyEmployment_EffectiveDate, T1.timpFamilyEmployment_Memo, T1.timpFamilyEmployment_Sunday, T1.timpFamilyEmployment_Monday, T1.timpFamilyEmployment_Tuesday, T1.timpFamilyEmployment_Wednesday, T1.timpFamilyEmployment_Thursday, T1.timpFamilyEmployment_Friday, T1.timpFamilyEmployment_Saturday, T1.timpFamilyEmployment_Variable, T1.timpFamilyEmployment_Starttime, T1.timpFamilyEmployment_Stoptime, T1.timpFamilyEmployment_Hours, T1.timpFamilyEmployment_WeeklyHours)
    FROM (
        SELECT 
            T.ID AS timpFamilyEmployment_ID, 
            T.FamilyUniqueID AS timpFamilyEmployment_FamilyUniqueID, 
            T.ParentTypeID AS timpFamilyEmployment_ParentTypeID, 
            T.CompanyName AS timpFamilyEmployment_CompanyName, 
            T.IndustryTypeID AS timpFamilyEmployment_IndustryTypeID, 
            T.PhoneNumber AS timpFamilyEmployment_PhoneNumber, 
            T.Extension AS timpFamilyEmployment_Extension, 
            T.CommTypeID AS timpFamilyEmployment_CommTypeID, 
            T.Address1 AS timpFamilyEmployment_Address1, 
            T.Address2 AS timpFamilyEmployment_Address2, 
            T.City AS timpFamilyEmployment_City, 
            T.State AS timpFamilyEmployment_State, 
            T.ZipCode AS timpFamilyEmployment_ZipCode, 
            T.StartDate AS timpFamilyEmployment_StartDate, 
            T.StopDate AS timpFamilyEmployment_StopDate, 
            T.Notes AS timpFamilyEmployment_Notes, 
            T.EffectiveDate AS timpFamilyEmployment_EffectiveDate, 
            T.Memo AS timpFamilyEmployment_Memo, 
            T.Sunday AS timpFamilyEmployment_Sunday, 
            T.Monday AS timpFamilyEmployment_Monday, 
            T.Tuesday AS timpFamilyEmployment_Tuesday, 
            T.Wednesday AS timpFamilyEmployment_Wednesday, 
            T.Thursday AS timpFamilyEmployment_Thursday, 
            T.Friday AS timpFamilyEmployment_Friday, 
            T.Saturday AS timpFamilyEmployment_Saturday, 
            T.Variable AS timpFamilyEmployment_Variable, 
            T.Starttime AS timpFamilyEmployment_Starttime, 
            T.Stoptime AS timpFamilyEmployment_Stoptime, 
            T.Hours AS timpFamilyEmployment_Hours, 
            T.WeeklyHours AS timpFamilyEmployment_WeeklyHours, 
            True AS _from0
        FROM CAREEntities.ImportFamilyEmployments AS T
    ) AS T1")
        End Function

        Private Shared Function GetView628() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
"
    SELECT VALUE -- Constructing ImportFamilyEmployments
        [CAREData.ImportFamilyEmployment](T1.ImportFamilyEmployment_ID, T1.ImportFamilyEmployment_FamilyUniqueID, T1.ImportFamilyEmployment_ParentTypeID, T1.ImportFamilyEmployment_CompanyName, T1.ImportFamilyEmployment_IndustryTypeID, T1.ImportFamilyEmployment_PhoneNumber, T1.ImportFamilyEmployment_Extension, T1.ImportFamilyEmployment_CommTypeID, T1.ImportFamilyEmployment_Address1, T1.ImportFamilyEmployment_Address2, T1.ImportFamilyEmployment_City, T1.ImportFamilyEmployment_State, T1.ImportFamilyEmployment_ZipCode, T1.ImportFamilyEmployment_StartDate, T1.ImportFamilyEmployment_StopDate, T1.ImportFamilyEmployment_Notes, T1.ImportFamilyEmployment_EffectiveDate, T1.ImportFamilyEmployment_Memo, T1.ImportFamilyEmployment_Sunday, T1.ImportFamilyEmployment_Monday, T1.ImportFamilyEmployment_Tuesday, T1.ImportFamilyEmployment_Wednesday, T1.ImportFamilyEmployment_Thursday, T1.ImportFamilyEmployment_Friday, T1.ImportFamilyEmployment_Saturday, T1.ImportFamilyEmployment_Variable, T1.ImportFamilyEmployment_Starttime, T1.ImportFamilyEmployment_Stoptime, T1.ImportFamilyEmployment_Hours, T1.ImportFamilyEmployment_WeeklyHours)
    FROM (
        SELECT 
            T.ID AS ImportFamilyEmployment_ID, 
            T.FamilyUniqueID AS ImportFamilyEmployment_FamilyUniqueID, 
            T.ParentTypeID AS ImportFamilyEmployment_ParentTypeID, 
            T.CompanyName AS ImportFamilyEmployment_CompanyName, 
            T.IndustryTypeID AS ImportFamilyEmployment_IndustryTypeID, 
            T.PhoneNumber AS ImportFamilyEmployment_PhoneNumber, 
            T.Extension AS ImportFamilyEmployment_Extension, 
            T.CommTypeID AS ImportFamilyEmployment_CommTypeID, 
            T.Address1 AS ImportFamilyEmployment_Address1, 
            T.Address2 AS ImportFamilyEmployment_Address2, 
            T.City AS ImportFamilyEmployment_City, 
            T.State AS ImportFamilyEmployment_State, 
            T.ZipCode AS ImportFamilyEmployment_ZipCode, 
            T.StartDate AS ImportFamilyEmployment_StartDate, 
            T.StopDate AS ImportFamilyEmployment_StopDate, 
            T.Notes AS ImportFamilyEmployment_Notes, 
            T.EffectiveDate AS ImportFamilyEmployment_EffectiveDate, 
            T.Memo AS ImportFamilyEmployment_Memo, 
            T.Sunday AS ImportFamilyEmployment_Sunday, 
            T.Monday AS ImportFamilyEmployment_Monday, 
            T.Tuesday AS ImportFamilyEmployment_Tuesday, 
            T.Wednesday AS ImportFamilyEmployment_Wednesday, 
            T.Thursday AS ImportFamilyEmployment_Thursday, 
            T.Friday AS ImportFamilyEmployment_Friday, 
            T.Saturday AS ImportFamilyEmployment_Saturday, 
            T.Variable AS ImportFamilyEmployment_Variable, 
            T.Starttime AS ImportFamilyEmployment_Starttime, 
            T.Stoptime AS ImportFamilyEmployment_Stoptime, 
            T.Hours AS ImportFamilyEmployment_Hours, 
            T.WeeklyHours AS ImportFamilyEmployment_WeeklyHours, 
            True AS _from0
        FROM CAREDataStoreContainer.timpFamilyEmployment AS T
    ) AS T1")
        End Function

        Private Shared Function GetView629() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
"
    SELECT VALUE -- Constructing timpFamilyIncome
        [CAREData.Store.timpFamilyIncome](T1.timpFamilyIncome_ID, T1.timpFamilyIncome_FamilyUniqueID, T1.timpFamilyIncome_Size, T1.timpFamilyIncome_EffectiveDate, T1.timpFamilyIncome_FamilyFeeEffectiveDate, T1.timpFamilyIncome_IncomeSourceID, T1.timpFamilyIncome_IncomeAmount, T1.timpFamilyIncome_FamilyMemberID, T1.timpFamilyIncome_FamilyMemberName)
    FROM (
        SELECT 
            T.ID AS timpFamilyIncome_ID, 
            T.FamilyUniqueID AS timpFamilyIncome_FamilyUniqueID, 
            T.Size AS timpFamilyIncome_Size, 
            T.EffectiveDate AS timpFamilyIncome_EffectiveDate, 
            T.FamilyFeeEffectiveDate AS timpFamilyIncome_FamilyFeeEffectiveDate, 
            T.IncomeSourceID AS timpFamilyIncome_IncomeSourceID, 
            T.IncomeAmount AS timpFamilyIncome_IncomeAmount, 
            T.FamilyMemberID AS timpFamilyIncome_FamilyMemberID, 
            T.FamilyMemberName AS timpFamilyIncome_FamilyMemberName, 
            True AS _from0
        FROM CAREEntities.ImportFamilyIncomes AS T
    ) AS T1")
        End Function

        Private Shared Function GetView630() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
"
    SELECT VALUE -- Constructing ImportFamilyIncomes
        [CAREData.ImportFamilyIncome](T1.ImportFamilyIncome_ID, T1.ImportFamilyIncome_FamilyUniqueID, T1.ImportFamilyIncome_Size, T1.ImportFamilyIncome_EffectiveDate, T1.ImportFamilyIncome_FamilyFeeEffectiveDate, T1.ImportFamilyIncome_IncomeSourceID, T1.ImportFamilyIncome_IncomeAmount, T1.ImportFamilyIncome_FamilyMemberID, T1.ImportFamilyIncome_FamilyMemberName)
    FROM (
        SELECT 
            T.ID AS ImportFamilyIncome_ID, 
            T.FamilyUniqueID AS ImportFamilyIncome_FamilyUniqueID, 
            T.Size AS ImportFamilyIncome_Size, 
            T.EffectiveDate AS ImportFamilyIncome_EffectiveDate, 
            T.FamilyFeeEffectiveDate AS ImportFamilyIncome_FamilyFeeEffectiveDate, 
            T.IncomeSourceID AS ImportFamilyIncome_IncomeSourceID, 
            T.IncomeAmount AS ImportFamilyIncome_IncomeAmount, 
            T.FamilyMemberID AS ImportFamilyIncome_FamilyMemberID, 
            T.FamilyMemberName AS ImportFamilyIncome_FamilyMemberName, 
            True AS _from0
        FROM CAREDataStoreContainer.timpFamilyIncome AS T
    ) AS T1")
        End Function

        Private Shared Function GetView631() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
"
    SELECT VALUE -- Constructing timpFamilyNeedStatus
        [CAREData.Store.timpFamilyNeedStatus](T1.timpFamilyNeedStatus_ID, T1.timpFamilyNeedStatus_FamilyUniqueID, T1.timpFamilyNeedStatus_NeedStatusID, T1.timpFamilyNeedStatus_FamilyMemberID, T1.timpFamilyNeedStatus_StartDate, T1.timpFamilyNeedStatus_StopDate)
    FROM (
        SELECT 
            T.ID AS timpFamilyNeedStatus_ID, 
            T.FamilyUniqueID AS timpFamilyNeedStatus_FamilyUniqueID, 
            T.NeedStatusID AS timpFamilyNeedStatus_NeedStatusID, 
            T.FamilyMemberID AS timpFamilyNeedStatus_FamilyMemberID, 
            T.StartDate AS timpFamilyNeedStatus_StartDate, 
            T.StopDate AS timpFamilyNeedStatus_StopDate, 
            True AS _from0
        FROM CAREEntities.ImportFamilyNeedStatus AS T
    ) AS T1")
        End Function

    End Class

End Namespace
