' Maps a group of database tables to data-model entity sets for an Entity Framework mapping-view
' cache. Each private shared method in this part of the class builds and returns a new
' DbMappingView that holds one Entity SQL query. Each query first reads every listed column of one
' CAREDataStoreContainer table in an inner SELECT aliased T1. Its outer SELECT VALUE then passes
' those aliased values to one CAREData entity type's constructor. The methods share no state and
' do not depend on one another, so they can be called in any order.
Option Strict On
Option Explicit On

Imports System.Data.Common
Imports System.Data.Entity
Imports System.Data.Entity.Core.Mapping
Imports System.Data.Entity.Infrastructure
Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews

    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache

        ''' <summary>
        ''' Returns the view that builds FamilyNOA_DALLAFEN_ELRATIA_ST111 from CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST111.
        ''' </summary>
        Private Shared Function GetView368() As DbMappingView
            ' This string is Entity SQL. The text after "--" on its first line is a comment that
            ' runs to the end of that line. The next fragment starts with ControlChars.NewLine,
            ' and that newline is what closes the comment. If those two fragments were joined
            ' without it, the rest of the query would be commented out. The other newlines only
            ' lay out the text. Aliases such as [FamilyNOA_DALLAFEN_ELRATIA_ST111.FamilyNOAID] contain a
            ' dot, so they need brackets both in the inner SELECT and in the T1 references.
            ' Without brackets, T1.FamilyNOA_DALLAFEN_ELRATIA_ST111.FamilyNOAID would be read as member
            ' access through a nonexistent T1 member. Arguments to the
            ' [CAREData.FamilyNOA_DALLAFEN_ELRATIA_ST111] constructor are positional and follow the
            ' property order declared for that entity type. Moving an argument either fails on a
            ' type mismatch or, when the types agree, silently stores the value in the wrong
            ' property.
            Return New DbMappingView("" & _
                    ControlChars.NewLine & "    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_ELRATIA_ST111" & _
                    ControlChars.NewLine & "        [CAREData.FamilyNOA_DALLAFEN_ELRATIA_ST111](T1.[FamilyNOA_DALLAFEN_ELRATIA_ST111.FamilyNOAID], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST111.EffectiveDate], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST111.Children], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST111.WelfareToWorkNotApproved], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST111.NoCooperationCalWORKs], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST111.OverAgeLimit], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST111.OverAgeLimitChildName], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST111.OverAgeLimitChildAge], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST111.NoSpecialNeeds], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST111.NoSpecialNeedsChildName], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST111.ProviderIneligible], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST111.TrustlineDenied], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST111.TrustlineDeniedProviderName], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST111.ProviderUncertified], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST111.UnableToLocateChildCare], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST111.UnableToLocateChildCareChildName], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST111.Other], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST111.OtherDescription])" & _
                    ControlChars.NewLine & "    FROM (" & _
                    ControlChars.NewLine & "        SELECT " & _
                    ControlChars.NewLine & "            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_ELRATIA_ST111.FamilyNOAID], " & _
                    ControlChars.NewLine & "            T.EffectiveDate AS [FamilyNOA_DALLAFEN_ELRATIA_ST111.EffectiveDate], " & _
                    ControlChars.NewLine & "            T.Children AS [FamilyNOA_DALLAFEN_ELRATIA_ST111.Children], " & _
                    ControlChars.NewLine & "            T.WelfareToWorkNotApproved AS [FamilyNOA_DALLAFEN_ELRATIA_ST111.WelfareToWorkNotApproved], " & _
                    ControlChars.NewLine & "            T.NoCooperationCalWORKs AS [FamilyNOA_DALLAFEN_ELRATIA_ST111.NoCooperationCalWORKs], " & _
                    ControlChars.NewLine & "            T.OverAgeLimit AS [FamilyNOA_DALLAFEN_ELRATIA_ST111.OverAgeLimit], " & _
                    ControlChars.NewLine & "            T.OverAgeLimitChildName AS [FamilyNOA_DALLAFEN_ELRATIA_ST111.OverAgeLimitChildName], " & _
                    ControlChars.NewLine & "            T.OverAgeLimitChildAge AS [FamilyNOA_DALLAFEN_ELRATIA_ST111.OverAgeLimitChildAge], " & _
                    ControlChars.NewLine & "            T.NoSpecialNeeds AS [FamilyNOA_DALLAFEN_ELRATIA_ST111.NoSpecialNeeds], " & _
                    ControlChars.NewLine & "            T.NoSpecialNeedsChildName AS [FamilyNOA_DALLAFEN_ELRATIA_ST111.NoSpecialNeedsChildName], " & _
                    ControlChars.NewLine & "            T.ProviderIneligible AS [FamilyNOA_DALLAFEN_ELRATIA_ST111.ProviderIneligible], " & _
                    ControlChars.NewLine & "            T.TrustlineDenied AS [FamilyNOA_DALLAFEN_ELRATIA_ST111.TrustlineDenied], " & _
                    ControlChars.NewLine & "            T.TrustlineDeniedProviderName AS [FamilyNOA_DALLAFEN_ELRATIA_ST111.TrustlineDeniedProviderName], " & _
                    ControlChars.NewLine & "            T.ProviderUncertified AS [FamilyNOA_DALLAFEN_ELRATIA_ST111.ProviderUncertified], " & _
                    ControlChars.NewLine & "            T.UnableToLocateChildCare AS [FamilyNOA_DALLAFEN_ELRATIA_ST111.UnableToLocateChildCare], " & _
                    ControlChars.NewLine & "            T.UnableToLocateChildCareChildName AS [FamilyNOA_DALLAFEN_ELRATIA_ST111.UnableToLocateChildCareChildName], " & _
                    ControlChars.NewLine & "            T.Other AS [FamilyNOA_DALLAFEN_ELRATIA_ST111.Other], " & _
                    ControlChars.NewLine & "            T.OtherDescription AS [FamilyNOA_DALLAFEN_ELRATIA_ST111.OtherDescription], " & _
                    ControlChars.NewLine & "            True AS _from0" & _
                    ControlChars.NewLine & "        FROM CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST111 AS T" & _
                    ControlChars.NewLine & "    ) AS T1")
        End Function

        ''' <summary>
        ''' Returns the view that builds FamilyNOA_DALLAFEN_ELRATIA_ST112 from CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST112.
        ''' </summary>
        Private Shared Function GetView369() As DbMappingView
            ' This view reads tlnkFamilyNOA_ELRATIA_ST112 into FamilyNOA_DALLAFEN_ELRATIA_ST112 with four
            ' properties. LessThan30Days is read from its own column and is not computed from
            ' StartDate and StopDate. A stored value that disagrees with the two dates is returned
            ' as is.
            Return New DbMappingView("" & _
                    ControlChars.NewLine & "    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_ELRATIA_ST112" & _
                    ControlChars.NewLine & "        [CAREData.FamilyNOA_DALLAFEN_ELRATIA_ST112](T1.[FamilyNOA_DALLAFEN_ELRATIA_ST112.FamilyNOAID], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST112.StartDate], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST112.StopDate], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST112.LessThan30Days])" & _
                    ControlChars.NewLine & "    FROM (" & _
                    ControlChars.NewLine & "        SELECT " & _
                    ControlChars.NewLine & "            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_ELRATIA_ST112.FamilyNOAID], " & _
                    ControlChars.NewLine & "            T.StartDate AS [FamilyNOA_DALLAFEN_ELRATIA_ST112.StartDate], " & _
                    ControlChars.NewLine & "            T.StopDate AS [FamilyNOA_DALLAFEN_ELRATIA_ST112.StopDate], " & _
                    ControlChars.NewLine & "            T.LessThan30Days AS [FamilyNOA_DALLAFEN_ELRATIA_ST112.LessThan30Days], " & _
                    ControlChars.NewLine & "            True AS _from0" & _
                    ControlChars.NewLine & "        FROM CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST112 AS T" & _
                    ControlChars.NewLine & "    ) AS T1")
        End Function

        ''' <summary>
        ''' Returns the view that builds FamilyNOA_DALLAFEN_ELRATIA_ST113 from CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST113.
        ''' </summary>
        Private Shared Function GetView370() As DbMappingView
            ' This view reads tlnkFamilyNOA_ELRATIA_ST113 into FamilyNOA_DALLAFEN_ELRATIA_ST113. The store
            ' table name lacks the DALLAFEN segment that the entity name has, so the two names are not
            ' interchangeable in this text. Each description column, such as
            ' NoInformationDescription or OtherDescription, is copied independently of its flag
            ' column. The view does not require a description when the flag is set, or clear one
            ' when it is not.
            Return New DbMappingView("" & _
                    ControlChars.NewLine & "    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_ELRATIA_ST113" & _
                    ControlChars.NewLine & "        [CAREData.FamilyNOA_DALLAFEN_ELRATIA_ST113](T1.[FamilyNOA_DALLAFEN_ELRATIA_ST113.FamilyNOAID], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST113.EffectiveDate], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST113.WelfareToWorkSanctioned], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST113.WelfareToWorkNonCompliance], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST113.CalWORKsEnded], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST113.Moved], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST113.County], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST113.StopPayment], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST113.OverAgeLimit], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST113.OverAgeLimitChildName], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST113.OverAgeLimitChildAge], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST113.RequestAnotherAgency], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST113.ForwardedDate], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST113.ForwardedAgency], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST113.AgencyPhoneNumber], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST113.NoInformation], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST113.NoInformationDescription], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST113.Other], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST113.OtherDescription])" & _
                    ControlChars.NewLine & "    FROM (" & _
                    ControlChars.NewLine & "        SELECT " & _
                    ControlChars.NewLine & "            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_ELRATIA_ST113.FamilyNOAID], " & _
                    ControlChars.NewLine & "            T.EffectiveDate AS [FamilyNOA_DALLAFEN_ELRATIA_ST113.EffectiveDate], " & _
                    ControlChars.NewLine & "            T.WelfareToWorkSanctioned AS [FamilyNOA_DALLAFEN_ELRATIA_ST113.WelfareToWorkSanctioned], " & _
                    ControlChars.NewLine & "            T.WelfareToWorkNonCompliance AS [FamilyNOA_DALLAFEN_ELRATIA_ST113.WelfareToWorkNonCompliance], " & _
                    ControlChars.NewLine & "            T.CalWORKsEnded AS [FamilyNOA_DALLAFEN_ELRATIA_ST113.CalWORKsEnded], " & _
                    ControlChars.NewLine & "            T.Moved AS [FamilyNOA_DALLAFEN_ELRATIA_ST113.Moved], " & _
                    ControlChars.NewLine & "            T.County AS [FamilyNOA_DALLAFEN_ELRATIA_ST113.County], " & _
                    ControlChars.NewLine & "            T.StopPayment AS [FamilyNOA_DALLAFEN_ELRATIA_ST113.StopPayment], " & _
                    ControlChars.NewLine & "            T.OverAgeLimit AS [FamilyNOA_DALLAFEN_ELRATIA_ST113.OverAgeLimit], " & _
                    ControlChars.NewLine & "            T.OverAgeLimitChildName AS [FamilyNOA_DALLAFEN_ELRATIA_ST113.OverAgeLimitChildName], " & _
                    ControlChars.NewLine & "            T.OverAgeLimitChildAge AS [FamilyNOA_DALLAFEN_ELRATIA_ST113.OverAgeLimitChildAge], " & _
                    ControlChars.NewLine & "            T.RequestAnotherAgency AS [FamilyNOA_DALLAFEN_ELRATIA_ST113.RequestAnotherAgency], " & _
                    ControlChars.NewLine & "            T.ForwardedDate AS [FamilyNOA_DALLAFEN_ELRATIA_ST113.ForwardedDate], " & _
                    ControlChars.NewLine & "            T.ForwardedAgency AS [FamilyNOA_DALLAFEN_ELRATIA_ST113.ForwardedAgency], " & _
                    ControlChars.NewLine & "            T.AgencyPhoneNumber AS [FamilyNOA_DALLAFEN_ELRATIA_ST113.AgencyPhoneNumber], " & _
                    ControlChars.NewLine & "            T.NoInformation AS [FamilyNOA_DALLAFEN_ELRATIA_ST113.NoInformation], " & _
                    ControlChars.NewLine & "            T.NoInformationDescription AS [FamilyNOA_DALLAFEN_ELRATIA_ST113.NoInformationDescription], " & _
                    ControlChars.NewLine & "            T.Other AS [FamilyNOA_DALLAFEN_ELRATIA_ST113.Other], " & _
                    ControlChars.NewLine & "            T.OtherDescription AS [FamilyNOA_DALLAFEN_ELRATIA_ST113.OtherDescription], " & _
                    ControlChars.NewLine & "            True AS _from0" & _
                    ControlChars.NewLine & "        FROM CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST113 AS T" & _
                    ControlChars.NewLine & "    ) AS T1")
        End Function

        ''' <summary>
        ''' Returns the view that builds FamilyNOA_DALLAFEN_ELRATIA_ST114 from CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST114.
        ''' </summary>
        Private Shared Function GetView371() As DbMappingView
            ' This view reads tlnkFamilyNOA_ELRATIA_ST114 into FamilyNOA_DALLAFEN_ELRATIA_ST114.
            ' ChildrenDisqualifiedName and ChildrenDisqualifiedNameDescription are two distinct
            ' columns and must stay as two constructor arguments in the entity's property order.
            ' LicenseExemptProvider is copied as stored, whatever the value of LicenseExempt.
            Return New DbMappingView("" & _
                    ControlChars.NewLine & "    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_ELRATIA_ST114" & _
                    ControlChars.NewLine & "        [CAREData.FamilyNOA_DALLAFEN_ELRATIA_ST114](T1.[FamilyNOA_DALLAFEN_ELRATIA_ST114.FamilyNOAID], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST114.EffectiveDate], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST114.Children], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST114.DaysHoursChange], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST114.DaysHoursChangeDescription], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST114.ChildCareAuthorization], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST114.ChildCareAuthorizationDescription], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST114.ChildrenDisqualified], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST114.ChildrenDisqualifiedName], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST114.ChildrenDisqualifiedNameDescription], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST114.ChildCareProvider], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST114.LicenseExempt], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST114.LicenseExemptProvider], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST114.Other], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST114.OtherDescription])" & _
                    ControlChars.NewLine & "    FROM (" & _
                    ControlChars.NewLine & "        SELECT " & _
                    ControlChars.NewLine & "            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_ELRATIA_ST114.FamilyNOAID], " & _
                    ControlChars.NewLine & "            T.EffectiveDate AS [FamilyNOA_DALLAFEN_ELRATIA_ST114.EffectiveDate], " & _
                    ControlChars.NewLine & "            T.Children AS [FamilyNOA_DALLAFEN_ELRATIA_ST114.Children], " & _
                    ControlChars.NewLine & "            T.DaysHoursChange AS [FamilyNOA_DALLAFEN_ELRATIA_ST114.DaysHoursChange], " & _
                    ControlChars.NewLine & "            T.DaysHoursChangeDescription AS [FamilyNOA_DALLAFEN_ELRATIA_ST114.DaysHoursChangeDescription], " & _
                    ControlChars.NewLine & "            T.ChildCareAuthorization AS [FamilyNOA_DALLAFEN_ELRATIA_ST114.ChildCareAuthorization], " & _
                    ControlChars.NewLine & "            T.ChildCareAuthorizationDescription AS [FamilyNOA_DALLAFEN_ELRATIA_ST114.ChildCareAuthorizationDescription], " & _
                    ControlChars.NewLine & "            T.ChildrenDisqualified AS [FamilyNOA_DALLAFEN_ELRATIA_ST114.ChildrenDisqualified], " & _
                    ControlChars.NewLine & "            T.ChildrenDisqualifiedName AS [FamilyNOA_DALLAFEN_ELRATIA_ST114.ChildrenDisqualifiedName], " & _
                    ControlChars.NewLine & "            T.ChildrenDisqualifiedNameDescription AS [FamilyNOA_DALLAFEN_ELRATIA_ST114.ChildrenDisqualifiedNameDescription], " & _
                    ControlChars.NewLine & "            T.ChildCareProvider AS [FamilyNOA_DALLAFEN_ELRATIA_ST114.ChildCareProvider], " & _
                    ControlChars.NewLine & "            T.LicenseExempt AS [FamilyNOA_DALLAFEN_ELRATIA_ST114.LicenseExempt], " & _
                    ControlChars.NewLine & "            T.LicenseExemptProvider AS [FamilyNOA_DALLAFEN_ELRATIA_ST114.LicenseExemptProvider], " & _
                    ControlChars.NewLine & "            T.Other AS [FamilyNOA_DALLAFEN_ELRATIA_ST114.Other], " & _
                    ControlChars.NewLine & "            T.OtherDescription AS [FamilyNOA_DALLAFEN_ELRATIA_ST114.OtherDescription], " & _
                    ControlChars.NewLine & "            True AS _from0" & _
                    ControlChars.NewLine & "        FROM CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST114 AS T" & _
                    ControlChars.NewLine & "    ) AS T1")
        End Function

        ''' <summary>
        ''' Returns the view that builds FamilyNOA_DALLAFEN_ELRATIA_ST115 from CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST115.
        ''' </summary>
        Private Shared Function GetView372() As DbMappingView
            ' This is the widest of these views. The inner SELECT and the constructor list the
            ' columns in the same order, but only the constructor order is binding, because it
            ' must follow the property order of FamilyNOA_DALLAFEN_ELRATIA_ST115. The paired columns
            ' RateOld1/RateNew1, RateTypeOld2/RateTypeNew2, PaymentMethodOld/PaymentMethodNew and
            ' ProviderName/ProviderNameNew are independent values. The view does not compare them
            ' or set the RateChanged, ProviderChanged or similar flags from them. EndDate and
            ' StopDate are separate columns and are both carried through.
            Return New DbMappingView("" & _
                    ControlChars.NewLine & "    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_ELRATIA_ST115" & _
                    ControlChars.NewLine & "        [CAREData.FamilyNOA_DALLAFEN_ELRATIA_ST115](T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.FamilyNOAID], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.StartDate], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.EndDate], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.ChangePaymentAmount], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.RateOld1], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.RateTypeOld1], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.RateNew1], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.RateTypeNew1], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.RateOld2], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.RateTypeOld2], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.RateNew2], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.RateTypeNew2], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.ChangeCalWORKsPaymentMethod], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.PaymentMethodOld], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.PaymentMethodNew], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.ChangeProvider], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.ProviderName], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.StopDate], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.ProviderNameNew], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.RateChanged], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.ProviderChanged], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.AgeChanged], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.HoursChanged], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.ChangedPaymentLimits], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.ChangeRequested], " & _
                    "T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.Other], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST115.OtherDescription])" & _
                    ControlChars.NewLine & "    FROM (" & _
                    ControlChars.NewLine & "        SELECT " & _
                    ControlChars.NewLine & "            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.FamilyNOAID], " & _
                    ControlChars.NewLine & "            T.StartDate AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.StartDate], " & _
                    ControlChars.NewLine & "            T.EndDate AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.EndDate], " & _
                    ControlChars.NewLine & "            T.ChangePaymentAmount AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.ChangePaymentAmount], " & _
                    ControlChars.NewLine & "            T.RateOld1 AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.RateOld1], " & _
                    ControlChars.NewLine & "            T.RateTypeOld1 AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.RateTypeOld1], " & _
                    ControlChars.NewLine & "            T.RateNew1 AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.RateNew1], " & _
                    ControlChars.NewLine & "            T.RateTypeNew1 AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.RateTypeNew1], " & _
                    ControlChars.NewLine & "            T.RateOld2 AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.RateOld2], " & _
                    ControlChars.NewLine & "            T.RateTypeOld2 AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.RateTypeOld2], " & _
                    ControlChars.NewLine & "            T.RateNew2 AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.RateNew2], " & _
                    ControlChars.NewLine & "            T.RateTypeNew2 AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.RateTypeNew2], " & _
                    ControlChars.NewLine & "            T.ChangeCalWORKsPaymentMethod AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.ChangeCalWORKsPaymentMethod], " & _
                    ControlChars.NewLine & "            T.PaymentMethodOld AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.PaymentMethodOld], " & _
                    ControlChars.NewLine & "            T.PaymentMethodNew AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.PaymentMethodNew], " & _
                    ControlChars.NewLine & "            T.ChangeProvider AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.ChangeProvider], " & _
                    ControlChars.NewLine & "            T.ProviderName AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.ProviderName], " & _
                    ControlChars.NewLine & "            T.StopDate AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.StopDate], " & _
                    ControlChars.NewLine & "            T.ProviderNameNew AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.ProviderNameNew], " & _
                    ControlChars.NewLine & "            T.RateChanged AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.RateChanged], " & _
                    ControlChars.NewLine & "            T.ProviderChanged AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.ProviderChanged], " & _
                    ControlChars.NewLine & "            T.AgeChanged AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.AgeChanged], " & _
                    ControlChars.NewLine & "            T.HoursChanged AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.HoursChanged], " & _
                    ControlChars.NewLine & "            T.ChangedPaymentLimits AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.ChangedPaymentLimits], " & _
                    ControlChars.NewLine & "            T.ChangeRequested AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.ChangeRequested], " & _
                    ControlChars.NewLine & "            T.Other AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.Other], " & _
                    ControlChars.NewLine & "            T.OtherDescription AS [FamilyNOA_DALLAFEN_ELRATIA_ST115.OtherDescription], " & _
                    ControlChars.NewLine & "            True AS _from0" & _
                    ControlChars.NewLine & "        FROM CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST115 AS T" & _
                    ControlChars.NewLine & "    ) AS T1")
        End Function

        ''' <summary>
        ''' Returns the view that builds tlnkFamilyNOAChildProviders from CAREDataStoreContainer.tlnkFamilyNOAChildProvider.
        ''' </summary>
        Private Shared Function GetView373() As DbMappingView
            ' Builds link entities from tlnkFamilyNOAChildProvider. These aliases join the type
            ' name and the column with an underscore rather than a dot, so they are plain
            ' identifiers and need no brackets. Three of the four arguments are IDs. ChildID and
            ' ProviderID sit next to each other and can hold values of the same type. A store row
            ' with ChildID 7 and ProviderID 12 would therefore come back as ChildID 12 and
            ' ProviderID 7 if the two arguments were swapped, and no error would be raised. The
            ' plural name after "--" is the entity set name. It is not parsed.
            Return New DbMappingView("" & _
                    ControlChars.NewLine & "    SELECT VALUE -- Constructing tlnkFamilyNOAChildProviders" & _
                    ControlChars.NewLine & "        [CAREData.tlnkFamilyNOAChildProvider](T1.tlnkFamilyNOAChildProvider_FamilyNOAChildProviderID, " & _
                    "T1.tlnkFamilyNOAChildProvider_FamilyNOAID, T1.tlnkFamilyNOAChildProvider_ChildID, " & _
                    "T1.tlnkFamilyNOAChildProvider_ProviderID)" & _
                    ControlChars.NewLine & "    FROM (" & _
                    ControlChars.NewLine & "        SELECT " & _
                    ControlChars.NewLine & "            T.FamilyNOAChildProviderID AS tlnkFamilyNOAChildProvider_FamilyNOAChildProviderID, " & _
                    ControlChars.NewLine & "            T.FamilyNOAID AS tlnkFamilyNOAChildProvider_FamilyNOAID, " & _
                    ControlChars.NewLine & "            T.ChildID AS tlnkFamilyNOAChildProvider_ChildID, " & _
                    ControlChars.NewLine & "            T.ProviderID AS tlnkFamilyNOAChildProvider_ProviderID, " & _
                    ControlChars.NewLine & "            True AS _from0" & _
                    ControlChars.NewLine & "        FROM CAREDataStoreContainer.tlnkFamilyNOAChildProvider AS T" & _
                    ControlChars.NewLine & "    ) AS T1")
        End Function

        ''' <summary>
        ''' Returns the view that builds tlnkFamilyNOAChildSchedules from CAREDataStoreContainer.tlnkFamilyNOAChildSchedule.
        ''' </summary>
        Private Shared Function GetView374() As DbMappingView
            ' Builds link entities with three properties from tlnkFamilyNOAChildSchedule. Each
            ' alias must be spelled identically in the inner SELECT and in the matching T1
            ' reference. For example, renaming tlnkFamilyNOAChildSchedule_ScheduleID in only one
            ' of those two places leaves T1 without that member, and the query fails instead of
            ' returning data. The view copies each of the three columns under its own name and
            ' adds nothing of its own, so no other column reaches the entity.
            Return New DbMappingView("" & _
                    ControlChars.NewLine & "    SELECT VALUE -- Constructing tlnkFamilyNOAChildSchedules" & _
                    ControlChars.NewLine & "        [CAREData.tlnkFamilyNOAChildSchedule](T1.tlnkFamilyNOAChildSchedule_FamilyNOAChildScheduleID, " & _
                    "T1.tlnkFamilyNOAChildSchedule_FamilyNOAID, T1.tlnkFamilyNOAChildSchedule_ScheduleID)" & _
                    ControlChars.NewLine & "    FROM (" & _
                    ControlChars.NewLine & "        SELECT " & _
                    ControlChars.NewLine & "            T.FamilyNOAChildScheduleID AS tlnkFamilyNOAChildSchedule_FamilyNOAChildScheduleID, " & _
                    ControlChars.NewLine & "            T.FamilyNOAID AS tlnkFamilyNOAChildSchedule_FamilyNOAID, " & _
                    ControlChars.NewLine & "            T.ScheduleID AS tlnkFamilyNOAChildSchedule_ScheduleID, " & _
                    ControlChars.NewLine & "            True AS _from0" & _
                    ControlChars.NewLine & "        FROM CAREDataStoreContainer.tlnkFamilyNOAChildSchedule AS T" & _
                    ControlChars.NewLine & "    ) AS T1")
        End Function

        ''' <summary>
        ''' Returns the view that builds tlnkFamilyNOARequiredDocuments from CAREDataStoreContainer.tlnkFamilyNOARequiredDocument.
        ''' </summary>
        Private Shared Function GetView375() As DbMappingView
            ' Builds link entities from tlnkFamilyNOARequiredDocument. The query has no WHERE,
            ' DISTINCT or join, so each store row yields one entity. For example, two rows with
            ' the same FamilyNOAID and RequiredDocumentID but different
            ' FamilyNOARequiredDocumentID values come back as two separate entities. Any removal
            ' of repeated pairs must happen in the store or in the code that uses the entities,
            ' not here.
            Return New DbMappingView("" & _
                    ControlChars.NewLine & "    SELECT VALUE -- Constructing tlnkFamilyNOARequiredDocuments" & _
                    ControlChars.NewLine & "        [CAREData.tlnkFamilyNOARequiredDocument](T1.tlnkFamilyNOARequiredDocument_FamilyNOARequiredDocumentID, " & _
                    "T1.tlnkFamilyNOARequiredDocument_FamilyNOAID, T1.tlnkFamilyNOARequiredDocument_RequiredDocumentID)" & _
                    ControlChars.NewLine & "    FROM (" & _
                    ControlChars.NewLine & "        SELECT " & _
                    ControlChars.NewLine & "            T.FamilyNOARequiredDocumentID AS tlnkFamilyNOARequiredDocument_FamilyNOARequiredDocumentID, " & _
                    ControlChars.NewLine & "            T.FamilyNOAID AS tlnkFamilyNOARequiredDocument_FamilyNOAID, " & _
                    ControlChars.NewLine & "            T.RequiredDocumentID AS tlnkFamilyNOARequiredDocument_RequiredDocumentID, " & _
                    ControlChars.NewLine & "            True AS _from0" & _
                    ControlChars.NewLine & "        FROM CAREDataStoreContainer.tlnkFamilyNOARequiredDocument AS T" & _
                    ControlChars.NewLine & "    ) AS T1")
        End Function

        ''' <summary>
        ''' Returns the view that builds FamilyCalWorksHistory_Details from CAREDataStoreContainer.tlnkFamilyST101.
        ''' </summary>
        Private Shared Function GetView376() As DbMappingView
            ' Builds FamilyCalWorksHistory_Detail from tlnkFamilyST101, so the entity, its set and
            ' the store table all have different names. The property names still match the column
            ' names, including FamilyST101ID. The constructor takes 18 positional arguments, and
            ' several adjacent ones are dates, such as DenialDate and TransferProgramDate.
            ' Swapping two adjacent dates passes the type check and stores each date in the
            ' other's property. UpdateUserID, UpdateDate, EntryUserID and EntryDate are read
            ' exactly as stored, because this view does not fill them in.
            Return New DbMappingView("" & _
                    ControlChars.NewLine & "    SELECT VALUE -- Constructing FamilyCalWorksHistory_Details" & _
                    ControlChars.NewLine & "        [CAREData.FamilyCalWorksHistory_Detail](T1.[FamilyCalWorksHistory_Detail.FamilyST101ID], " & _
                    "T1.[FamilyCalWorksHistory_Detail.FamilyID], T1.[FamilyCalWorksHistory_Detail.ST101Date], " & _
                    "T1.[FamilyCalWorksHistory_Detail.EnhancedReferralDate], T1.[FamilyCalWorksHistory_Detail.AuthorizationDate], " & _
                    "T1.[FamilyCalWorksHistory_Detail.ChangeDate], T1.[FamilyCalWorksHistory_Detail.ChangeNotes], " & _
                    "T1.[FamilyCalWorksHistory_Detail.DenialDate], T1.[FamilyCalWorksHistory_Detail.TransferProgramDate], " & _
                    "T1.[FamilyCalWorksHistory_Detail.ProgramID], T1.[FamilyCalWorksHistory_Detail.TransferAgencyDate], " & _
                    "T1.[FamilyCalWorksHistory_Detail.AgencyCode], T1.[FamilyCalWorksHistory_Detail.TerminatedDate], " & _
                    "T1.[FamilyCalWorksHistory_Detail.RequestType], T1.[FamilyCalWorksHistory_Detail.UpdateUserID], " & _
                    "T1.[FamilyCalWorksHistory_Detail.UpdateDate], T1.[FamilyCalWorksHistory_Detail.EntryUserID], " & _
                    "T1.[FamilyCalWorksHistory_Detail.EntryDate])" & _
                    ControlChars.NewLine & "    FROM (" & _
                    ControlChars.NewLine & "        SELECT " & _
                    ControlChars.NewLine & "            T.FamilyST101ID AS [FamilyCalWorksHistory_Detail.FamilyST101ID], " & _
                    ControlChars.NewLine & "            T.FamilyID AS [FamilyCalWorksHistory_Detail.FamilyID], " & _
                    ControlChars.NewLine & "            T.ST101Date AS [FamilyCalWorksHistory_Detail.ST101Date], " & _
                    ControlChars.NewLine & "            T.EnhancedReferralDate AS [FamilyCalWorksHistory_Detail.EnhancedReferralDate], " & _
                    ControlChars.NewLine & "            T.AuthorizationDate AS [FamilyCalWorksHistory_Detail.AuthorizationDate], " & _
                    ControlChars.NewLine & "            T.ChangeDate AS [FamilyCalWorksHistory_Detail.ChangeDate], " & _
                    ControlChars.NewLine & "            T.ChangeNotes AS [FamilyCalWorksHistory_Detail.ChangeNotes], " & _
                    ControlChars.NewLine & "            T.DenialDate AS [FamilyCalWorksHistory_Detail.DenialDate], " & _
                    ControlChars.NewLine & "            T.TransferProgramDate AS [FamilyCalWorksHistory_Detail.TransferProgramDate], " & _
                    ControlChars.NewLine & "            T.ProgramID AS [FamilyCalWorksHistory_Detail.ProgramID], " & _
                    ControlChars.NewLine & "            T.TransferAgencyDate AS [FamilyCalWorksHistory_Detail.TransferAgencyDate], " & _
                    ControlChars.NewLine & "            T.AgencyCode AS [FamilyCalWorksHistory_Detail.AgencyCode], " & _
                    ControlChars.NewLine & "            T.TerminatedDate AS [FamilyCalWorksHistory_Detail.TerminatedDate], " & _
                    ControlChars.NewLine & "            T.RequestType AS [FamilyCalWorksHistory_Detail.RequestType], " & _
                    ControlChars.NewLine & "            T.UpdateUserID AS [FamilyCalWorksHistory_Detail.UpdateUserID], " & _
                    ControlChars.NewLine & "            T.UpdateDate AS [FamilyCalWorksHistory_Detail.UpdateDate], " & _
                    ControlChars.NewLine & "            T.EntryUserID AS [FamilyCalWorksHistory_Detail.EntryUserID], " & _
                    ControlChars.NewLine & "            T.EntryDate AS [FamilyCalWorksHistory_Detail.EntryDate], " & _
                    ControlChars.NewLine & "            True AS _from0" & _
                    ControlChars.NewLine & "        FROM CAREDataStoreContainer.tlnkFamilyST101 AS T" & _
                    ControlChars.NewLine & "    ) AS T1")
        End Function

        ''' <summary>
        ''' Returns the view that builds FamilyEmploymentScheduleDetailsTemp from CAREDataStoreContainer.tmpFamilyEmploymentScheduleDetail.
        ''' </summary>
        Private Shared Function GetView377() As DbMappingView
            ' Builds FamilyEmploymentScheduleDetailTemp from tmpFamilyEmploymentScheduleDetail.
            ' Most columns keep their names, but the store column FamilyEmploymentScheduleDetailID
            ' becomes the property ID. A search for that column name among this entity's
            ' properties therefore finds nothing, and only this line links the two.
            ' SourceFamilyEmploymentScheduleDetailID is a separate column and stays a separate
            ' property. Hours and WeeklyHours are read from their own columns and are not derived
            ' from StartTime and StopTime. A stored Hours value that disagrees with the two times
            ' is returned unchanged.
            Return New DbMappingView("" & _
                    ControlChars.NewLine & "    SELECT VALUE -- Constructing FamilyEmploymentScheduleDetailsTemp" & _
                    ControlChars.NewLine & "        [CAREData.FamilyEmploymentScheduleDetailTemp](T1.FamilyEmploymentScheduleDetailTemp_ID, " & _
                    "T1.FamilyEmploymentScheduleDetailTemp_SourceFamilyEmploymentScheduleDetailID, " & _
                    "T1.FamilyEmploymentScheduleDetailTemp_FamilyEmploymentScheduleID, " & _
                    "T1.FamilyEmploymentScheduleDetailTemp_Variable, T1.FamilyEmploymentScheduleDetailTemp_StartTime, " & _
                    "T1.FamilyEmploymentScheduleDetailTemp_StopTime, T1.FamilyEmploymentScheduleDetailTemp_Hours, " & _
                    "T1.FamilyEmploymentScheduleDetailTemp_WeeklyHours)" & _
                    ControlChars.NewLine & "    FROM (" & _
                    ControlChars.NewLine & "        SELECT " & _
                    ControlChars.NewLine & "            T.FamilyEmploymentScheduleDetailID AS FamilyEmploymentScheduleDetailTemp_ID, " & _
                    ControlChars.NewLine & "            T.SourceFamilyEmploymentScheduleDetailID AS FamilyEmploymentScheduleDetailTemp_SourceFamilyEmploymentScheduleDetailID, " & _
                    ControlChars.NewLine & "            T.FamilyEmploymentScheduleID AS FamilyEmploymentScheduleDetailTemp_FamilyEmploymentScheduleID, " & _
                    ControlChars.NewLine & "            T.Variable AS FamilyEmploymentScheduleDetailTemp_Variable, " & _
                    ControlChars.NewLine & "            T.StartTime AS FamilyEmploymentScheduleDetailTemp_StartTime, " & _
                    ControlChars.NewLine & "            T.StopTime AS FamilyEmploymentScheduleDetailTemp_StopTime, " & _
                    ControlChars.NewLine & "            T.Hours AS FamilyEmploymentScheduleDetailTemp_Hours, " & _
                    ControlChars.NewLine & "            T.WeeklyHours AS FamilyEmploymentScheduleDetailTemp_WeeklyHours, " & _
                    ControlChars.NewLine & "            True AS _from0" & _
                    ControlChars.NewLine & "        FROM CAREDataStoreContainer.tmpFamilyEmploymentScheduleDetail AS T" & _
                    ControlChars.NewLine & "    ) AS T1")
        End Function

        ''' <summary>
        ''' Returns the view that builds FamilyEmploymentScheduleDetailDaysTemp from CAREDataStoreContainer.tmpFamilyEmploymentScheduleDetailDay.
        ''' </summary>
        Private Shared Function GetView378() As DbMappingView
            ' Builds FamilyEmploymentScheduleDetailDayTemp from
            ' tmpFamilyEmploymentScheduleDetailDay, with three properties. As in the employment
            ' schedule detail view above, the row's own key column,
            ' FamilyEmploymentScheduleDetailDayID, is exposed as the property ID. The column
            ' FamilyEmploymentScheduleDetailID keeps its full name here. So the same store column
            ' name appears as the property FamilyEmploymentScheduleDetailID in this entity and as
            ' the property ID in that view's entity.
            Return New DbMappingView("" & _
                    ControlChars.NewLine & "    SELECT VALUE -- Constructing FamilyEmploymentScheduleDetailDaysTemp" & _
                    ControlChars.NewLine & "        [CAREData.FamilyEmploymentScheduleDetailDayTemp](T1.FamilyEmploymentScheduleDetailDayTemp_ID, " & _
                    "T1.FamilyEmploymentScheduleDetailDayTemp_FamilyEmploymentScheduleDetailID, " & _
                    "T1.FamilyEmploymentScheduleDetailDayTemp_DayID)" & _
                    ControlChars.NewLine & "    FROM (" & _
                    ControlChars.NewLine & "        SELECT " & _
                    ControlChars.NewLine & "            T.FamilyEmploymentScheduleDetailDayID AS FamilyEmploymentScheduleDetailDayTemp_ID, " & _
                    ControlChars.NewLine & "            T.FamilyEmploymentScheduleDetailID AS FamilyEmploymentScheduleDetailDayTemp_FamilyEmploymentScheduleDetailID, " & _
                    ControlChars.NewLine & "            T.DayID AS FamilyEmploymentScheduleDetailDayTemp_DayID, " & _
                    ControlChars.NewLine & "            True AS _from0" & _
                    ControlChars.NewLine & "        FROM CAREDataStoreContainer.tmpFamilyEmploymentScheduleDetailDay AS T" & _
                    ControlChars.NewLine & "    ) AS T1")
        End Function

        ''' <summary>
        ''' Returns the view that builds FamilySchoolScheduleDetailsTemp from CAREDataStoreContainer.tmpFamilySchoolScheduleDetail.
        ''' </summary>
        Private Shared Function GetView379() As DbMappingView
            ' Builds FamilySchoolScheduleDetailTemp from tmpFamilySchoolScheduleDetail. It has the
            ' same shape as the employment schedule detail view: the same eight arguments in the
            ' same order, with the row's key column FamilySchoolScheduleDetailID renamed to ID. As
            ' there, Hours and WeeklyHours are copied as stored rather than computed from
            ' StartTime and StopTime. Because the two views differ only in names, a column added
            ' to or reordered in one of them has to be checked against the other.
            Return New DbMappingView("" & _
                    ControlChars.NewLine & "    SELECT VALUE -- Constructing FamilySchoolScheduleDetailsTemp" & _
                    ControlChars.NewLine & "        [CAREData.FamilySchoolScheduleDetailTemp](T1.FamilySchoolScheduleDetailTemp_ID, " & _
                    "T1.FamilySchoolScheduleDetailTemp_SourceFamilySchoolScheduleDetailID, " & _
                    "T1.FamilySchoolScheduleDetailTemp_FamilySchoolScheduleID, " & _
                    "T1.FamilySchoolScheduleDetailTemp_Variable, T1.FamilySchoolScheduleDetailTemp_StartTime, " & _
                    "T1.FamilySchoolScheduleDetailTemp_StopTime, T1.FamilySchoolScheduleDetailTemp_Hours, " & _
                    "T1.FamilySchoolScheduleDetailTemp_WeeklyHours)" & _
                    ControlChars.NewLine & "    FROM (" & _
                    ControlChars.NewLine & "        SELECT " & _
                    ControlChars.NewLine & "            T.FamilySchoolScheduleDetailID AS FamilySchoolScheduleDetailTemp_ID, " & _
                    ControlChars.NewLine & "            T.SourceFamilySchoolScheduleDetailID AS FamilySchoolScheduleDetailTemp_SourceFamilySchoolScheduleDetailID, " & _
                    ControlChars.NewLine & "            T.FamilySchoolScheduleID AS FamilySchoolScheduleDetailTemp_FamilySchoolScheduleID, " & _
                    ControlChars.NewLine & "            T.Variable AS FamilySchoolScheduleDetailTemp_Variable, " & _
                    ControlChars.NewLine & "            T.StartTime AS FamilySchoolScheduleDetailTemp_StartTime, " & _
                    ControlChars.NewLine & "            T.StopTime AS FamilySchoolScheduleDetailTemp_StopTime, " & _
                    ControlChars.NewLine & "            T.Hours AS FamilySchoolScheduleDetailTemp_Hours, " & _
                    ControlChars.NewLine & "            T.WeeklyHours AS FamilySchoolScheduleDetailTemp_WeeklyHours, " & _
                    ControlChars.NewLine & "            True AS _from0" & _
                    ControlChars.NewLine & "        FROM CAREDataStoreContainer.tmpFamilySchoolScheduleDetail AS T" & _
                    ControlChars.NewLine & "    ) AS T1")
        End Function

    End Class

End Namespace
