' Supplies ready-made Entity SQL mapping views to Entity Framework 6 through a DbMappingViewCache
' subclass, so each of these store entity sets in the CAREData.Store model has fixed view text
' rather than one worked out at run time. Every method returns one DbMappingView. Its query reads
' a single conceptual set in CAREEntities and builds the matching store type column by column. The
' methods share no state and need no call order, because each Shared function builds a new view
' from a literal string. The first view covers the main tlnkFamilyNOA table, and the rest cover
' TALREVAN ST-numbered detail tables that each carry a FamilyNOAID.
Option Strict On
Option Explicit On

Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews

    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache

        ''' <summary>
        ''' Builds tlnkFamilyNOA store rows from the conceptual FamilyNOAs set. Almost every
        ''' property passes across under the same name, with two exceptions. The conceptual ID fills
        ''' the store FamilyNOAID column, and the conceptual FamilyNOATypeID fills the store
        ''' ReportFormat column. Renaming either property on the conceptual side, or either column
        ''' on the store side, means editing the matching alias in this string, because nothing else
        ''' here ties the two names together.
        ''' </summary>
        Private Shared Function GetView88() As DbMappingView
            ' The inner SELECT gives each conceptual property a tlnkFamilyNOA_-prefixed alias. The
            ' outer type constructor then reads those aliases by position, not by name: the first
            ' argument fills the store type's first property, the second fills its second, and so
            ' on. For example, ReportFormat is the eleventh argument, so a new store property
            ' placed right after it must become the twelfth argument, ahead of PrintAddress. The
            ' text after -- on the SELECT VALUE line is an Entity SQL comment that runs to the end
            ' of its line, so that line break must stay or the constructor would be commented out.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA
        [CAREData.Store.tlnkFamilyNOA](T1.tlnkFamilyNOA_FamilyNOAID, T1.tlnkFamilyNOA_FamilyID, T1.tlnkFamilyNOA_Spanish, T1.tlnkFamilyNOA_NOADate, T1.tlnkFamilyNOA_EffectiveDate, T1.tlnkFamilyNOA_AppealDate, T1.tlnkFamilyNOA_NOAText, T1.tlnkFamilyNOA_NOAText2, T1.tlnkFamilyNOA_NOAText3, T1.tlnkFamilyNOA_ActionJustification, T1.tlnkFamilyNOA_ReportFormat, T1.tlnkFamilyNOA_PrintAddress, T1.tlnkFamilyNOA_InitialApproval, T1.tlnkFamilyNOA_Denied, T1.tlnkFamilyNOA_Change, T1.tlnkFamilyNOA_Recertification, T1.tlnkFamilyNOA_Determination, T1.tlnkFamilyNOA_Terminated, T1.tlnkFamilyNOA_PaymentChange, T1.tlnkFamilyNOA_DelinquentFee, T1.tlnkFamilyNOA_Referral, T1.tlnkFamilyNOA_Ineligibility, T1.tlnkFamilyNOA_ReqRcpt, T1.tlnkFamilyNOA_ReqChange, T1.tlnkFamilyNOA_Checklist, T1.tlnkFamilyNOA_TypeOfChangeHours, T1.tlnkFamilyNOA_TypeOfChangeRate, T1.tlnkFamilyNOA_TypeOfChangeLeaveOfAbsence, T1.tlnkFamilyNOA_TypeOfChangeOther, T1.tlnkFamilyNOA_TypeOfChangeOtherDescription, T1.tlnkFamilyNOA_Given, T1.tlnkFamilyNOA_GiveDate, T1.tlnkFamilyNOA_CertifiedMail, T1.tlnkFamilyNOA_Mailed, T1.tlnkFamilyNOA_OtherDistribution, T1.tlnkFamilyNOA_OtherDistributionDesc, T1.tlnkFamilyNOA_TrackingNumber, T1.tlnkFamilyNOA_PaymentRequest, T1.tlnkFamilyNOA_OtherChildCareReceipts, T1.tlnkFamilyNOA_EligibilityEffectiveDate, T1.tlnkFamilyNOA_NeedEffectiveDate, T1.tlnkFamilyNOA_FamFeesEffectiveDate, T1.tlnkFamilyNOA_HoursEffectiveDate, T1.tlnkFamilyNOA_OtherEffectiveDate, T1.tlnkFamilyNOA_ExcludePrivateScheduleHours, T1.tlnkFamilyNOA_Title5, T1.tlnkFamilyNOA_Title22, T1.tlnkFamilyNOA_EducationCode, T1.tlnkFamilyNOA_BoardPolicy, T1.tlnkFamilyNOA_FundingTerms, T1.tlnkFamilyNOA_OtherJustification, T1.tlnkFamilyNOA_OtherText, T1.tlnkFamilyNOA_HoursText, T1.tlnkFamilyNOA_Printed, T1.tlnkFamilyNOA_SpecialistID, T1.tlnkFamilyNOA_EntryUserID, T1.tlnkFamilyNOA_EntryDate, T1.tlnkFamilyNOA_UpdateUserID, T1.tlnkFamilyNOA_UpdateDate, T1.tlnkFamilyNOA_DocumentLanguageID, T1.tlnkFamilyNOA_ServiceStartDate)
    FROM (
        SELECT 
            T.ID AS tlnkFamilyNOA_FamilyNOAID, 
            T.FamilyID AS tlnkFamilyNOA_FamilyID, 
            T.Spanish AS tlnkFamilyNOA_Spanish, 
            T.NOADate AS tlnkFamilyNOA_NOADate, 
            T.EffectiveDate AS tlnkFamilyNOA_EffectiveDate, 
            T.AppealDate AS tlnkFamilyNOA_AppealDate, 
            T.NOAText AS tlnkFamilyNOA_NOAText, 
            T.NOAText2 AS tlnkFamilyNOA_NOAText2, 
            T.NOAText3 AS tlnkFamilyNOA_NOAText3, 
            T.ActionJustification AS tlnkFamilyNOA_ActionJustification, 
            T.FamilyNOATypeID AS tlnkFamilyNOA_ReportFormat, 
            T.PrintAddress AS tlnkFamilyNOA_PrintAddress, 
            T.InitialApproval AS tlnkFamilyNOA_InitialApproval, 
            T.Denied AS tlnkFamilyNOA_Denied, 
            T.Change AS tlnkFamilyNOA_Change, 
            T.Recertification AS tlnkFamilyNOA_Recertification, 
            T.Determination AS tlnkFamilyNOA_Determination, 
            T.Terminated AS tlnkFamilyNOA_Terminated, 
            T.PaymentChange AS tlnkFamilyNOA_PaymentChange, 
            T.DelinquentFee AS tlnkFamilyNOA_DelinquentFee, 
            T.Referral AS tlnkFamilyNOA_Referral, 
            T.Ineligibility AS tlnkFamilyNOA_Ineligibility, 
            T.ReqRcpt AS tlnkFamilyNOA_ReqRcpt, 
            T.ReqChange AS tlnkFamilyNOA_ReqChange, 
            T.Checklist AS tlnkFamilyNOA_Checklist, 
            T.TypeOfChangeHours AS tlnkFamilyNOA_TypeOfChangeHours, 
            T.TypeOfChangeRate AS tlnkFamilyNOA_TypeOfChangeRate, 
            T.TypeOfChangeLeaveOfAbsence AS tlnkFamilyNOA_TypeOfChangeLeaveOfAbsence, 
            T.TypeOfChangeOther AS tlnkFamilyNOA_TypeOfChangeOther, 
            T.TypeOfChangeOtherDescription AS tlnkFamilyNOA_TypeOfChangeOtherDescription, 
            T.Given AS tlnkFamilyNOA_Given, 
            T.GiveDate AS tlnkFamilyNOA_GiveDate, 
            T.CertifiedMail AS tlnkFamilyNOA_CertifiedMail, 
            T.Mailed AS tlnkFamilyNOA_Mailed, 
            T.OtherDistribution AS tlnkFamilyNOA_OtherDistribution, 
            T.OtherDistributionDesc AS tlnkFamilyNOA_OtherDistributionDesc, 
            T.TrackingNumber AS tlnkFamilyNOA_TrackingNumber, 
            T.PaymentRequest AS tlnkFamilyNOA_PaymentRequest, 
            T.OtherChildCareReceipts AS tlnkFamilyNOA_OtherChildCareReceipts, 
            T.EligibilityEffectiveDate AS tlnkFamilyNOA_EligibilityEffectiveDate, 
            T.NeedEffectiveDate AS tlnkFamilyNOA_NeedEffectiveDate, 
            T.FamFeesEffectiveDate AS tlnkFamilyNOA_FamFeesEffectiveDate, 
            T.HoursEffectiveDate AS tlnkFamilyNOA_HoursEffectiveDate, 
            T.OtherEffectiveDate AS tlnkFamilyNOA_OtherEffectiveDate, 
            T.ExcludePrivateScheduleHours AS tlnkFamilyNOA_ExcludePrivateScheduleHours, 
            T.Title5 AS tlnkFamilyNOA_Title5, 
            T.Title22 AS tlnkFamilyNOA_Title22, 
            T.EducationCode AS tlnkFamilyNOA_EducationCode, 
            T.BoardPolicy AS tlnkFamilyNOA_BoardPolicy, 
            T.FundingTerms AS tlnkFamilyNOA_FundingTerms, 
            T.OtherJustification AS tlnkFamilyNOA_OtherJustification, 
            T.OtherText AS tlnkFamilyNOA_OtherText, 
            T.HoursText AS tlnkFamilyNOA_HoursText, 
            T.Printed AS tlnkFamilyNOA_Printed, 
            T.SpecialistID AS tlnkFamilyNOA_SpecialistID, 
            T.EntryUserID AS tlnkFamilyNOA_EntryUserID, 
            T.EntryDate AS tlnkFamilyNOA_EntryDate, 
            T.UpdateUserID AS tlnkFamilyNOA_UpdateUserID, 
            T.UpdateDate AS tlnkFamilyNOA_UpdateDate, 
            T.DocumentLanguageID AS tlnkFamilyNOA_DocumentLanguageID, 
            T.ServiceStartDate AS tlnkFamilyNOA_ServiceStartDate, 
            True AS _from0
        FROM CAREEntities.FamilyNOAs AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Copies the FamilyNOA_TALREVAN_ST106_Denied set into the store type of the same base
        ''' name, with no DALLAFEN part on either side. The row's own ID comes from a conceptual
        ''' property that is also called FamilyNOAST106DeniedID, unlike the ST109 view, which takes
        ''' its ID from ID. The provider name, both address lines, city, state, ZIP code and type ID
        ''' follow unchanged.
        ''' </summary>
        Private Shared Function GetView89() As DbMappingView
            ' These aliases contain a dot, as in
            ' [tlnkFamilyNOA_TALREVAN_ST106_Denied.ProviderCity], so they must be bracketed both
            ' where the inner SELECT defines them and where T1 reads them. Without brackets,
            ' Entity SQL would read the dot as member access on a T1 property named
            ' tlnkFamilyNOA_TALREVAN_ST106_Denied, which T1 does not have. Every later view uses
            ' the same bracketed form. The tlnkFamilyNOA view above uses underscore-only aliases,
            ' which need no brackets.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_TALREVAN_ST106_Denied
        [CAREData.Store.tlnkFamilyNOA_TALREVAN_ST106_Denied](T1.[tlnkFamilyNOA_TALREVAN_ST106_Denied.FamilyNOAST106DeniedID], T1.[tlnkFamilyNOA_TALREVAN_ST106_Denied.FamilyNOAID], T1.[tlnkFamilyNOA_TALREVAN_ST106_Denied.ProviderName], T1.[tlnkFamilyNOA_TALREVAN_ST106_Denied.ProviderAddress1], T1.[tlnkFamilyNOA_TALREVAN_ST106_Denied.ProviderAddress2], T1.[tlnkFamilyNOA_TALREVAN_ST106_Denied.ProviderCity], T1.[tlnkFamilyNOA_TALREVAN_ST106_Denied.ProviderState], T1.[tlnkFamilyNOA_TALREVAN_ST106_Denied.ProviderZipCode], T1.[tlnkFamilyNOA_TALREVAN_ST106_Denied.ProviderTypeID])
    FROM (
        SELECT 
            T.FamilyNOAST106DeniedID AS [tlnkFamilyNOA_TALREVAN_ST106_Denied.FamilyNOAST106DeniedID], 
            T.FamilyNOAID AS [tlnkFamilyNOA_TALREVAN_ST106_Denied.FamilyNOAID], 
            T.ProviderName AS [tlnkFamilyNOA_TALREVAN_ST106_Denied.ProviderName], 
            T.ProviderAddress1 AS [tlnkFamilyNOA_TALREVAN_ST106_Denied.ProviderAddress1], 
            T.ProviderAddress2 AS [tlnkFamilyNOA_TALREVAN_ST106_Denied.ProviderAddress2], 
            T.ProviderCity AS [tlnkFamilyNOA_TALREVAN_ST106_Denied.ProviderCity], 
            T.ProviderState AS [tlnkFamilyNOA_TALREVAN_ST106_Denied.ProviderState], 
            T.ProviderZipCode AS [tlnkFamilyNOA_TALREVAN_ST106_Denied.ProviderZipCode], 
            T.ProviderTypeID AS [tlnkFamilyNOA_TALREVAN_ST106_Denied.ProviderTypeID], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_TALREVAN_ST106_Denied AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Has only three columns: the row ID, the link to the notice and LessThan30Days. A column
        ''' of that same name also appears in the ST112 view. The two are separate store types fed
        ''' from separate conceptual sets, so changing how LessThan30Days is mapped means editing
        ''' both strings.
        ''' </summary>
        Private Shared Function GetView90() As DbMappingView
            ' Unlike ST110 to ST114, this store type has its own FamilyNOAST106ID as well as
            ' FamilyNOAID. The source set name has no DALLAFEN part.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_TALREVAN_ST106_InitialApproval
        [CAREData.Store.tlnkFamilyNOA_TALREVAN_ST106_InitialApproval](T1.[tlnkFamilyNOA_TALREVAN_ST106_InitialApproval.FamilyNOAST106ID], T1.[tlnkFamilyNOA_TALREVAN_ST106_InitialApproval.FamilyNOAID], T1.[tlnkFamilyNOA_TALREVAN_ST106_InitialApproval.LessThan30Days])
    FROM (
        SELECT 
            T.FamilyNOAST106ID AS [tlnkFamilyNOA_TALREVAN_ST106_InitialApproval.FamilyNOAST106ID], 
            T.FamilyNOAID AS [tlnkFamilyNOA_TALREVAN_ST106_InitialApproval.FamilyNOAID], 
            T.LessThan30Days AS [tlnkFamilyNOA_TALREVAN_ST106_InitialApproval.LessThan30Days], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_TALREVAN_ST106_InitialApproval AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Apart from the tlnkFamilyNOA view, this is the only view in this class that renames a
        ''' conceptual ID on its way to the store. Every other column keeps exactly the spelling it
        ''' has on both sides, including the lower-case Providername, Contactname and Phonenumber,
        ''' and the two date columns DueDate and VacancyDate.
        ''' </summary>
        Private Shared Function GetView91() As DbMappingView
            ' Three different names meet here: the source set is FamilyNOA_DALLAFEN_TALREVAN_ST109
            ' and the store type is tlnkFamilyNOA_TALREVAN_ST109. The conceptual ID feeds the
            ' store FamilyNOAST109ID. These names are tied together only through this string, so
            ' renaming any of them on either side means editing it too.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_TALREVAN_ST109
        [CAREData.Store.tlnkFamilyNOA_TALREVAN_ST109](T1.[tlnkFamilyNOA_TALREVAN_ST109.FamilyNOAST109ID], T1.[tlnkFamilyNOA_TALREVAN_ST109.FamilyNOAID], T1.[tlnkFamilyNOA_TALREVAN_ST109.Providername], T1.[tlnkFamilyNOA_TALREVAN_ST109.DueDate], T1.[tlnkFamilyNOA_TALREVAN_ST109.Contactname], T1.[tlnkFamilyNOA_TALREVAN_ST109.Phonenumber], T1.[tlnkFamilyNOA_TALREVAN_ST109.VacancyDate])
    FROM (
        SELECT 
            T.ID AS [tlnkFamilyNOA_TALREVAN_ST109.FamilyNOAST109ID], 
            T.FamilyNOAID AS [tlnkFamilyNOA_TALREVAN_ST109.FamilyNOAID], 
            T.Providername AS [tlnkFamilyNOA_TALREVAN_ST109.Providername], 
            T.DueDate AS [tlnkFamilyNOA_TALREVAN_ST109.DueDate], 
            T.Contactname AS [tlnkFamilyNOA_TALREVAN_ST109.Contactname], 
            T.Phonenumber AS [tlnkFamilyNOA_TALREVAN_ST109.Phonenumber], 
            T.VacancyDate AS [tlnkFamilyNOA_TALREVAN_ST109.VacancyDate], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_TALREVAN_ST109 AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' The narrowest view in this class, with two arguments: FamilyNOAID first, then
        ''' EffectiveDate. There is no separate row ID, so FamilyNOAID is the only column here that
        ''' ties an ST110 row back to its notice.
        ''' </summary>
        Private Shared Function GetView92() As DbMappingView
            ' As in the ST111 to ST114 views below, the source set is named
            ' FamilyNOA_DALLAFEN_TALREVAN_ST110, while the constructor names
            ' CAREData.Store.tlnkFamilyNOA_TALREVAN_ST110. A text search for one of these names
            ' will not find the other. Both must be updated together when either side is renamed.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_TALREVAN_ST110
        [CAREData.Store.tlnkFamilyNOA_TALREVAN_ST110](T1.[tlnkFamilyNOA_TALREVAN_ST110.FamilyNOAID], T1.[tlnkFamilyNOA_TALREVAN_ST110.EffectiveDate])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_TALREVAN_ST110.FamilyNOAID], 
            T.EffectiveDate AS [tlnkFamilyNOA_TALREVAN_ST110.EffectiveDate], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_TALREVAN_ST110 AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' This copies the FamilyNOA_DALLAFEN_TALREVAN_ST111 set one-to-one into
        ''' tlnkFamilyNOA_TALREVAN_ST111.
        ''' </summary>
        Private Shared Function GetView93() As DbMappingView
            ' The eighteen arguments follow the inner SELECT's order, and each detail field sits
            ' right after the field it extends. For example, OverAgeLimit is sixth,
            ' OverAgeLimitChildName seventh and OverAgeLimitChildAge eighth. The TrustlineDenied
            ' and UnableToLocateChildCare groups follow the same pattern further on, and Other and
            ' OtherDescription close the list. Because the constructor is positional, adding a
            ' field to a group in the store type means inserting its argument at that same slot.
            ' Every argument after it then moves one place down.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_TALREVAN_ST111
        [CAREData.Store.tlnkFamilyNOA_TALREVAN_ST111](T1.[tlnkFamilyNOA_TALREVAN_ST111.FamilyNOAID], T1.[tlnkFamilyNOA_TALREVAN_ST111.EffectiveDate], T1.[tlnkFamilyNOA_TALREVAN_ST111.Children], T1.[tlnkFamilyNOA_TALREVAN_ST111.WelfareToWorkNotApproved], T1.[tlnkFamilyNOA_TALREVAN_ST111.NoCooperationCalWORKs], T1.[tlnkFamilyNOA_TALREVAN_ST111.OverAgeLimit], T1.[tlnkFamilyNOA_TALREVAN_ST111.OverAgeLimitChildName], T1.[tlnkFamilyNOA_TALREVAN_ST111.OverAgeLimitChildAge], T1.[tlnkFamilyNOA_TALREVAN_ST111.NoSpecialNeeds], T1.[tlnkFamilyNOA_TALREVAN_ST111.NoSpecialNeedsChildName], T1.[tlnkFamilyNOA_TALREVAN_ST111.ProviderIneligible], T1.[tlnkFamilyNOA_TALREVAN_ST111.TrustlineDenied], T1.[tlnkFamilyNOA_TALREVAN_ST111.TrustlineDeniedProviderName], T1.[tlnkFamilyNOA_TALREVAN_ST111.ProviderUncertified], T1.[tlnkFamilyNOA_TALREVAN_ST111.UnableToLocateChildCare], T1.[tlnkFamilyNOA_TALREVAN_ST111.UnableToLocateChildCareChildName], T1.[tlnkFamilyNOA_TALREVAN_ST111.Other], T1.[tlnkFamilyNOA_TALREVAN_ST111.OtherDescription])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_TALREVAN_ST111.FamilyNOAID], 
            T.EffectiveDate AS [tlnkFamilyNOA_TALREVAN_ST111.EffectiveDate], 
            T.Children AS [tlnkFamilyNOA_TALREVAN_ST111.Children], 
            T.WelfareToWorkNotApproved AS [tlnkFamilyNOA_TALREVAN_ST111.WelfareToWorkNotApproved], 
            T.NoCooperationCalWORKs AS [tlnkFamilyNOA_TALREVAN_ST111.NoCooperationCalWORKs], 
            T.OverAgeLimit AS [tlnkFamilyNOA_TALREVAN_ST111.OverAgeLimit], 
            T.OverAgeLimitChildName AS [tlnkFamilyNOA_TALREVAN_ST111.OverAgeLimitChildName], 
            T.OverAgeLimitChildAge AS [tlnkFamilyNOA_TALREVAN_ST111.OverAgeLimitChildAge], 
            T.NoSpecialNeeds AS [tlnkFamilyNOA_TALREVAN_ST111.NoSpecialNeeds], 
            T.NoSpecialNeedsChildName AS [tlnkFamilyNOA_TALREVAN_ST111.NoSpecialNeedsChildName], 
            T.ProviderIneligible AS [tlnkFamilyNOA_TALREVAN_ST111.ProviderIneligible], 
            T.TrustlineDenied AS [tlnkFamilyNOA_TALREVAN_ST111.TrustlineDenied], 
            T.TrustlineDeniedProviderName AS [tlnkFamilyNOA_TALREVAN_ST111.TrustlineDeniedProviderName], 
            T.ProviderUncertified AS [tlnkFamilyNOA_TALREVAN_ST111.ProviderUncertified], 
            T.UnableToLocateChildCare AS [tlnkFamilyNOA_TALREVAN_ST111.UnableToLocateChildCare], 
            T.UnableToLocateChildCareChildName AS [tlnkFamilyNOA_TALREVAN_ST111.UnableToLocateChildCareChildName], 
            T.Other AS [tlnkFamilyNOA_TALREVAN_ST111.Other], 
            T.OtherDescription AS [tlnkFamilyNOA_TALREVAN_ST111.OtherDescription], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_TALREVAN_ST111 AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' This copies the FamilyNOA_DALLAFEN_TALREVAN_ST112 set one-to-one into
        ''' tlnkFamilyNOA_TALREVAN_ST112.
        ''' </summary>
        Private Shared Function GetView94() As DbMappingView
            ' Seven arguments, with StartDate and StopDate in second and third place where the
            ' ST110, ST111, ST113 and ST114 views have a single EffectiveDate. ProviderName,
            ' ActiveChildren, TrustlineRegistered and LessThan30Days follow in that order. Code
            ' that builds or reads these rows should not expect an EffectiveDate column on this
            ' store type.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_TALREVAN_ST112
        [CAREData.Store.tlnkFamilyNOA_TALREVAN_ST112](T1.[tlnkFamilyNOA_TALREVAN_ST112.FamilyNOAID], T1.[tlnkFamilyNOA_TALREVAN_ST112.StartDate], T1.[tlnkFamilyNOA_TALREVAN_ST112.StopDate], T1.[tlnkFamilyNOA_TALREVAN_ST112.ProviderName], T1.[tlnkFamilyNOA_TALREVAN_ST112.ActiveChildren], T1.[tlnkFamilyNOA_TALREVAN_ST112.TrustlineRegistered], T1.[tlnkFamilyNOA_TALREVAN_ST112.LessThan30Days])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_TALREVAN_ST112.FamilyNOAID], 
            T.StartDate AS [tlnkFamilyNOA_TALREVAN_ST112.StartDate], 
            T.StopDate AS [tlnkFamilyNOA_TALREVAN_ST112.StopDate], 
            T.ProviderName AS [tlnkFamilyNOA_TALREVAN_ST112.ProviderName], 
            T.ActiveChildren AS [tlnkFamilyNOA_TALREVAN_ST112.ActiveChildren], 
            T.TrustlineRegistered AS [tlnkFamilyNOA_TALREVAN_ST112.TrustlineRegistered], 
            T.LessThan30Days AS [tlnkFamilyNOA_TALREVAN_ST112.LessThan30Days], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_TALREVAN_ST112 AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' This copies the FamilyNOA_DALLAFEN_TALREVAN_ST113 set one-to-one into
        ''' tlnkFamilyNOA_TALREVAN_ST113.
        ''' </summary>
        Private Shared Function GetView95() As DbMappingView
            ' This is the widest of the ST views, with 19 arguments. FamilyNOAID comes first and
            ' OtherDescription last, and the order must match the store type. The source is the
            ' DALLAFEN set, while the store type name has no DALLAFEN part.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_TALREVAN_ST113
        [CAREData.Store.tlnkFamilyNOA_TALREVAN_ST113](T1.[tlnkFamilyNOA_TALREVAN_ST113.FamilyNOAID], T1.[tlnkFamilyNOA_TALREVAN_ST113.EffectiveDate], T1.[tlnkFamilyNOA_TALREVAN_ST113.WelfareToWorkSanctioned], T1.[tlnkFamilyNOA_TALREVAN_ST113.WelfareToWorkNonCompliance], T1.[tlnkFamilyNOA_TALREVAN_ST113.CalWORKsEnded], T1.[tlnkFamilyNOA_TALREVAN_ST113.Moved], T1.[tlnkFamilyNOA_TALREVAN_ST113.County], T1.[tlnkFamilyNOA_TALREVAN_ST113.StopPayment], T1.[tlnkFamilyNOA_TALREVAN_ST113.OverAgeLimit], T1.[tlnkFamilyNOA_TALREVAN_ST113.OverAgeLimitChildName], T1.[tlnkFamilyNOA_TALREVAN_ST113.OverAgeLimitChildAge], T1.[tlnkFamilyNOA_TALREVAN_ST113.RequestAnotherAgency], T1.[tlnkFamilyNOA_TALREVAN_ST113.ForwardedDate], T1.[tlnkFamilyNOA_TALREVAN_ST113.ForwardedAgency], T1.[tlnkFamilyNOA_TALREVAN_ST113.AgencyPhoneNumber], T1.[tlnkFamilyNOA_TALREVAN_ST113.NoInformation], T1.[tlnkFamilyNOA_TALREVAN_ST113.NoInformationDescription], T1.[tlnkFamilyNOA_TALREVAN_ST113.Other], T1.[tlnkFamilyNOA_TALREVAN_ST113.OtherDescription])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_TALREVAN_ST113.FamilyNOAID], 
            T.EffectiveDate AS [tlnkFamilyNOA_TALREVAN_ST113.EffectiveDate], 
            T.WelfareToWorkSanctioned AS [tlnkFamilyNOA_TALREVAN_ST113.WelfareToWorkSanctioned], 
            T.WelfareToWorkNonCompliance AS [tlnkFamilyNOA_TALREVAN_ST113.WelfareToWorkNonCompliance], 
            T.CalWORKsEnded AS [tlnkFamilyNOA_TALREVAN_ST113.CalWORKsEnded], 
            T.Moved AS [tlnkFamilyNOA_TALREVAN_ST113.Moved], 
            T.County AS [tlnkFamilyNOA_TALREVAN_ST113.County], 
            T.StopPayment AS [tlnkFamilyNOA_TALREVAN_ST113.StopPayment], 
            T.OverAgeLimit AS [tlnkFamilyNOA_TALREVAN_ST113.OverAgeLimit], 
            T.OverAgeLimitChildName AS [tlnkFamilyNOA_TALREVAN_ST113.OverAgeLimitChildName], 
            T.OverAgeLimitChildAge AS [tlnkFamilyNOA_TALREVAN_ST113.OverAgeLimitChildAge], 
            T.RequestAnotherAgency AS [tlnkFamilyNOA_TALREVAN_ST113.RequestAnotherAgency], 
            T.ForwardedDate AS [tlnkFamilyNOA_TALREVAN_ST113.ForwardedDate], 
            T.ForwardedAgency AS [tlnkFamilyNOA_TALREVAN_ST113.ForwardedAgency], 
            T.AgencyPhoneNumber AS [tlnkFamilyNOA_TALREVAN_ST113.AgencyPhoneNumber], 
            T.NoInformation AS [tlnkFamilyNOA_TALREVAN_ST113.NoInformation], 
            T.NoInformationDescription AS [tlnkFamilyNOA_TALREVAN_ST113.NoInformationDescription], 
            T.Other AS [tlnkFamilyNOA_TALREVAN_ST113.Other], 
            T.OtherDescription AS [tlnkFamilyNOA_TALREVAN_ST113.OtherDescription], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_TALREVAN_ST113 AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' This copies the FamilyNOA_DALLAFEN_TALREVAN_ST114 set one-to-one into
        ''' tlnkFamilyNOA_TALREVAN_ST114.
        ''' </summary>
        Private Shared Function GetView96() As DbMappingView
            ' Fourteen arguments, in pairs or triples of a field followed by its description or
            ' name fields. ChildrenDisqualifiedName (eighth) and
            ' ChildrenDisqualifiedNameDescription (ninth) differ only by their suffix, so they are
            ' easy to swap by mistake. The constructor would then put each value into the other's
            ' column without complaint, as long as the two store properties have the same type.
            ' LicenseExempt and LicenseExemptProvider take eleventh and twelfth place, and Other
            ' and OtherDescription end the list here, as they do in the ST111 and ST113 views.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_TALREVAN_ST114
        [CAREData.Store.tlnkFamilyNOA_TALREVAN_ST114](T1.[tlnkFamilyNOA_TALREVAN_ST114.FamilyNOAID], T1.[tlnkFamilyNOA_TALREVAN_ST114.EffectiveDate], T1.[tlnkFamilyNOA_TALREVAN_ST114.DaysHoursChange], T1.[tlnkFamilyNOA_TALREVAN_ST114.DaysHoursChangeDescription], T1.[tlnkFamilyNOA_TALREVAN_ST114.ChildCareAuthorization], T1.[tlnkFamilyNOA_TALREVAN_ST114.ChildCareAuthorizationDescription], T1.[tlnkFamilyNOA_TALREVAN_ST114.ChildrenDisqualified], T1.[tlnkFamilyNOA_TALREVAN_ST114.ChildrenDisqualifiedName], T1.[tlnkFamilyNOA_TALREVAN_ST114.ChildrenDisqualifiedNameDescription], T1.[tlnkFamilyNOA_TALREVAN_ST114.ChildCareProvider], T1.[tlnkFamilyNOA_TALREVAN_ST114.LicenseExempt], T1.[tlnkFamilyNOA_TALREVAN_ST114.LicenseExemptProvider], T1.[tlnkFamilyNOA_TALREVAN_ST114.Other], T1.[tlnkFamilyNOA_TALREVAN_ST114.OtherDescription])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_TALREVAN_ST114.FamilyNOAID], 
            T.EffectiveDate AS [tlnkFamilyNOA_TALREVAN_ST114.EffectiveDate], 
            T.DaysHoursChange AS [tlnkFamilyNOA_TALREVAN_ST114.DaysHoursChange], 
            T.DaysHoursChangeDescription AS [tlnkFamilyNOA_TALREVAN_ST114.DaysHoursChangeDescription], 
            T.ChildCareAuthorization AS [tlnkFamilyNOA_TALREVAN_ST114.ChildCareAuthorization], 
            T.ChildCareAuthorizationDescription AS [tlnkFamilyNOA_TALREVAN_ST114.ChildCareAuthorizationDescription], 
            T.ChildrenDisqualified AS [tlnkFamilyNOA_TALREVAN_ST114.ChildrenDisqualified], 
            T.ChildrenDisqualifiedName AS [tlnkFamilyNOA_TALREVAN_ST114.ChildrenDisqualifiedName], 
            T.ChildrenDisqualifiedNameDescription AS [tlnkFamilyNOA_TALREVAN_ST114.ChildrenDisqualifiedNameDescription], 
            T.ChildCareProvider AS [tlnkFamilyNOA_TALREVAN_ST114.ChildCareProvider], 
            T.LicenseExempt AS [tlnkFamilyNOA_TALREVAN_ST114.LicenseExempt], 
            T.LicenseExemptProvider AS [tlnkFamilyNOA_TALREVAN_ST114.LicenseExemptProvider], 
            T.Other AS [tlnkFamilyNOA_TALREVAN_ST114.Other], 
            T.OtherDescription AS [tlnkFamilyNOA_TALREVAN_ST114.OtherDescription], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_TALREVAN_ST114 AS T
    ) AS T1")
        End Function

    End Class
End Namespace
