' Holds precomputed Entity SQL mapping views that Entity Framework's DbMappingViewCache base can
' use in place of views derived from the mapping. Each private shared method wraps one fixed
' Entity SQL string in a new DbMappingView. The views come in pairs: an update view projects an
' entity set in CAREEntities onto a store table, and a query view projects that table in
' CAREDataStoreContainer back onto the entity type. Every view is a single-source projection with
' no filter, join or conversion. Three pairs rename one column between the entity property ID and
' a longer store column name. A change to one view of a pair must be mirrored in the other.
Namespace Edm_EntityMappingGeneratedViews

    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache

        ''' <summary>
        ''' Update view. It builds each tlnkFamilyNOA_TALREVAN_ST110A store row from one
        ''' FamilyNOA_DALLAFEN_TALREVAN_ST110A entity. Entity Framework uses this text instead of
        ''' computing the view from the mapping at startup, so it must stay consistent with the
        ''' model. There is no WHERE clause, so every entity in the set maps to a row. All 39
        ''' properties map to columns of the same name.
        ''' </summary>
        Private Shared Function GetView593() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The string has two layers: the inner SELECT reads entity properties and gives each
            ' one an alias, and the outer SELECT VALUE passes those aliases as arguments to the
            ' store type constructor. Entity SQL constructor arguments are positional. For
            ' example, FirstNotice is the third alias and the third argument, so it fills the
            ' third declared member of tlnkFamilyNOA_TALREVAN_ST110A. The aliases contain a dot,
            ' so they are bracketed. The constant _from0 column is never read by the outer
            ' constructor.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_TALREVAN_ST110A
        [CAREData.Store.tlnkFamilyNOA_TALREVAN_ST110A](T1.[tlnkFamilyNOA_TALREVAN_ST110A.FamilyNOAID], T1.[tlnkFamilyNOA_TALREVAN_ST110A.SpecialistID], T1.[tlnkFamilyNOA_TALREVAN_ST110A.FirstNotice], T1.[tlnkFamilyNOA_TALREVAN_ST110A.SecondNotice], T1.[tlnkFamilyNOA_TALREVAN_ST110A.ThirdNotice], T1.[tlnkFamilyNOA_TALREVAN_ST110A.FinalNotice], T1.[tlnkFamilyNOA_TALREVAN_ST110A.ExtensionFinalNotice], T1.[tlnkFamilyNOA_TALREVAN_ST110A.ApplicationAcknowledgement], T1.[tlnkFamilyNOA_TALREVAN_ST110A.ExtensionReauthorizationChange], T1.[tlnkFamilyNOA_TALREVAN_ST110A.MissingDocsCasePending], T1.[tlnkFamilyNOA_TALREVAN_ST110A.GainCoordinatorName], T1.[tlnkFamilyNOA_TALREVAN_ST110A.GainCoordinatorPhoneNo], T1.[tlnkFamilyNOA_TALREVAN_ST110A.ParticipantCalWORKs], T1.[tlnkFamilyNOA_TALREVAN_ST110A.FamilySizeIncome], T1.[tlnkFamilyNOA_TALREVAN_ST110A.EmploymentVerification], T1.[tlnkFamilyNOA_TALREVAN_ST110A.CheckStub], T1.[tlnkFamilyNOA_TALREVAN_ST110A.CheckStubPayPeriod], T1.[tlnkFamilyNOA_TALREVAN_ST110A.SelfEmploymentIncome], T1.[tlnkFamilyNOA_TALREVAN_ST110A.TrainingVerification], T1.[tlnkFamilyNOA_TALREVAN_ST110A.WTWVerification], T1.[tlnkFamilyNOA_TALREVAN_ST110A.SchoolTrackCalendar], T1.[tlnkFamilyNOA_TALREVAN_ST110A.SchoolChildren], T1.[tlnkFamilyNOA_TALREVAN_ST110A.InHomeCare], T1.[tlnkFamilyNOA_TALREVAN_ST110A.ParticipantOther], T1.[tlnkFamilyNOA_TALREVAN_ST110A.ParticipantOtherList], T1.[tlnkFamilyNOA_TALREVAN_ST110A.NoProvider], T1.[tlnkFamilyNOA_TALREVAN_ST110A.SelectedProvider], T1.[tlnkFamilyNOA_TALREVAN_ST110A.ProviderCalWORKs], T1.[tlnkFamilyNOA_TALREVAN_ST110A.ProviderRateSheet], T1.[tlnkFamilyNOA_TALREVAN_ST110A.CareLicense], T1.[tlnkFamilyNOA_TALREVAN_ST110A.ProofOfAge], T1.[tlnkFamilyNOA_TALREVAN_ST110A.SocialSecurityCard], T1.[tlnkFamilyNOA_TALREVAN_ST110A.W9Form], T1.[tlnkFamilyNOA_TALREVAN_ST110A.HealthSafetyCert], T1.[tlnkFamilyNOA_TALREVAN_ST110A.Exempt], T1.[tlnkFamilyNOA_TALREVAN_ST110A.TrustlineRegistry], T1.[tlnkFamilyNOA_TALREVAN_ST110A.ProviderOther], T1.[tlnkFamilyNOA_TALREVAN_ST110A.ProviderOtherList], T1.[tlnkFamilyNOA_TALREVAN_ST110A.UserID])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_TALREVAN_ST110A.FamilyNOAID], 
            T.SpecialistID AS [tlnkFamilyNOA_TALREVAN_ST110A.SpecialistID], 
            T.FirstNotice AS [tlnkFamilyNOA_TALREVAN_ST110A.FirstNotice], 
            T.SecondNotice AS [tlnkFamilyNOA_TALREVAN_ST110A.SecondNotice], 
            T.ThirdNotice AS [tlnkFamilyNOA_TALREVAN_ST110A.ThirdNotice], 
            T.FinalNotice AS [tlnkFamilyNOA_TALREVAN_ST110A.FinalNotice], 
            T.ExtensionFinalNotice AS [tlnkFamilyNOA_TALREVAN_ST110A.ExtensionFinalNotice], 
            T.ApplicationAcknowledgement AS [tlnkFamilyNOA_TALREVAN_ST110A.ApplicationAcknowledgement], 
            T.ExtensionReauthorizationChange AS [tlnkFamilyNOA_TALREVAN_ST110A.ExtensionReauthorizationChange], 
            T.MissingDocsCasePending AS [tlnkFamilyNOA_TALREVAN_ST110A.MissingDocsCasePending], 
            T.GainCoordinatorName AS [tlnkFamilyNOA_TALREVAN_ST110A.GainCoordinatorName], 
            T.GainCoordinatorPhoneNo AS [tlnkFamilyNOA_TALREVAN_ST110A.GainCoordinatorPhoneNo], 
            T.ParticipantCalWORKs AS [tlnkFamilyNOA_TALREVAN_ST110A.ParticipantCalWORKs], 
            T.FamilySizeIncome AS [tlnkFamilyNOA_TALREVAN_ST110A.FamilySizeIncome], 
            T.EmploymentVerification AS [tlnkFamilyNOA_TALREVAN_ST110A.EmploymentVerification], 
            T.CheckStub AS [tlnkFamilyNOA_TALREVAN_ST110A.CheckStub], 
            T.CheckStubPayPeriod AS [tlnkFamilyNOA_TALREVAN_ST110A.CheckStubPayPeriod], 
            T.SelfEmploymentIncome AS [tlnkFamilyNOA_TALREVAN_ST110A.SelfEmploymentIncome], 
            T.TrainingVerification AS [tlnkFamilyNOA_TALREVAN_ST110A.TrainingVerification], 
            T.WTWVerification AS [tlnkFamilyNOA_TALREVAN_ST110A.WTWVerification], 
            T.SchoolTrackCalendar AS [tlnkFamilyNOA_TALREVAN_ST110A.SchoolTrackCalendar], 
            T.SchoolChildren AS [tlnkFamilyNOA_TALREVAN_ST110A.SchoolChildren], 
            T.InHomeCare AS [tlnkFamilyNOA_TALREVAN_ST110A.InHomeCare], 
            T.ParticipantOther AS [tlnkFamilyNOA_TALREVAN_ST110A.ParticipantOther], 
            T.ParticipantOtherList AS [tlnkFamilyNOA_TALREVAN_ST110A.ParticipantOtherList], 
            T.NoProvider AS [tlnkFamilyNOA_TALREVAN_ST110A.NoProvider], 
            T.SelectedProvider AS [tlnkFamilyNOA_TALREVAN_ST110A.SelectedProvider], 
            T.ProviderCalWORKs AS [tlnkFamilyNOA_TALREVAN_ST110A.ProviderCalWORKs], 
            T.ProviderRateSheet AS [tlnkFamilyNOA_TALREVAN_ST110A.ProviderRateSheet], 
            T.CareLicense AS [tlnkFamilyNOA_TALREVAN_ST110A.CareLicense], 
            T.ProofOfAge AS [tlnkFamilyNOA_TALREVAN_ST110A.ProofOfAge], 
            T.SocialSecurityCard AS [tlnkFamilyNOA_TALREVAN_ST110A.SocialSecurityCard], 
            T.W9Form AS [tlnkFamilyNOA_TALREVAN_ST110A.W9Form], 
            T.HealthSafetyCert AS [tlnkFamilyNOA_TALREVAN_ST110A.HealthSafetyCert], 
            T.Exempt AS [tlnkFamilyNOA_TALREVAN_ST110A.Exempt], 
            T.TrustlineRegistry AS [tlnkFamilyNOA_TALREVAN_ST110A.TrustlineRegistry], 
            T.ProviderOther AS [tlnkFamilyNOA_TALREVAN_ST110A.ProviderOther], 
            T.ProviderOtherList AS [tlnkFamilyNOA_TALREVAN_ST110A.ProviderOtherList], 
            T.UserID AS [tlnkFamilyNOA_TALREVAN_ST110A.UserID], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_TALREVAN_ST110A AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view, the reverse of GetView593. It reads the tlnkFamilyNOA_TALREVAN_ST110A table
        ''' into FamilyNOA_DALLAFEN_TALREVAN_ST110A entities. A column added to the table or the entity
        ''' must appear in both views, in the same position in each constructor.
        ''' </summary>
        Private Shared Function GetView594() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The source here is the store container, CAREDataStoreContainer, and not the
            ' CAREEntities entity container. Values pass through unchanged. For example, a table
            ' row with FamilyNOAID 5 and SpecialistID 9 yields an entity whose FamilyNOAID is 5
            ' and SpecialistID is 9. No CASE or WHERE is applied, so every row in the table
            ' becomes an entity, and the constant True in _from0 plays no part in the result.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_TALREVAN_ST110A
        [CAREData.FamilyNOA_DALLAFEN_TALREVAN_ST110A](T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.FamilyNOAID], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.SpecialistID], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.FirstNotice], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.SecondNotice], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.ThirdNotice], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.FinalNotice], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.ExtensionFinalNotice], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.ApplicationAcknowledgement], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.ExtensionReauthorizationChange], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.MissingDocsCasePending], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.GainCoordinatorName], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.GainCoordinatorPhoneNo], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.ParticipantCalWORKs], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.FamilySizeIncome], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.EmploymentVerification], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.CheckStub], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.CheckStubPayPeriod], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.SelfEmploymentIncome], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.TrainingVerification], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.WTWVerification], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.SchoolTrackCalendar], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.SchoolChildren], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.InHomeCare], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.ParticipantOther], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.ParticipantOtherList], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.NoProvider], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.SelectedProvider], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.ProviderCalWORKs], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.ProviderRateSheet], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.CareLicense], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.ProofOfAge], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.SocialSecurityCard], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.W9Form], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.HealthSafetyCert], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.Exempt], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.TrustlineRegistry], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.ProviderOther], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.ProviderOtherList], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110A.UserID])
    FROM (
        SELECT 
            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.FamilyNOAID], 
            T.SpecialistID AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.SpecialistID], 
            T.FirstNotice AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.FirstNotice], 
            T.SecondNotice AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.SecondNotice], 
            T.ThirdNotice AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.ThirdNotice], 
            T.FinalNotice AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.FinalNotice], 
            T.ExtensionFinalNotice AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.ExtensionFinalNotice], 
            T.ApplicationAcknowledgement AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.ApplicationAcknowledgement], 
            T.ExtensionReauthorizationChange AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.ExtensionReauthorizationChange], 
            T.MissingDocsCasePending AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.MissingDocsCasePending], 
            T.GainCoordinatorName AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.GainCoordinatorName], 
            T.GainCoordinatorPhoneNo AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.GainCoordinatorPhoneNo], 
            T.ParticipantCalWORKs AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.ParticipantCalWORKs], 
            T.FamilySizeIncome AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.FamilySizeIncome], 
            T.EmploymentVerification AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.EmploymentVerification], 
            T.CheckStub AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.CheckStub], 
            T.CheckStubPayPeriod AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.CheckStubPayPeriod], 
            T.SelfEmploymentIncome AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.SelfEmploymentIncome], 
            T.TrainingVerification AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.TrainingVerification], 
            T.WTWVerification AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.WTWVerification], 
            T.SchoolTrackCalendar AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.SchoolTrackCalendar], 
            T.SchoolChildren AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.SchoolChildren], 
            T.InHomeCare AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.InHomeCare], 
            T.ParticipantOther AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.ParticipantOther], 
            T.ParticipantOtherList AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.ParticipantOtherList], 
            T.NoProvider AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.NoProvider], 
            T.SelectedProvider AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.SelectedProvider], 
            T.ProviderCalWORKs AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.ProviderCalWORKs], 
            T.ProviderRateSheet AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.ProviderRateSheet], 
            T.CareLicense AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.CareLicense], 
            T.ProofOfAge AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.ProofOfAge], 
            T.SocialSecurityCard AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.SocialSecurityCard], 
            T.W9Form AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.W9Form], 
            T.HealthSafetyCert AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.HealthSafetyCert], 
            T.Exempt AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.Exempt], 
            T.TrustlineRegistry AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.TrustlineRegistry], 
            T.ProviderOther AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.ProviderOther], 
            T.ProviderOtherList AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.ProviderOtherList], 
            T.UserID AS [FamilyNOA_DALLAFEN_TALREVAN_ST110A.UserID], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST110A AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for tlnkFamilyNOA_TALREVAN_ST110B, built from the
        ''' FamilyNOA_DALLAFEN_TALREVAN_ST110B set. It carries only the agency name, address lines,
        ''' city, state, zip code and phone number, keyed by FamilyNOAID. The ST110A set has the
        ''' same FamilyNOAID column, but nothing in these views joins the two.
        ''' </summary>
        Private Shared Function GetView595() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' There are eight constructor arguments, with FamilyNOAID first and then the seven
            ' agency columns in a fixed order. That order must match the declared member order of
            ' the store type CAREData.Store.tlnkFamilyNOA_TALREVAN_ST110B. The same order is used
            ' in GetView596, so a reordered or added column has to be changed in both strings.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_TALREVAN_ST110B
        [CAREData.Store.tlnkFamilyNOA_TALREVAN_ST110B](T1.[tlnkFamilyNOA_TALREVAN_ST110B.FamilyNOAID], T1.[tlnkFamilyNOA_TALREVAN_ST110B.AgencyName], T1.[tlnkFamilyNOA_TALREVAN_ST110B.AgencyAddress1], T1.[tlnkFamilyNOA_TALREVAN_ST110B.AgencyAddress2], T1.[tlnkFamilyNOA_TALREVAN_ST110B.AgencyCity], T1.[tlnkFamilyNOA_TALREVAN_ST110B.AgencyState], T1.[tlnkFamilyNOA_TALREVAN_ST110B.AgencyZipCode], T1.[tlnkFamilyNOA_TALREVAN_ST110B.AgencyPhoneNumber])
    FROM (
        SELECT 
            T.FamilyNOAID AS [tlnkFamilyNOA_TALREVAN_ST110B.FamilyNOAID], 
            T.AgencyName AS [tlnkFamilyNOA_TALREVAN_ST110B.AgencyName], 
            T.AgencyAddress1 AS [tlnkFamilyNOA_TALREVAN_ST110B.AgencyAddress1], 
            T.AgencyAddress2 AS [tlnkFamilyNOA_TALREVAN_ST110B.AgencyAddress2], 
            T.AgencyCity AS [tlnkFamilyNOA_TALREVAN_ST110B.AgencyCity], 
            T.AgencyState AS [tlnkFamilyNOA_TALREVAN_ST110B.AgencyState], 
            T.AgencyZipCode AS [tlnkFamilyNOA_TALREVAN_ST110B.AgencyZipCode], 
            T.AgencyPhoneNumber AS [tlnkFamilyNOA_TALREVAN_ST110B.AgencyPhoneNumber], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_DALLAFEN_TALREVAN_ST110B AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for the ST110B pair and the mirror of GetView595. It reads the
        ''' tlnkFamilyNOA_TALREVAN_ST110B table from the store container and builds
        ''' FamilyNOA_DALLAFEN_TALREVAN_ST110B entities, taking each of the eight columns into the
        ''' property of the same name.
        ''' </summary>
        Private Shared Function GetView596() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' No column is renamed in this pair. Each column feeds the property of the same name,
            ' for example AgencyZipCode into AgencyZipCode. The view has no filter, so a table row
            ' with an empty or null agency field still becomes an entity and carries that value as
            ' it stands.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_DALLAFEN_TALREVAN_ST110B
        [CAREData.FamilyNOA_DALLAFEN_TALREVAN_ST110B](T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110B.FamilyNOAID], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110B.AgencyName], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110B.AgencyAddress1], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110B.AgencyAddress2], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110B.AgencyCity], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110B.AgencyState], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110B.AgencyZipCode], T1.[FamilyNOA_DALLAFEN_TALREVAN_ST110B.AgencyPhoneNumber])
    FROM (
        SELECT 
            T.FamilyNOAID AS [FamilyNOA_DALLAFEN_TALREVAN_ST110B.FamilyNOAID], 
            T.AgencyName AS [FamilyNOA_DALLAFEN_TALREVAN_ST110B.AgencyName], 
            T.AgencyAddress1 AS [FamilyNOA_DALLAFEN_TALREVAN_ST110B.AgencyAddress1], 
            T.AgencyAddress2 AS [FamilyNOA_DALLAFEN_TALREVAN_ST110B.AgencyAddress2], 
            T.AgencyCity AS [FamilyNOA_DALLAFEN_TALREVAN_ST110B.AgencyCity], 
            T.AgencyState AS [FamilyNOA_DALLAFEN_TALREVAN_ST110B.AgencyState], 
            T.AgencyZipCode AS [FamilyNOA_DALLAFEN_TALREVAN_ST110B.AgencyZipCode], 
            T.AgencyPhoneNumber AS [FamilyNOA_DALLAFEN_TALREVAN_ST110B.AgencyPhoneNumber], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_TALREVAN_ST110B AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for the entity set SearchFormControls. It writes each SearchFormControl
        ''' entity as a row of the store table tlkpSearchFormControl. Three values are carried
        ''' across: ControlName, ControlDisplayName and SearchForm.
        ''' </summary>
        Private Shared Function GetView597() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The set name SearchFormControls differs from the table name tlkpSearchFormControl.
            ' The view bridges the two only by naming both of them explicitly, with no column
            ' renames. Its aliases use underscores instead of dots, so they need no brackets. Only
            ' the match between each inner alias and its outer argument matters.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpSearchFormControl
        [CAREData.Store.tlkpSearchFormControl](T1.tlkpSearchFormControl_ControlName, T1.tlkpSearchFormControl_ControlDisplayName, T1.tlkpSearchFormControl_SearchForm)
    FROM (
        SELECT 
            T.ControlName AS tlkpSearchFormControl_ControlName, 
            T.ControlDisplayName AS tlkpSearchFormControl_ControlDisplayName, 
            T.SearchForm AS tlkpSearchFormControl_SearchForm, 
            True AS _from0
        FROM CAREEntities.SearchFormControls AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for the same pair. It reads tlkpSearchFormControl and builds
        ''' CAREData.SearchFormControl entities in the SearchFormControls set, mirroring GetView597
        ''' column for column.
        ''' </summary>
        Private Shared Function GetView598() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The comment inside the string names the set SearchFormControls, but the constructor
            ' builds the entity type CAREData.SearchFormControl. Set and type are distinct names
            ' in the model, and both must stay in step with it.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing SearchFormControls
        [CAREData.SearchFormControl](T1.SearchFormControl_ControlName, T1.SearchFormControl_ControlDisplayName, T1.SearchFormControl_SearchForm)
    FROM (
        SELECT 
            T.ControlName AS SearchFormControl_ControlName, 
            T.ControlDisplayName AS SearchFormControl_ControlDisplayName, 
            T.SearchForm AS SearchFormControl_SearchForm, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpSearchFormControl AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for the TeacherSchedules set, written to tblTeacherSchedule. One column is
        ''' renamed: the entity property ID is stored in the column TeacherScheduleID. The other
        ''' five values (TeacherID, Day, StartTime, StopTime and Hours) keep their names.
        ''' </summary>
        Private Shared Function GetView599() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The rename happens in the inner SELECT, where T.ID is given the alias
            ' tblTeacherSchedule_TeacherScheduleID. For example, a TeacherSchedule entity with ID
            ' 12 is written as a row with TeacherScheduleID 12. Renaming either side means
            ' changing this alias and the matching one in GetView600.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblTeacherSchedule
        [CAREData.Store.tblTeacherSchedule](T1.tblTeacherSchedule_TeacherScheduleID, T1.tblTeacherSchedule_TeacherID, T1.tblTeacherSchedule_Day, T1.tblTeacherSchedule_StartTime, T1.tblTeacherSchedule_StopTime, T1.tblTeacherSchedule_Hours)
    FROM (
        SELECT 
            T.ID AS tblTeacherSchedule_TeacherScheduleID, 
            T.TeacherID AS tblTeacherSchedule_TeacherID, 
            T.Day AS tblTeacherSchedule_Day, 
            T.StartTime AS tblTeacherSchedule_StartTime, 
            T.StopTime AS tblTeacherSchedule_StopTime, 
            T.Hours AS tblTeacherSchedule_Hours, 
            True AS _from0
        FROM CAREEntities.TeacherSchedules AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for tblTeacherSchedule. It reverses the rename in GetView599, so the
        ''' TeacherScheduleID column is read back into the entity property ID.
        ''' </summary>
        Private Shared Function GetView600() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Here the inner SELECT reads T.TeacherScheduleID and aliases it as
            ' TeacherSchedule_ID, which then fills the first constructor argument. For example, a
            ' row with TeacherScheduleID 12 and Hours 3 yields an entity with ID 12 and Hours 3.
            ' Hours is copied as stored and is not recomputed from StartTime and StopTime.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing TeacherSchedules
        [CAREData.TeacherSchedule](T1.TeacherSchedule_ID, T1.TeacherSchedule_TeacherID, T1.TeacherSchedule_Day, T1.TeacherSchedule_StartTime, T1.TeacherSchedule_StopTime, T1.TeacherSchedule_Hours)
    FROM (
        SELECT 
            T.TeacherScheduleID AS TeacherSchedule_ID, 
            T.TeacherID AS TeacherSchedule_TeacherID, 
            T.Day AS TeacherSchedule_Day, 
            T.StartTime AS TeacherSchedule_StartTime, 
            T.StopTime AS TeacherSchedule_StopTime, 
            T.Hours AS TeacherSchedule_Hours, 
            True AS _from0
        FROM CAREDataStoreContainer.tblTeacherSchedule AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for the tmpFamilyNOAChildProviders set. It writes each
        ''' tmpFamilyNOAChildProvider entity to the store table tmpFamilyNOAChildProvider. As in the
        ''' teacher schedule pair, the entity property ID goes to a column with a longer name,
        ''' FamilyNOAChildProviderID.
        ''' </summary>
        Private Shared Function GetView601() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' T.ID is aliased as tmpFamilyNOAChildProvider_FamilyNOAChildProviderID and fills the
            ' first argument. The other columns, FamilyNOAID, ProviderID, ChildID, UserID and
            ' IncludeOnNOA, keep their names and their order. For example, an entity with ID 40
            ' and FamilyNOAID 5 is written as a row with FamilyNOAChildProviderID 40 and
            ' FamilyNOAID 5.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tmpFamilyNOAChildProvider
        [CAREData.Store.tmpFamilyNOAChildProvider](T1.tmpFamilyNOAChildProvider_FamilyNOAChildProviderID, T1.tmpFamilyNOAChildProvider_FamilyNOAID, T1.tmpFamilyNOAChildProvider_ProviderID, T1.tmpFamilyNOAChildProvider_ChildID, T1.tmpFamilyNOAChildProvider_UserID, T1.tmpFamilyNOAChildProvider_IncludeOnNOA)
    FROM (
        SELECT 
            T.ID AS tmpFamilyNOAChildProvider_FamilyNOAChildProviderID, 
            T.FamilyNOAID AS tmpFamilyNOAChildProvider_FamilyNOAID, 
            T.ProviderID AS tmpFamilyNOAChildProvider_ProviderID, 
            T.ChildID AS tmpFamilyNOAChildProvider_ChildID, 
            T.UserID AS tmpFamilyNOAChildProvider_UserID, 
            T.IncludeOnNOA AS tmpFamilyNOAChildProvider_IncludeOnNOA, 
            True AS _from0
        FROM CAREEntities.tmpFamilyNOAChildProviders AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for tmpFamilyNOAChildProvider, the mirror of GetView601. It reads the table
        ''' back into tmpFamilyNOAChildProvider entities.
        ''' </summary>
        Private Shared Function GetView602() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' T.FamilyNOAChildProviderID is read into the alias tmpFamilyNOAChildProvider_ID,
            ' which becomes the entity property ID. Entity and table share the name
            ' tmpFamilyNOAChildProvider; the prefix CAREData or CAREData.Store and the container
            ' name in FROM are what tell them apart.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tmpFamilyNOAChildProviders
        [CAREData.tmpFamilyNOAChildProvider](T1.tmpFamilyNOAChildProvider_ID, T1.tmpFamilyNOAChildProvider_FamilyNOAID, T1.tmpFamilyNOAChildProvider_ProviderID, T1.tmpFamilyNOAChildProvider_ChildID, T1.tmpFamilyNOAChildProvider_UserID, T1.tmpFamilyNOAChildProvider_IncludeOnNOA)
    FROM (
        SELECT 
            T.FamilyNOAChildProviderID AS tmpFamilyNOAChildProvider_ID, 
            T.FamilyNOAID AS tmpFamilyNOAChildProvider_FamilyNOAID, 
            T.ProviderID AS tmpFamilyNOAChildProvider_ProviderID, 
            T.ChildID AS tmpFamilyNOAChildProvider_ChildID, 
            T.UserID AS tmpFamilyNOAChildProvider_UserID, 
            T.IncludeOnNOA AS tmpFamilyNOAChildProvider_IncludeOnNOA, 
            True AS _from0
        FROM CAREDataStoreContainer.tmpFamilyNOAChildProvider AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for the tmpFamilyNOAChildSchedules set, written to the table
        ''' tmpFamilyNOAChildSchedule. The entity property ID is stored in FamilyNOAChildScheduleID,
        ''' while FamilyNOAID, ScheduleID, UserID, IncludeOnNOA and ActiveSchedule keep their names.
        ''' </summary>
        Private Shared Function GetView603() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Two columns here are easy to confuse: ScheduleID and FamilyNOAChildScheduleID. Only
            ' the entity's ID feeds FamilyNOAChildScheduleID; ScheduleID is copied from the
            ' ScheduleID property. For example, an entity with ID 7 and ScheduleID 31 is written
            ' as a row with FamilyNOAChildScheduleID 7 and ScheduleID 31.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tmpFamilyNOAChildSchedule
        [CAREData.Store.tmpFamilyNOAChildSchedule](T1.tmpFamilyNOAChildSchedule_FamilyNOAChildScheduleID, T1.tmpFamilyNOAChildSchedule_FamilyNOAID, T1.tmpFamilyNOAChildSchedule_ScheduleID, T1.tmpFamilyNOAChildSchedule_UserID, T1.tmpFamilyNOAChildSchedule_IncludeOnNOA, T1.tmpFamilyNOAChildSchedule_ActiveSchedule)
    FROM (
        SELECT 
            T.ID AS tmpFamilyNOAChildSchedule_FamilyNOAChildScheduleID, 
            T.FamilyNOAID AS tmpFamilyNOAChildSchedule_FamilyNOAID, 
            T.ScheduleID AS tmpFamilyNOAChildSchedule_ScheduleID, 
            T.UserID AS tmpFamilyNOAChildSchedule_UserID, 
            T.IncludeOnNOA AS tmpFamilyNOAChildSchedule_IncludeOnNOA, 
            T.ActiveSchedule AS tmpFamilyNOAChildSchedule_ActiveSchedule, 
            True AS _from0
        FROM CAREEntities.tmpFamilyNOAChildSchedules AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for tmpFamilyNOAChildSchedule and the last pair in this class. It reads rows
        ''' back into tmpFamilyNOAChildSchedule entities and reverses the ID rename made in
        ''' GetView603.
        ''' </summary>
        Private Shared Function GetView604() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' T.FamilyNOAChildScheduleID feeds the alias tmpFamilyNOAChildSchedule_ID, which is
            ' the first constructor argument. IncludeOnNOA and ActiveSchedule are passed through
            ' as they are. A row with FamilyNOAChildScheduleID 7 and ScheduleID 31 therefore
            ' becomes an entity with ID 7 and ScheduleID 31.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tmpFamilyNOAChildSchedules
        [CAREData.tmpFamilyNOAChildSchedule](T1.tmpFamilyNOAChildSchedule_ID, T1.tmpFamilyNOAChildSchedule_FamilyNOAID, T1.tmpFamilyNOAChildSchedule_ScheduleID, T1.tmpFamilyNOAChildSchedule_UserID, T1.tmpFamilyNOAChildSchedule_IncludeOnNOA, T1.tmpFamilyNOAChildSchedule_ActiveSchedule)
    FROM (
        SELECT 
            T.FamilyNOAChildScheduleID AS tmpFamilyNOAChildSchedule_ID, 
            T.FamilyNOAID AS tmpFamilyNOAChildSchedule_FamilyNOAID, 
            T.ScheduleID AS tmpFamilyNOAChildSchedule_ScheduleID, 
            T.UserID AS tmpFamilyNOAChildSchedule_UserID, 
            T.IncludeOnNOA AS tmpFamilyNOAChildSchedule_IncludeOnNOA, 
            T.ActiveSchedule AS tmpFamilyNOAChildSchedule_ActiveSchedule, 
            True AS _from0
        FROM CAREDataStoreContainer.tmpFamilyNOAChildSchedule AS T
    ) AS T1")
        End Function
    End Class
End Namespace
