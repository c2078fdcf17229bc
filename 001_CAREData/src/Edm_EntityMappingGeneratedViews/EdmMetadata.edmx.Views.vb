' Supplies Entity Framework with prebuilt mapping views, each a private shared function that
' returns a DbMappingView holding Entity SQL text. Each text reads one CAREDataStoreContainer
' table and builds one CAREData entity per row. The class inherits DbMappingViewCache, and the
' functions share no state: every call constructs a fresh DbMappingView from a string literal. All
' views follow one two-level pattern: an inner SELECT renames each store column to an
' entity-qualified alias and adds a constant _from0 column, and the outer SELECT VALUE passes
' those aliases by position to the entity type's constructor. No view filters, joins or converts
' values. Option Strict Off permits implicit narrowing conversions and late binding anywhere in
' this file.
Option Strict Off

Namespace Edm_EntityMappingGeneratedViews
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache

        ''' <summary>
        ''' Entity Framework uses this prebuilt view for the
        ''' tlnkFamilyNOA_TALREVAN_ST106_InitialApproval table instead of generating one when the model
        ''' first loads. The text must describe the same mapping as the EDMX. After any change to
        ''' the model or the table mapping, regenerate the views rather than editing them by hand.
        ''' </summary>
        Private Shared Function GetView357() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The inner SELECT aliases each store column as EntityName.Property inside brackets,
            ' which keeps the dot as part of one identifier rather than a member access, and the
            ' outer constructor reads those aliases back from T1. The constructor is positional:
            ' FamilyNOAST106ID, FamilyNOAID and LessThan30Days fill the entity's properties in
            ' that order, so swapping two references would place each value in the other's
            ' property. The _from0 column is computed in the subquery but never passed to the
            ' constructor.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_TALREVAN_ST106_InitialApproval
        [CAREData.FamilyNOA_TALREVAN_ST106_InitialApproval](T1.[FamilyNOA_TALREVAN_ST106_InitialApproval.FamilyNOAST106ID], T1.[FamilyNOA_TALREVAN_ST106_InitialApproval.FamilyNOAID], T1.[FamilyNOA_TALREVAN_ST106_InitialApproval.LessThan30Days])
    FROM (
        SELECT 
            T.FamilyNOAST106ID AS [FamilyNOA_TALREVAN_ST106_InitialApproval.FamilyNOAST106ID], 
            T.FamilyNOAID AS [FamilyNOA_TALREVAN_ST106_InitialApproval.FamilyNOAID], 
            T.LessThan30Days AS [FamilyNOA_TALREVAN_ST106_InitialApproval.LessThan30Days], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST106_InitialApproval AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Reads tlnkFamilyNOA_TALREVAN_ST109 and returns its seven columns as one entity per row,
        ''' with no filter. This is the only view in the class where a property name differs from
        ''' its column name: the first property is ID while the store column is FamilyNOAST109ID.
        ''' The rename happens only in the alias, so a row whose FamilyNOAST109ID is 12 yields an
        ''' entity whose ID is 12.
        ''' </summary>
        Private Shared Function GetView358() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The constructor arguments follow the entity's property order, not any grouping by
            ' meaning: DueDate sits between Providername and Contactname, and VacancyDate comes
            ' last. The inner SELECT names T.Providername, T.Contactname and T.Phonenumber in
            ' exactly this spelling, so if those table columns are renamed, both the column
            ' references and the matching aliases must follow.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_TALREVAN_ST109
        [CAREData.FamilyNOA_DALLAFEN_TALREVAN_ST109](T1.[FamilyNOA_DALLAFEN_TALREVAN_ST109.ID], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST109.FamilyNOAID], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST109.Providername], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST109.DueDate], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST109.Contactname], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST109.Phonenumber], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST109.VacancyDate])
    FROM (
        SELECT 
            T.FamilyNOAST109ID AS [FamilyNOA_DALLAFEN_TALREVAN_ST109.ID], 
            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_TALREVAN_ST109.FamilyNOAID], 
            T.Providername AS [FamilyNOA_DALLAFEN_TALREVAN_ST109.Providername], 
            T.DueDate AS [FamilyNOA_DALLAFEN_TALREVAN_ST109.DueDate], 
            T.Contactname AS [FamilyNOA_DALLAFEN_TALREVAN_ST109.Contactname], 
            T.Phonenumber AS [FamilyNOA_DALLAFEN_TALREVAN_ST109.Phonenumber], 
            T.VacancyDate AS [FamilyNOA_DALLAFEN_TALREVAN_ST109.VacancyDate], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST109 AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' With no WHERE clause, every row in tlnkFamilyNOA_TALREVAN_ST110 is returned, including
        ''' any row whose EffectiveDate is NULL. The view only passes values through and applies no
        ''' checks of its own.
        ''' </summary>
        Private Shared Function GetView359() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Only FamilyNOAID and EffectiveDate are projected, so this entity has no identifier
            ' column of its own. The entity name contains DALLAFEN, but the table name does not.
            ' Search by tlnkFamilyNOA_TALREVAN_ST110 when tracing it to the database.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_TALREVAN_ST110
        [CAREData.FamilyNOA_DALLAFEN_TALREVAN_ST110](T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110.FamilyNOAID], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110.EffectiveDate])
    FROM (
        SELECT 
            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_TALREVAN_ST110.FamilyNOAID], 
            T.EffectiveDate AS [FamilyNOA_DALLAFEN_TALREVAN_ST110.EffectiveDate], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST110 AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' The entity and table names differ by the DALLAFEN segment, as in the other ST109 to ST115
        ''' views.
        ''' </summary>
        Private Shared Function GetView360() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Builds each entity from 18 positional values per row of
            ' tlnkFamilyNOA_TALREVAN_ST111. Several properties come as a flag followed by its
            ' detail, such as OverAgeLimit with OverAgeLimitChildName and OverAgeLimitChildAge, or
            ' Other with OtherDescription. The view copies each column independently and does not
            ' tie a detail to its flag, so whatever the table holds in each column reaches the
            ' entity as is.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_TALREVAN_ST111
        [CAREData.FamilyNOA_DALLAFEN_TALREVAN_ST111](T1.[FamilyNOA_DALLAFEN_TALREVAN_ST111.FamilyNOAID], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST111.EffectiveDate], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST111.Children], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST111.WelfareToWorkNotApproved], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST111.NoCooperationCalWORKs], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST111.OverAgeLimit], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST111.OverAgeLimitChildName], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST111.OverAgeLimitChildAge], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST111.NoSpecialNeeds], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST111.NoSpecialNeedsChildName], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST111.ProviderIneligible], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST111.TrustlineDenied], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST111.TrustlineDeniedProviderName], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST111.ProviderUncertified], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST111.UnableToLocateChildCare], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST111.UnableToLocateChildCareChildName], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST111.Other], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST111.OtherDescription])
    FROM (
        SELECT 
            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_TALREVAN_ST111.FamilyNOAID], 
            T.EffectiveDate AS [FamilyNOA_DALLAFEN_TALREVAN_ST111.EffectiveDate], 
            T.Children AS [FamilyNOA_DALLAFEN_TALREVAN_ST111.Children], 
            T.WelfareToWorkNotApproved AS [FamilyNOA_DALLAFEN_TALREVAN_ST111.WelfareToWorkNotApproved], 
            T.NoCooperationCalWORKs AS [FamilyNOA_DALLAFEN_TALREVAN_ST111.NoCooperationCalWORKs], 
            T.OverAgeLimit AS [FamilyNOA_DALLAFEN_TALREVAN_ST111.OverAgeLimit], 
            T.OverAgeLimitChildName AS [FamilyNOA_DALLAFEN_TALREVAN_ST111.OverAgeLimitChildName], 
            T.OverAgeLimitChildAge AS [FamilyNOA_DALLAFEN_TALREVAN_ST111.OverAgeLimitChildAge], 
            T.NoSpecialNeeds AS [FamilyNOA_DALLAFEN_TALREVAN_ST111.NoSpecialNeeds], 
            T.NoSpecialNeedsChildName AS [FamilyNOA_DALLAFEN_TALREVAN_ST111.NoSpecialNeedsChildName], 
            T.ProviderIneligible AS [FamilyNOA_DALLAFEN_TALREVAN_ST111.ProviderIneligible], 
            T.TrustlineDenied AS [FamilyNOA_DALLAFEN_TALREVAN_ST111.TrustlineDenied], 
            T.TrustlineDeniedProviderName AS [FamilyNOA_DALLAFEN_TALREVAN_ST111.TrustlineDeniedProviderName], 
            T.ProviderUncertified AS [FamilyNOA_DALLAFEN_TALREVAN_ST111.ProviderUncertified], 
            T.UnableToLocateChildCare AS [FamilyNOA_DALLAFEN_TALREVAN_ST111.UnableToLocateChildCare], 
            T.UnableToLocateChildCareChildName AS [FamilyNOA_DALLAFEN_TALREVAN_ST111.UnableToLocateChildCareChildName], 
            T.Other AS [FamilyNOA_DALLAFEN_TALREVAN_ST111.Other], 
            T.OtherDescription AS [FamilyNOA_DALLAFEN_TALREVAN_ST111.OtherDescription], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST111 AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Reads tlnkFamilyNOA_TALREVAN_ST112 and returns seven values per row. The view does not
        ''' compare StartDate with StopDate or derive LessThan30Days from them. Each value is read
        ''' from its own column, so keeping them consistent rests on whatever writes the table.
        ''' </summary>
        Private Shared Function GetView361() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' LessThan30Days has the same name in the ST106 initial approval views, but each
            ' entity type reads it from its own table. This mapping does not link the two values.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_TALREVAN_ST112
        [CAREData.FamilyNOA_DALLAFEN_TALREVAN_ST112](T1.[FamilyNOA_DALLAFEN_TALREVAN_ST112.FamilyNOAID], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST112.StartDate], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST112.StopDate], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST112.LessThan30Days], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST112.ProviderName], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST112.ActiveChildren], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST112.TrustlineRegistered])
    FROM (
        SELECT 
            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_TALREVAN_ST112.FamilyNOAID], 
            T.StartDate AS [FamilyNOA_DALLAFEN_TALREVAN_ST112.StartDate], 
            T.StopDate AS [FamilyNOA_DALLAFEN_TALREVAN_ST112.StopDate], 
            T.LessThan30Days AS [FamilyNOA_DALLAFEN_TALREVAN_ST112.LessThan30Days], 
            T.ProviderName AS [FamilyNOA_DALLAFEN_TALREVAN_ST112.ProviderName], 
            T.ActiveChildren AS [FamilyNOA_DALLAFEN_TALREVAN_ST112.ActiveChildren], 
            T.TrustlineRegistered AS [FamilyNOA_DALLAFEN_TALREVAN_ST112.TrustlineRegistered], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST112 AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' This view reads only tlnkFamilyNOA_TALREVAN_ST113, with one entity per row.
        ''' </summary>
        Private Shared Function GetView362() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Passes 19 values per row, in this order, to the FamilyNOA_DALLAFEN_TALREVAN_ST113
            ' constructor. The forwarding details ForwardedDate, ForwardedAgency and
            ' AgencyPhoneNumber follow RequestAnotherAgency, and County follows Moved. The view
            ' reads them whether or not the preceding property is set. Because the SELECT names
            ' each column explicitly rather than using a wildcard, a column added to the table
            ' does not reach the entity through this view.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_TALREVAN_ST113
        [CAREData.FamilyNOA_DALLAFEN_TALREVAN_ST113](T1.[FamilyNOA_DALLAFEN_TALREVAN_ST113.FamilyNOAID], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST113.EffectiveDate], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST113.WelfareToWorkSanctioned], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST113.WelfareToWorkNonCompliance], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST113.CalWORKsEnded], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST113.Moved], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST113.County], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST113.StopPayment], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST113.OverAgeLimit], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST113.OverAgeLimitChildName], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST113.OverAgeLimitChildAge], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST113.RequestAnotherAgency], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST113.ForwardedDate], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST113.ForwardedAgency], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST113.AgencyPhoneNumber], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST113.NoInformation], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST113.NoInformationDescription], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST113.Other], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST113.OtherDescription])
    FROM (
        SELECT 
            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_TALREVAN_ST113.FamilyNOAID], 
            T.EffectiveDate AS [FamilyNOA_DALLAFEN_TALREVAN_ST113.EffectiveDate], 
            T.WelfareToWorkSanctioned AS [FamilyNOA_DALLAFEN_TALREVAN_ST113.WelfareToWorkSanctioned], 
            T.WelfareToWorkNonCompliance AS [FamilyNOA_DALLAFEN_TALREVAN_ST113.WelfareToWorkNonCompliance], 
            T.CalWORKsEnded AS [FamilyNOA_DALLAFEN_TALREVAN_ST113.CalWORKsEnded], 
            T.Moved AS [FamilyNOA_DALLAFEN_TALREVAN_ST113.Moved], 
            T.County AS [FamilyNOA_DALLAFEN_TALREVAN_ST113.County], 
            T.StopPayment AS [FamilyNOA_DALLAFEN_TALREVAN_ST113.StopPayment], 
            T.OverAgeLimit AS [FamilyNOA_DALLAFEN_TALREVAN_ST113.OverAgeLimit], 
            T.OverAgeLimitChildName AS [FamilyNOA_DALLAFEN_TALREVAN_ST113.OverAgeLimitChildName], 
            T.OverAgeLimitChildAge AS [FamilyNOA_DALLAFEN_TALREVAN_ST113.OverAgeLimitChildAge], 
            T.RequestAnotherAgency AS [FamilyNOA_DALLAFEN_TALREVAN_ST113.RequestAnotherAgency], 
            T.ForwardedDate AS [FamilyNOA_DALLAFEN_TALREVAN_ST113.ForwardedDate], 
            T.ForwardedAgency AS [FamilyNOA_DALLAFEN_TALREVAN_ST113.ForwardedAgency], 
            T.AgencyPhoneNumber AS [FamilyNOA_DALLAFEN_TALREVAN_ST113.AgencyPhoneNumber], 
            T.NoInformation AS [FamilyNOA_DALLAFEN_TALREVAN_ST113.NoInformation], 
            T.NoInformationDescription AS [FamilyNOA_DALLAFEN_TALREVAN_ST113.NoInformationDescription], 
            T.Other AS [FamilyNOA_DALLAFEN_TALREVAN_ST113.Other], 
            T.OtherDescription AS [FamilyNOA_DALLAFEN_TALREVAN_ST113.OtherDescription], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST113 AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' This view reads only tlnkFamilyNOA_TALREVAN_ST114, with one entity per row.
        ''' </summary>
        Private Shared Function GetView363() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Passes 14 values per row to the FamilyNOA_DALLAFEN_TALREVAN_ST114 constructor.
            ' ChildrenDisqualified has two detail properties, ChildrenDisqualifiedName and
            ' ChildrenDisqualifiedNameDescription, which are read from separate columns. Renaming
            ' either column in tlnkFamilyNOA_TALREVAN_ST114 would leave this view referring by
            ' name to a column that no longer exists.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_TALREVAN_ST114
        [CAREData.FamilyNOA_DALLAFEN_TALREVAN_ST114](T1.[FamilyNOA_DALLAFEN_TALREVAN_ST114.FamilyNOAID], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST114.EffectiveDate], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST114.DaysHoursChange], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST114.DaysHoursChangeDescription], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST114.ChildCareAuthorization], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST114.ChildCareAuthorizationDescription], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST114.ChildrenDisqualified], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST114.ChildrenDisqualifiedName], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST114.ChildrenDisqualifiedNameDescription], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST114.ChildCareProvider], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST114.LicenseExempt], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST114.LicenseExemptProvider], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST114.Other], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST114.OtherDescription])
    FROM (
        SELECT 
            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_TALREVAN_ST114.FamilyNOAID], 
            T.EffectiveDate AS [FamilyNOA_DALLAFEN_TALREVAN_ST114.EffectiveDate], 
            T.DaysHoursChange AS [FamilyNOA_DALLAFEN_TALREVAN_ST114.DaysHoursChange], 
            T.DaysHoursChangeDescription AS [FamilyNOA_DALLAFEN_TALREVAN_ST114.DaysHoursChangeDescription], 
            T.ChildCareAuthorization AS [FamilyNOA_DALLAFEN_TALREVAN_ST114.ChildCareAuthorization], 
            T.ChildCareAuthorizationDescription AS [FamilyNOA_DALLAFEN_TALREVAN_ST114.ChildCareAuthorizationDescription], 
            T.ChildrenDisqualified AS [FamilyNOA_DALLAFEN_TALREVAN_ST114.ChildrenDisqualified], 
            T.ChildrenDisqualifiedName AS [FamilyNOA_DALLAFEN_TALREVAN_ST114.ChildrenDisqualifiedName], 
            T.ChildrenDisqualifiedNameDescription AS [FamilyNOA_DALLAFEN_TALREVAN_ST114.ChildrenDisqualifiedNameDescription], 
            T.ChildCareProvider AS [FamilyNOA_DALLAFEN_TALREVAN_ST114.ChildCareProvider], 
            T.LicenseExempt AS [FamilyNOA_DALLAFEN_TALREVAN_ST114.LicenseExempt], 
            T.LicenseExemptProvider AS [FamilyNOA_DALLAFEN_TALREVAN_ST114.LicenseExemptProvider], 
            T.Other AS [FamilyNOA_DALLAFEN_TALREVAN_ST114.Other], 
            T.OtherDescription AS [FamilyNOA_DALLAFEN_TALREVAN_ST114.OtherDescription], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST114 AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' This view reads only tlnkFamilyNOA_TALREVAN_ST115, with one entity per row.
        ''' </summary>
        Private Shared Function GetView364() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The widest view in the class, passing 23 values per row of
            ' tlnkFamilyNOA_TALREVAN_ST115. Position matters here: StopDate sits between
            ' ProviderName and ProviderNameNew rather than next to StartDate and EndDate. Moving
            ' the date arguments together would shift every later value into the wrong property.
            ' Old and new values, such as RateOld and RateNew or PaymentMethodOld and
            ' PaymentMethodNew, are separate columns, and the view does not compute RateChanged or
            ' ProviderChanged from them.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_TALREVAN_ST115
        [CAREData.FamilyNOA_DALLAFEN_TALREVAN_ST115](T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.FamilyNOAID], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.StartDate], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.EndDate], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.ChangePaymentAmount], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.RateOld], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.RateTypeOld], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.RateNew], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.RateTypeNew], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.ChangeCalWORKsPaymentMethod], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.PaymentMethodOld], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.PaymentMethodNew], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.ChangeProvider], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.ProviderName], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.StopDate], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.ProviderNameNew], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.RateChanged], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.ProviderChanged], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.AgeChanged], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.HoursChanged], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.ChangedPaymentLimits], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.ChangeRequested], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.Other], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST115.OtherDescription])
    FROM (
        SELECT 
            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.FamilyNOAID], 
            T.StartDate AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.StartDate], 
            T.EndDate AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.EndDate], 
            T.ChangePaymentAmount AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.ChangePaymentAmount], 
            T.RateOld AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.RateOld], 
            T.RateTypeOld AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.RateTypeOld], 
            T.RateNew AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.RateNew], 
            T.RateTypeNew AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.RateTypeNew], 
            T.ChangeCalWORKsPaymentMethod AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.ChangeCalWORKsPaymentMethod], 
            T.PaymentMethodOld AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.PaymentMethodOld], 
            T.PaymentMethodNew AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.PaymentMethodNew], 
            T.ChangeProvider AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.ChangeProvider], 
            T.ProviderName AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.ProviderName], 
            T.StopDate AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.StopDate], 
            T.ProviderNameNew AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.ProviderNameNew], 
            T.RateChanged AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.RateChanged], 
            T.ProviderChanged AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.ProviderChanged], 
            T.AgeChanged AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.AgeChanged], 
            T.HoursChanged AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.HoursChanged], 
            T.ChangedPaymentLimits AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.ChangedPaymentLimits], 
            T.ChangeRequested AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.ChangeRequested], 
            T.Other AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.Other], 
            T.OtherDescription AS [FamilyNOA_DALLAFEN_TALREVAN_ST115.OtherDescription], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST115 AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' This view reads only tlnkFamilyNOA_ELRATIA_ST106_Denied, with one entity per row.
        ''' </summary>
        Private Shared Function GetView365() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Reads tlnkFamilyNOA_ELRATIA_ST106_Denied and builds nine-value entities.
            ' FamilyNOAST106DeniedID comes first, then FamilyNOAID, then the provider's name and
            ' address parts, and ProviderTypeID comes last. ProviderTypeID is passed as a plain
            ' column value and the view joins no other table, so the entity receives only that
            ' identifier and not a related record.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_ELRATIA_ST106_Denied
        [CAREData.FamilyNOA_ELRATIA_ST106_Denied](T1.[FamilyNOA_ELRATIA_ST106_Denied.FamilyNOAST106DeniedID], T1.[FamilyNOA_ELRATIA_ST106_Denied.FamilyNOAID], T1.[FamilyNOA_ELRATIA_ST106_Denied.ProviderName], T1.[FamilyNOA_ELRATIA_ST106_Denied.ProviderAddress1], T1.[FamilyNOA_ELRATIA_ST106_Denied.ProviderAddress2], T1.[FamilyNOA_ELRATIA_ST106_Denied.ProviderCity], T1.[FamilyNOA_ELRATIA_ST106_Denied.ProviderState], T1.[FamilyNOA_ELRATIA_ST106_Denied.ProviderZipCode], T1.[FamilyNOA_ELRATIA_ST106_Denied.ProviderTypeID])
    FROM (
        SELECT 
            T.FamilyNOAST106DeniedID AS [FamilyNOA_ELRATIA_ST106_Denied.FamilyNOAST106DeniedID], 
            T.FamilyNOAID AS [FamilyNOA_ELRATIA_ST106_Denied.FamilyNOAID], 
            T.ProviderName AS [FamilyNOA_ELRATIA_ST106_Denied.ProviderName], 
            T.ProviderAddress1 AS [FamilyNOA_ELRATIA_ST106_Denied.ProviderAddress1], 
            T.ProviderAddress2 AS [FamilyNOA_ELRATIA_ST106_Denied.ProviderAddress2], 
            T.ProviderCity AS [FamilyNOA_ELRATIA_ST106_Denied.ProviderCity], 
            T.ProviderState AS [FamilyNOA_ELRATIA_ST106_Denied.ProviderState], 
            T.ProviderZipCode AS [FamilyNOA_ELRATIA_ST106_Denied.ProviderZipCode], 
            T.ProviderTypeID AS [FamilyNOA_ELRATIA_ST106_Denied.ProviderTypeID], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST106_Denied AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' This view reads only tlnkFamilyNOA_ELRATIA_ST106_InitialApproval, with one entity per row.
        ''' </summary>
        Private Shared Function GetView366() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' This has the same shape as the TALREVAN ST106 initial approval view, but it reads
            ' tlnkFamilyNOA_ELRATIA_ST106_InitialApproval. The two entity sets are stored separately,
            ' so a change to one view does not carry over to the other.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_ELRATIA_ST106_InitialApproval
        [CAREData.FamilyNOA_ELRATIA_ST106_InitialApproval](T1.[FamilyNOA_ELRATIA_ST106_InitialApproval.FamilyNOAST106ID], T1.[FamilyNOA_ELRATIA_ST106_InitialApproval.FamilyNOAID], T1.[FamilyNOA_ELRATIA_ST106_InitialApproval.LessThan30Days])
    FROM (
        SELECT 
            T.FamilyNOAST106ID AS [FamilyNOA_ELRATIA_ST106_InitialApproval.FamilyNOAST106ID], 
            T.FamilyNOAID AS [FamilyNOA_ELRATIA_ST106_InitialApproval.FamilyNOAID], 
            T.LessThan30Days AS [FamilyNOA_ELRATIA_ST106_InitialApproval.LessThan30Days], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST106_InitialApproval AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' This view reads only tlnkFamilyNOA_ELRATIA_ST110, with one entity per row.
        ''' </summary>
        Private Shared Function GetView367() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The constructor takes five arguments: FamilyNOAID, EffectiveDate,
            ' EligibleSubsidized, MoreInformation, MoreInformationReason. This ELRATIA ST110 entity
            ' shares no columns with the TALREVAN ST110 view beyond FamilyNOAID and EffectiveDate.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_ELRATIA_ST110
        [CAREData.FamilyNOA_DALLAFEN_ELRATIA_ST110](T1.[FamilyNOA_DALLAFEN_ELRATIA_ST110.FamilyNOAID], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST110.EffectiveDate], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST110.EligibleSubsidized], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST110.MoreInformation], T1.[FamilyNOA_DALLAFEN_ELRATIA_ST110.MoreInformationReason])
    FROM (
        SELECT 
            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_ELRATIA_ST110.FamilyNOAID], 
            T.EffectiveDate AS [FamilyNOA_DALLAFEN_ELRATIA_ST110.EffectiveDate], 
            T.EligibleSubsidized AS [FamilyNOA_DALLAFEN_ELRATIA_ST110.EligibleSubsidized], 
            T.MoreInformation AS [FamilyNOA_DALLAFEN_ELRATIA_ST110.MoreInformation], 
            T.MoreInformationReason AS [FamilyNOA_DALLAFEN_ELRATIA_ST110.MoreInformationReason], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_ELRATIA_ST110 AS T
    ) AS T1")
        End Function

    End Class
End Namespace
