' Supplies Entity Framework mapping views as Entity SQL text, one view per store table, for a
' DbMappingViewCache subclass. Each GetViewNNN function wraps a fixed query in a DbMappingView.
' The query reads every row of one CAREEntities entity set, gives each conceptual property an
' alias prefixed with the store type's name, and then builds an instance of the matching
' CAREData.Store type from those aliases. No function takes input or touches shared state, so they
' can run in any order and each call returns a new view built from the same constant text. The
' queries name model sets, types and properties as plain text, so a renamed or added column in the
' model or the store schema has to be mirrored here by hand.
Imports System.Data.Entity.Infrastructure.MappingViews
Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache
        
        ''' <summary>
        ''' Maps the conceptual FamilyNoteTypes set onto the store type tlkpFamilyNoteType, so each
        ''' entity becomes one row shaped like that table.
        ''' </summary>
        Private Shared Function GetView205() As DbMappingView
            ' The constructor in the outer SELECT VALUE takes its arguments by position, so they
            ' must follow the store type's property order; the alias names do not decide where a
            ' value lands. For one entity, T.ID lands in FamilyNoteTypeID, T.Name in
            ' FamilyNoteType and T.Code in FamilyNoteTypeCode, while Message keeps its name. There
            ' is no WHERE clause, so an empty set yields an empty result and every entity yields
            ' exactly one row.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpFamilyNoteType
        [CAREData.Store.tlkpFamilyNoteType](T1.tlkpFamilyNoteType_FamilyNoteTypeID, T1.tlkpFamilyNoteType_FamilyNoteType, T1.tlkpFamilyNoteType_FamilyNoteTypeCode, T1.tlkpFamilyNoteType_Message)
    FROM (
        SELECT 
            T.ID AS tlkpFamilyNoteType_FamilyNoteTypeID, 
            T.Name AS tlkpFamilyNoteType_FamilyNoteType, 
            T.Code AS tlkpFamilyNoteType_FamilyNoteTypeCode, 
            T.Message AS tlkpFamilyNoteType_Message, 
            True AS _from0
        FROM CAREEntities.FamilyNoteTypes AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps FixedPayments onto tblFixedPayment one to one. Of the fourteen values, only the ID
        ''' key is renamed, to FixedPaymentID; the rest keep their conceptual names.
        ''' </summary>
        Private Shared Function GetView206() As DbMappingView
            ' Amount, the dates and the audit columns carry no CAST, unlike IncomePayPeriod in
            ' GetView213, so each reaches the constructor in the type the entity gives it. To add
            ' a column to the store type, add an alias line in the inner SELECT and an argument at
            ' the matching position in the constructor; changing only one of the two breaks the
            ' view.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblFixedPayment
        [CAREData.Store.tblFixedPayment](T1.tblFixedPayment_FixedPaymentID, T1.tblFixedPayment_ChildID, T1.tblFixedPayment_ProviderID, T1.tblFixedPayment_ProgramID, T1.tblFixedPayment_Description, T1.tblFixedPayment_Amount, T1.tblFixedPayment_StartDate, T1.tblFixedPayment_StopDate, T1.tblFixedPayment_Recurrence, T1.tblFixedPayment_UpdateUserID, T1.tblFixedPayment_UpdateDate, T1.tblFixedPayment_EntryUserID, T1.tblFixedPayment_EntryDate, T1.tblFixedPayment_PaymentTypeID)
    FROM (
        SELECT 
            T.ID AS tblFixedPayment_FixedPaymentID, 
            T.ChildID AS tblFixedPayment_ChildID, 
            T.ProviderID AS tblFixedPayment_ProviderID, 
            T.ProgramID AS tblFixedPayment_ProgramID, 
            T.Description AS tblFixedPayment_Description, 
            T.Amount AS tblFixedPayment_Amount, 
            T.StartDate AS tblFixedPayment_StartDate, 
            T.StopDate AS tblFixedPayment_StopDate, 
            T.Recurrence AS tblFixedPayment_Recurrence, 
            T.UpdateUserID AS tblFixedPayment_UpdateUserID, 
            T.UpdateDate AS tblFixedPayment_UpdateDate, 
            T.EntryUserID AS tblFixedPayment_EntryUserID, 
            T.EntryDate AS tblFixedPayment_EntryDate, 
            T.PaymentTypeID AS tblFixedPayment_PaymentTypeID, 
            True AS _from0
        FROM CAREEntities.FixedPayments AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps FixedPaymentResults onto tblFixedPaymentResult. The conceptual ID becomes ResultID,
        ''' and the other thirteen properties keep their names.
        ''' </summary>
        Private Shared Function GetView207() As DbMappingView
            ' The order here differs from GetView206: ProgramID comes before ProviderID, and
            ' RateTypeID, Rate, Units and Total sit between PaymentTypeID and Recurrence. An
            ' argument list copied between the two views would therefore misplace values. The
            ' alias list and the constructor must both follow tblFixedPaymentResult's own order.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblFixedPaymentResult
        [CAREData.Store.tblFixedPaymentResult](T1.tblFixedPaymentResult_ResultID, T1.tblFixedPaymentResult_UserID, T1.tblFixedPaymentResult_FamilyID, T1.tblFixedPaymentResult_ChildID, T1.tblFixedPaymentResult_ProgramID, T1.tblFixedPaymentResult_ProviderID, T1.tblFixedPaymentResult_StartDate, T1.tblFixedPaymentResult_StopDate, T1.tblFixedPaymentResult_PaymentTypeID, T1.tblFixedPaymentResult_RateTypeID, T1.tblFixedPaymentResult_Rate, T1.tblFixedPaymentResult_Units, T1.tblFixedPaymentResult_Total, T1.tblFixedPaymentResult_Recurrence)
    FROM (
        SELECT 
            T.ID AS tblFixedPaymentResult_ResultID, 
            T.UserID AS tblFixedPaymentResult_UserID, 
            T.FamilyID AS tblFixedPaymentResult_FamilyID, 
            T.ChildID AS tblFixedPaymentResult_ChildID, 
            T.ProgramID AS tblFixedPaymentResult_ProgramID, 
            T.ProviderID AS tblFixedPaymentResult_ProviderID, 
            T.StartDate AS tblFixedPaymentResult_StartDate, 
            T.StopDate AS tblFixedPaymentResult_StopDate, 
            T.PaymentTypeID AS tblFixedPaymentResult_PaymentTypeID, 
            T.RateTypeID AS tblFixedPaymentResult_RateTypeID, 
            T.Rate AS tblFixedPaymentResult_Rate, 
            T.Units AS tblFixedPaymentResult_Units, 
            T.Total AS tblFixedPaymentResult_Total, 
            T.Recurrence AS tblFixedPaymentResult_Recurrence, 
            True AS _from0
        FROM CAREEntities.FixedPaymentResults AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps ProviderPaymentAlerts onto tlnkProviderPaymentAlert, with five values per row and
        ''' ID renamed to ProviderPaymentAlertID.
        ''' </summary>
        Private Shared Function GetView208() As DbMappingView
            ' Each alert row is built from a single entity. The view does no filtering on
            ' StartDate or StopDate, so alerts whose dates have passed or not yet begun are
            ' included like any other.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkProviderPaymentAlert
        [CAREData.Store.tlnkProviderPaymentAlert](T1.tlnkProviderPaymentAlert_ProviderPaymentAlertID, T1.tlnkProviderPaymentAlert_ProviderID, T1.tlnkProviderPaymentAlert_StartDate, T1.tlnkProviderPaymentAlert_StopDate, T1.tlnkProviderPaymentAlert_Description)
    FROM (
        SELECT 
            T.ID AS tlnkProviderPaymentAlert_ProviderPaymentAlertID, 
            T.ProviderID AS tlnkProviderPaymentAlert_ProviderID, 
            T.StartDate AS tlnkProviderPaymentAlert_StartDate, 
            T.StopDate AS tlnkProviderPaymentAlert_StopDate, 
            T.Description AS tlnkProviderPaymentAlert_Description, 
            True AS _from0
        FROM CAREEntities.ProviderPaymentAlerts AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps FamilyATSLogins onto tATSFamilyLogin. The conceptual Login and Password properties
        ''' become the store's FamilyATSLogin and FamilyATSPassword, and ID becomes
        ''' FamilyATSLoginID.
        ''' </summary>
        Private Shared Function GetView209() As DbMappingView
            ' The view only renames values and transforms none of them, so the store row receives
            ' Password in exactly the form the entity holds. The constructor takes twelve
            ' arguments, and the last four are PinCode, ConfirmImageID, FirstName and LastName in
            ' that order, after the audit pair UpdateUserID and UpdateDate.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tATSFamilyLogin
        [CAREData.Store.tATSFamilyLogin](T1.tATSFamilyLogin_FamilyATSLoginID, T1.tATSFamilyLogin_FamilyID, T1.tATSFamilyLogin_FamilyATSLogin, T1.tATSFamilyLogin_FamilyATSPassword, T1.tATSFamilyLogin_EntryUserID, T1.tATSFamilyLogin_EntryDate, T1.tATSFamilyLogin_UpdateUserID, T1.tATSFamilyLogin_UpdateDate, T1.tATSFamilyLogin_PinCode, T1.tATSFamilyLogin_ConfirmImageID, T1.tATSFamilyLogin_FirstName, T1.tATSFamilyLogin_LastName)
    FROM (
        SELECT 
            T.ID AS tATSFamilyLogin_FamilyATSLoginID, 
            T.FamilyID AS tATSFamilyLogin_FamilyID, 
            T.Login AS tATSFamilyLogin_FamilyATSLogin, 
            T.Password AS tATSFamilyLogin_FamilyATSPassword, 
            T.EntryUserID AS tATSFamilyLogin_EntryUserID, 
            T.EntryDate AS tATSFamilyLogin_EntryDate, 
            T.UpdateUserID AS tATSFamilyLogin_UpdateUserID, 
            T.UpdateDate AS tATSFamilyLogin_UpdateDate, 
            T.PinCode AS tATSFamilyLogin_PinCode, 
            T.ConfirmImageID AS tATSFamilyLogin_ConfirmImageID, 
            T.FirstName AS tATSFamilyLogin_FirstName, 
            T.LastName AS tATSFamilyLogin_LastName, 
            True AS _from0
        FROM CAREEntities.FamilyATSLogins AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps ProviderATSLogins onto tATSProviderLogin. It follows the same pattern as
        ''' GetView209, with ProviderID in place of FamilyID and without PinCode or ConfirmImageID.
        ''' </summary>
        Private Shared Function GetView210() As DbMappingView
            ' There are ten arguments. ID becomes ProviderATSLoginID, Login becomes
            ' ProviderATSLogin and Password becomes ProviderATSPassword, then the four audit
            ' columns and the two name columns follow. After UpdateDate the family and provider
            ' login views no longer line up, so an edit to one cannot simply be pasted into the
            ' other.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tATSProviderLogin
        [CAREData.Store.tATSProviderLogin](T1.tATSProviderLogin_ProviderATSLoginID, T1.tATSProviderLogin_ProviderID, T1.tATSProviderLogin_ProviderATSLogin, T1.tATSProviderLogin_ProviderATSPassword, T1.tATSProviderLogin_EntryUserID, T1.tATSProviderLogin_EntryDate, T1.tATSProviderLogin_UpdateUserID, T1.tATSProviderLogin_UpdateDate, T1.tATSProviderLogin_FirstName, T1.tATSProviderLogin_LastName)
    FROM (
        SELECT 
            T.ID AS tATSProviderLogin_ProviderATSLoginID, 
            T.ProviderID AS tATSProviderLogin_ProviderID, 
            T.Login AS tATSProviderLogin_ProviderATSLogin, 
            T.Password AS tATSProviderLogin_ProviderATSPassword, 
            T.EntryUserID AS tATSProviderLogin_EntryUserID, 
            T.EntryDate AS tATSProviderLogin_EntryDate, 
            T.UpdateUserID AS tATSProviderLogin_UpdateUserID, 
            T.UpdateDate AS tATSProviderLogin_UpdateDate, 
            T.FirstName AS tATSProviderLogin_FirstName, 
            T.LastName AS tATSProviderLogin_LastName, 
            True AS _from0
        FROM CAREEntities.ProviderATSLogins AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps FamilyDivisionHistoryItems onto tblFamilyDivisionHistory, the widest view in this
        ''' class. Apart from ID becoming FamilyDivisionHistoryID, every property keeps its name.
        ''' </summary>
        Private Shared Function GetView211() As DbMappingView
            ' With this many positional arguments, inserting or removing one column in the store
            ' type shifts every argument after it. Values of compatible types can then land in the
            ' wrong column instead of failing to resolve. The order runs through the Primary
            ' fields, the Secondary fields, street and mailing addresses, and case and program
            ' fields, with the audit columns last. When editing, change the constructor list and
            ' the inner aliases together and in the same order.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblFamilyDivisionHistory
        [CAREData.Store.tblFamilyDivisionHistory](T1.tblFamilyDivisionHistory_FamilyDivisionHistoryID, T1.tblFamilyDivisionHistory_TransferDate, T1.tblFamilyDivisionHistory_FamilyID, T1.tblFamilyDivisionHistory_FirstServedDate, T1.tblFamilyDivisionHistory_CertStartDate, T1.tblFamilyDivisionHistory_CertStopDate, T1.tblFamilyDivisionHistory_TermDate, T1.tblFamilyDivisionHistory_PrimaryRelationshipID, T1.tblFamilyDivisionHistory_PrimaryFirstName, T1.tblFamilyDivisionHistory_PrimaryLastName, T1.tblFamilyDivisionHistory_PrimarySSN, T1.tblFamilyDivisionHistory_PrimaryDOB, T1.tblFamilyDivisionHistory_PrimaryGenderID, T1.tblFamilyDivisionHistory_PrimaryEthnicityID, T1.tblFamilyDivisionHistory_PrimaryNativeLanguageID, T1.tblFamilyDivisionHistory_PrimaryHomePhone, T1.tblFamilyDivisionHistory_PrimaryAttendanceCode, T1.tblFamilyDivisionHistory_PrimaryBillingCategoryID, T1.tblFamilyDivisionHistory_SecondaryRelationshipID, T1.tblFamilyDivisionHistory_SecondaryFirstName, T1.tblFamilyDivisionHistory_SecondaryLastName, T1.tblFamilyDivisionHistory_SecondarySSN, T1.tblFamilyDivisionHistory_SecondaryDOB, T1.tblFamilyDivisionHistory_SecondaryGenderID, T1.tblFamilyDivisionHistory_SecondaryEthnicityID, T1.tblFamilyDivisionHistory_SecondaryNativeLanguageID, T1.tblFamilyDivisionHistory_SecondaryHomePhone, T1.tblFamilyDivisionHistory_SecondaryAttendanceCode, T1.tblFamilyDivisionHistory_SecondaryBillingCategoryID, T1.tblFamilyDivisionHistory_Address1, T1.tblFamilyDivisionHistory_Address2, T1.tblFamilyDivisionHistory_City, T1.tblFamilyDivisionHistory_State, T1.tblFamilyDivisionHistory_ZipCode, T1.tblFamilyDivisionHistory_MailAddress1, T1.tblFamilyDivisionHistory_MailAddress2, T1.tblFamilyDivisionHistory_MailCity, T1.tblFamilyDivisionHistory_MailState, T1.tblFamilyDivisionHistory_MailZipCode, T1.tblFamilyDivisionHistory_PrimaryEmailAddress, T1.tblFamilyDivisionHistory_SecondaryEmailAddress, T1.tblFamilyDivisionHistory_FIPSCountyID, T1.tblFamilyDivisionHistory_WaiveFee, T1.tblFamilyDivisionHistory_Spanish, T1.tblFamilyDivisionHistory_SingleParent, T1.tblFamilyDivisionHistory_CaseNumber, T1.tblFamilyDivisionHistory_PID, T1.tblFamilyDivisionHistory_FoodProgramCaseNumber, T1.tblFamilyDivisionHistory_CalWORKsID, T1.tblFamilyDivisionHistory_FDPIRID, T1.tblFamilyDivisionHistory_KINGAPID, T1.tblFamilyDivisionHistory_PaymentPlanDate, T1.tblFamilyDivisionHistory_FamilyWaitingListID, T1.tblFamilyDivisionHistory_DivisionID, T1.tblFamilyDivisionHistory_SSNConsent, T1.tblFamilyDivisionHistory_Certified, T1.tblFamilyDivisionHistory_FamilyFeeSchedule, T1.tblFamilyDivisionHistory_Activity, T1.tblFamilyDivisionHistory_Diversion, T1.tblFamilyDivisionHistory_CashAidTermDate, T1.tblFamilyDivisionHistory_IneligibilityDate, T1.tblFamilyDivisionHistory_Stage1Date, T1.tblFamilyDivisionHistory_Stage2Date, T1.tblFamilyDivisionHistory_Stage3Date, T1.tblFamilyDivisionHistory_DiversionDate, T1.tblFamilyDivisionHistory_Stage1Stop, T1.tblFamilyDivisionHistory_Stage2Stop, T1.tblFamilyDivisionHistory_Stage3Stop, T1.tblFamilyDivisionHistory_OnAid, T1.tblFamilyDivisionHistory_NoLongerOnAid, T1.tblFamilyDivisionHistory_TwoParent, T1.tblFamilyDivisionHistory_TerminationReasonID, T1.tblFamilyDivisionHistory_SpecialistID, T1.tblFamilyDivisionHistory_IntakeIDP1, T1.tblFamilyDivisionHistory_IntakeIDP2, T1.tblFamilyDivisionHistory_UpdateUserID, T1.tblFamilyDivisionHistory_UpdateDate, T1.tblFamilyDivisionHistory_EntryUserID, T1.tblFamilyDivisionHistory_EntryDate)
    FROM (
        SELECT 
            T.ID AS tblFamilyDivisionHistory_FamilyDivisionHistoryID, 
            T.TransferDate AS tblFamilyDivisionHistory_TransferDate, 
            T.FamilyID AS tblFamilyDivisionHistory_FamilyID, 
            T.FirstServedDate AS tblFamilyDivisionHistory_FirstServedDate, 
            T.CertStartDate AS tblFamilyDivisionHistory_CertStartDate, 
            T.CertStopDate AS tblFamilyDivisionHistory_CertStopDate, 
            T.TermDate AS tblFamilyDivisionHistory_TermDate, 
            T.PrimaryRelationshipID AS tblFamilyDivisionHistory_PrimaryRelationshipID, 
            T.PrimaryFirstName AS tblFamilyDivisionHistory_PrimaryFirstName, 
            T.PrimaryLastName AS tblFamilyDivisionHistory_PrimaryLastName, 
            T.PrimarySSN AS tblFamilyDivisionHistory_PrimarySSN, 
            T.PrimaryDOB AS tblFamilyDivisionHistory_PrimaryDOB, 
            T.PrimaryGenderID AS tblFamilyDivisionHistory_PrimaryGenderID, 
            T.PrimaryEthnicityID AS tblFamilyDivisionHistory_PrimaryEthnicityID, 
            T.PrimaryNativeLanguageID AS tblFamilyDivisionHistory_PrimaryNativeLanguageID, 
            T.PrimaryHomePhone AS tblFamilyDivisionHistory_PrimaryHomePhone, 
            T.PrimaryAttendanceCode AS tblFamilyDivisionHistory_PrimaryAttendanceCode, 
            T.PrimaryBillingCategoryID AS tblFamilyDivisionHistory_PrimaryBillingCategoryID, 
            T.SecondaryRelationshipID AS tblFamilyDivisionHistory_SecondaryRelationshipID, 
            T.SecondaryFirstName AS tblFamilyDivisionHistory_SecondaryFirstName, 
            T.SecondaryLastName AS tblFamilyDivisionHistory_SecondaryLastName, 
            T.SecondarySSN AS tblFamilyDivisionHistory_SecondarySSN, 
            T.SecondaryDOB AS tblFamilyDivisionHistory_SecondaryDOB, 
            T.SecondaryGenderID AS tblFamilyDivisionHistory_SecondaryGenderID, 
            T.SecondaryEthnicityID AS tblFamilyDivisionHistory_SecondaryEthnicityID, 
            T.SecondaryNativeLanguageID AS tblFamilyDivisionHistory_SecondaryNativeLanguageID, 
            T.SecondaryHomePhone AS tblFamilyDivisionHistory_SecondaryHomePhone, 
            T.SecondaryAttendanceCode AS tblFamilyDivisionHistory_SecondaryAttendanceCode, 
            T.SecondaryBillingCategoryID AS tblFamilyDivisionHistory_SecondaryBillingCategoryID, 
            T.Address1 AS tblFamilyDivisionHistory_Address1, 
            T.Address2 AS tblFamilyDivisionHistory_Address2, 
            T.City AS tblFamilyDivisionHistory_City, 
            T.State AS tblFamilyDivisionHistory_State, 
            T.ZipCode AS tblFamilyDivisionHistory_ZipCode, 
            T.MailAddress1 AS tblFamilyDivisionHistory_MailAddress1, 
            T.MailAddress2 AS tblFamilyDivisionHistory_MailAddress2, 
            T.MailCity AS tblFamilyDivisionHistory_MailCity, 
            T.MailState AS tblFamilyDivisionHistory_MailState, 
            T.MailZipCode AS tblFamilyDivisionHistory_MailZipCode, 
            T.PrimaryEmailAddress AS tblFamilyDivisionHistory_PrimaryEmailAddress, 
            T.SecondaryEmailAddress AS tblFamilyDivisionHistory_SecondaryEmailAddress, 
            T.FIPSCountyID AS tblFamilyDivisionHistory_FIPSCountyID, 
            T.WaiveFee AS tblFamilyDivisionHistory_WaiveFee, 
            T.Spanish AS tblFamilyDivisionHistory_Spanish, 
            T.SingleParent AS tblFamilyDivisionHistory_SingleParent, 
            T.CaseNumber AS tblFamilyDivisionHistory_CaseNumber, 
            T.PID AS tblFamilyDivisionHistory_PID, 
            T.FoodProgramCaseNumber AS tblFamilyDivisionHistory_FoodProgramCaseNumber, 
            T.CalWORKsID AS tblFamilyDivisionHistory_CalWORKsID, 
            T.FDPIRID AS tblFamilyDivisionHistory_FDPIRID, 
            T.KINGAPID AS tblFamilyDivisionHistory_KINGAPID, 
            T.PaymentPlanDate AS tblFamilyDivisionHistory_PaymentPlanDate, 
            T.FamilyWaitingListID AS tblFamilyDivisionHistory_FamilyWaitingListID, 
            T.DivisionID AS tblFamilyDivisionHistory_DivisionID, 
            T.SSNConsent AS tblFamilyDivisionHistory_SSNConsent, 
            T.Certified AS tblFamilyDivisionHistory_Certified, 
            T.FamilyFeeSchedule AS tblFamilyDivisionHistory_FamilyFeeSchedule, 
            T.Activity AS tblFamilyDivisionHistory_Activity, 
            T.Diversion AS tblFamilyDivisionHistory_Diversion, 
            T.CashAidTermDate AS tblFamilyDivisionHistory_CashAidTermDate, 
            T.IneligibilityDate AS tblFamilyDivisionHistory_IneligibilityDate, 
            T.Stage1Date AS tblFamilyDivisionHistory_Stage1Date, 
            T.Stage2Date AS tblFamilyDivisionHistory_Stage2Date, 
            T.Stage3Date AS tblFamilyDivisionHistory_Stage3Date, 
            T.DiversionDate AS tblFamilyDivisionHistory_DiversionDate, 
            T.Stage1Stop AS tblFamilyDivisionHistory_Stage1Stop, 
            T.Stage2Stop AS tblFamilyDivisionHistory_Stage2Stop, 
            T.Stage3Stop AS tblFamilyDivisionHistory_Stage3Stop, 
            T.OnAid AS tblFamilyDivisionHistory_OnAid, 
            T.NoLongerOnAid AS tblFamilyDivisionHistory_NoLongerOnAid, 
            T.TwoParent AS tblFamilyDivisionHistory_TwoParent, 
            T.TerminationReasonID AS tblFamilyDivisionHistory_TerminationReasonID, 
            T.SpecialistID AS tblFamilyDivisionHistory_SpecialistID, 
            T.IntakeIDP1 AS tblFamilyDivisionHistory_IntakeIDP1, 
            T.IntakeIDP2 AS tblFamilyDivisionHistory_IntakeIDP2, 
            T.UpdateUserID AS tblFamilyDivisionHistory_UpdateUserID, 
            T.UpdateDate AS tblFamilyDivisionHistory_UpdateDate, 
            T.EntryUserID AS tblFamilyDivisionHistory_EntryUserID, 
            T.EntryDate AS tblFamilyDivisionHistory_EntryDate, 
            True AS _from0
        FROM CAREEntities.FamilyDivisionHistoryItems AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps FamilyIncomeCalculations onto tlnkFamilyIncomeCalculation, with three values per
        ''' row. ID becomes FamilyIncomeCalculationID, and FamilyIncomeID and
        ''' IncomeCalculationMethod keep their names.
        ''' </summary>
        Private Shared Function GetView212() As DbMappingView
            ' FamilyIncomeID passes through unchanged, so the link each store row carries is
            ' exactly the one held on its entity. Nothing is looked up or checked against another
            ' set.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyIncomeCalculation
        [CAREData.Store.tlnkFamilyIncomeCalculation](T1.tlnkFamilyIncomeCalculation_FamilyIncomeCalculationID, T1.tlnkFamilyIncomeCalculation_FamilyIncomeID, T1.tlnkFamilyIncomeCalculation_IncomeCalculationMethod)
    FROM (
        SELECT 
            T.ID AS tlnkFamilyIncomeCalculation_FamilyIncomeCalculationID, 
            T.FamilyIncomeID AS tlnkFamilyIncomeCalculation_FamilyIncomeID, 
            T.IncomeCalculationMethod AS tlnkFamilyIncomeCalculation_IncomeCalculationMethod, 
            True AS _from0
        FROM CAREEntities.FamilyIncomeCalculations AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps FamilyIncomeCalculationDetails onto tlnkFamilyIncomeCalculationDetail. Each detail
        ''' row carries FamilyIncomeCalculationID, the same name GetView212 gives to its key.
        ''' </summary>
        Private Shared Function GetView213() As DbMappingView
            ' IncomePayPeriod is the only value in this class wrapped in a CAST, to Edm.Int32, so
            ' it reaches the constructor as a 32-bit integer for the store column. If the
            ' conceptual property's type differs, removing the cast would leave the argument's
            ' type mismatched with the constructor. CalcTotalAmount, IncomePayPeriodMultiplier and
            ' CalcWeeklyHours pass through as they are, and the view computes nothing from them.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyIncomeCalculationDetail
        [CAREData.Store.tlnkFamilyIncomeCalculationDetail](T1.tlnkFamilyIncomeCalculationDetail_FamilyIncomeCalculationDetailID, T1.tlnkFamilyIncomeCalculationDetail_FamilyIncomeCalculationID, T1.tlnkFamilyIncomeCalculationDetail_CalcTotalAmount, T1.tlnkFamilyIncomeCalculationDetail_IncomePayPeriod, T1.tlnkFamilyIncomeCalculationDetail_IncomePayPeriodMultiplier, T1.tlnkFamilyIncomeCalculationDetail_IncomeDescription, T1.tlnkFamilyIncomeCalculationDetail_CalcWeeklyHours)
    FROM (
        SELECT 
            T.ID AS tlnkFamilyIncomeCalculationDetail_FamilyIncomeCalculationDetailID, 
            T.FamilyIncomeCalculationID AS tlnkFamilyIncomeCalculationDetail_FamilyIncomeCalculationID, 
            T.CalcTotalAmount AS tlnkFamilyIncomeCalculationDetail_CalcTotalAmount, 
            CAST(T.IncomePayPeriod AS [Edm.Int32]) AS tlnkFamilyIncomeCalculationDetail_IncomePayPeriod, 
            T.IncomePayPeriodMultiplier AS tlnkFamilyIncomeCalculationDetail_IncomePayPeriodMultiplier, 
            T.IncomeDescription AS tlnkFamilyIncomeCalculationDetail_IncomeDescription, 
            T.CalcWeeklyHours AS tlnkFamilyIncomeCalculationDetail_CalcWeeklyHours, 
            True AS _from0
        FROM CAREEntities.FamilyIncomeCalculationDetails AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps FamilySecurities onto tlnkFamilySecurity. Each entity becomes one row holding
        ''' UserID, FamilyID, four permission flags and Notes.
        ''' </summary>
        Private Shared Function GetView214() As DbMappingView
            ' The key alias tlnkFamilySecurity_FamlySecurityID is written once in the inner SELECT
            ' and read by name in the constructor, so both spellings must stay identical. Nothing
            ' is defaulted: each flag, CanView through CanDelete, arrives exactly as the entity
            ' holds it.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilySecurity
        [CAREData.Store.tlnkFamilySecurity](T1.tlnkFamilySecurity_FamlySecurityID, T1.tlnkFamilySecurity_UserID, T1.tlnkFamilySecurity_FamilyID, T1.tlnkFamilySecurity_CanView, T1.tlnkFamilySecurity_CanAdd, T1.tlnkFamilySecurity_CanEdit, T1.tlnkFamilySecurity_CanDelete, T1.tlnkFamilySecurity_Notes)
    FROM (
        SELECT 
            T.ID AS tlnkFamilySecurity_FamlySecurityID, 
            T.UserID AS tlnkFamilySecurity_UserID, 
            T.FamilyID AS tlnkFamilySecurity_FamilyID, 
            T.CanView AS tlnkFamilySecurity_CanView, 
            T.CanAdd AS tlnkFamilySecurity_CanAdd, 
            T.CanEdit AS tlnkFamilySecurity_CanEdit, 
            T.CanDelete AS tlnkFamilySecurity_CanDelete, 
            T.Notes AS tlnkFamilySecurity_Notes, 
            True AS _from0
        FROM CAREEntities.FamilySecurities AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps ProviderSecurities onto tlnkProviderSecurity. It has the same shape as GetView214,
        ''' with ProviderID in place of FamilyID and ID renamed to ProviderSecurityID.
        ''' </summary>
        Private Shared Function GetView215() As DbMappingView
            ' The arguments run ID, UserID, ProviderID, then CanView, CanAdd, CanEdit, CanDelete
            ' and Notes. The two security views share no text, so a column change has to be made
            ' in each string on its own.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkProviderSecurity
        [CAREData.Store.tlnkProviderSecurity](T1.tlnkProviderSecurity_ProviderSecurityID, T1.tlnkProviderSecurity_UserID, T1.tlnkProviderSecurity_ProviderID, T1.tlnkProviderSecurity_CanView, T1.tlnkProviderSecurity_CanAdd, T1.tlnkProviderSecurity_CanEdit, T1.tlnkProviderSecurity_CanDelete, T1.tlnkProviderSecurity_Notes)
    FROM (
        SELECT 
            T.ID AS tlnkProviderSecurity_ProviderSecurityID, 
            T.UserID AS tlnkProviderSecurity_UserID, 
            T.ProviderID AS tlnkProviderSecurity_ProviderID, 
            T.CanView AS tlnkProviderSecurity_CanView, 
            T.CanAdd AS tlnkProviderSecurity_CanAdd, 
            T.CanEdit AS tlnkProviderSecurity_CanEdit, 
            T.CanDelete AS tlnkProviderSecurity_CanDelete, 
            T.Notes AS tlnkProviderSecurity_Notes, 
            True AS _from0
        FROM CAREEntities.ProviderSecurities AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps ProviderNoteTypes onto tlkpproviderNoteType, the provider counterpart of
        ''' GetView205.
        ''' </summary>
        Private Shared Function GetView216() As DbMappingView
            ' GetView205 renames Name and Code, but here the conceptual properties are already
            ' called providerNoteType and providerNoteTypeCode. Only ID is renamed, to
            ' providerNoteTypeID, and Message keeps its name as in the family version.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpproviderNoteType
        [CAREData.Store.tlkpproviderNoteType](T1.tlkpproviderNoteType_providerNoteTypeID, T1.tlkpproviderNoteType_providerNoteType, T1.tlkpproviderNoteType_providerNoteTypeCode, T1.tlkpproviderNoteType_Message)
    FROM (
        SELECT 
            T.ID AS tlkpproviderNoteType_providerNoteTypeID, 
            T.providerNoteType AS tlkpproviderNoteType_providerNoteType, 
            T.providerNoteTypeCode AS tlkpproviderNoteType_providerNoteTypeCode, 
            T.Message AS tlkpproviderNoteType_Message, 
            True AS _from0
        FROM CAREEntities.ProviderNoteTypes AS T
    ) AS T1")
        End Function
    End Class
End Namespace
