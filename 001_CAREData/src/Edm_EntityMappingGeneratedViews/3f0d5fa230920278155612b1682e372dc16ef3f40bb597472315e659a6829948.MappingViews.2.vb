' Supplies fixed Entity SQL mapping views through a class that derives from Entity Framework's
' DbMappingViewCache, so this part of the mapping is not worked out again at run time. Each
' Private Shared function wraps one query string in a DbMappingView, and only code inside this
' class can call it. Views that read from CAREEntities sets and build CAREData.Store rows say how
' entities are written to tables. Views that read from CAREDataStoreContainer tables and build
' CAREData types say how entities and links are read. No view has a WHERE clause, so each source
' row yields exactly one result.
#If Not SKIP_EF_GENERATED_MAPPING_VIEWS Then
Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache
        
        '''<summary>
        '''Utility method called by generated Entity SQL views.
        '''This method should not be called outside generated views.
        '''</summary>
        Private Shared Function GetView231() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Update view for fee projection results: each entity in FamilyFeeProjectionResults
            ' becomes one tblFamilyFeeProjectionResult row. The entity key ID goes to the ResultID
            ' column, and the other eighteen properties go to columns of the same name. The store
            ' type constructor takes its nineteen arguments by position, so their order in the
            ' outer SELECT VALUE must follow the table's declared column order. Adding, removing
            ' or reordering a column means changing both the inner alias and the argument list, or
            ' values would land in the wrong columns.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblFamilyFeeProjectionResult
        [CAREData.Store.tblFamilyFeeProjectionResult](T1.tblFamilyFeeProjectionResult_ResultID, T1.tblFamilyFeeProjectionResult_FamilyID, T1.tblFamilyFeeProjectionResult_ChildID, T1.tblFamilyFeeProjectionResult_ProgramID, T1.tblFamilyFeeProjectionResult_ScheduleID, T1.tblFamilyFeeProjectionResult_ScheduleDetailID, T1.tblFamilyFeeProjectionResult_ProviderID, T1.tblFamilyFeeProjectionResult_StartDate, T1.tblFamilyFeeProjectionResult_StopDate, T1.tblFamilyFeeProjectionResult_PaymentTypeID, T1.tblFamilyFeeProjectionResult_RateTypeID, T1.tblFamilyFeeProjectionResult_CareTimeID, T1.tblFamilyFeeProjectionResult_Rate, T1.tblFamilyFeeProjectionResult_Units, T1.tblFamilyFeeProjectionResult_Total, T1.tblFamilyFeeProjectionResult_WaivedRate, T1.tblFamilyFeeProjectionResult_WaivedUnits, T1.tblFamilyFeeProjectionResult_WaivedTotal, T1.tblFamilyFeeProjectionResult_UserID)
    FROM (
        SELECT 
            T.ID AS tblFamilyFeeProjectionResult_ResultID, 
            T.FamilyID AS tblFamilyFeeProjectionResult_FamilyID, 
            T.ChildID AS tblFamilyFeeProjectionResult_ChildID, 
            T.ProgramID AS tblFamilyFeeProjectionResult_ProgramID, 
            T.ScheduleID AS tblFamilyFeeProjectionResult_ScheduleID, 
            T.ScheduleDetailID AS tblFamilyFeeProjectionResult_ScheduleDetailID, 
            T.ProviderID AS tblFamilyFeeProjectionResult_ProviderID, 
            T.StartDate AS tblFamilyFeeProjectionResult_StartDate, 
            T.StopDate AS tblFamilyFeeProjectionResult_StopDate, 
            T.PaymentTypeID AS tblFamilyFeeProjectionResult_PaymentTypeID, 
            T.RateTypeID AS tblFamilyFeeProjectionResult_RateTypeID, 
            T.CareTimeID AS tblFamilyFeeProjectionResult_CareTimeID, 
            T.Rate AS tblFamilyFeeProjectionResult_Rate, 
            T.Units AS tblFamilyFeeProjectionResult_Units, 
            T.Total AS tblFamilyFeeProjectionResult_Total, 
            T.WaivedRate AS tblFamilyFeeProjectionResult_WaivedRate, 
            T.WaivedUnits AS tblFamilyFeeProjectionResult_WaivedUnits, 
            T.WaivedTotal AS tblFamilyFeeProjectionResult_WaivedTotal, 
            T.UserID AS tblFamilyFeeProjectionResult_UserID, 
            True AS _from0
        FROM CAREEntities.FamilyFeeProjectionResults AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Utility method called by generated Entity SQL views.
        '''This method should not be called outside generated views.
        '''</summary>
        Private Shared Function GetView232() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Update view for the report queue. The entity key ID is written to the 8501QueueID
            ' column, and FamilyID and EffectiveDate go to columns of the same name. Each entity
            ' in FENVARIO8501Queue yields exactly one store row.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblFENVARIO8501Queue
        [CAREData.Store.tblFENVARIO8501Queue](T1.tblFENVARIO8501Queue_8501QueueID, T1.tblFENVARIO8501Queue_FamilyID, T1.tblFENVARIO8501Queue_EffectiveDate)
    FROM (
        SELECT 
            T.ID AS tblFENVARIO8501Queue_8501QueueID, 
            T.FamilyID AS tblFENVARIO8501Queue_FamilyID, 
            T.EffectiveDate AS tblFENVARIO8501Queue_EffectiveDate, 
            True AS _from0
        FROM CAREEntities.FENVARIO8501Queue AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Utility method called by generated Entity SQL views.
        '''This method should not be called outside generated views.
        '''</summary>
        Private Shared Function GetView233() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Update view for provider direct deposit notices: each
            ' ProviderDirectDepositNotifications entity yields one
            ' tblProviderDirectDepositNotification row of eighteen columns. Only the key changes
            ' name, from the entity's ID to the ProviderDirectDepositNotificationID column. The
            ' other seventeen properties, CheckNumber through InvoiceAmount, map to columns of the
            ' same name. As with every constructor here, the arguments are matched by position, so
            ' their order must stay aligned with the store type's columns.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblProviderDirectDepositNotification
        [CAREData.Store.tblProviderDirectDepositNotification](T1.tblProviderDirectDepositNotification_ProviderDirectDepositNotificationID, T1.tblProviderDirectDepositNotification_CheckNumber, T1.tblProviderDirectDepositNotification_EFTNotificationNo, T1.tblProviderDirectDepositNotification_CheckDate, T1.tblProviderDirectDepositNotification_ProviderID, T1.tblProviderDirectDepositNotification_VendorID, T1.tblProviderDirectDepositNotification_ProviderName, T1.tblProviderDirectDepositNotification_ProviderAddress1, T1.tblProviderDirectDepositNotification_ProviderCity, T1.tblProviderDirectDepositNotification_ProviderState, T1.tblProviderDirectDepositNotification_ProviderZipCode, T1.tblProviderDirectDepositNotification_DetailDescription1, T1.tblProviderDirectDepositNotification_DetailDescription2, T1.tblProviderDirectDepositNotification_InvoiceNumber, T1.tblProviderDirectDepositNotification_PaymentStartDate, T1.tblProviderDirectDepositNotification_PaymentStopDate, T1.tblProviderDirectDepositNotification_PaymentType, T1.tblProviderDirectDepositNotification_InvoiceAmount)
    FROM (
        SELECT 
            T.ID AS tblProviderDirectDepositNotification_ProviderDirectDepositNotificationID, 
            T.CheckNumber AS tblProviderDirectDepositNotification_CheckNumber, 
            T.EFTNotificationNo AS tblProviderDirectDepositNotification_EFTNotificationNo, 
            T.CheckDate AS tblProviderDirectDepositNotification_CheckDate, 
            T.ProviderID AS tblProviderDirectDepositNotification_ProviderID, 
            T.VendorID AS tblProviderDirectDepositNotification_VendorID, 
            T.ProviderName AS tblProviderDirectDepositNotification_ProviderName, 
            T.ProviderAddress1 AS tblProviderDirectDepositNotification_ProviderAddress1, 
            T.ProviderCity AS tblProviderDirectDepositNotification_ProviderCity, 
            T.ProviderState AS tblProviderDirectDepositNotification_ProviderState, 
            T.ProviderZipCode AS tblProviderDirectDepositNotification_ProviderZipCode, 
            T.DetailDescription1 AS tblProviderDirectDepositNotification_DetailDescription1, 
            T.DetailDescription2 AS tblProviderDirectDepositNotification_DetailDescription2, 
            T.InvoiceNumber AS tblProviderDirectDepositNotification_InvoiceNumber, 
            T.PaymentStartDate AS tblProviderDirectDepositNotification_PaymentStartDate, 
            T.PaymentStopDate AS tblProviderDirectDepositNotification_PaymentStopDate, 
            T.PaymentType AS tblProviderDirectDepositNotification_PaymentType, 
            T.InvoiceAmount AS tblProviderDirectDepositNotification_InvoiceAmount, 
            True AS _from0
        FROM CAREEntities.ProviderDirectDepositNotifications AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Utility method called by generated Entity SQL views.
        '''This method should not be called outside generated views.
        '''</summary>
        Private Shared Function GetView234() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Query view for Families: every tblFamily row is read into one CAREData.Family
            ' entity. Two columns change name on the way. FamilyID becomes the entity key ID, and
            ' FIPSCountyID becomes CountyID, so a row with FIPSCountyID 37 gives a Family whose
            ' CountyID is 37. All other columns keep their names. Family is built by position, so
            ' a new entity property needs both an inner alias and an argument at the matching
            ' place in the constructor list. Billing category, ethnicity and similar IDs come
            ' through as plain scalar properties, not as RELATIONSHIP references.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing Families
        [CAREData.Family](T1.Family_ID, T1.Family_FirstServedDate, T1.Family_CertStartDate, T1.Family_CertStopDate, T1.Family_TermDate, T1.Family_PrimaryFirstName, T1.Family_PrimaryLastName, T1.Family_PrimarySSN, T1.Family_PrimaryDOB, T1.Family_PrimaryHomePhone, T1.Family_PrimaryAttendanceCode, T1.Family_SecondaryFirstName, T1.Family_SecondaryLastName, T1.Family_SecondarySSN, T1.Family_SecondaryDOB, T1.Family_SecondaryHomePhone, T1.Family_SecondaryAttendanceCode, T1.Family_Address1, T1.Family_Address2, T1.Family_City, T1.Family_State, T1.Family_ZipCode, T1.Family_MailAddress1, T1.Family_MailAddress2, T1.Family_MailCity, T1.Family_MailState, T1.Family_MailZipCode, T1.Family_PrimaryEmailAddress, T1.Family_SecondaryEmailAddress, T1.Family_WaiveFee, T1.Family_Spanish, T1.Family_SingleParent, T1.Family_CaseNumber, T1.Family_PID, T1.Family_FoodProgramCaseNumber, T1.Family_CalWORKsID, T1.Family_FDPIRID, T1.Family_KINGAPID, T1.Family_PaymentPlanDate, T1.Family_FamilyWaitingListID, T1.Family_SSNConsent, T1.Family_Certified, T1.Family_FamilyFeeSchedule, T1.Family_CashAidTermDate, T1.Family_IneligibilityDate, T1.Family_Stage1Date, T1.Family_Stage2Date, T1.Family_Stage3Date, T1.Family_DiversionDate, T1.Family_Stage1Stop, T1.Family_Stage2Stop, T1.Family_Stage3Stop, T1.Family_OnAid, T1.Family_NoLongerOnAid, T1.Family_TwoParent, T1.Family_IntakeIDP1, T1.Family_IntakeIDP2, T1.Family_UpdateUserID, T1.Family_UpdateDate, T1.Family_EntryUserID, T1.Family_EntryDate, T1.Family_FamilyUniqueID, T1.Family_ActivityP, T1.Family_ActivityS, T1.Family_ActivityC, T1.Family_DiversionP, T1.Family_DiversionS, T1.Family_DiversionC, T1.Family_DivisionID, T1.Family_PrimaryBillingCategoryID, T1.Family_SecondaryBillingCategoryID, T1.Family_PrimaryEthnicityID, T1.Family_SecondaryEthnicityID, T1.Family_PrimaryGenderID, T1.Family_SecondaryGenderID, T1.Family_PrimaryNativeLanguageID, T1.Family_SecondaryNativeLanguageID, T1.Family_PrimaryRelationshipID, T1.Family_SecondaryRelationshipID, T1.Family_TerminationReasonID, T1.Family_CountyID, T1.Family_PrimaryGEARSClientID, T1.Family_SecondaryGEARSClientID, T1.Family_Paperless, T1.Family_PrimaryAttendancePassword, T1.Family_SecondaryAttendancePassword, T1.Family_PrimaryMiddleName, T1.Family_PrimaryEducationLevelID, T1.Family_PrimaryMaritalStatusID, T1.Family_PrimaryActiveUSMilitan, T1.Family_SecondaryActiveUSMilitan, T1.Family_PrimaryActiveNationalGuard, T1.Family_SecondaryActiveNationalGuard, T1.Family_DocumentLanguageID, T1.Family_ReceiveTextMessages, T1.Family_PrimaryCellPhone, T1.Family_SecondaryCellPhone, T1.Family_SecondaryAddSMS, T1.Family_PrimaryAddSMS, T1.Family_PreferredContactType, T1.Family_SecondaryPreferredContactType, T1.Family_PrimaryWorkPhone, T1.Family_PrimaryWorkPhoneExtension, T1.Family_SecondaryWorkPhone, T1.Family_SecondaryWorkPhoneExtension, T1.Family_ExcludeFromFoodProgram, T1.Family_PrimaryMetaData, T1.Family_SecondaryMetaData)
    FROM (
        SELECT 
            T.FamilyID AS Family_ID, 
            T.FirstServedDate AS Family_FirstServedDate, 
            T.CertStartDate AS Family_CertStartDate, 
            T.CertStopDate AS Family_CertStopDate, 
            T.TermDate AS Family_TermDate, 
            T.PrimaryFirstName AS Family_PrimaryFirstName, 
            T.PrimaryLastName AS Family_PrimaryLastName, 
            T.PrimarySSN AS Family_PrimarySSN, 
            T.PrimaryDOB AS Family_PrimaryDOB, 
            T.PrimaryHomePhone AS Family_PrimaryHomePhone, 
            T.PrimaryAttendanceCode AS Family_PrimaryAttendanceCode, 
            T.SecondaryFirstName AS Family_SecondaryFirstName, 
            T.SecondaryLastName AS Family_SecondaryLastName, 
            T.SecondarySSN AS Family_SecondarySSN, 
            T.SecondaryDOB AS Family_SecondaryDOB, 
            T.SecondaryHomePhone AS Family_SecondaryHomePhone, 
            T.SecondaryAttendanceCode AS Family_SecondaryAttendanceCode, 
            T.Address1 AS Family_Address1, 
            T.Address2 AS Family_Address2, 
            T.City AS Family_City, 
            T.State AS Family_State, 
            T.ZipCode AS Family_ZipCode, 
            T.MailAddress1 AS Family_MailAddress1, 
            T.MailAddress2 AS Family_MailAddress2, 
            T.MailCity AS Family_MailCity, 
            T.MailState AS Family_MailState, 
            T.MailZipCode AS Family_MailZipCode, 
            T.PrimaryEmailAddress AS Family_PrimaryEmailAddress, 
            T.SecondaryEmailAddress AS Family_SecondaryEmailAddress, 
            T.WaiveFee AS Family_WaiveFee, 
            T.Spanish AS Family_Spanish, 
            T.SingleParent AS Family_SingleParent, 
            T.CaseNumber AS Family_CaseNumber, 
            T.PID AS Family_PID, 
            T.FoodProgramCaseNumber AS Family_FoodProgramCaseNumber, 
            T.CalWORKsID AS Family_CalWORKsID, 
            T.FDPIRID AS Family_FDPIRID, 
            T.KINGAPID AS Family_KINGAPID, 
            T.PaymentPlanDate AS Family_PaymentPlanDate, 
            T.FamilyWaitingListID AS Family_FamilyWaitingListID, 
            T.SSNConsent AS Family_SSNConsent, 
            T.Certified AS Family_Certified, 
            T.FamilyFeeSchedule AS Family_FamilyFeeSchedule, 
            T.CashAidTermDate AS Family_CashAidTermDate, 
            T.IneligibilityDate AS Family_IneligibilityDate, 
            T.Stage1Date AS Family_Stage1Date, 
            T.Stage2Date AS Family_Stage2Date, 
            T.Stage3Date AS Family_Stage3Date, 
            T.DiversionDate AS Family_DiversionDate, 
            T.Stage1Stop AS Family_Stage1Stop, 
            T.Stage2Stop AS Family_Stage2Stop, 
            T.Stage3Stop AS Family_Stage3Stop, 
            T.OnAid AS Family_OnAid, 
            T.NoLongerOnAid AS Family_NoLongerOnAid, 
            T.TwoParent AS Family_TwoParent, 
            T.IntakeIDP1 AS Family_IntakeIDP1, 
            T.IntakeIDP2 AS Family_IntakeIDP2, 
            T.UpdateUserID AS Family_UpdateUserID, 
            T.UpdateDate AS Family_UpdateDate, 
            T.EntryUserID AS Family_EntryUserID, 
            T.EntryDate AS Family_EntryDate, 
            T.FamilyUniqueID AS Family_FamilyUniqueID, 
            T.ActivityP AS Family_ActivityP, 
            T.ActivityS AS Family_ActivityS, 
            T.ActivityC AS Family_ActivityC, 
            T.DiversionP AS Family_DiversionP, 
            T.DiversionS AS Family_DiversionS, 
            T.DiversionC AS Family_DiversionC, 
            T.DivisionID AS Family_DivisionID, 
            T.PrimaryBillingCategoryID AS Family_PrimaryBillingCategoryID, 
            T.SecondaryBillingCategoryID AS Family_SecondaryBillingCategoryID, 
            T.PrimaryEthnicityID AS Family_PrimaryEthnicityID, 
            T.SecondaryEthnicityID AS Family_SecondaryEthnicityID, 
            T.PrimaryGenderID AS Family_PrimaryGenderID, 
            T.SecondaryGenderID AS Family_SecondaryGenderID, 
            T.PrimaryNativeLanguageID AS Family_PrimaryNativeLanguageID, 
            T.SecondaryNativeLanguageID AS Family_SecondaryNativeLanguageID, 
            T.PrimaryRelationshipID AS Family_PrimaryRelationshipID, 
            T.SecondaryRelationshipID AS Family_SecondaryRelationshipID, 
            T.TerminationReasonID AS Family_TerminationReasonID, 
            T.FIPSCountyID AS Family_CountyID, 
            T.PrimaryGEARSClientID AS Family_PrimaryGEARSClientID, 
            T.SecondaryGEARSClientID AS Family_SecondaryGEARSClientID, 
            T.Paperless AS Family_Paperless, 
            T.PrimaryAttendancePassword AS Family_PrimaryAttendancePassword, 
            T.SecondaryAttendancePassword AS Family_SecondaryAttendancePassword, 
            T.PrimaryMiddleName AS Family_PrimaryMiddleName, 
            T.PrimaryEducationLevelID AS Family_PrimaryEducationLevelID, 
            T.PrimaryMaritalStatusID AS Family_PrimaryMaritalStatusID, 
            T.PrimaryActiveUSMilitan AS Family_PrimaryActiveUSMilitan, 
            T.SecondaryActiveUSMilitan AS Family_SecondaryActiveUSMilitan, 
            T.PrimaryActiveNationalGuard AS Family_PrimaryActiveNationalGuard, 
            T.SecondaryActiveNationalGuard AS Family_SecondaryActiveNationalGuard, 
            T.DocumentLanguageID AS Family_DocumentLanguageID, 
            T.ReceiveTextMessages AS Family_ReceiveTextMessages, 
            T.PrimaryCellPhone AS Family_PrimaryCellPhone, 
            T.SecondaryCellPhone AS Family_SecondaryCellPhone, 
            T.SecondaryAddSMS AS Family_SecondaryAddSMS, 
            T.PrimaryAddSMS AS Family_PrimaryAddSMS, 
            T.PreferredContactType AS Family_PreferredContactType, 
            T.SecondaryPreferredContactType AS Family_SecondaryPreferredContactType, 
            T.PrimaryWorkPhone AS Family_PrimaryWorkPhone, 
            T.PrimaryWorkPhoneExtension AS Family_PrimaryWorkPhoneExtension, 
            T.SecondaryWorkPhone AS Family_SecondaryWorkPhone, 
            T.SecondaryWorkPhoneExtension AS Family_SecondaryWorkPhoneExtension, 
            T.ExcludeFromFoodProgram AS Family_ExcludeFromFoodProgram, 
            T.PrimaryMetaData AS Family_PrimaryMetaData, 
            T.SecondaryMetaData AS Family_SecondaryMetaData, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamily AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Utility method called by generated Entity SQL views.
        '''This method should not be called outside generated views.
        '''</summary>
        Private Shared Function GetView235() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Query view for FamilyIncomeFeeHistories: each tblFamilyIncomeFeeHistory row becomes
            ' one entity. The IncomeFeeID column becomes the key ID, and the other twenty-two
            ' columns map to properties of the same name, in positional order. FamilyID is carried
            ' as an ordinary scalar property, not as a relationship reference. The income
            ' calculator views build references into this set from
            ' tblIncomeCalculator.IncomeFeeID. Those references resolve against the key this view
            ' takes from IncomeFeeID, so the two key meanings must stay the same.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyIncomeFeeHistories
        [CAREData.FamilyIncomeFeeHistory](T1.FamilyIncomeFeeHistory_ID, T1.FamilyIncomeFeeHistory_EffectiveDate, T1.FamilyIncomeFeeHistory_Rank, T1.FamilyIncomeFeeHistory_Size, T1.FamilyIncomeFeeHistory_Percentile, T1.FamilyIncomeFeeHistory_IncomeTotal, T1.FamilyIncomeFeeHistory_FoodProgramIncomeTotal, T1.FamilyIncomeFeeHistory_FamilyFeeEffectiveDate, T1.FamilyIncomeFeeHistory_WaiveFee, T1.FamilyIncomeFeeHistory_UpdateUserID, T1.FamilyIncomeFeeHistory_UpdateDate, T1.FamilyIncomeFeeHistory_EntryUserID, T1.FamilyIncomeFeeHistory_EntryDate, T1.FamilyIncomeFeeHistory_IncomeAssessment, T1.FamilyIncomeFeeHistory_FoodProgramCertDate, T1.FamilyIncomeFeeHistory_FoodProgramSize, T1.FamilyIncomeFeeHistory_WaiveFoodProgramEligibility, T1.FamilyIncomeFeeHistory_FamilyID, T1.FamilyIncomeFeeHistory_FamilyFeeType, T1.FamilyIncomeFeeHistory_InitialStateMedian, T1.FamilyIncomeFeeHistory_NewFamilyFeeSchedule, T1.FamilyIncomeFeeHistory_FamilyFeeScheduleDate, T1.FamilyIncomeFeeHistory_Report801Aand801BSize)
    FROM (
        SELECT 
            T.IncomeFeeID AS FamilyIncomeFeeHistory_ID, 
            T.EffectiveDate AS FamilyIncomeFeeHistory_EffectiveDate, 
            T.Rank AS FamilyIncomeFeeHistory_Rank, 
            T.Size AS FamilyIncomeFeeHistory_Size, 
            T.Percentile AS FamilyIncomeFeeHistory_Percentile, 
            T.IncomeTotal AS FamilyIncomeFeeHistory_IncomeTotal, 
            T.FoodProgramIncomeTotal AS FamilyIncomeFeeHistory_FoodProgramIncomeTotal, 
            T.FamilyFeeEffectiveDate AS FamilyIncomeFeeHistory_FamilyFeeEffectiveDate, 
            T.WaiveFee AS FamilyIncomeFeeHistory_WaiveFee, 
            T.UpdateUserID AS FamilyIncomeFeeHistory_UpdateUserID, 
            T.UpdateDate AS FamilyIncomeFeeHistory_UpdateDate, 
            T.EntryUserID AS FamilyIncomeFeeHistory_EntryUserID, 
            T.EntryDate AS FamilyIncomeFeeHistory_EntryDate, 
            T.IncomeAssessment AS FamilyIncomeFeeHistory_IncomeAssessment, 
            T.FoodProgramCertDate AS FamilyIncomeFeeHistory_FoodProgramCertDate, 
            T.FoodProgramSize AS FamilyIncomeFeeHistory_FoodProgramSize, 
            T.WaiveFoodProgramEligibility AS FamilyIncomeFeeHistory_WaiveFoodProgramEligibility, 
            T.FamilyID AS FamilyIncomeFeeHistory_FamilyID, 
            T.FamilyFeeType AS FamilyIncomeFeeHistory_FamilyFeeType, 
            T.InitialStateMedian AS FamilyIncomeFeeHistory_InitialStateMedian, 
            T.NewFamilyFeeSchedule AS FamilyIncomeFeeHistory_NewFamilyFeeSchedule, 
            T.FamilyFeeScheduleDate AS FamilyIncomeFeeHistory_FamilyFeeScheduleDate, 
            T.Report801Aand801BSize AS FamilyIncomeFeeHistory_Report801Aand801BSize, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilyIncomeFeeHistory AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Utility method called by generated Entity SQL views.
        '''This method should not be called outside generated views.
        '''</summary>
        Private Shared Function GetView236() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Query view for IncomeCalculators: the entity itself holds only ID and IncomeAmount.
            ' The two foreign key columns of tblIncomeCalculator are selected under bracketed
            ' names and turned into relationship references by the WITH RELATIONSHIP clauses.
            ' CREATEREF forms each reference from the key value alone. For example, a row with
            ' IncomeCalculatorID 10, IncomeFeeID 7 and PayPeriodID 2 gives calculator 10, with
            ' references to FamilyIncomeFeeHistories key 7 and PayPeriods key 2. The bracketed
            ' aliases contain dots, so they must be escaped and spelled exactly as the
            ' RELATIONSHIP clauses use them.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing IncomeCalculators
        [CAREData.IncomeCalculator](T1.IncomeCalculator_ID, T1.IncomeCalculator_IncomeAmount) WITH 
        RELATIONSHIP(CREATEREF(CAREEntities.FamilyIncomeFeeHistories, ROW(T1.[FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory.tblFamilyIncomeFeeHistory.ID]),[CAREData.FamilyIncomeFeeHistory]),[CAREData.FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory],tblIncomeCalculator,tblFamilyIncomeFeeHistory) 
        RELATIONSHIP(CREATEREF(CAREEntities.PayPeriods, ROW(T1.[FK_tblIncomeCalculator_tlkpPayPeriod.tlkpPayPeriod.ID]),[CAREData.PayPeriod]),[CAREData.FK_tblIncomeCalculator_tlkpPayPeriod],tblIncomeCalculator,tlkpPayPeriod) 
    FROM (
        SELECT 
            T.IncomeCalculatorID AS IncomeCalculator_ID, 
            T.IncomeAmount AS IncomeCalculator_IncomeAmount, 
            True AS _from0, 
            T.IncomeFeeID AS [FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory.tblFamilyIncomeFeeHistory.ID], 
            T.PayPeriodID AS [FK_tblIncomeCalculator_tlkpPayPeriod.tlkpPayPeriod.ID]
        FROM CAREDataStoreContainer.tblIncomeCalculator AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Utility method called by generated Entity SQL views.
        '''This method should not be called outside generated views.
        '''</summary>
        Private Shared Function GetView237() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Query view for the association set that links income calculators to fee histories,
            ' read from the same tblIncomeCalculator table as GetView236. The nested selects work
            ' from the inside out. T1 picks the two key columns. T2 replaces the calculator key
            ' with a reference into IncomeCalculators. T3 replaces the fee history key with a
            ' reference into FamilyIncomeFeeHistories. The association constructor then takes the
            ' fee history end first and the calculator end second. For example, IncomeCalculatorID
            ' 10 with IncomeFeeID 7 gives the pair (history 7, calculator 10).
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory
        [CAREData.FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory](T3.[FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory.tblFamilyIncomeFeeHistory], T3.[FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory.tblIncomeCalculator])
    FROM (
        SELECT -- Constructing tblFamilyIncomeFeeHistory
            CreateRef(CAREEntities.FamilyIncomeFeeHistories, row(T2.[FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory.tblFamilyIncomeFeeHistory.ID]), [CAREData.FamilyIncomeFeeHistory]) AS [FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory.tblFamilyIncomeFeeHistory], 
            T2.[FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory.tblIncomeCalculator]
        FROM (
            SELECT -- Constructing tblIncomeCalculator
                T1.[FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory.tblFamilyIncomeFeeHistory.ID], 
                CreateRef(CAREEntities.IncomeCalculators, row(T1.[FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory.tblIncomeCalculator.ID]), [CAREData.IncomeCalculator]) AS [FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory.tblIncomeCalculator]
            FROM (
                SELECT 
                    T.IncomeFeeID AS [FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory.tblFamilyIncomeFeeHistory.ID], 
                    T.IncomeCalculatorID AS [FK_tblIncomeCalculator_tblFamilyIncomeFeeHistory.tblIncomeCalculator.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblIncomeCalculator AS T
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function
        
        '''<summary>
        '''Utility method called by generated Entity SQL views.
        '''This method should not be called outside generated views.
        '''</summary>
        Private Shared Function GetView238() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Same three-step construction as GetView237, but for the pay period link. T2 turns
            ' IncomeCalculatorID into a reference into IncomeCalculators, T3 turns PayPeriodID
            ' into a reference into PayPeriods, and the association takes the pay period end
            ' first. This view and GetView236 both read the pay period from the same PayPeriodID
            ' column, so the entity's relationship and this association set agree. A row with
            ' IncomeCalculatorID 10 and PayPeriodID 2 yields the pair (pay period 2, calculator
            ' 10) here, and the same link on calculator 10 there.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FK_tblIncomeCalculator_tlkpPayPeriod
        [CAREData.FK_tblIncomeCalculator_tlkpPayPeriod](T3.[FK_tblIncomeCalculator_tlkpPayPeriod.tlkpPayPeriod], T3.[FK_tblIncomeCalculator_tlkpPayPeriod.tblIncomeCalculator])
    FROM (
        SELECT -- Constructing tlkpPayPeriod
            CreateRef(CAREEntities.PayPeriods, row(T2.[FK_tblIncomeCalculator_tlkpPayPeriod.tlkpPayPeriod.ID]), [CAREData.PayPeriod]) AS [FK_tblIncomeCalculator_tlkpPayPeriod.tlkpPayPeriod], 
            T2.[FK_tblIncomeCalculator_tlkpPayPeriod.tblIncomeCalculator]
        FROM (
            SELECT -- Constructing tblIncomeCalculator
                T1.[FK_tblIncomeCalculator_tlkpPayPeriod.tlkpPayPeriod.ID], 
                CreateRef(CAREEntities.IncomeCalculators, row(T1.[FK_tblIncomeCalculator_tlkpPayPeriod.tblIncomeCalculator.ID]), [CAREData.IncomeCalculator]) AS [FK_tblIncomeCalculator_tlkpPayPeriod.tblIncomeCalculator]
            FROM (
                SELECT 
                    T.PayPeriodID AS [FK_tblIncomeCalculator_tlkpPayPeriod.tlkpPayPeriod.ID], 
                    T.IncomeCalculatorID AS [FK_tblIncomeCalculator_tlkpPayPeriod.tblIncomeCalculator.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.tblIncomeCalculator AS T
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function
        
        '''<summary>
        '''Utility method called by generated Entity SQL views.
        '''This method should not be called outside generated views.
        '''</summary>
        Private Shared Function GetView239() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Query view for BillingCategories, read from the tlkpBillingCategory lookup table
            ' with every column renamed. BillingCategoryID becomes the key ID, the BillingCategory
            ' column becomes Name, and BillingCategoryCode becomes Code. A row with
            ' BillingCategoryID 4 therefore gives the entity with ID 4. The argument order ID,
            ' Name, Code must match the entity's property order. Families point at these records
            ' only through the scalar PrimaryBillingCategoryID and SecondaryBillingCategoryID
            ' values mapped in GetView234.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing BillingCategories
        [CAREData.BillingCategory](T1.BillingCategory_ID, T1.BillingCategory_Name, T1.BillingCategory_Code)
    FROM (
        SELECT 
            T.BillingCategoryID AS BillingCategory_ID, 
            T.BillingCategory AS BillingCategory_Name, 
            T.BillingCategoryCode AS BillingCategory_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpBillingCategory AS T
    ) AS T1")
        End Function
        
    End Class
End Namespace
#End If
