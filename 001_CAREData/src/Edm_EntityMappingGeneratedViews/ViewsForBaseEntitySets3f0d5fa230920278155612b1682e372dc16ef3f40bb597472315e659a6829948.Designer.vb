Option Strict Off
Option Explicit On

Imports System.Data.Entity
Imports System.Data.Entity.Infrastructure
Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache
        
        Private Shared Function GetView97() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_TALREVAN_ST115
        [CAREData.Store.tlnkFamilyNOA_TALREVAN_ST115](T1.[tlnkFamilyNOA_TALREVAN_ST115.FamilyNOAID], T1.[tlnkFamilyNOA_TALREVAN_ST115.StartDate], T1.[tlnkFamilyNOA_TALREVAN_ST115.EndDate], T1.[tlnkFamilyNOA_TALREVAN_ST115.ChangePaymentAmount], T1.[tlnkFamilyNOA_TALREVAN_ST115.RateOld], T1.[tlnkFamilyNOA_TALREVAN_ST115.RateTypeOld], T1.[tlnkFamilyNOA_TALREVAN_ST115.RateNew], T1.[tlnkFamilyNOA_TALREVAN_ST115.RateTypeNew], T1.[tlnkFamilyNOA_TALREVAN_ST115.ChangeCalWORKsPaymentMethod], T1.[tlnkFamilyNOA_TALREVAN_ST115.PaymentMethodOld], T1.[tlnkFamilyNOA_TALREVAN_ST115.PaymentMethodNew], T1.[tlnkFamilyNOA_TALREVAN_ST115.ChangeProvider], T1.[tlnkFamilyNOA_TALREVAN_ST115.ProviderName], T1.[tlnkFamilyNOA_TALREVAN_ST115.StopDate], T1.[tlnkFamilyNOA_TALREVAN_ST115.ProviderNameNew], T1.[tlnkFamilyNOA_TALREVAN_ST115.RateChanged], T1.[tlnkFamilyNOA_TALREVAN_ST115.ProviderChanged], T1.[tlnkFamilyNOA_TALREVAN_ST115.AgeChanged], T1.[tlnkFamilyNOA_TALREVAN_ST115.HoursChanged], T1.[tlnkFamilyNOA_TALREVAN_ST115.ChangedPaymentLimits], T1.[tlnkFamilyNOA_TALREVAN_ST115.ChangeRequested], T1.[tlnkFamilyNOA_TALREVAN_ST115.Other], T1.[tlnkFamilyNOA_TALREVAN_ST115.OtherDescription])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_TALREVAN_ST115.FamilyNOAID], 
            T.StartDate AS [tlnkFamilyNOA_TALREVAN_ST115.StartDate], 
            T.EndDate AS [tlnkFamilyNOA_TALREVAN_ST115.EndDate], 
            T.ChangePaymentAmount AS [tlnkFamilyNOA_TALREVAN_ST115.ChangePaymentAmount], 
            T.RateOld AS [tlnkFamilyNOA_TALREVAN_ST115.RateOld], 
            T.RateTypeOld AS [tlnkFamilyNOA_TALREVAN_ST115.RateTypeOld], 
            T.RateNew AS [tlnkFamilyNOA_TALREVAN_ST115.RateNew], 
            T.RateTypeNew AS [tlnkFamilyNOA_TALREVAN_ST115.RateTypeNew], 
            T.ChangeCalWORKsPaymentMethod AS [tlnkFamilyNOA_TALREVAN_ST115.ChangeCalWORKsPaymentMethod], 
            T.PaymentMethodOld AS [tlnkFamilyNOA_TALREVAN_ST115.PaymentMethodOld], 
            T.PaymentMethodNew AS [tlnkFamilyNOA_TALREVAN_ST115.PaymentMethodNew], 
            T.ChangeProvider AS [tlnkFamilyNOA_TALREVAN_ST115.ChangeProvider], 
            T.ProviderName AS [tlnkFamilyNOA_TALREVAN_ST115.ProviderName], 
            T.StopDate AS [tlnkFamilyNOA_TALREVAN_ST115.StopDate], 
            T.ProviderNameNew AS [tlnkFamilyNOA_TALREVAN_ST115.ProviderNameNew], 
            T.RateChanged AS [tlnkFamilyNOA_TALREVAN_ST115.RateChanged], 
            T.ProviderChanged AS [tlnkFamilyNOA_TALREVAN_ST115.ProviderChanged], 
            T.AgeChanged AS [tlnkFamilyNOA_TALREVAN_ST115.AgeChanged], 
            T.HoursChanged AS [tlnkFamilyNOA_TALREVAN_ST115.HoursChanged], 
            T.ChangedPaymentLimits AS [tlnkFamilyNOA_TALREVAN_ST115.ChangedPaymentLimits], 
            T.ChangeRequested AS [tlnkFamilyNOA_TALREVAN_ST115.ChangeRequested], 
            T.Other AS [tlnkFamilyNOA_TALREVAN_ST115.Other], 
            T.OtherDescription AS [tlnkFamilyNOA_TALREVAN_ST115.OtherDescription], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_TALREVAN_ST115 AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView98() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_ELRATIA_ST106_Denied
        [CAREData.Store.tlnkFamilyNOA_ELRATIA_ST106_Denied](T1.[tlnkFamilyNOA_ELRATIA_ST106_Denied.FamilyNOAST106DeniedID], T1.[tlnkFamilyNOA_ELRATIA_ST106_Denied.FamilyNOAID], T1.[tlnkFamilyNOA_ELRATIA_ST106_Denied.ProviderName], T1.[tlnkFamilyNOA_ELRATIA_ST106_Denied.ProviderAddress1], T1.[tlnkFamilyNOA_ELRATIA_ST106_Denied.ProviderAddress2], T1.[tlnkFamilyNOA_ELRATIA_ST106_Denied.ProviderCity], T1.[tlnkFamilyNOA_ELRATIA_ST106_Denied.ProviderState], T1.[tlnkFamilyNOA_ELRATIA_ST106_Denied.ProviderZipCode], T1.[tlnkFamilyNOA_ELRATIA_ST106_Denied.ProviderTypeID])
    FROM (
        SELECT 
            T.FamilyNOAST106DeniedID AS [tlnkFamilyNOA_ELRATIA_ST106_Denied.FamilyNOAST106DeniedID], 
            T.FamilyNOAID AS [tlnkFamilyNOA_ELRATIA_ST106_Denied.FamilyNOAID], 
            T.ProviderName AS [tlnkFamilyNOA_ELRATIA_ST106_Denied.ProviderName], 
            T.ProviderAddress1 AS [tlnkFamilyNOA_ELRATIA_ST106_Denied.ProviderAddress1], 
            T.ProviderAddress2 AS [tlnkFamilyNOA_ELRATIA_ST106_Denied.ProviderAddress2], 
            T.ProviderCity AS [tlnkFamilyNOA_ELRATIA_ST106_Denied.ProviderCity], 
            T.ProviderState AS [tlnkFamilyNOA_ELRATIA_ST106_Denied.ProviderState], 
            T.ProviderZipCode AS [tlnkFamilyNOA_ELRATIA_ST106_Denied.ProviderZipCode], 
            T.ProviderTypeID AS [tlnkFamilyNOA_ELRATIA_ST106_Denied.ProviderTypeID], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_ELRATIA_ST106_Denied AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView99() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_ELRATIA_ST106_InitialApproval
        [CAREData.Store.tlnkFamilyNOA_ELRATIA_ST106_InitialApproval](T1.[tlnkFamilyNOA_ELRATIA_ST106_InitialApproval.FamilyNOAST106ID], T1.[tlnkFamilyNOA_ELRATIA_ST106_InitialApproval.FamilyNOAID], T1.[tlnkFamilyNOA_ELRATIA_ST106_InitialApproval.LessThan30Days])
    FROM (
        SELECT 
            T.FamilyNOAST106ID AS [tlnkFamilyNOA_ELRATIA_ST106_InitialApproval.FamilyNOAST106ID], 
            T.FamilyNOAID AS [tlnkFamilyNOA_ELRATIA_ST106_InitialApproval.FamilyNOAID], 
            T.LessThan30Days AS [tlnkFamilyNOA_ELRATIA_ST106_InitialApproval.LessThan30Days], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_ELRATIA_ST106_InitialApproval AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView100() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_ELRATIA_ST110
        [CAREData.Store.tlnkFamilyNOA_ELRATIA_ST110](T1.[tlnkFamilyNOA_ELRATIA_ST110.FamilyNOAID], T1.[tlnkFamilyNOA_ELRATIA_ST110.EffectiveDate], T1.[tlnkFamilyNOA_ELRATIA_ST110.EligibleSubsidized], T1.[tlnkFamilyNOA_ELRATIA_ST110.MoreInformation], T1.[tlnkFamilyNOA_ELRATIA_ST110.MoreInformationReason])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_ELRATIA_ST110.FamilyNOAID], 
            T.EffectiveDate AS [tlnkFamilyNOA_ELRATIA_ST110.EffectiveDate], 
            T.EligibleSubsidized AS [tlnkFamilyNOA_ELRATIA_ST110.EligibleSubsidized], 
            T.MoreInformation AS [tlnkFamilyNOA_ELRATIA_ST110.MoreInformation], 
            T.MoreInformationReason AS [tlnkFamilyNOA_ELRATIA_ST110.MoreInformationReason], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_ELRATIA_ST110 AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView101() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_ELRATIA_ST111
        [CAREData.Store.tlnkFamilyNOA_ELRATIA_ST111](T1.[tlnkFamilyNOA_ELRATIA_ST111.FamilyNOAID], T1.[tlnkFamilyNOA_ELRATIA_ST111.EffectiveDate], T1.[tlnkFamilyNOA_ELRATIA_ST111.Children], T1.[tlnkFamilyNOA_ELRATIA_ST111.WelfareToWorkNotApproved], T1.[tlnkFamilyNOA_ELRATIA_ST111.NoCooperationCalWORKs], T1.[tlnkFamilyNOA_ELRATIA_ST111.OverAgeLimit], T1.[tlnkFamilyNOA_ELRATIA_ST111.OverAgeLimitChildName], T1.[tlnkFamilyNOA_ELRATIA_ST111.OverAgeLimitChildAge], T1.[tlnkFamilyNOA_ELRATIA_ST111.NoSpecialNeeds], T1.[tlnkFamilyNOA_ELRATIA_ST111.NoSpecialNeedsChildName], T1.[tlnkFamilyNOA_ELRATIA_ST111.ProviderIneligible], T1.[tlnkFamilyNOA_ELRATIA_ST111.TrustlineDenied], T1.[tlnkFamilyNOA_ELRATIA_ST111.TrustlineDeniedProviderName], T1.[tlnkFamilyNOA_ELRATIA_ST111.ProviderUncertified], T1.[tlnkFamilyNOA_ELRATIA_ST111.UnableToLocateChildCare], T1.[tlnkFamilyNOA_ELRATIA_ST111.UnableToLocateChildCareChildName], T1.[tlnkFamilyNOA_ELRATIA_ST111.Other], T1.[tlnkFamilyNOA_ELRATIA_ST111.OtherDescription])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_ELRATIA_ST111.FamilyNOAID], 
            T.EffectiveDate AS [tlnkFamilyNOA_ELRATIA_ST111.EffectiveDate], 
            T.Children AS [tlnkFamilyNOA_ELRATIA_ST111.Children], 
            T.WelfareToWorkNotApproved AS [tlnkFamilyNOA_ELRATIA_ST111.WelfareToWorkNotApproved], 
            T.NoCooperationCalWORKs AS [tlnkFamilyNOA_ELRATIA_ST111.NoCooperationCalWORKs], 
            T.OverAgeLimit AS [tlnkFamilyNOA_ELRATIA_ST111.OverAgeLimit], 
            T.OverAgeLimitChildName AS [tlnkFamilyNOA_ELRATIA_ST111.OverAgeLimitChildName], 
            T.OverAgeLimitChildAge AS [tlnkFamilyNOA_ELRATIA_ST111.OverAgeLimitChildAge], 
            T.NoSpecialNeeds AS [tlnkFamilyNOA_ELRATIA_ST111.NoSpecialNeeds], 
            T.NoSpecialNeedsChildName AS [tlnkFamilyNOA_ELRATIA_ST111.NoSpecialNeedsChildName], 
            T.ProviderIneligible AS [tlnkFamilyNOA_ELRATIA_ST111.ProviderIneligible], 
            T.TrustlineDenied AS [tlnkFamilyNOA_ELRATIA_ST111.TrustlineDenied], 
            T.TrustlineDeniedProviderName AS [tlnkFamilyNOA_ELRATIA_ST111.TrustlineDeniedProviderName], 
            T.ProviderUncertified AS [tlnkFamilyNOA_ELRATIA_ST111.ProviderUncertified], 
            T.UnableToLocateChildCare AS [tlnkFamilyNOA_ELRATIA_ST111.UnableToLocateChildCare], 
            T.UnableToLocateChildCareChildName AS [tlnkFamilyNOA_ELRATIA_ST111.UnableToLocateChildCareChildName], 
            T.Other AS [tlnkFamilyNOA_ELRATIA_ST111.Other], 
            T.OtherDescription AS [tlnkFamilyNOA_ELRATIA_ST111.OtherDescription], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_ELRATIA_ST111 AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView102() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_ELRATIA_ST112
        [CAREData.Store.tlnkFamilyNOA_ELRATIA_ST112](T1.[tlnkFamilyNOA_ELRATIA_ST112.FamilyNOAID], T1.[tlnkFamilyNOA_ELRATIA_ST112.StartDate], T1.[tlnkFamilyNOA_ELRATIA_ST112.StopDate], T1.[tlnkFamilyNOA_ELRATIA_ST112.LessThan30Days])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_ELRATIA_ST112.FamilyNOAID], 
            T.StartDate AS [tlnkFamilyNOA_ELRATIA_ST112.StartDate], 
            T.StopDate AS [tlnkFamilyNOA_ELRATIA_ST112.StopDate], 
            T.LessThan30Days AS [tlnkFamilyNOA_ELRATIA_ST112.LessThan30Days], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_ELRATIA_ST112 AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView103() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_ELRATIA_ST113
        [CAREData.Store.tlnkFamilyNOA_ELRATIA_ST113](T1.[tlnkFamilyNOA_ELRATIA_ST113.FamilyNOAID], T1.[tlnkFamilyNOA_ELRATIA_ST113.EffectiveDate], T1.[tlnkFamilyNOA_ELRATIA_ST113.WelfareToWorkSanctioned], T1.[tlnkFamilyNOA_ELRATIA_ST113.WelfareToWorkNonCompliance], T1.[tlnkFamilyNOA_ELRATIA_ST113.CalWORKsEnded], T1.[tlnkFamilyNOA_ELRATIA_ST113.Moved], T1.[tlnkFamilyNOA_ELRATIA_ST113.County], T1.[tlnkFamilyNOA_ELRATIA_ST113.StopPayment], T1.[tlnkFamilyNOA_ELRATIA_ST113.OverAgeLimit], T1.[tlnkFamilyNOA_ELRATIA_ST113.OverAgeLimitChildName], T1.[tlnkFamilyNOA_ELRATIA_ST113.OverAgeLimitChildAge], T1.[tlnkFamilyNOA_ELRATIA_ST113.RequestAnotherAgency], T1.[tlnkFamilyNOA_ELRATIA_ST113.ForwardedDate], T1.[tlnkFamilyNOA_ELRATIA_ST113.ForwardedAgency], T1.[tlnkFamilyNOA_ELRATIA_ST113.AgencyPhoneNumber], T1.[tlnkFamilyNOA_ELRATIA_ST113.NoInformation], T1.[tlnkFamilyNOA_ELRATIA_ST113.NoInformationDescription], T1.[tlnkFamilyNOA_ELRATIA_ST113.Other], T1.[tlnkFamilyNOA_ELRATIA_ST113.OtherDescription])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_ELRATIA_ST113.FamilyNOAID], 
            T.EffectiveDate AS [tlnkFamilyNOA_ELRATIA_ST113.EffectiveDate], 
            T.WelfareToWorkSanctioned AS [tlnkFamilyNOA_ELRATIA_ST113.WelfareToWorkSanctioned], 
            T.WelfareToWorkNonCompliance AS [tlnkFamilyNOA_ELRATIA_ST113.WelfareToWorkNonCompliance], 
            T.CalWORKsEnded AS [tlnkFamilyNOA_ELRATIA_ST113.CalWORKsEnded], 
            T.Moved AS [tlnkFamilyNOA_ELRATIA_ST113.Moved], 
            T.County AS [tlnkFamilyNOA_ELRATIA_ST113.County], 
            T.StopPayment AS [tlnkFamilyNOA_ELRATIA_ST113.StopPayment], 
            T.OverAgeLimit AS [tlnkFamilyNOA_ELRATIA_ST113.OverAgeLimit], 
            T.OverAgeLimitChildName AS [tlnkFamilyNOA_ELRATIA_ST113.OverAgeLimitChildName], 
            T.OverAgeLimitChildAge AS [tlnkFamilyNOA_ELRATIA_ST113.OverAgeLimitChildAge], 
            T.RequestAnotherAgency AS [tlnkFamilyNOA_ELRATIA_ST113.RequestAnotherAgency], 
            T.ForwardedDate AS [tlnkFamilyNOA_ELRATIA_ST113.ForwardedDate], 
            T.ForwardedAgency AS [tlnkFamilyNOA_ELRATIA_ST113.ForwardedAgency], 
            T.AgencyPhoneNumber AS [tlnkFamilyNOA_ELRATIA_ST113.AgencyPhoneNumber], 
            T.NoInformation AS [tlnkFamilyNOA_ELRATIA_ST113.NoInformation], 
            T.NoInformationDescription AS [tlnkFamilyNOA_ELRATIA_ST113.NoInformationDescription], 
            T.Other AS [tlnkFamilyNOA_ELRATIA_ST113.Other], 
            T.OtherDescription AS [tlnkFamilyNOA_ELRATIA_ST113.OtherDescription], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_ELRATIA_ST113 AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView104() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_ELRATIA_ST114
        [CAREData.Store.tlnkFamilyNOA_ELRATIA_ST114](T1.[tlnkFamilyNOA_ELRATIA_ST114.FamilyNOAID], T1.[tlnkFamilyNOA_ELRATIA_ST114.EffectiveDate], T1.[tlnkFamilyNOA_ELRATIA_ST114.Children], T1.[tlnkFamilyNOA_ELRATIA_ST114.DaysHoursChange], T1.[tlnkFamilyNOA_ELRATIA_ST114.DaysHoursChangeDescription], T1.[tlnkFamilyNOA_ELRATIA_ST114.ChildCareAuthorization], T1.[tlnkFamilyNOA_ELRATIA_ST114.ChildCareAuthorizationDescription], T1.[tlnkFamilyNOA_ELRATIA_ST114.ChildrenDisqualified], T1.[tlnkFamilyNOA_ELRATIA_ST114.ChildrenDisqualifiedName], T1.[tlnkFamilyNOA_ELRATIA_ST114.ChildrenDisqualifiedNameDescription], T1.[tlnkFamilyNOA_ELRATIA_ST114.ChildCareProvider], T1.[tlnkFamilyNOA_ELRATIA_ST114.LicenseExempt], T1.[tlnkFamilyNOA_ELRATIA_ST114.LicenseExemptProvider], T1.[tlnkFamilyNOA_ELRATIA_ST114.Other], T1.[tlnkFamilyNOA_ELRATIA_ST114.OtherDescription])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_ELRATIA_ST114.FamilyNOAID], 
            T.EffectiveDate AS [tlnkFamilyNOA_ELRATIA_ST114.EffectiveDate], 
            T.Children AS [tlnkFamilyNOA_ELRATIA_ST114.Children], 
            T.DaysHoursChange AS [tlnkFamilyNOA_ELRATIA_ST114.DaysHoursChange], 
            T.DaysHoursChangeDescription AS [tlnkFamilyNOA_ELRATIA_ST114.DaysHoursChangeDescription], 
            T.ChildCareAuthorization AS [tlnkFamilyNOA_ELRATIA_ST114.ChildCareAuthorization], 
            T.ChildCareAuthorizationDescription AS [tlnkFamilyNOA_ELRATIA_ST114.ChildCareAuthorizationDescription], 
            T.ChildrenDisqualified AS [tlnkFamilyNOA_ELRATIA_ST114.ChildrenDisqualified], 
            T.ChildrenDisqualifiedName AS [tlnkFamilyNOA_ELRATIA_ST114.ChildrenDisqualifiedName], 
            T.ChildrenDisqualifiedNameDescription AS [tlnkFamilyNOA_ELRATIA_ST114.ChildrenDisqualifiedNameDescription], 
            T.ChildCareProvider AS [tlnkFamilyNOA_ELRATIA_ST114.ChildCareProvider], 
            T.LicenseExempt AS [tlnkFamilyNOA_ELRATIA_ST114.LicenseExempt], 
            T.LicenseExemptProvider AS [tlnkFamilyNOA_ELRATIA_ST114.LicenseExemptProvider], 
            T.Other AS [tlnkFamilyNOA_ELRATIA_ST114.Other], 
            T.OtherDescription AS [tlnkFamilyNOA_ELRATIA_ST114.OtherDescription], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_ELRATIA_ST114 AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView105() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_ELRATIA_ST115
        [CAREData.Store.tlnkFamilyNOA_ELRATIA_ST115](T1.[tlnkFamilyNOA_ELRATIA_ST115.FamilyNOAID], T1.[tlnkFamilyNOA_ELRATIA_ST115.StartDate], T1.[tlnkFamilyNOA_ELRATIA_ST115.EndDate], T1.[tlnkFamilyNOA_ELRATIA_ST115.ChangePaymentAmount], T1.[tlnkFamilyNOA_ELRATIA_ST115.RateOld1], T1.[tlnkFamilyNOA_ELRATIA_ST115.RateTypeOld1], T1.[tlnkFamilyNOA_ELRATIA_ST115.RateNew1], T1.[tlnkFamilyNOA_ELRATIA_ST115.RateTypeNew1], T1.[tlnkFamilyNOA_ELRATIA_ST115.RateOld2], T1.[tlnkFamilyNOA_ELRATIA_ST115.RateTypeOld2], T1.[tlnkFamilyNOA_ELRATIA_ST115.RateNew2], T1.[tlnkFamilyNOA_ELRATIA_ST115.RateTypeNew2], T1.[tlnkFamilyNOA_ELRATIA_ST115.ChangeCalWORKsPaymentMethod], T1.[tlnkFamilyNOA_ELRATIA_ST115.PaymentMethodOld], T1.[tlnkFamilyNOA_ELRATIA_ST115.PaymentMethodNew], T1.[tlnkFamilyNOA_ELRATIA_ST115.ChangeProvider], T1.[tlnkFamilyNOA_ELRATIA_ST115.ProviderName], T1.[tlnkFamilyNOA_ELRATIA_ST115.StopDate], T1.[tlnkFamilyNOA_ELRATIA_ST115.ProviderNameNew], T1.[tlnkFamilyNOA_ELRATIA_ST115.RateChanged], T1.[tlnkFamilyNOA_ELRATIA_ST115.ProviderChanged], T1.[tlnkFamilyNOA_ELRATIA_ST115.AgeChanged], T1.[tlnkFamilyNOA_ELRATIA_ST115.HoursChanged], T1.[tlnkFamilyNOA_ELRATIA_ST115.ChangedPaymentLimits], T1.[tlnkFamilyNOA_ELRATIA_ST115.ChangeRequested], T1.[tlnkFamilyNOA_ELRATIA_ST115.Other], T1.[tlnkFamilyNOA_ELRATIA_ST115.OtherDescription])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_ELRATIA_ST115.FamilyNOAID], 
            T.StartDate AS [tlnkFamilyNOA_ELRATIA_ST115.StartDate], 
            T.EndDate AS [tlnkFamilyNOA_ELRATIA_ST115.EndDate], 
            T.ChangePaymentAmount AS [tlnkFamilyNOA_ELRATIA_ST115.ChangePaymentAmount], 
            T.RateOld1 AS [tlnkFamilyNOA_ELRATIA_ST115.RateOld1], 
            T.RateTypeOld1 AS [tlnkFamilyNOA_ELRATIA_ST115.RateTypeOld1], 
            T.RateNew1 AS [tlnkFamilyNOA_ELRATIA_ST115.RateNew1], 
            T.RateTypeNew1 AS [tlnkFamilyNOA_ELRATIA_ST115.RateTypeNew1], 
            T.RateOld2 AS [tlnkFamilyNOA_ELRATIA_ST115.RateOld2], 
            T.RateTypeOld2 AS [tlnkFamilyNOA_ELRATIA_ST115.RateTypeOld2], 
            T.RateNew2 AS [tlnkFamilyNOA_ELRATIA_ST115.RateNew2], 
            T.RateTypeNew2 AS [tlnkFamilyNOA_ELRATIA_ST115.RateTypeNew2], 
            T.ChangeCalWORKsPaymentMethod AS [tlnkFamilyNOA_ELRATIA_ST115.ChangeCalWORKsPaymentMethod], 
            T.PaymentMethodOld AS [tlnkFamilyNOA_ELRATIA_ST115.PaymentMethodOld], 
            T.PaymentMethodNew AS [tlnkFamilyNOA_ELRATIA_ST115.PaymentMethodNew], 
            T.ChangeProvider AS [tlnkFamilyNOA_ELRATIA_ST115.ChangeProvider], 
            T.ProviderName AS [tlnkFamilyNOA_ELRATIA_ST115.ProviderName], 
            T.StopDate AS [tlnkFamilyNOA_ELRATIA_ST115.StopDate], 
            T.ProviderNameNew AS [tlnkFamilyNOA_ELRATIA_ST115.ProviderNameNew], 
            T.RateChanged AS [tlnkFamilyNOA_ELRATIA_ST115.RateChanged], 
            T.ProviderChanged AS [tlnkFamilyNOA_ELRATIA_ST115.ProviderChanged], 
            T.AgeChanged AS [tlnkFamilyNOA_ELRATIA_ST115.AgeChanged], 
            T.HoursChanged AS [tlnkFamilyNOA_ELRATIA_ST115.HoursChanged], 
            T.ChangedPaymentLimits AS [tlnkFamilyNOA_ELRATIA_ST115.ChangedPaymentLimits], 
            T.ChangeRequested AS [tlnkFamilyNOA_ELRATIA_ST115.ChangeRequested], 
            T.Other AS [tlnkFamilyNOA_ELRATIA_ST115.Other], 
            T.OtherDescription AS [tlnkFamilyNOA_ELRATIA_ST115.OtherDescription], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_ELRATIA_ST115 AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView106() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOAChildProvider
        [CAREData.Store.tlnkFamilyNOAChildProvider](T1.tlnkFamilyNOAChildProvider_FamilyNOAChildProviderID, T1.tlnkFamilyNOAChildProvider_FamilyNOAID, T1.tlnkFamilyNOAChildProvider_ChildID, T1.tlnkFamilyNOAChildProvider_ProviderID)
    FROM (
        SELECT 
            T.FamilyNOAChildProviderID AS tlnkFamilyNOAChildProvider_FamilyNOAChildProviderID, 
            T.FamilyNOAID AS tlnkFamilyNOAChildProvider_FamilyNOAID, 
            T.ChildID AS tlnkFamilyNOAChildProvider_ChildID, 
            T.ProviderID AS tlnkFamilyNOAChildProvider_ProviderID, 
            True AS _from0
        FROM CAREEntities.tlnkFamilyNOAChildProviders AS T
    ) AS T1")
        End Function
        
        Private Shared Function GetView107() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOAChildSchedule
        [CAREData.Store.tlnkFamilyNOAChildSchedule](T1.tlnkFamilyNOAChildSchedule_FamilyNOAChildScheduleID, T1.tlnkFamilyNOAChildSchedule_FamilyNOAID, T1.tlnkFamilyNOAChildSchedule_ScheduleID)
    FROM (
        SELECT 
            T.FamilyNOAChildScheduleID AS tlnkFamilyNOAChildSchedule_FamilyNOAChildScheduleID, 
            T.FamilyNOAID AS tlnkFamilyNOAChildSchedule_FamilyNOAID, 
            T.ScheduleID AS tlnkFamilyNOAChildSchedule_ScheduleID, 
            True AS _from0
        FROM CAREEntities.tlnkFamilyNOAChildSchedules AS T
    ) AS T1")
        End Function
        
    End Class
    
End Namespace
