' Supplies Entity Framework with precomputed Entity SQL views, each telling it how to rebuild the
' rows of one store table from one entity set of the CAREEntities container. Each GetView method
' returns a new DbMappingView. Its query reads a single entity set as T and copies the properties
' into aliased columns in an inner SELECT named T1. An outer SELECT VALUE then passes those
' columns to the store type's constructor. None of the views filter, join or merge sets, so every
' entity yields exactly one store row. The methods are Private Shared and keep no state, so they
' may be called repeatedly and in any order, and they are reachable only from inside this partial
' class deriving from DbMappingViewCache.
Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache
    
        ''' <summary>
        ''' Returns the view that rebuilds each row of the tlnkFamilyNOA_DALLAFEN_Default_ST111 store
        ''' table from one entity of the FamilyNOA_DALLAFEN_Default_ST111 set, with no joins or
        ''' conditions, so entity and row match one to one. Each call creates a new DbMappingView;
        ''' nothing here keeps it.
        ''' </summary>
        Private Shared Function GetView198() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The inner SELECT copies each property of T under an alias of the form
            ' [table.Column]. The square brackets are required because the alias contains a dot,
            ' and the outer query must quote it the same way when it reads T1.[...]. The text
            ' after the double dash is an Entity SQL comment and does not affect the query. The
            ' outer constructor matches its arguments to the store type's declared properties by
            ' position, not by name. So two swapped columns of the same type would still parse and
            ' would silently write each value into the other's column.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_DALLAFEN_Default_ST111
        [CAREData.Store.tlnkFamilyNOA_DALLAFEN_Default_ST111](T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.FamilyNOAID], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.EffectiveDate], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.ChildName], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.DeniedCalWORKsService], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.ReimbursementMonth], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.ReimbursementProviderName], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.DeniedReimbursementToProvider], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.DeniedRaiseInReimbursement], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.ReimbursementChildName], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.DeniedChildCareReimbursemnet], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.NotApprovedCalWORKsProgram], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.OverCountyReimbursement], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.NotWTWApprovedParent], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.NoCalWORKsProgram], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.OverAgeLimitChildName], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.OverAgeLimit], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.ChildSpecialNeedProofRequestDate], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.NoChildSpecialNeedProof], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.ProviderAsParentGuardian], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.TrustLineDeniedProvider], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.TrustLineDenied], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.NoHeathAndSaftyForm], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.IneligibleForPostAidChildCareReason], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.IneligibleForPostAidChildCare], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.NoParticipationInWelfarToWorkActivity], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.Other], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.OtherDescription], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.ReferralAgencyName], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.ReferralAgencyTelephone], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST111.ReferralAgencyAddress])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.FamilyNOAID], 
            T.EffectiveDate AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.EffectiveDate], 
            T.ChildName AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.ChildName], 
            T.DeniedCalWORKsService AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.DeniedCalWORKsService], 
            T.ReimbursementMonth AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.ReimbursementMonth], 
            T.ReimbursementProviderName AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.ReimbursementProviderName], 
            T.DeniedReimbursementToProvider AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.DeniedReimbursementToProvider], 
            T.DeniedRaiseInReimbursement AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.DeniedRaiseInReimbursement], 
            T.ReimbursementChildName AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.ReimbursementChildName], 
            T.DeniedChildCareReimbursemnet AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.DeniedChildCareReimbursemnet], 
            T.NotApprovedCalWORKsProgram AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.NotApprovedCalWORKsProgram], 
            T.OverCountyReimbursement AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.OverCountyReimbursement], 
            T.NotWTWApprovedParent AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.NotWTWApprovedParent], 
            T.NoCalWORKsProgram AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.NoCalWORKsProgram], 
            T.OverAgeLimitChildName AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.OverAgeLimitChildName], 
            T.OverAgeLimit AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.OverAgeLimit], 
            T.ChildSpecialNeedProofRequestDate AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.ChildSpecialNeedProofRequestDate], 
            T.NoChildSpecialNeedProof AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.NoChildSpecialNeedProof], 
            T.ProviderAsParentGuardian AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.ProviderAsParentGuardian], 
            T.TrustLineDeniedProvider AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.TrustLineDeniedProvider], 
            T.TrustLineDenied AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.TrustLineDenied], 
            T.NoHeathAndSaftyForm AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.NoHeathAndSaftyForm], 
            T.IneligibleForPostAidChildCareReason AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.IneligibleForPostAidChildCareReason], 
            T.IneligibleForPostAidChildCare AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.IneligibleForPostAidChildCare], 
            T.NoParticipationInWelfarToWorkActivity AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.NoParticipationInWelfarToWorkActivity], 
            T.Other AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.Other], 
            T.OtherDescription AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.OtherDescription], 
            T.ReferralAgencyName AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.ReferralAgencyName], 
            T.ReferralAgencyTelephone AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.ReferralAgencyTelephone], 
            T.ReferralAgencyAddress AS [tlnkFamilyNOA_DALLAFEN_Default_ST111.ReferralAgencyAddress], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_Default_ST111 AS T
    ) AS T1")
        End Function
    
        ''' <summary>
        ''' Returns the view that rebuilds tlnkFamilyNOA_DALLAFEN_Default_ST113 from the
        ''' FamilyNOA_DALLAFEN_Default_ST113 set, one row per entity. Names such as
        ''' NotEligibileForChildCare must match the model exactly.
        ''' </summary>
        Private Shared Function GetView199() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The outer query reads each inner column by its alias, so the order of the inner
            ' projection does not matter; only the constructor list must follow the store type's
            ' order. To add a column, add it to both lists: once as T.Name AS [alias] in the inner
            ' SELECT, and once as T1.[alias] at its declared position in the constructor. The
            ' constant _from0 is True on every row and no constructor argument reads it, so it has
            ' no effect on the values of the built row.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_DALLAFEN_Default_ST113
        [CAREData.Store.tlnkFamilyNOA_DALLAFEN_Default_ST113](T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.FamilyNOAID], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.EffectiveDate], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.ChildName], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.NotApprovedCalWORKsProgram], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.NotInCounty], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.NotInWelfareToWorkProgram], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.CalWORKsRequirementNotMet], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.ExceedCalWORKsCashAidLimit], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.RequestedStopReimbursement], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.OverAgeLimit], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.NotEligibileForChildCare], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.NotEligibileForChildCareDescription], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.ProviderCalWORKsAssistance], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.TrustLineDeniedProvider], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.TrustLineDenied], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.IncomeExceed], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.IncomeExceedAmount], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.PostAidIneligibility], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.PostAidIneligibilityReason], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.Other], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.OtherDescription], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.ReferralAgencyName], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.ReferralAgencyTelephone], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.ReferralAgencyAddress], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.ProgramTransferEffectiveDate], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.AuthorizationExpiring12MonthEffectiveDate], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.ProgramTransfer], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.AuthorizationExpiring12Month], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.AuthorizationExpiring6Month], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST113.MissingDoc])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.FamilyNOAID], 
            T.EffectiveDate AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.EffectiveDate], 
            T.ChildName AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.ChildName], 
            T.NotApprovedCalWORKsProgram AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.NotApprovedCalWORKsProgram], 
            T.NotInCounty AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.NotInCounty], 
            T.NotInWelfareToWorkProgram AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.NotInWelfareToWorkProgram], 
            T.CalWORKsRequirementNotMet AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.CalWORKsRequirementNotMet], 
            T.ExceedCalWORKsCashAidLimit AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.ExceedCalWORKsCashAidLimit], 
            T.RequestedStopReimbursement AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.RequestedStopReimbursement], 
            T.OverAgeLimit AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.OverAgeLimit], 
            T.NotEligibileForChildCare AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.NotEligibileForChildCare], 
            T.NotEligibileForChildCareDescription AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.NotEligibileForChildCareDescription], 
            T.ProviderCalWORKsAssistance AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.ProviderCalWORKsAssistance], 
            T.TrustLineDeniedProvider AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.TrustLineDeniedProvider], 
            T.TrustLineDenied AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.TrustLineDenied], 
            T.IncomeExceed AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.IncomeExceed], 
            T.IncomeExceedAmount AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.IncomeExceedAmount], 
            T.PostAidIneligibility AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.PostAidIneligibility], 
            T.PostAidIneligibilityReason AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.PostAidIneligibilityReason], 
            T.Other AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.Other], 
            T.OtherDescription AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.OtherDescription], 
            T.ReferralAgencyName AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.ReferralAgencyName], 
            T.ReferralAgencyTelephone AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.ReferralAgencyTelephone], 
            T.ReferralAgencyAddress AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.ReferralAgencyAddress], 
            T.ProgramTransferEffectiveDate AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.ProgramTransferEffectiveDate], 
            T.AuthorizationExpiring12MonthEffectiveDate AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.AuthorizationExpiring12MonthEffectiveDate], 
            T.ProgramTransfer AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.ProgramTransfer], 
            T.AuthorizationExpiring12Month AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.AuthorizationExpiring12Month], 
            T.AuthorizationExpiring6Month AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.AuthorizationExpiring6Month], 
            T.MissingDoc AS [tlnkFamilyNOA_DALLAFEN_Default_ST113.MissingDoc], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_Default_ST113 AS T
    ) AS T1")
        End Function
    
        ''' <summary>
        ''' Returns the view that rebuilds tlnkFamilyNOA_DALLAFEN_Default_ST114 from the
        ''' FamilyNOA_DALLAFEN_Default_ST114 set, one row per entity.
        ''' </summary>
        Private Shared Function GetView200() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' This view carries a Children column where the views above carry ChildName. Each
            ' Description property sits directly after the property whose name it extends, which
            ' mirrors the store type's declared order. Tracing one entity: a
            ' FamilyNOA_DALLAFEN_Default_ST114 entity whose FamilyNOAID is 7 yields exactly one
            ' row with FamilyNOAID 7, and its other 14 columns copy the same-named properties
            ' unchanged, since no expression or conversion is applied to any value.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_DALLAFEN_Default_ST114
        [CAREData.Store.tlnkFamilyNOA_DALLAFEN_Default_ST114](T1.[tlnkFamilyNOA_DALLAFEN_Default_ST114.FamilyNOAID], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST114.EffectiveDate], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST114.Children], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST114.DaysHoursChange], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST114.DaysHoursChangeDescription], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST114.ChildCareAuthorization], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST114.ChildCareAuthorizationDescription], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST114.ChildrenDisqualified], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST114.ChildrenDisqualifiedName], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST114.ChildrenDisqualifiedNameDescription], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST114.ChildCareProvider], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST114.LicenseExempt], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST114.LicenseExemptProvider], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST114.Other], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST114.OtherDescription])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_DALLAFEN_Default_ST114.FamilyNOAID], 
            T.EffectiveDate AS [tlnkFamilyNOA_DALLAFEN_Default_ST114.EffectiveDate], 
            T.Children AS [tlnkFamilyNOA_DALLAFEN_Default_ST114.Children], 
            T.DaysHoursChange AS [tlnkFamilyNOA_DALLAFEN_Default_ST114.DaysHoursChange], 
            T.DaysHoursChangeDescription AS [tlnkFamilyNOA_DALLAFEN_Default_ST114.DaysHoursChangeDescription], 
            T.ChildCareAuthorization AS [tlnkFamilyNOA_DALLAFEN_Default_ST114.ChildCareAuthorization], 
            T.ChildCareAuthorizationDescription AS [tlnkFamilyNOA_DALLAFEN_Default_ST114.ChildCareAuthorizationDescription], 
            T.ChildrenDisqualified AS [tlnkFamilyNOA_DALLAFEN_Default_ST114.ChildrenDisqualified], 
            T.ChildrenDisqualifiedName AS [tlnkFamilyNOA_DALLAFEN_Default_ST114.ChildrenDisqualifiedName], 
            T.ChildrenDisqualifiedNameDescription AS [tlnkFamilyNOA_DALLAFEN_Default_ST114.ChildrenDisqualifiedNameDescription], 
            T.ChildCareProvider AS [tlnkFamilyNOA_DALLAFEN_Default_ST114.ChildCareProvider], 
            T.LicenseExempt AS [tlnkFamilyNOA_DALLAFEN_Default_ST114.LicenseExempt], 
            T.LicenseExemptProvider AS [tlnkFamilyNOA_DALLAFEN_Default_ST114.LicenseExemptProvider], 
            T.Other AS [tlnkFamilyNOA_DALLAFEN_Default_ST114.Other], 
            T.OtherDescription AS [tlnkFamilyNOA_DALLAFEN_Default_ST114.OtherDescription], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_Default_ST114 AS T
    ) AS T1")
        End Function
    
        ''' <summary>
        ''' Returns the view that rebuilds tlnkFamilyNOA_DALLAFEN_Default_ST110 from the
        ''' FamilyNOA_DALLAFEN_Default_ST110 set, one row per entity.
        ''' </summary>
        Private Shared Function GetView201() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Here the constructor places EnclosedCalWORKsAgreement before EffectiveDate, while in
            ' the views above EffectiveDate follows FamilyNOAID directly. The order comes from the
            ' store type, not from a shared pattern. Using a neighbouring view's list as a
            ' template would shift every later argument by one place. The twelve arguments must
            ' each appear in both the inner projection and the constructor list.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_DALLAFEN_Default_ST110
        [CAREData.Store.tlnkFamilyNOA_DALLAFEN_Default_ST110](T1.[tlnkFamilyNOA_DALLAFEN_Default_ST110.FamilyNOAID], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST110.EnclosedCalWORKsAgreement], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST110.EffectiveDate], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST110.RequestReffered], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST110.RequestRefferedDescription], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST110.RequestHandlerName], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST110.AgreementRecievedFrom], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST110.RequestRefferedContactName], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST110.RequestRefferedPhoneNumber], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST110.RequestAdditionInformation], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST110.AdditionInformationFrom], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST110.AdditionInformationDescription])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_DALLAFEN_Default_ST110.FamilyNOAID], 
            T.EnclosedCalWORKsAgreement AS [tlnkFamilyNOA_DALLAFEN_Default_ST110.EnclosedCalWORKsAgreement], 
            T.EffectiveDate AS [tlnkFamilyNOA_DALLAFEN_Default_ST110.EffectiveDate], 
            T.RequestReffered AS [tlnkFamilyNOA_DALLAFEN_Default_ST110.RequestReffered], 
            T.RequestRefferedDescription AS [tlnkFamilyNOA_DALLAFEN_Default_ST110.RequestRefferedDescription], 
            T.RequestHandlerName AS [tlnkFamilyNOA_DALLAFEN_Default_ST110.RequestHandlerName], 
            T.AgreementRecievedFrom AS [tlnkFamilyNOA_DALLAFEN_Default_ST110.AgreementRecievedFrom], 
            T.RequestRefferedContactName AS [tlnkFamilyNOA_DALLAFEN_Default_ST110.RequestRefferedContactName], 
            T.RequestRefferedPhoneNumber AS [tlnkFamilyNOA_DALLAFEN_Default_ST110.RequestRefferedPhoneNumber], 
            T.RequestAdditionInformation AS [tlnkFamilyNOA_DALLAFEN_Default_ST110.RequestAdditionInformation], 
            T.AdditionInformationFrom AS [tlnkFamilyNOA_DALLAFEN_Default_ST110.AdditionInformationFrom], 
            T.AdditionInformationDescription AS [tlnkFamilyNOA_DALLAFEN_Default_ST110.AdditionInformationDescription], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_Default_ST110 AS T
    ) AS T1")
        End Function
    
        ''' <summary>
        ''' Returns the view that rebuilds tlnkFamilyNOA_DALLAFEN_Default_ST115 from the
        ''' FamilyNOA_DALLAFEN_Default_ST115 set, one row per entity.
        ''' </summary>
        Private Shared Function GetView202() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' This view has StartDate in second position instead of EffectiveDate. StopDate sits
            ' between ProviderName and ProviderNameNew rather than beside StartDate. Both
            ' placements follow the store type, so a new column must be inserted exactly where the
            ' store model declares it. Paired names such as RateOld and RateNew, or
            ' ReimbursementMethod and ReimbursementMethodNew, are separate columns copied as they
            ' are; the view computes nothing from them.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_DALLAFEN_Default_ST115
        [CAREData.Store.tlnkFamilyNOA_DALLAFEN_Default_ST115](T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.FamilyNOAID], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.StartDate], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.ChildName], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.ChangePaymentAmount], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.RateOld], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.RateTypeOld], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.RateNew], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.RateTypeNew], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.ChangeReimbursementMethod], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.CalLearnMethod], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.CalWORKsMethod], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.ReimbursementMethod], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.ReimbursementMethodNew], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.ChangeReimbursementMethodReason], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.ChangeProvider], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.CalLearnProvider], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.CalWORKsProvider], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.ProviderName], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.StopDate], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.ProviderNameNew], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.RateChanged], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.ProviderChanged], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.AgeChanged], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.HoursChanged], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.ChangedPaymentLimits], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.ChangeRequested], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.Other], T1.[tlnkFamilyNOA_DALLAFEN_Default_ST115.OtherDescription])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.FamilyNOAID], 
            T.StartDate AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.StartDate], 
            T.ChildName AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.ChildName], 
            T.ChangePaymentAmount AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.ChangePaymentAmount], 
            T.RateOld AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.RateOld], 
            T.RateTypeOld AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.RateTypeOld], 
            T.RateNew AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.RateNew], 
            T.RateTypeNew AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.RateTypeNew], 
            T.ChangeReimbursementMethod AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.ChangeReimbursementMethod], 
            T.CalLearnMethod AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.CalLearnMethod], 
            T.CalWORKsMethod AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.CalWORKsMethod], 
            T.ReimbursementMethod AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.ReimbursementMethod], 
            T.ReimbursementMethodNew AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.ReimbursementMethodNew], 
            T.ChangeReimbursementMethodReason AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.ChangeReimbursementMethodReason], 
            T.ChangeProvider AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.ChangeProvider], 
            T.CalLearnProvider AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.CalLearnProvider], 
            T.CalWORKsProvider AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.CalWORKsProvider], 
            T.ProviderName AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.ProviderName], 
            T.StopDate AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.StopDate], 
            T.ProviderNameNew AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.ProviderNameNew], 
            T.RateChanged AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.RateChanged], 
            T.ProviderChanged AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.ProviderChanged], 
            T.AgeChanged AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.AgeChanged], 
            T.HoursChanged AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.HoursChanged], 
            T.ChangedPaymentLimits AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.ChangedPaymentLimits], 
            T.ChangeRequested AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.ChangeRequested], 
            T.Other AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.Other], 
            T.OtherDescription AS [tlnkFamilyNOA_DALLAFEN_Default_ST115.OtherDescription], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_Default_ST115 AS T
    ) AS T1")
        End Function
    
        ''' <summary>
        ''' Builds each tblFamilyPaymentPlan row from one entity of the FamilyPaymentPlans set with
        ''' no filter, and returns a new DbMappingView on every call. Its aliases join table and
        ''' column with an underscore instead of a dot, so neither the inner nor the outer query
        ''' needs square brackets around them.
        ''' </summary>
        Private Shared Function GetView203() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The entity's ID property feeds the store column PaymentPlanID; every other column
            ' keeps its entity name. For example, an entity with ID 12 and NumberOfPayments 4
            ' becomes a row whose PaymentPlanID is 12 and NumberOfPayments is 4. The alias text
            ' itself is arbitrary, because the constructor picks the column by argument position.
            ' Renaming the entity property therefore means changing only T.ID here, and the store
            ' column is set by the constructor's first argument.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblFamilyPaymentPlan
        [CAREData.Store.tblFamilyPaymentPlan](T1.tblFamilyPaymentPlan_PaymentPlanID, T1.tblFamilyPaymentPlan_FamilyID, T1.tblFamilyPaymentPlan_CreationDate, T1.tblFamilyPaymentPlan_EffectiveDate, T1.tblFamilyPaymentPlan_Description, T1.tblFamilyPaymentPlan_TotalAmount, T1.tblFamilyPaymentPlan_NumberOfPayments, T1.tblFamilyPaymentPlan_Void)
    FROM (
        SELECT 
            T.ID AS tblFamilyPaymentPlan_PaymentPlanID, 
            T.FamilyID AS tblFamilyPaymentPlan_FamilyID, 
            T.CreationDate AS tblFamilyPaymentPlan_CreationDate, 
            T.EffectiveDate AS tblFamilyPaymentPlan_EffectiveDate, 
            T.Description AS tblFamilyPaymentPlan_Description, 
            T.TotalAmount AS tblFamilyPaymentPlan_TotalAmount, 
            T.NumberOfPayments AS tblFamilyPaymentPlan_NumberOfPayments, 
            T.Void AS tblFamilyPaymentPlan_Void, 
            True AS _from0
        FROM CAREEntities.FamilyPaymentPlans AS T
    ) AS T1")
        End Function
    
        ''' <summary>
        ''' Builds each tlkpPhoneCarrier row from one entity of the PhoneCarriers set, one row per
        ''' entity with no filter, and returns a new DbMappingView on every call.
        ''' </summary>
        Private Shared Function GetView204() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Two properties are renamed on the way to the store: ID fills PhoneCarrierID and Name
            ' fills the PhoneCarrier column, while Domain keeps its name. Tracing one entity with
            ' ID 3, Name X and Domain Y, the inner query yields tlkpPhoneCarrier_PhoneCarrierID 3,
            ' tlkpPhoneCarrier_PhoneCarrier X, tlkpPhoneCarrier_Domain Y and _from0 True. The
            ' constructor then takes the first three values in that order to build the row.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpPhoneCarrier
        [CAREData.Store.tlkpPhoneCarrier](T1.tlkpPhoneCarrier_PhoneCarrierID, T1.tlkpPhoneCarrier_PhoneCarrier, T1.tlkpPhoneCarrier_Domain)
    FROM (
        SELECT 
            T.ID AS tlkpPhoneCarrier_PhoneCarrierID, 
            T.Name AS tlkpPhoneCarrier_PhoneCarrier, 
            T.Domain AS tlkpPhoneCarrier_Domain, 
            True AS _from0
        FROM CAREEntities.PhoneCarriers AS T
    ) AS T1")
        End Function
    
    End Class
    
End Namespace
