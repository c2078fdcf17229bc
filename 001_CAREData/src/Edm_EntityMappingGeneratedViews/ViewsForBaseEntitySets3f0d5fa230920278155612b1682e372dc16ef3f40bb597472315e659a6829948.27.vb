' Supplies Entity Framework with ready-made Entity SQL mapping views for CW115 report headers,
' agencies and agency images, as a DbMappingViewCache subclass. Each shared function returns a new
' DbMappingView. Its text either builds conceptual CAREData entities from tables in
' CAREDataStoreContainer, or builds CAREData.Store rows from entity sets in CAREEntities.
' GetView531 and GetView533 map the agency table in opposite directions, and GetView532 and
' GetView534 do the same for agency images. A renamed or added column must therefore be changed in
' both methods of its pair. The functions share no state and can be called in any order.
Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews

Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
    Inherits DbMappingViewCache
    
    ''' <summary>
    ''' Query view for the CW115 report headers, turning each row of tblCW115_Header into one
    ''' CAREData.CW115ReportHeader. No column is renamed: the inner SELECT only adds the
    ''' CW115ReportHeader_ prefix, and the outer constructor reads those prefixed aliases. The
    ''' constructor takes its ten arguments in the entity's property order, so DivisionID comes
    ''' first and HeaderDate last. Adding a property means adding a column to the inner SELECT and
    ''' an argument at the matching position in the constructor. Nothing filters the table, so the
    ''' view yields one entity for every table row.
    ''' </summary>
    Private Shared Function GetView530() As DbMappingView
        ' The text is Entity SQL, not the database's own SQL dialect, and the Visual Basic
        ' compiler treats it as an ordinary string. A mistyped alias, table or type name therefore
        ' compiles and only fails when Entity Framework reads the view. SELECT VALUE makes each
        ' result the constructed entity itself rather than a row that wraps it. The constant
        ' column _from0 is computed for every row, but none of the constructor arguments reads it.
        Return New DbMappingView("
    SELECT VALUE -- Constructing CW115ReportHeaders
        [CAREData.CW115ReportHeader](T1.CW115ReportHeader_DivisionID, T1.CW115ReportHeader_ContactPerson, T1.CW115ReportHeader_Title, T1.CW115ReportHeader_PhoneNumber, T1.CW115ReportHeader_Extension, T1.CW115ReportHeader_FaxNumber, T1.CW115ReportHeader_EMail, T1.CW115ReportHeader_CountyName, T1.CW115ReportHeader_Code, T1.CW115ReportHeader_HeaderDate)
    FROM (
        SELECT 
            T.DivisionID AS CW115ReportHeader_DivisionID, 
            T.ContactPerson AS CW115ReportHeader_ContactPerson, 
            T.Title AS CW115ReportHeader_Title, 
            T.PhoneNumber AS CW115ReportHeader_PhoneNumber, 
            T.Extension AS CW115ReportHeader_Extension, 
            T.FaxNumber AS CW115ReportHeader_FaxNumber, 
            T.EMail AS CW115ReportHeader_EMail, 
            T.CountyName AS CW115ReportHeader_CountyName, 
            T.Code AS CW115ReportHeader_Code, 
            T.HeaderDate AS CW115ReportHeader_HeaderDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tblCW115_Header AS T
    ) AS T1")
    End Function
    
    ''' <summary>
    ''' Update view for agencies and the mirror of GetView533. It reads the conceptual
    ''' CAREEntities.Agencies set and builds one CAREData.Store.tblAgency row per entity, which is
    ''' the direction Entity Framework uses to relate entity values to table columns. The argument
    ''' list is not grouped by suffix. AgencyHearingName sits between AppealsContact_ZENROVEX and
    ''' HearingState_ZENROVEX, and StateDepartment and StateDivision sit between the DALLAFEN group
    ''' and the later ZALDEMEX entries. A new column goes where tblAgency declares it, not beside
    ''' similar names, and must be added to GetView533 as well.
    ''' </summary>
    Private Shared Function GetView531() As DbMappingView
        ' The four renames run backwards from GetView533, so ID goes to AgencyID, Name to
        ' AgencyName and CountyName to County. AppealsFax_ZALDEMEX is aliased as
        ' tblAgency_AppealsFax-ZALDEMEX, with an underscore after tblAgency and a hyphen before ZALDEMEX,
        ' unlike every other ZALDEMEX alias. The constructor refers to that exact alias, so both
        ' spellings must stay identical. The constructor arguments bind by position, so their
        ' order must follow the property order of CAREData.Store.tblAgency and not the column
        ' order in the inner SELECT.
        Return New DbMappingView("
    SELECT VALUE -- Constructing tblAgency
        [CAREData.Store.tblAgency](T1.tblAgency_AgencyID, T1.tblAgency_AgencyName, T1.tblAgency_Address1, T1.tblAgency_Address2, T1.tblAgency_City, T1.tblAgency_State, T1.tblAgency_ZipCode, T1.tblAgency_Phone, T1.tblAgency_Extension, T1.tblAgency_County, T1.tblAgency_FIPSCode, T1.tblAgency_Location, T1.tblAgency_FaxNumber, T1.tblAgency_Website, T1.tblAgency_LogoFile, T1.tblAgency_SignatureFile1, T1.tblAgency_SignatureFile2, T1.tblAgency_AgencyWLCode, T1.tblAgency_FederalIDNumber, T1.tblAgency_EmployerAccountNumber, T1.tblAgency_Contact, T1.tblAgency_NOAHeader, T1.tblAgency_AppealsContact, T1.tblAgency_AppealsContactPhone, T1.tblAgency_AppealsContactExtension, T1.tblAgency_HearingAddress1, T1.tblAgency_HearingAddress2, T1.tblAgency_HearingCity, T1.tblAgency_HearingState, T1.tblAgency_HearingZipCode, T1.tblAgency_LocalLegalAidAddress1, T1.tblAgency_LocalLegalAidAddress2, T1.tblAgency_LocalLegalAidCity, T1.tblAgency_LocalLegalAidState, T1.tblAgency_LocalLegalAidZipCode, T1.tblAgency_FIPSCountyID, T1.tblAgency_LicContact1, T1.tblAgency_LicContact1Phone, T1.tblAgency_LicContact2, T1.tblAgency_LicContact2Phone, T1.tblAgency_GAINCoordinator, T1.tblAgency_GAINCoordinatorPhone, T1.tblAgency_AgencyPolicy, T1.tblAgency_DelFeePolicy, T1.tblAgency_AppealsEmail, T1.tblAgency_AppealsFax, T1.tblAgency_AgencyFeesPolicy, T1.tblAgency_DelinqFeesPolicy, T1.tblAgency_AgencyFeesPolicySpanish, T1.tblAgency_DelinqFeesPolicySpanish, T1.tblAgency_DepartmentPhone, T1.tblAgency_DepartmentExtension, T1.tblAgency_EmailAddress, T1.[tblAgency.HearingAddress1_ZALDEMEX], T1.[tblAgency.HearingAddress2_ZALDEMEX], T1.[tblAgency.HearingCity_ZALDEMEX], T1.[tblAgency.HearingState_ZALDEMEX], T1.[tblAgency.HearingZipCode_ZALDEMEX], T1.[tblAgency.Phone_ZALDEMEX], T1.[tblAgency.Extension_ZALDEMEX], T1.[tblAgency.FaxNumber_ZALDEMEX], T1.[tblAgency.EmailAddress_ZALDEMEX], T1.[tblAgency.FIPSCode_ZALDEMEX], T1.[tblAgency.Contact_ZALDEMEX], T1.[tblAgency.Location_ZALDEMEX], T1.[tblAgency.Website_ZALDEMEX], T1.[tblAgency.AppealsContact_ZALDEMEX], T1.[tblAgency.AppealsContactPhone_ZALDEMEX], T1.[tblAgency.AppealsContactExtension_ZALDEMEX], T1.[tblAgency.AppealsEmail_ZALDEMEX], T1.[tblAgency_AppealsFax-ZALDEMEX], T1.[tblAgency.GAINCoordinator_ZALDEMEX], T1.[tblAgency.GAINCoordinatorPhone_ZALDEMEX], T1.[tblAgency.DepartmentPhone_ZALDEMEX], T1.[tblAgency.DepartmentExtension_ZALDEMEX], T1.[tblAgency.HearingAddress1_DALLAFEN], T1.[tblAgency.HearingAddress2_DALLAFEN], T1.[tblAgency.HearingCity_DALLAFEN], T1.[tblAgency.HearingState_DALLAFEN], T1.[tblAgency.HearingZipCode_DALLAFEN], T1.[tblAgency.Phone_DALLAFEN], T1.[tblAgency.Extension_DALLAFEN], T1.[tblAgency.FaxNumber_DALLAFEN], T1.[tblAgency.EmailAddress_DALLAFEN], T1.[tblAgency.Website_DALLAFEN], T1.tblAgency_StateDepartment, T1.tblAgency_StateDivision, T1.[tblAgency.StateDepartment_ZALDEMEX], T1.[tblAgency.StateDivision_ZALDEMEX], T1.[tblAgency.AppealsContactPhone_ZENROVEX], T1.[tblAgency.AppealsContactExtension_ZENROVEX], T1.[tblAgency.AppealsEmail_ZENROVEX], T1.[tblAgency.AppealsFax_ZENROVEX], T1.[tblAgency.HearingAddress1_ZENROVEX], T1.[tblAgency.HearingAddress2_ZENROVEX], T1.[tblAgency.HearingCity_ZENROVEX], T1.[tblAgency.HearingZipCode_ZENROVEX], T1.[tblAgency.AppealsContact_ZENROVEX], T1.tblAgency_AgencyHearingName, T1.[tblAgency.HearingState_ZENROVEX])
    FROM (
        SELECT 
            T.ID AS tblAgency_AgencyID, 
            T.Name AS tblAgency_AgencyName, 
            T.Address1 AS tblAgency_Address1, 
            T.Address2 AS tblAgency_Address2, 
            T.City AS tblAgency_City, 
            T.State AS tblAgency_State, 
            T.ZipCode AS tblAgency_ZipCode, 
            T.Phone AS tblAgency_Phone, 
            T.Extension AS tblAgency_Extension, 
            T.CountyName AS tblAgency_County, 
            T.FIPSCode AS tblAgency_FIPSCode, 
            T.Location AS tblAgency_Location, 
            T.FaxNumber AS tblAgency_FaxNumber, 
            T.Website AS tblAgency_Website, 
            T.LogoFile AS tblAgency_LogoFile, 
            T.SignatureFile1 AS tblAgency_SignatureFile1, 
            T.SignatureFile2 AS tblAgency_SignatureFile2, 
            T.AgencyWLCode AS tblAgency_AgencyWLCode, 
            T.FederalIDNumber AS tblAgency_FederalIDNumber, 
            T.EmployerAccountNumber AS tblAgency_EmployerAccountNumber, 
            T.Contact AS tblAgency_Contact, 
            T.NOAHeader AS tblAgency_NOAHeader, 
            T.AppealsContact AS tblAgency_AppealsContact, 
            T.AppealsContactPhone AS tblAgency_AppealsContactPhone, 
            T.AppealsContactExtension AS tblAgency_AppealsContactExtension, 
            T.HearingAddress1 AS tblAgency_HearingAddress1, 
            T.HearingAddress2 AS tblAgency_HearingAddress2, 
            T.HearingCity AS tblAgency_HearingCity, 
            T.HearingState AS tblAgency_HearingState, 
            T.HearingZipCode AS tblAgency_HearingZipCode, 
            T.LocalLegalAidAddress1 AS tblAgency_LocalLegalAidAddress1, 
            T.LocalLegalAidAddress2 AS tblAgency_LocalLegalAidAddress2, 
            T.LocalLegalAidCity AS tblAgency_LocalLegalAidCity, 
            T.LocalLegalAidState AS tblAgency_LocalLegalAidState, 
            T.LocalLegalAidZipCode AS tblAgency_LocalLegalAidZipCode, 
            T.FIPSCountyID AS tblAgency_FIPSCountyID, 
            T.LicContact1 AS tblAgency_LicContact1, 
            T.LicContact1Phone AS tblAgency_LicContact1Phone, 
            T.LicContact2 AS tblAgency_LicContact2, 
            T.LicContact2Phone AS tblAgency_LicContact2Phone, 
            T.GAINCoordinator AS tblAgency_GAINCoordinator, 
            T.GAINCoordinatorPhone AS tblAgency_GAINCoordinatorPhone, 
            T.AgencyPolicy AS tblAgency_AgencyPolicy, 
            T.DelFeePolicy AS tblAgency_DelFeePolicy, 
            T.AppealsEmail AS tblAgency_AppealsEmail, 
            T.AppealsFax AS tblAgency_AppealsFax, 
            T.AgencyFeesPolicy AS tblAgency_AgencyFeesPolicy, 
            T.DelinqFeesPolicy AS tblAgency_DelinqFeesPolicy, 
            T.AgencyFeesPolicySpanish AS tblAgency_AgencyFeesPolicySpanish, 
            T.DelinqFeesPolicySpanish AS tblAgency_DelinqFeesPolicySpanish, 
            T.DepartmentPhone AS tblAgency_DepartmentPhone, 
            T.DepartmentExtension AS tblAgency_DepartmentExtension, 
            T.EmailAddress AS tblAgency_EmailAddress, 
            T.HearingAddress1_ZALDEMEX AS [tblAgency.HearingAddress1_ZALDEMEX], 
            T.HearingAddress2_ZALDEMEX AS [tblAgency.HearingAddress2_ZALDEMEX], 
            T.HearingCity_ZALDEMEX AS [tblAgency.HearingCity_ZALDEMEX], 
            T.HearingState_ZALDEMEX AS [tblAgency.HearingState_ZALDEMEX], 
            T.HearingZipCode_ZALDEMEX AS [tblAgency.HearingZipCode_ZALDEMEX], 
            T.Phone_ZALDEMEX AS [tblAgency.Phone_ZALDEMEX], 
            T.Extension_ZALDEMEX AS [tblAgency.Extension_ZALDEMEX], 
            T.FaxNumber_ZALDEMEX AS [tblAgency.FaxNumber_ZALDEMEX], 
            T.EmailAddress_ZALDEMEX AS [tblAgency.EmailAddress_ZALDEMEX], 
            T.FIPSCode_ZALDEMEX AS [tblAgency.FIPSCode_ZALDEMEX], 
            T.Contact_ZALDEMEX AS [tblAgency.Contact_ZALDEMEX], 
            T.Location_ZALDEMEX AS [tblAgency.Location_ZALDEMEX], 
            T.Website_ZALDEMEX AS [tblAgency.Website_ZALDEMEX], 
            T.AppealsContact_ZALDEMEX AS [tblAgency.AppealsContact_ZALDEMEX], 
            T.AppealsContactPhone_ZALDEMEX AS [tblAgency.AppealsContactPhone_ZALDEMEX], 
            T.AppealsContactExtension_ZALDEMEX AS [tblAgency.AppealsContactExtension_ZALDEMEX], 
            T.AppealsEmail_ZALDEMEX AS [tblAgency.AppealsEmail_ZALDEMEX], 
            T.AppealsFax_ZALDEMEX AS [tblAgency_AppealsFax-ZALDEMEX], 
            T.GAINCoordinator_ZALDEMEX AS [tblAgency.GAINCoordinator_ZALDEMEX], 
            T.GAINCoordinatorPhone_ZALDEMEX AS [tblAgency.GAINCoordinatorPhone_ZALDEMEX], 
            T.DepartmentPhone_ZALDEMEX AS [tblAgency.DepartmentPhone_ZALDEMEX], 
            T.DepartmentExtension_ZALDEMEX AS [tblAgency.DepartmentExtension_ZALDEMEX], 
            T.HearingAddress1_DALLAFEN AS [tblAgency.HearingAddress1_DALLAFEN], 
            T.HearingAddress2_DALLAFEN AS [tblAgency.HearingAddress2_DALLAFEN], 
            T.HearingCity_DALLAFEN AS [tblAgency.HearingCity_DALLAFEN], 
            T.HearingState_DALLAFEN AS [tblAgency.HearingState_DALLAFEN], 
            T.HearingZipCode_DALLAFEN AS [tblAgency.HearingZipCode_DALLAFEN], 
            T.Phone_DALLAFEN AS [tblAgency.Phone_DALLAFEN], 
            T.Extension_DALLAFEN AS [tblAgency.Extension_DALLAFEN], 
            T.FaxNumber_DALLAFEN AS [tblAgency.FaxNumber_DALLAFEN], 
            T.EmailAddress_DALLAFEN AS [tblAgency.EmailAddress_DALLAFEN], 
            T.Website_DALLAFEN AS [tblAgency.Website_DALLAFEN], 
            T.StateDepartment AS tblAgency_StateDepartment, 
            T.StateDivision AS tblAgency_StateDivision, 
            T.StateDepartment_ZALDEMEX AS [tblAgency.StateDepartment_ZALDEMEX], 
            T.StateDivision_ZALDEMEX AS [tblAgency.StateDivision_ZALDEMEX], 
            T.AppealsContactPhone_ZENROVEX AS [tblAgency.AppealsContactPhone_ZENROVEX], 
            T.AppealsContactExtension_ZENROVEX AS [tblAgency.AppealsContactExtension_ZENROVEX], 
            T.AppealsEmail_ZENROVEX AS [tblAgency.AppealsEmail_ZENROVEX], 
            T.AppealsFax_ZENROVEX AS [tblAgency.AppealsFax_ZENROVEX], 
            T.HearingAddress1_ZENROVEX AS [tblAgency.HearingAddress1_ZENROVEX], 
            T.HearingAddress2_ZENROVEX AS [tblAgency.HearingAddress2_ZENROVEX], 
            T.HearingCity_ZENROVEX AS [tblAgency.HearingCity_ZENROVEX], 
            T.HearingZipCode_ZENROVEX AS [tblAgency.HearingZipCode_ZENROVEX], 
            T.AppealsContact_ZENROVEX AS [tblAgency.AppealsContact_ZENROVEX], 
            T.AgencyHearingName AS tblAgency_AgencyHearingName, 
            T.HearingState_ZENROVEX AS [tblAgency.HearingState_ZENROVEX], 
            True AS _from0
        FROM CAREEntities.Agencies AS T
    ) AS T1")
    End Function
    
    ''' <summary>
    ''' Update view for agency images and the mirror of GetView534, turning each AgencyImage entity
    ''' in CAREEntities.AgencyImages into one CAREData.Store.tblAgencyImage row. Only the key is
    ''' renamed: the entity's ID becomes the store's AgencyImageID, while AgencyID keeps its name on
    ''' both sides. The two ID-like columns look alike. Swapping their aliases in the inner SELECT
    ''' would still compile, because the query is only a string, but each value would land in the
    ''' other's property.
    ''' </summary>
    Private Shared Function GetView532() As DbMappingView
        ' The store type declares Signature1Type and Signature2Type before Image, while the entity
        ' built in GetView534 declares Image first. So Image is the sixth constructor argument
        ' here but the fourth in GetView534. Likewise, the two signature type values sit at the
        ' fourth and fifth positions here but at the fifth and sixth there. Reordering this list
        ' to match the other would bind Image to a signature type property and shift the type
        ' values along. Each list must follow its own target type, even though both carry the same
        ' eight columns.
        Return New DbMappingView("
    SELECT VALUE -- Constructing tblAgencyImage
        [CAREData.Store.tblAgencyImage](T1.tblAgencyImage_AgencyImageID, T1.tblAgencyImage_AgencyID, T1.tblAgencyImage_ImageType, T1.tblAgencyImage_Signature1Type, T1.tblAgencyImage_Signature2Type, T1.tblAgencyImage_Image, T1.tblAgencyImage_Signature1, T1.tblAgencyImage_Signature2)
    FROM (
        SELECT 
            T.ID AS tblAgencyImage_AgencyImageID, 
            T.AgencyID AS tblAgencyImage_AgencyID, 
            T.ImageType AS tblAgencyImage_ImageType, 
            T.Signature1Type AS tblAgencyImage_Signature1Type, 
            T.Signature2Type AS tblAgencyImage_Signature2Type, 
            T.Image AS tblAgencyImage_Image, 
            T.Signature1 AS tblAgencyImage_Signature1, 
            T.Signature2 AS tblAgencyImage_Signature2, 
            True AS _from0
        FROM CAREEntities.AgencyImages AS T
    ) AS T1")
    End Function
    
    ''' <summary>
    ''' Query view for agencies and the inverse of GetView531, turning each tblAgency row into one
    ''' CAREData.Agency. Plain columns get aliases prefixed with Agency_. Columns with a ZALDEMEX,
    ''' DALLAFEN or ZENROVEX suffix get dotted aliases such as Agency.Phone_DALLAFEN. Either style
    ''' works as long as the alias in the inner SELECT and the name in the constructor list match
    ''' character for character. Counting constructor arguments, the tenth is CountyName, and the
    ''' fifty-fourth starts the ZALDEMEX group with HearingAddress1_ZALDEMEX. These positions help
    ''' when checking that a new argument lands in the right slot.
    ''' </summary>
    Private Shared Function GetView533() As DbMappingView
        ' Four store columns differ from their property names: AgencyID to ID, AgencyName to Name,
        ' County to CountyName, and AppealsFax-ZALDEMEX to AppealsFax_ZALDEMEX. The hyphen in that last
        ' column forces the brackets in T.[AppealsFax-ZALDEMEX], because an unbracketed hyphen would
        ' parse as subtraction. Aliases that contain a dot are bracketed too, so the dot is not
        ' read as member access.
        Return New DbMappingView("
    SELECT VALUE -- Constructing Agencies
        [CAREData.Agency](T1.Agency_ID, T1.Agency_Name, T1.Agency_Address1, T1.Agency_Address2, T1.Agency_City, T1.Agency_State, T1.Agency_ZipCode, T1.Agency_Phone, T1.Agency_Extension, T1.Agency_CountyName, T1.Agency_FIPSCode, T1.Agency_Location, T1.Agency_FaxNumber, T1.Agency_Website, T1.Agency_LogoFile, T1.Agency_SignatureFile1, T1.Agency_SignatureFile2, T1.Agency_AgencyWLCode, T1.Agency_FederalIDNumber, T1.Agency_EmployerAccountNumber, T1.Agency_Contact, T1.Agency_NOAHeader, T1.Agency_AppealsContact, T1.Agency_AppealsContactPhone, T1.Agency_AppealsContactExtension, T1.Agency_HearingAddress1, T1.Agency_HearingAddress2, T1.Agency_HearingCity, T1.Agency_HearingState, T1.Agency_HearingZipCode, T1.Agency_LocalLegalAidAddress1, T1.Agency_LocalLegalAidAddress2, T1.Agency_LocalLegalAidCity, T1.Agency_LocalLegalAidState, T1.Agency_LocalLegalAidZipCode, T1.Agency_FIPSCountyID, T1.Agency_LicContact1, T1.Agency_LicContact1Phone, T1.Agency_LicContact2, T1.Agency_LicContact2Phone, T1.Agency_GAINCoordinator, T1.Agency_GAINCoordinatorPhone, T1.Agency_AgencyPolicy, T1.Agency_DelFeePolicy, T1.Agency_AppealsEmail, T1.Agency_AppealsFax, T1.Agency_AgencyFeesPolicy, T1.Agency_DelinqFeesPolicy, T1.Agency_AgencyFeesPolicySpanish, T1.Agency_DelinqFeesPolicySpanish, T1.Agency_DepartmentPhone, T1.Agency_DepartmentExtension, T1.Agency_EmailAddress, T1.[Agency.HearingAddress1_ZALDEMEX], T1.[Agency.HearingAddress2_ZALDEMEX], T1.[Agency.HearingCity_ZALDEMEX], T1.[Agency.HearingState_ZALDEMEX], T1.[Agency.HearingZipCode_ZALDEMEX], T1.[Agency.Phone_ZALDEMEX], T1.[Agency.Extension_ZALDEMEX], T1.[Agency.FaxNumber_ZALDEMEX], T1.[Agency.EmailAddress_ZALDEMEX], T1.[Agency.FIPSCode_ZALDEMEX], T1.[Agency.Contact_ZALDEMEX], T1.[Agency.Location_ZALDEMEX], T1.[Agency.Website_ZALDEMEX], T1.[Agency.AppealsContact_ZALDEMEX], T1.[Agency.AppealsContactPhone_ZALDEMEX], T1.[Agency.AppealsContactExtension_ZALDEMEX], T1.[Agency.AppealsEmail_ZALDEMEX], T1.[Agency.AppealsFax_ZALDEMEX], T1.[Agency.GAINCoordinator_ZALDEMEX], T1.[Agency.GAINCoordinatorPhone_ZALDEMEX], T1.[Agency.DepartmentPhone_ZALDEMEX], T1.[Agency.DepartmentExtension_ZALDEMEX], T1.[Agency.HearingAddress1_DALLAFEN], T1.[Agency.HearingAddress2_DALLAFEN], T1.[Agency.HearingCity_DALLAFEN], T1.[Agency.HearingState_DALLAFEN], T1.[Agency.HearingZipCode_DALLAFEN], T1.[Agency.Phone_DALLAFEN], T1.[Agency.Extension_DALLAFEN], T1.[Agency.FaxNumber_DALLAFEN], T1.[Agency.EmailAddress_DALLAFEN], T1.[Agency.Website_DALLAFEN], T1.Agency_StateDepartment, T1.Agency_StateDivision, T1.[Agency.StateDepartment_ZALDEMEX], T1.[Agency.StateDivision_ZALDEMEX], T1.[Agency.AppealsContactPhone_ZENROVEX], T1.[Agency.AppealsContactExtension_ZENROVEX], T1.[Agency.AppealsEmail_ZENROVEX], T1.[Agency.AppealsFax_ZENROVEX], T1.[Agency.HearingAddress1_ZENROVEX], T1.[Agency.HearingAddress2_ZENROVEX], T1.[Agency.HearingCity_ZENROVEX], T1.[Agency.HearingZipCode_ZENROVEX], T1.[Agency.AppealsContact_ZENROVEX], T1.Agency_AgencyHearingName, T1.[Agency.HearingState_ZENROVEX])
    FROM (
        SELECT 
            T.AgencyID AS Agency_ID, 
            T.AgencyName AS Agency_Name, 
            T.Address1 AS Agency_Address1, 
            T.Address2 AS Agency_Address2, 
            T.City AS Agency_City, 
            T.State AS Agency_State, 
            T.ZipCode AS Agency_ZipCode, 
            T.Phone AS Agency_Phone, 
            T.Extension AS Agency_Extension, 
            T.County AS Agency_CountyName, 
            T.FIPSCode AS Agency_FIPSCode, 
            T.Location AS Agency_Location, 
            T.FaxNumber AS Agency_FaxNumber, 
            T.Website AS Agency_Website, 
            T.LogoFile AS Agency_LogoFile, 
            T.SignatureFile1 AS Agency_SignatureFile1, 
            T.SignatureFile2 AS Agency_SignatureFile2, 
            T.AgencyWLCode AS Agency_AgencyWLCode, 
            T.FederalIDNumber AS Agency_FederalIDNumber, 
            T.EmployerAccountNumber AS Agency_EmployerAccountNumber, 
            T.Contact AS Agency_Contact, 
            T.NOAHeader AS Agency_NOAHeader, 
            T.AppealsContact AS Agency_AppealsContact, 
            T.AppealsContactPhone AS Agency_AppealsContactPhone, 
            T.AppealsContactExtension AS Agency_AppealsContactExtension, 
            T.HearingAddress1 AS Agency_HearingAddress1, 
            T.HearingAddress2 AS Agency_HearingAddress2, 
            T.HearingCity AS Agency_HearingCity, 
            T.HearingState AS Agency_HearingState, 
            T.HearingZipCode AS Agency_HearingZipCode, 
            T.LocalLegalAidAddress1 AS Agency_LocalLegalAidAddress1, 
            T.LocalLegalAidAddress2 AS Agency_LocalLegalAidAddress2, 
            T.LocalLegalAidCity AS Agency_LocalLegalAidCity, 
            T.LocalLegalAidState AS Agency_LocalLegalAidState, 
            T.LocalLegalAidZipCode AS Agency_LocalLegalAidZipCode, 
            T.FIPSCountyID AS Agency_FIPSCountyID, 
            T.LicContact1 AS Agency_LicContact1, 
            T.LicContact1Phone AS Agency_LicContact1Phone, 
            T.LicContact2 AS Agency_LicContact2, 
            T.LicContact2Phone AS Agency_LicContact2Phone, 
            T.GAINCoordinator AS Agency_GAINCoordinator, 
            T.GAINCoordinatorPhone AS Agency_GAINCoordinatorPhone, 
            T.AgencyPolicy AS Agency_AgencyPolicy, 
            T.DelFeePolicy AS Agency_DelFeePolicy, 
            T.AppealsEmail AS Agency_AppealsEmail, 
            T.AppealsFax AS Agency_AppealsFax, 
            T.AgencyFeesPolicy AS Agency_AgencyFeesPolicy, 
            T.DelinqFeesPolicy AS Agency_DelinqFeesPolicy, 
            T.AgencyFeesPolicySpanish AS Agency_AgencyFeesPolicySpanish, 
            T.DelinqFeesPolicySpanish AS Agency_DelinqFeesPolicySpanish, 
            T.DepartmentPhone AS Agency_DepartmentPhone, 
            T.DepartmentExtension AS Agency_DepartmentExtension, 
            T.EmailAddress AS Agency_EmailAddress, 
            T.HearingAddress1_ZALDEMEX AS [Agency.HearingAddress1_ZALDEMEX], 
            T.HearingAddress2_ZALDEMEX AS [Agency.HearingAddress2_ZALDEMEX], 
            T.HearingCity_ZALDEMEX AS [Agency.HearingCity_ZALDEMEX], 
            T.HearingState_ZALDEMEX AS [Agency.HearingState_ZALDEMEX], 
            T.HearingZipCode_ZALDEMEX AS [Agency.HearingZipCode_ZALDEMEX], 
            T.Phone_ZALDEMEX AS [Agency.Phone_ZALDEMEX], 
            T.Extension_ZALDEMEX AS [Agency.Extension_ZALDEMEX], 
            T.FaxNumber_ZALDEMEX AS [Agency.FaxNumber_ZALDEMEX], 
            T.EmailAddress_ZALDEMEX AS [Agency.EmailAddress_ZALDEMEX], 
            T.FIPSCode_ZALDEMEX AS [Agency.FIPSCode_ZALDEMEX], 
            T.Contact_ZALDEMEX AS [Agency.Contact_ZALDEMEX], 
            T.Location_ZALDEMEX AS [Agency.Location_ZALDEMEX], 
            T.Website_ZALDEMEX AS [Agency.Website_ZALDEMEX], 
            T.AppealsContact_ZALDEMEX AS [Agency.AppealsContact_ZALDEMEX], 
            T.AppealsContactPhone_ZALDEMEX AS [Agency.AppealsContactPhone_ZALDEMEX], 
            T.AppealsContactExtension_ZALDEMEX AS [Agency.AppealsContactExtension_ZALDEMEX], 
            T.AppealsEmail_ZALDEMEX AS [Agency.AppealsEmail_ZALDEMEX], 
            T.[AppealsFax-ZALDEMEX] AS [Agency.AppealsFax_ZALDEMEX], 
            T.GAINCoordinator_ZALDEMEX AS [Agency.GAINCoordinator_ZALDEMEX], 
            T.GAINCoordinatorPhone_ZALDEMEX AS [Agency.GAINCoordinatorPhone_ZALDEMEX], 
            T.DepartmentPhone_ZALDEMEX AS [Agency.DepartmentPhone_ZALDEMEX], 
            T.DepartmentExtension_ZALDEMEX AS [Agency.DepartmentExtension_ZALDEMEX], 
            T.HearingAddress1_DALLAFEN AS [Agency.HearingAddress1_DALLAFEN], 
            T.HearingAddress2_DALLAFEN AS [Agency.HearingAddress2_DALLAFEN], 
            T.HearingCity_DALLAFEN AS [Agency.HearingCity_DALLAFEN], 
            T.HearingState_DALLAFEN AS [Agency.HearingState_DALLAFEN], 
            T.HearingZipCode_DALLAFEN AS [Agency.HearingZipCode_DALLAFEN], 
            T.Phone_DALLAFEN AS [Agency.Phone_DALLAFEN], 
            T.Extension_DALLAFEN AS [Agency.Extension_DALLAFEN], 
            T.FaxNumber_DALLAFEN AS [Agency.FaxNumber_DALLAFEN], 
            T.EmailAddress_DALLAFEN AS [Agency.EmailAddress_DALLAFEN], 
            T.Website_DALLAFEN AS [Agency.Website_DALLAFEN], 
            T.StateDepartment AS Agency_StateDepartment, 
            T.StateDivision AS Agency_StateDivision, 
            T.StateDepartment_ZALDEMEX AS [Agency.StateDepartment_ZALDEMEX], 
            T.StateDivision_ZALDEMEX AS [Agency.StateDivision_ZALDEMEX], 
            T.AppealsContactPhone_ZENROVEX AS [Agency.AppealsContactPhone_ZENROVEX], 
            T.AppealsContactExtension_ZENROVEX AS [Agency.AppealsContactExtension_ZENROVEX], 
            T.AppealsEmail_ZENROVEX AS [Agency.AppealsEmail_ZENROVEX], 
            T.AppealsFax_ZENROVEX AS [Agency.AppealsFax_ZENROVEX], 
            T.HearingAddress1_ZENROVEX AS [Agency.HearingAddress1_ZENROVEX], 
            T.HearingAddress2_ZENROVEX AS [Agency.HearingAddress2_ZENROVEX], 
            T.HearingCity_ZENROVEX AS [Agency.HearingCity_ZENROVEX], 
            T.HearingZipCode_ZENROVEX AS [Agency.HearingZipCode_ZENROVEX], 
            T.AppealsContact_ZENROVEX AS [Agency.AppealsContact_ZENROVEX], 
            T.AgencyHearingName AS Agency_AgencyHearingName, 
            T.HearingState_ZENROVEX AS [Agency.HearingState_ZENROVEX], 
            True AS _from0
        FROM CAREDataStoreContainer.tblAgency AS T
    ) AS T1")
    End Function
    
    ''' <summary>
    ''' Query view for agency images and the inverse of GetView532, turning each tblAgencyImage row
    ''' into one CAREData.AgencyImage. The store key AgencyImageID becomes the entity's ID, and
    ''' AgencyID passes through under the same name. Nothing filters the table, so every row yields
    ''' exactly one entity.
    ''' </summary>
    Private Shared Function GetView534() As DbMappingView
        ' None of these aliases contains a dot or a hyphen, so no name needs brackets. The inner
        ' SELECT lists the columns in the entity's property order, but the outer constructor reads
        ' them by alias, so that order only helps reading. What binds values to properties is the
        ' order of the constructor arguments. For example, moving T.Image below T.Signature2 in
        ' the inner SELECT changes nothing. Moving T1.AgencyImage_Image to another place in the
        ' constructor list would fill the wrong properties.
        Return New DbMappingView("
    SELECT VALUE -- Constructing AgencyImages
        [CAREData.AgencyImage](T1.AgencyImage_ID, T1.AgencyImage_AgencyID, T1.AgencyImage_ImageType, T1.AgencyImage_Image, T1.AgencyImage_Signature1Type, T1.AgencyImage_Signature2Type, T1.AgencyImage_Signature1, T1.AgencyImage_Signature2)
    FROM (
        SELECT 
            T.AgencyImageID AS AgencyImage_ID, 
            T.AgencyID AS AgencyImage_AgencyID, 
            T.ImageType AS AgencyImage_ImageType, 
            T.Image AS AgencyImage_Image, 
            T.Signature1Type AS AgencyImage_Signature1Type, 
            T.Signature2Type AS AgencyImage_Signature2Type, 
            T.Signature1 AS AgencyImage_Signature1, 
            T.Signature2 AS AgencyImage_Signature2, 
            True AS _from0
        FROM CAREDataStoreContainer.tblAgencyImage AS T
    ) AS T1")
    End Function
    
End Class
End Namespace
