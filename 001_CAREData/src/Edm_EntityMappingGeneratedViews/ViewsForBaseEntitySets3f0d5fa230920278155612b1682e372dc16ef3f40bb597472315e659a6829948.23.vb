' Supplies Entity Framework with precomputed query views: each shared function returns a
' DbMappingView whose Entity SQL reads one store table in CAREDataStoreContainer and constructs
' one CAREData entity type from its rows. Every view has the same two-level shape: an inner SELECT
' renames each store column to an alias, and an outer SELECT VALUE passes those aliases by
' position to the entity type's constructor. The functions share no state and need no call order,
' and each call builds a new DbMappingView from a constant string. The strings restate both the
' store and conceptual models, so a change to a mapped table, column or entity property needs the
' matching view text changed in step.
Namespace Edm_EntityMappingGeneratedViews

    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache

        ''' <summary>
        ''' Maps every row of tlnkFamilyNOA_DALLAFEN_Default_ST114 to one
        ''' FamilyNOA_DALLAFEN_Default_ST114 entity, passing fifteen columns through with no filter
        ''' or join, so the entity set holds exactly the table's rows.
        ''' </summary>
        Private Shared Function GetView467() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The constructor takes its arguments by position, not by alias, so the list after the
            ' type name must follow the property order declared for that type: FamilyNOAID first,
            ' EffectiveDate second, OtherDescription fifteenth. Swapping two aliases here would
            ' feed one column into the other property, or be rejected when their types differ.
            ' Each alias carries the type name as a prefix, so the inner SELECT and the outer list
            ' can be matched one to one.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_Default_ST114
        [CAREData.FamilyNOA_DALLAFEN_Default_ST114](T1.[FamilyNOA_DALLAFEN_Default_ST114.FamilyNOAID], T1.[FamilyNOA_DALLAFEN_Default_ST114.EffectiveDate], T1.[FamilyNOA_DALLAFEN_Default_ST114.Children], T1.[FamilyNOA_DALLAFEN_Default_ST114.DaysHoursChange], T1.[FamilyNOA_DALLAFEN_Default_ST114.DaysHoursChangeDescription], T1.[FamilyNOA_DALLAFEN_Default_ST114.ChildCareAuthorization], T1.[FamilyNOA_DALLAFEN_Default_ST114.ChildCareAuthorizationDescription], T1.[FamilyNOA_DALLAFEN_Default_ST114.ChildrenDisqualified], T1.[FamilyNOA_DALLAFEN_Default_ST114.ChildrenDisqualifiedName], T1.[FamilyNOA_DALLAFEN_Default_ST114.ChildrenDisqualifiedNameDescription], T1.[FamilyNOA_DALLAFEN_Default_ST114.ChildCareProvider], T1.[FamilyNOA_DALLAFEN_Default_ST114.LicenseExempt], T1.[FamilyNOA_DALLAFEN_Default_ST114.LicenseExemptProvider], T1.[FamilyNOA_DALLAFEN_Default_ST114.Other], T1.[FamilyNOA_DALLAFEN_Default_ST114.OtherDescription])
    FROM (
        SELECT 
            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_Default_ST114.FamilyNOAID], 
            T.EffectiveDate AS [FamilyNOA_DALLAFEN_Default_ST114.EffectiveDate], 
            T.Children AS [FamilyNOA_DALLAFEN_Default_ST114.Children], 
            T.DaysHoursChange AS [FamilyNOA_DALLAFEN_Default_ST114.DaysHoursChange], 
            T.DaysHoursChangeDescription AS [FamilyNOA_DALLAFEN_Default_ST114.DaysHoursChangeDescription], 
            T.ChildCareAuthorization AS [FamilyNOA_DALLAFEN_Default_ST114.ChildCareAuthorization], 
            T.ChildCareAuthorizationDescription AS [FamilyNOA_DALLAFEN_Default_ST114.ChildCareAuthorizationDescription], 
            T.ChildrenDisqualified AS [FamilyNOA_DALLAFEN_Default_ST114.ChildrenDisqualified], 
            T.ChildrenDisqualifiedName AS [FamilyNOA_DALLAFEN_Default_ST114.ChildrenDisqualifiedName], 
            T.ChildrenDisqualifiedNameDescription AS [FamilyNOA_DALLAFEN_Default_ST114.ChildrenDisqualifiedNameDescription], 
            T.ChildCareProvider AS [FamilyNOA_DALLAFEN_Default_ST114.ChildCareProvider], 
            T.LicenseExempt AS [FamilyNOA_DALLAFEN_Default_ST114.LicenseExempt], 
            T.LicenseExemptProvider AS [FamilyNOA_DALLAFEN_Default_ST114.LicenseExemptProvider], 
            T.Other AS [FamilyNOA_DALLAFEN_Default_ST114.Other], 
            T.OtherDescription AS [FamilyNOA_DALLAFEN_Default_ST114.OtherDescription], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_DALLAFEN_Default_ST114 AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' This view builds FamilyNOA_DALLAFEN_Default_ST110 from the matching tlnk table, with twelve
        ''' properties in declared order.
        ''' </summary>
        Private Shared Function GetView468() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Aliases such as [FamilyNOA_DALLAFEN_Default_ST110.FamilyNOAID] contain a dot, so the
            ' brackets are required. Without them Entity SQL would read the dot as member access
            ' on T1.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_Default_ST110
        [CAREData.FamilyNOA_DALLAFEN_Default_ST110](T1.[FamilyNOA_DALLAFEN_Default_ST110.FamilyNOAID], T1.[FamilyNOA_DALLAFEN_Default_ST110.EnclosedCalWORKsAgreement], T1.[FamilyNOA_DALLAFEN_Default_ST110.EffectiveDate], T1.[FamilyNOA_DALLAFEN_Default_ST110.RequestReffered], T1.[FamilyNOA_DALLAFEN_Default_ST110.RequestRefferedDescription], T1.[FamilyNOA_DALLAFEN_Default_ST110.RequestHandlerName], T1.[FamilyNOA_DALLAFEN_Default_ST110.AgreementRecievedFrom], T1.[FamilyNOA_DALLAFEN_Default_ST110.RequestRefferedContactName], T1.[FamilyNOA_DALLAFEN_Default_ST110.RequestRefferedPhoneNumber], T1.[FamilyNOA_DALLAFEN_Default_ST110.RequestAdditionInformation], T1.[FamilyNOA_DALLAFEN_Default_ST110.AdditionInformationFrom], T1.[FamilyNOA_DALLAFEN_Default_ST110.AdditionInformationDescription])
    FROM (
        SELECT 
            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_Default_ST110.FamilyNOAID], 
            T.EnclosedCalWORKsAgreement AS [FamilyNOA_DALLAFEN_Default_ST110.EnclosedCalWORKsAgreement], 
            T.EffectiveDate AS [FamilyNOA_DALLAFEN_Default_ST110.EffectiveDate], 
            T.RequestReffered AS [FamilyNOA_DALLAFEN_Default_ST110.RequestReffered], 
            T.RequestRefferedDescription AS [FamilyNOA_DALLAFEN_Default_ST110.RequestRefferedDescription], 
            T.RequestHandlerName AS [FamilyNOA_DALLAFEN_Default_ST110.RequestHandlerName], 
            T.AgreementRecievedFrom AS [FamilyNOA_DALLAFEN_Default_ST110.AgreementRecievedFrom], 
            T.RequestRefferedContactName AS [FamilyNOA_DALLAFEN_Default_ST110.RequestRefferedContactName], 
            T.RequestRefferedPhoneNumber AS [FamilyNOA_DALLAFEN_Default_ST110.RequestRefferedPhoneNumber], 
            T.RequestAdditionInformation AS [FamilyNOA_DALLAFEN_Default_ST110.RequestAdditionInformation], 
            T.AdditionInformationFrom AS [FamilyNOA_DALLAFEN_Default_ST110.AdditionInformationFrom], 
            T.AdditionInformationDescription AS [FamilyNOA_DALLAFEN_Default_ST110.AdditionInformationDescription], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_DALLAFEN_Default_ST110 AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' This view builds FamilyNOA_DALLAFEN_Default_ST115 from the matching tlnk table. It is the
        ''' widest view here.
        ''' </summary>
        Private Shared Function GetView469() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Twenty-eight columns are passed in declared order, which is not grouped by meaning:
            ' StopDate is the eighteenth argument, between ProviderName and ProviderNameNew, and
            ' ChildName comes last after OtherDescription. A property added to this entity type
            ' has to go in at the position the type declares it, which need not be the end, in
            ' both the inner SELECT and the constructor list.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_Default_ST115
        [CAREData.FamilyNOA_DALLAFEN_Default_ST115](T1.[FamilyNOA_DALLAFEN_Default_ST115.FamilyNOAID], T1.[FamilyNOA_DALLAFEN_Default_ST115.StartDate], T1.[FamilyNOA_DALLAFEN_Default_ST115.ChangePaymentAmount], T1.[FamilyNOA_DALLAFEN_Default_ST115.RateOld], T1.[FamilyNOA_DALLAFEN_Default_ST115.RateTypeOld], T1.[FamilyNOA_DALLAFEN_Default_ST115.RateNew], T1.[FamilyNOA_DALLAFEN_Default_ST115.RateTypeNew], T1.[FamilyNOA_DALLAFEN_Default_ST115.ChangeReimbursementMethod], T1.[FamilyNOA_DALLAFEN_Default_ST115.CalLearnMethod], T1.[FamilyNOA_DALLAFEN_Default_ST115.CalWORKsMethod], T1.[FamilyNOA_DALLAFEN_Default_ST115.ReimbursementMethod], T1.[FamilyNOA_DALLAFEN_Default_ST115.ReimbursementMethodNew], T1.[FamilyNOA_DALLAFEN_Default_ST115.ChangeReimbursementMethodReason], T1.[FamilyNOA_DALLAFEN_Default_ST115.ChangeProvider], T1.[FamilyNOA_DALLAFEN_Default_ST115.CalLearnProvider], T1.[FamilyNOA_DALLAFEN_Default_ST115.CalWORKsProvider], T1.[FamilyNOA_DALLAFEN_Default_ST115.ProviderName], T1.[FamilyNOA_DALLAFEN_Default_ST115.StopDate], T1.[FamilyNOA_DALLAFEN_Default_ST115.ProviderNameNew], T1.[FamilyNOA_DALLAFEN_Default_ST115.RateChanged], T1.[FamilyNOA_DALLAFEN_Default_ST115.ProviderChanged], T1.[FamilyNOA_DALLAFEN_Default_ST115.AgeChanged], T1.[FamilyNOA_DALLAFEN_Default_ST115.HoursChanged], T1.[FamilyNOA_DALLAFEN_Default_ST115.ChangedPaymentLimits], T1.[FamilyNOA_DALLAFEN_Default_ST115.ChangeRequested], T1.[FamilyNOA_DALLAFEN_Default_ST115.Other], T1.[FamilyNOA_DALLAFEN_Default_ST115.OtherDescription], T1.[FamilyNOA_DALLAFEN_Default_ST115.ChildName])
    FROM (
        SELECT 
            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_Default_ST115.FamilyNOAID], 
            T.StartDate AS [FamilyNOA_DALLAFEN_Default_ST115.StartDate], 
            T.ChangePaymentAmount AS [FamilyNOA_DALLAFEN_Default_ST115.ChangePaymentAmount], 
            T.RateOld AS [FamilyNOA_DALLAFEN_Default_ST115.RateOld], 
            T.RateTypeOld AS [FamilyNOA_DALLAFEN_Default_ST115.RateTypeOld], 
            T.RateNew AS [FamilyNOA_DALLAFEN_Default_ST115.RateNew], 
            T.RateTypeNew AS [FamilyNOA_DALLAFEN_Default_ST115.RateTypeNew], 
            T.ChangeReimbursementMethod AS [FamilyNOA_DALLAFEN_Default_ST115.ChangeReimbursementMethod], 
            T.CalLearnMethod AS [FamilyNOA_DALLAFEN_Default_ST115.CalLearnMethod], 
            T.CalWORKsMethod AS [FamilyNOA_DALLAFEN_Default_ST115.CalWORKsMethod], 
            T.ReimbursementMethod AS [FamilyNOA_DALLAFEN_Default_ST115.ReimbursementMethod], 
            T.ReimbursementMethodNew AS [FamilyNOA_DALLAFEN_Default_ST115.ReimbursementMethodNew], 
            T.ChangeReimbursementMethodReason AS [FamilyNOA_DALLAFEN_Default_ST115.ChangeReimbursementMethodReason], 
            T.ChangeProvider AS [FamilyNOA_DALLAFEN_Default_ST115.ChangeProvider], 
            T.CalLearnProvider AS [FamilyNOA_DALLAFEN_Default_ST115.CalLearnProvider], 
            T.CalWORKsProvider AS [FamilyNOA_DALLAFEN_Default_ST115.CalWORKsProvider], 
            T.ProviderName AS [FamilyNOA_DALLAFEN_Default_ST115.ProviderName], 
            T.StopDate AS [FamilyNOA_DALLAFEN_Default_ST115.StopDate], 
            T.ProviderNameNew AS [FamilyNOA_DALLAFEN_Default_ST115.ProviderNameNew], 
            T.RateChanged AS [FamilyNOA_DALLAFEN_Default_ST115.RateChanged], 
            T.ProviderChanged AS [FamilyNOA_DALLAFEN_Default_ST115.ProviderChanged], 
            T.AgeChanged AS [FamilyNOA_DALLAFEN_Default_ST115.AgeChanged], 
            T.HoursChanged AS [FamilyNOA_DALLAFEN_Default_ST115.HoursChanged], 
            T.ChangedPaymentLimits AS [FamilyNOA_DALLAFEN_Default_ST115.ChangedPaymentLimits], 
            T.ChangeRequested AS [FamilyNOA_DALLAFEN_Default_ST115.ChangeRequested], 
            T.Other AS [FamilyNOA_DALLAFEN_Default_ST115.Other], 
            T.OtherDescription AS [FamilyNOA_DALLAFEN_Default_ST115.OtherDescription], 
            T.ChildName AS [FamilyNOA_DALLAFEN_Default_ST115.ChildName], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_DALLAFEN_Default_ST115 AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the FamilyPaymentPlans set from tblFamilyPaymentPlan, and here the aliases change
        ''' the stems of some columns: the key column PaymentPlanID travels as FamilyPaymentPlan_ID
        ''' into the first constructor slot.
        ''' </summary>
        Private Shared Function GetView470() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The comment after SELECT VALUE names the entity set, FamilyPaymentPlans, while the
            ' constructor names the entity type, CAREData.FamilyPaymentPlan, and only the
            ' bracketed type name takes part in the query. These eight aliases contain no dots, so
            ' they appear without brackets. Void is the eighth and last argument, so any
            ' reordering of that type's properties must be mirrored here.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyPaymentPlans
        [CAREData.FamilyPaymentPlan](T1.FamilyPaymentPlan_ID, T1.FamilyPaymentPlan_FamilyID, T1.FamilyPaymentPlan_CreationDate, T1.FamilyPaymentPlan_Description, T1.FamilyPaymentPlan_TotalAmount, T1.FamilyPaymentPlan_EffectiveDate, T1.FamilyPaymentPlan_NumberOfPayments, T1.FamilyPaymentPlan_Void)
    FROM (
        SELECT 
            T.PaymentPlanID AS FamilyPaymentPlan_ID, 
            T.FamilyID AS FamilyPaymentPlan_FamilyID, 
            T.CreationDate AS FamilyPaymentPlan_CreationDate, 
            T.Description AS FamilyPaymentPlan_Description, 
            T.TotalAmount AS FamilyPaymentPlan_TotalAmount, 
            T.EffectiveDate AS FamilyPaymentPlan_EffectiveDate, 
            T.NumberOfPayments AS FamilyPaymentPlan_NumberOfPayments, 
            T.Void AS FamilyPaymentPlan_Void, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilyPaymentPlan AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Reads the lookup table tlkpPhoneCarrier into PhoneCarrier entities, three values per
        ''' row, with no filter.
        ''' </summary>
        Private Shared Function GetView471() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The store column PhoneCarrier is aliased PhoneCarrier_Name and fills the second
            ' slot, with Domain third. If a column is renamed in the database, only its T.
            ' reference in the inner SELECT changes, because the outer list refers to aliases
            ' alone.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing PhoneCarriers
        [CAREData.PhoneCarrier](T1.PhoneCarrier_ID, T1.PhoneCarrier_Name, T1.PhoneCarrier_Domain)
    FROM (
        SELECT 
            T.PhoneCarrierID AS PhoneCarrier_ID, 
            T.PhoneCarrier AS PhoneCarrier_Name, 
            T.Domain AS PhoneCarrier_Domain, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpPhoneCarrier AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Loads tlkpFamilyNoteType into FamilyNoteType entities, four values per row, so every row
        ''' in the lookup table becomes an entity.
        ''' </summary>
        Private Shared Function GetView472() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Traced: FamilyNoteTypeID fills slot one, FamilyNoteType slot two via
            ' FamilyNoteType_Name, FamilyNoteTypeCode slot three via FamilyNoteType_Code, and
            ' Message slot four. An alias named in the outer list must also be produced by the
            ' inner SELECT, so renaming an alias means editing both places.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNoteTypes
        [CAREData.FamilyNoteType](T1.FamilyNoteType_ID, T1.FamilyNoteType_Name, T1.FamilyNoteType_Code, T1.FamilyNoteType_Message)
    FROM (
        SELECT 
            T.FamilyNoteTypeID AS FamilyNoteType_ID, 
            T.FamilyNoteType AS FamilyNoteType_Name, 
            T.FamilyNoteTypeCode AS FamilyNoteType_Code, 
            T.Message AS FamilyNoteType_Message, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpFamilyNoteType AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps tblFixedPayment to FixedPayment entities with fourteen values: child, provider and
        ''' program identifiers, description, amount, start and stop dates, recurrence, update and
        ''' entry fields, and the payment type.
        ''' </summary>
        Private Shared Function GetView473() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' PaymentTypeID is the fourteenth argument, after the audit columns, and UpdateUserID
            ' and UpdateDate come before EntryUserID and EntryDate; both orders follow the
            ' declared properties of FixedPayment and must not be sorted or regrouped when
            ' editing. Amount and the dates pass through exactly as stored, with nothing computed
            ' or compared here.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FixedPayments
        [CAREData.FixedPayment](T1.FixedPayment_ID, T1.FixedPayment_ChildID, T1.FixedPayment_ProviderID, T1.FixedPayment_ProgramID, T1.FixedPayment_Description, T1.FixedPayment_Amount, T1.FixedPayment_StartDate, T1.FixedPayment_StopDate, T1.FixedPayment_Recurrence, T1.FixedPayment_UpdateUserID, T1.FixedPayment_UpdateDate, T1.FixedPayment_EntryUserID, T1.FixedPayment_EntryDate, T1.FixedPayment_PaymentTypeID)
    FROM (
        SELECT 
            T.FixedPaymentID AS FixedPayment_ID, 
            T.ChildID AS FixedPayment_ChildID, 
            T.ProviderID AS FixedPayment_ProviderID, 
            T.ProgramID AS FixedPayment_ProgramID, 
            T.Description AS FixedPayment_Description, 
            T.Amount AS FixedPayment_Amount, 
            T.StartDate AS FixedPayment_StartDate, 
            T.StopDate AS FixedPayment_StopDate, 
            T.Recurrence AS FixedPayment_Recurrence, 
            T.UpdateUserID AS FixedPayment_UpdateUserID, 
            T.UpdateDate AS FixedPayment_UpdateDate, 
            T.EntryUserID AS FixedPayment_EntryUserID, 
            T.EntryDate AS FixedPayment_EntryDate, 
            T.PaymentTypeID AS FixedPayment_PaymentTypeID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFixedPayment AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps tblFixedPaymentResult to FixedPaymentResult entities; its key column ResultID is
        ''' aliased FixedPaymentResult_ID and takes the first slot.
        ''' </summary>
        Private Shared Function GetView474() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Rate, Units and Total are three separate stored columns in slots eleven to thirteen;
            ' the view computes none of them from the others, so whatever relation they have is
            ' what the stored row holds. Recurrence closes the list as slot fourteen.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FixedPaymentResults
        [CAREData.FixedPaymentResult](T1.FixedPaymentResult_ID, T1.FixedPaymentResult_UserID, T1.FixedPaymentResult_FamilyID, T1.FixedPaymentResult_ChildID, T1.FixedPaymentResult_ProgramID, T1.FixedPaymentResult_ProviderID, T1.FixedPaymentResult_StartDate, T1.FixedPaymentResult_StopDate, T1.FixedPaymentResult_PaymentTypeID, T1.FixedPaymentResult_RateTypeID, T1.FixedPaymentResult_Rate, T1.FixedPaymentResult_Units, T1.FixedPaymentResult_Total, T1.FixedPaymentResult_Recurrence)
    FROM (
        SELECT 
            T.ResultID AS FixedPaymentResult_ID, 
            T.UserID AS FixedPaymentResult_UserID, 
            T.FamilyID AS FixedPaymentResult_FamilyID, 
            T.ChildID AS FixedPaymentResult_ChildID, 
            T.ProgramID AS FixedPaymentResult_ProgramID, 
            T.ProviderID AS FixedPaymentResult_ProviderID, 
            T.StartDate AS FixedPaymentResult_StartDate, 
            T.StopDate AS FixedPaymentResult_StopDate, 
            T.PaymentTypeID AS FixedPaymentResult_PaymentTypeID, 
            T.RateTypeID AS FixedPaymentResult_RateTypeID, 
            T.Rate AS FixedPaymentResult_Rate, 
            T.Units AS FixedPaymentResult_Units, 
            T.Total AS FixedPaymentResult_Total, 
            T.Recurrence AS FixedPaymentResult_Recurrence, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFixedPaymentResult AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds ProviderPaymentAlerts from tlnkProviderPaymentAlert, five values per row.
        ''' </summary>
        Private Shared Function GetView475() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Only ProviderPaymentAlertID changes its stem, becoming ProviderPaymentAlert_ID;
            ' ProviderID, StartDate, StopDate and Description keep their column names behind the
            ' prefix. The date range is passed through as stored, with no comparison of StartDate
            ' and StopDate in this view.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ProviderPaymentAlerts
        [CAREData.ProviderPaymentAlert](T1.ProviderPaymentAlert_ID, T1.ProviderPaymentAlert_ProviderID, T1.ProviderPaymentAlert_StartDate, T1.ProviderPaymentAlert_StopDate, T1.ProviderPaymentAlert_Description)
    FROM (
        SELECT 
            T.ProviderPaymentAlertID AS ProviderPaymentAlert_ID, 
            T.ProviderID AS ProviderPaymentAlert_ProviderID, 
            T.StartDate AS ProviderPaymentAlert_StartDate, 
            T.StopDate AS ProviderPaymentAlert_StopDate, 
            T.Description AS ProviderPaymentAlert_Description, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkProviderPaymentAlert AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps tATSFamilyLogin to FamilyATSLogin entities; the table name puts ATS first while the
        ''' entity set FamilyATSLogins puts it after Family, so a search for one spelling will not
        ''' find the other.
        ''' </summary>
        Private Shared Function GetView476() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' FamilyATSLogin and FamilyATSPassword travel as FamilyATSLogin_Login and
            ' FamilyATSLogin_Password into slots two and three, with no transformation. FamilyID,
            ' PinCode and ConfirmImageID follow the entry and update fields in slots eight to ten,
            ' and FirstName and LastName come last.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyATSLogins
        [CAREData.FamilyATSLogin](T1.FamilyATSLogin_ID, T1.FamilyATSLogin_Login, T1.FamilyATSLogin_Password, T1.FamilyATSLogin_EntryUserID, T1.FamilyATSLogin_EntryDate, T1.FamilyATSLogin_UpdateUserID, T1.FamilyATSLogin_UpdateDate, T1.FamilyATSLogin_FamilyID, T1.FamilyATSLogin_PinCode, T1.FamilyATSLogin_ConfirmImageID, T1.FamilyATSLogin_FirstName, T1.FamilyATSLogin_LastName)
    FROM (
        SELECT 
            T.FamilyATSLoginID AS FamilyATSLogin_ID, 
            T.FamilyATSLogin AS FamilyATSLogin_Login, 
            T.FamilyATSPassword AS FamilyATSLogin_Password, 
            T.EntryUserID AS FamilyATSLogin_EntryUserID, 
            T.EntryDate AS FamilyATSLogin_EntryDate, 
            T.UpdateUserID AS FamilyATSLogin_UpdateUserID, 
            T.UpdateDate AS FamilyATSLogin_UpdateDate, 
            T.FamilyID AS FamilyATSLogin_FamilyID, 
            T.PinCode AS FamilyATSLogin_PinCode, 
            T.ConfirmImageID AS FamilyATSLogin_ConfirmImageID, 
            T.FirstName AS FamilyATSLogin_FirstName, 
            T.LastName AS FamilyATSLogin_LastName, 
            True AS _from0
        FROM CAREDataStoreContainer.tATSFamilyLogin AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps tATSProviderLogin to ProviderATSLogin entities in the same shape as the family
        ''' login view but with ten values: ProviderID takes the place of FamilyID, and there is no
        ''' PinCode or ConfirmImageID.
        ''' </summary>
        Private Shared Function GetView477() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' ProviderATSPassword fills slot three via ProviderATSLogin_Password, and ProviderID
            ' comes eighth, right after UpdateDate. Each login view names its own table and
            ' columns, so a column change in one login table does not carry over to the other
            ' view.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ProviderATSLogins
        [CAREData.ProviderATSLogin](T1.ProviderATSLogin_ID, T1.ProviderATSLogin_Login, T1.ProviderATSLogin_Password, T1.ProviderATSLogin_EntryUserID, T1.ProviderATSLogin_EntryDate, T1.ProviderATSLogin_UpdateUserID, T1.ProviderATSLogin_UpdateDate, T1.ProviderATSLogin_ProviderID, T1.ProviderATSLogin_FirstName, T1.ProviderATSLogin_LastName)
    FROM (
        SELECT 
            T.ProviderATSLoginID AS ProviderATSLogin_ID, 
            T.ProviderATSLogin AS ProviderATSLogin_Login, 
            T.ProviderATSPassword AS ProviderATSLogin_Password, 
            T.EntryUserID AS ProviderATSLogin_EntryUserID, 
            T.EntryDate AS ProviderATSLogin_EntryDate, 
            T.UpdateUserID AS ProviderATSLogin_UpdateUserID, 
            T.UpdateDate AS ProviderATSLogin_UpdateDate, 
            T.ProviderID AS ProviderATSLogin_ProviderID, 
            T.FirstName AS ProviderATSLogin_FirstName, 
            T.LastName AS ProviderATSLogin_LastName, 
            True AS _from0
        FROM CAREDataStoreContainer.tATSProviderLogin AS T
    ) AS T1")
        End Function
    End Class
End Namespace
