' Supplies Entity Framework with prebuilt Entity SQL mapping views for a set of lookup tables, one
' pair of views per table. In each pair, one view rebuilds a store row type in CAREData.Store from
' a conceptual entity set in CAREEntities. The other view rebuilds the conceptual entity type from
' the matching table in CAREDataStoreContainer. The two views of a pair rename the same columns in
' opposite directions. A change to a property or column name must therefore be made in both
' strings and must still fit the model. The class derives from DbMappingViewCache, and every view
' function here is Private Shared, so it can only be reached from inside this class.
Imports System.Data.Entity.Infrastructure
Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews

    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache

        ''' <summary>
        ''' Builds the store-side tlkpBankAccount row from the BankAccounts conceptual set, which is
        ''' the direction that expresses a store table in terms of entities. All 15 columns pass
        ''' through one to one. Only the key, the code and the name change names.
        ''' </summary>
        Private Shared Function GetView535() As MappingViews.DbMappingView
            ' Arguments to an Entity SQL type constructor bind by position, so their order must
            ' follow the property order of CAREData.Store.tlkpBankAccount; the inner aliases only
            ' label them. For example, the entity's Name value reaches the store Description
            ' column through the alias tlkpBankAccount_Description. The constant True column
            ' _from0 is selected but not passed to the constructor. With a single source extent it
            ' is true for every row.
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpBankAccount
        [CAREData.Store.tlkpBankAccount](T1.tlkpBankAccount_BankAccountID, T1.tlkpBankAccount_BankAccountCode, T1.tlkpBankAccount_Description, T1.tlkpBankAccount_BankIdentificationNumber1, T1.tlkpBankAccount_BankIdentificationNumber2, T1.tlkpBankAccount_TransitNumber, T1.tlkpBankAccount_BankAccountNumber, T1.tlkpBankAccount_GeneralLedgerNumber, T1.tlkpBankAccount_NextCheckNumber, T1.tlkpBankAccount_BankName, T1.tlkpBankAccount_Address1, T1.tlkpBankAccount_Address2, T1.tlkpBankAccount_City, T1.tlkpBankAccount_State, T1.tlkpBankAccount_ZipCode)
    FROM (
        SELECT 
            T.ID AS tlkpBankAccount_BankAccountID, 
            T.Code AS tlkpBankAccount_BankAccountCode, 
            T.Name AS tlkpBankAccount_Description, 
            T.BankIdentificationNumber1 AS tlkpBankAccount_BankIdentificationNumber1, 
            T.BankIdentificationNumber2 AS tlkpBankAccount_BankIdentificationNumber2, 
            T.TransitNumber AS tlkpBankAccount_TransitNumber, 
            T.BankAccountNumber AS tlkpBankAccount_BankAccountNumber, 
            T.GeneralLedgerNumber AS tlkpBankAccount_GeneralLedgerNumber, 
            T.NextCheckNumber AS tlkpBankAccount_NextCheckNumber, 
            T.BankName AS tlkpBankAccount_BankName, 
            T.Address1 AS tlkpBankAccount_Address1, 
            T.Address2 AS tlkpBankAccount_Address2, 
            T.City AS tlkpBankAccount_City, 
            T.State AS tlkpBankAccount_State, 
            T.ZipCode AS tlkpBankAccount_ZipCode, 
            True AS _from0
        FROM CAREEntities.BankAccounts AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Reverse of GetView535: reads tlkpBankAccount rows and constructs BankAccount entities,
        ''' the view used when queries on BankAccounts are translated to the store. Store
        ''' BankAccountID becomes entity ID, BankAccountCode becomes Code, and Description becomes
        ''' Name.
        ''' </summary>
        Private Shared Function GetView536() As MappingViews.DbMappingView
            ' A column added to the bank account table needs a matching entry both here and in
            ' GetView535, placed in the type's property order, or the two directions would no
            ' longer line up.
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing BankAccounts
        [CAREData.BankAccount](T1.BankAccount_ID, T1.BankAccount_Code, T1.BankAccount_Name, T1.BankAccount_BankIdentificationNumber1, T1.BankAccount_BankIdentificationNumber2, T1.BankAccount_TransitNumber, T1.BankAccount_BankAccountNumber, T1.BankAccount_GeneralLedgerNumber, T1.BankAccount_NextCheckNumber, T1.BankAccount_BankName, T1.BankAccount_Address1, T1.BankAccount_Address2, T1.BankAccount_City, T1.BankAccount_State, T1.BankAccount_ZipCode)
    FROM (
        SELECT 
            T.BankAccountID AS BankAccount_ID, 
            T.BankAccountCode AS BankAccount_Code, 
            T.Description AS BankAccount_Name, 
            T.BankIdentificationNumber1 AS BankAccount_BankIdentificationNumber1, 
            T.BankIdentificationNumber2 AS BankAccount_BankIdentificationNumber2, 
            T.TransitNumber AS BankAccount_TransitNumber, 
            T.BankAccountNumber AS BankAccount_BankAccountNumber, 
            T.GeneralLedgerNumber AS BankAccount_GeneralLedgerNumber, 
            T.NextCheckNumber AS BankAccount_NextCheckNumber, 
            T.BankName AS BankAccount_BankName, 
            T.Address1 AS BankAccount_Address1, 
            T.Address2 AS BankAccount_Address2, 
            T.City AS BankAccount_City, 
            T.State AS BankAccount_State, 
            T.ZipCode AS BankAccount_ZipCode, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpBankAccount AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side view for tlkpOption, built from SystemOptions: ID, Name and Value become
        ''' OptionID, OptionName and OptionValue.
        ''' </summary>
        Private Shared Function GetView537() As MappingViews.DbMappingView
            ' Value is written as [Value] because VALUE is an Entity SQL keyword, as in SELECT
            ' VALUE. The brackets make it read as a property name. The same escaping appears in
            ' GetView565.
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpOption
        [CAREData.Store.tlkpOption](T1.tlkpOption_OptionID, T1.tlkpOption_OptionName, T1.tlkpOption_OptionValue)
    FROM (
        SELECT 
            T.ID AS tlkpOption_OptionID, 
            T.Name AS tlkpOption_OptionName, 
            T.[Value] AS tlkpOption_OptionValue, 
            True AS _from0
        FROM CAREEntities.SystemOptions AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for SystemOptions: each tlkpOption row becomes one SystemOption, with
        ''' OptionID, OptionName and OptionValue mapped to ID, Name and Value. The store column
        ''' names here are not keywords, so no brackets are needed.
        ''' </summary>
        Private Shared Function GetView538() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing SystemOptions
        [CAREData.SystemOption](T1.SystemOption_ID, T1.SystemOption_Name, T1.SystemOption_Value)
    FROM (
        SELECT 
            T.OptionID AS SystemOption_ID, 
            T.OptionName AS SystemOption_Name, 
            T.OptionValue AS SystemOption_Value, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpOption AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side tlkpAgeGroup, built from AgeGroups. The entity Name goes to the store column
        ''' AgeGroup, while the entity Code goes to AgeGroupCode.
        ''' </summary>
        Private Shared Function GetView539() As MappingViews.DbMappingView
            ' The constructor takes AgeGroupID, AgeGroup and AgeGroupCode in that order, matching
            ' the store type. The entity constructor in GetView540 takes ID, Name and Code in the
            ' same relative order.
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpAgeGroup
        [CAREData.Store.tlkpAgeGroup](T1.tlkpAgeGroup_AgeGroupID, T1.tlkpAgeGroup_AgeGroup, T1.tlkpAgeGroup_AgeGroupCode)
    FROM (
        SELECT 
            T.ID AS tlkpAgeGroup_AgeGroupID, 
            T.Name AS tlkpAgeGroup_AgeGroup, 
            T.Code AS tlkpAgeGroup_AgeGroupCode, 
            True AS _from0
        FROM CAREEntities.AgeGroups AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for AgeGroups, mapping AgeGroupID, AgeGroup and AgeGroupCode back to ID, Name
        ''' and Code.
        ''' </summary>
        Private Shared Function GetView540() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing AgeGroups
        [CAREData.AgeGroup](T1.AgeGroup_ID, T1.AgeGroup_Name, T1.AgeGroup_Code)
    FROM (
        SELECT 
            T.AgeGroupID AS AgeGroup_ID, 
            T.AgeGroup AS AgeGroup_Name, 
            T.AgeGroupCode AS AgeGroup_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpAgeGroup AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side tlkpTimeSheetReportFormat, built from AttendanceSheetReportFormatItems. Only
        ''' ID and Name are renamed, to TimeSheetReportFormatID and FormatName. CriteriaFormName,
        ''' ReportName, QueryName and ProcedureName pass through unchanged.
        ''' </summary>
        Private Shared Function GetView541() As MappingViews.DbMappingView
            ' The entity set and the table carry unrelated names. The link between them is spelled
            ' out by the FROM clause here and by the one in GetView542.
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpTimeSheetReportFormat
        [CAREData.Store.tlkpTimeSheetReportFormat](T1.tlkpTimeSheetReportFormat_TimeSheetReportFormatID, T1.tlkpTimeSheetReportFormat_FormatName, T1.tlkpTimeSheetReportFormat_CriteriaFormName, T1.tlkpTimeSheetReportFormat_ReportName, T1.tlkpTimeSheetReportFormat_QueryName, T1.tlkpTimeSheetReportFormat_ProcedureName)
    FROM (
        SELECT 
            T.ID AS tlkpTimeSheetReportFormat_TimeSheetReportFormatID, 
            T.Name AS tlkpTimeSheetReportFormat_FormatName, 
            T.CriteriaFormName AS tlkpTimeSheetReportFormat_CriteriaFormName, 
            T.ReportName AS tlkpTimeSheetReportFormat_ReportName, 
            T.QueryName AS tlkpTimeSheetReportFormat_QueryName, 
            T.ProcedureName AS tlkpTimeSheetReportFormat_ProcedureName, 
            True AS _from0
        FROM CAREEntities.AttendanceSheetReportFormatItems AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for AttendanceSheetReportFormatItems, built from tlkpTimeSheetReportFormat.
        ''' It reverses the two renames of GetView541: TimeSheetReportFormatID becomes ID and
        ''' FormatName becomes Name.
        ''' </summary>
        Private Shared Function GetView542() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing AttendanceSheetReportFormatItems
        [CAREData.AttendanceSheetReportFormatItem](T1.AttendanceSheetReportFormatItem_ID, T1.AttendanceSheetReportFormatItem_Name, T1.AttendanceSheetReportFormatItem_CriteriaFormName, T1.AttendanceSheetReportFormatItem_ReportName, T1.AttendanceSheetReportFormatItem_QueryName, T1.AttendanceSheetReportFormatItem_ProcedureName)
    FROM (
        SELECT 
            T.TimeSheetReportFormatID AS AttendanceSheetReportFormatItem_ID, 
            T.FormatName AS AttendanceSheetReportFormatItem_Name, 
            T.CriteriaFormName AS AttendanceSheetReportFormatItem_CriteriaFormName, 
            T.ReportName AS AttendanceSheetReportFormatItem_ReportName, 
            T.QueryName AS AttendanceSheetReportFormatItem_QueryName, 
            T.ProcedureName AS AttendanceSheetReportFormatItem_ProcedureName, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpTimeSheetReportFormat AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side tlkpCaseNumber, built from CaseNumbers: entity ID and Name become
        ''' CaseNumberID and CaseNumber. The store type takes only these two values.
        ''' </summary>
        Private Shared Function GetView543() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpCaseNumber
        [CAREData.Store.tlkpCaseNumber](T1.tlkpCaseNumber_CaseNumberID, T1.tlkpCaseNumber_CaseNumber)
    FROM (
        SELECT 
            T.ID AS tlkpCaseNumber_CaseNumberID, 
            T.Name AS tlkpCaseNumber_CaseNumber, 
            True AS _from0
        FROM CAREEntities.CaseNumbers AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for CaseNumbers: CaseNumberID and CaseNumber become ID and Name, with the key
        ''' first in both constructors.
        ''' </summary>
        Private Shared Function GetView544() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing CaseNumbers
        [CAREData.CaseNumber](T1.CaseNumber_ID, T1.CaseNumber_Name)
    FROM (
        SELECT 
            T.CaseNumberID AS CaseNumber_ID, 
            T.CaseNumber AS CaseNumber_Name, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpCaseNumber AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side tlkpCertificateText, built from CertificateTexts. The entity Text goes to
        ''' CertificateText, while CertificateTextSpanish and Amendment keep their names.
        ''' </summary>
        Private Shared Function GetView545() As MappingViews.DbMappingView
            ' The store constructor takes CertificateTextSpanish before Amendment, whereas the
            ' entity constructor in GetView546 takes Amendment first, because each type lists its
            ' properties in its own order. Swapping the two in either string would put each value
            ' into the other's field.
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpCertificateText
        [CAREData.Store.tlkpCertificateText](T1.tlkpCertificateText_CertificateTextID, T1.tlkpCertificateText_CertificateText, T1.tlkpCertificateText_CertificateTextSpanish, T1.tlkpCertificateText_Amendment)
    FROM (
        SELECT 
            T.ID AS tlkpCertificateText_CertificateTextID, 
            T.Text AS tlkpCertificateText_CertificateText, 
            T.CertificateTextSpanish AS tlkpCertificateText_CertificateTextSpanish, 
            T.Amendment AS tlkpCertificateText_Amendment, 
            True AS _from0
        FROM CAREEntities.CertificateTexts AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for CertificateTexts: CertificateTextID becomes ID and CertificateText
        ''' becomes Text. Amendment and CertificateTextSpanish are copied as they are, in the
        ''' entity's order.
        ''' </summary>
        Private Shared Function GetView546() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing CertificateTexts
        [CAREData.CertificateText](T1.CertificateText_ID, T1.CertificateText_Text, T1.CertificateText_Amendment, T1.CertificateText_CertificateTextSpanish)
    FROM (
        SELECT 
            T.CertificateTextID AS CertificateText_ID, 
            T.CertificateText AS CertificateText_Text, 
            T.Amendment AS CertificateText_Amendment, 
            T.CertificateTextSpanish AS CertificateText_CertificateTextSpanish, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpCertificateText AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side tlkpCheckFormat, built from CheckReportFormatItems: ID and Name become
        ''' CheckFormatID and CheckFormat.
        ''' </summary>
        Private Shared Function GetView547() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpCheckFormat
        [CAREData.Store.tlkpCheckFormat](T1.tlkpCheckFormat_CheckFormatID, T1.tlkpCheckFormat_CheckFormat)
    FROM (
        SELECT 
            T.ID AS tlkpCheckFormat_CheckFormatID, 
            T.Name AS tlkpCheckFormat_CheckFormat, 
            True AS _from0
        FROM CAREEntities.CheckReportFormatItems AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for CheckReportFormatItems, reversing GetView547: CheckFormatID becomes ID
        ''' and CheckFormat becomes Name.
        ''' </summary>
        Private Shared Function GetView548() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing CheckReportFormatItems
        [CAREData.CheckReportFormatItem](T1.CheckReportFormatItem_ID, T1.CheckReportFormatItem_Name)
    FROM (
        SELECT 
            T.CheckFormatID AS CheckReportFormatItem_ID, 
            T.CheckFormat AS CheckReportFormatItem_Name, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpCheckFormat AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side tlkpDirectDepositAccountType, built from DirectDepositAccountTypes. ID, Name
        ''' and Code gain the DirectDepositAccountType prefix; for example, Code becomes
        ''' DirectDepositAccountTypeCode. ExportCode passes through unchanged.
        ''' </summary>
        Private Shared Function GetView549() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpDirectDepositAccountType
        [CAREData.Store.tlkpDirectDepositAccountType](T1.tlkpDirectDepositAccountType_DirectDepositAccountTypeID, T1.tlkpDirectDepositAccountType_DirectDepositAccountType, T1.tlkpDirectDepositAccountType_DirectDepositAccountTypeCode, T1.tlkpDirectDepositAccountType_ExportCode)
    FROM (
        SELECT 
            T.ID AS tlkpDirectDepositAccountType_DirectDepositAccountTypeID, 
            T.Name AS tlkpDirectDepositAccountType_DirectDepositAccountType, 
            T.Code AS tlkpDirectDepositAccountType_DirectDepositAccountTypeCode, 
            T.ExportCode AS tlkpDirectDepositAccountType_ExportCode, 
            True AS _from0
        FROM CAREEntities.DirectDepositAccountTypes AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for DirectDepositAccountTypes, which strips that prefix back off.
        ''' DirectDepositAccountTypeID becomes ID, DirectDepositAccountType becomes Name, and
        ''' DirectDepositAccountTypeCode becomes Code.
        ''' </summary>
        Private Shared Function GetView550() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing DirectDepositAccountTypes
        [CAREData.DirectDepositAccountType](T1.DirectDepositAccountType_ID, T1.DirectDepositAccountType_Name, T1.DirectDepositAccountType_Code, T1.DirectDepositAccountType_ExportCode)
    FROM (
        SELECT 
            T.DirectDepositAccountTypeID AS DirectDepositAccountType_ID, 
            T.DirectDepositAccountType AS DirectDepositAccountType_Name, 
            T.DirectDepositAccountTypeCode AS DirectDepositAccountType_Code, 
            T.ExportCode AS DirectDepositAccountType_ExportCode, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpDirectDepositAccountType AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side tlkpExportFormat, built from VoucherExportFormats. The set name and the table
        ''' name share no stem, so the link between them is spelled out in this FROM clause and in
        ''' GetView552.
        ''' </summary>
        Private Shared Function GetView551() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpExportFormat
        [CAREData.Store.tlkpExportFormat](T1.tlkpExportFormat_ExportFormatID, T1.tlkpExportFormat_ExportFormat)
    FROM (
        SELECT 
            T.ID AS tlkpExportFormat_ExportFormatID, 
            T.Name AS tlkpExportFormat_ExportFormat, 
            True AS _from0
        FROM CAREEntities.VoucherExportFormats AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for VoucherExportFormats: ExportFormatID and ExportFormat become ID and Name.
        ''' </summary>
        Private Shared Function GetView552() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing VoucherExportFormats
        [CAREData.VoucherExportFormat](T1.VoucherExportFormat_ID, T1.VoucherExportFormat_Name)
    FROM (
        SELECT 
            T.ExportFormatID AS VoucherExportFormat_ID, 
            T.ExportFormat AS VoucherExportFormat_Name, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpExportFormat AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side tlkpFamilyFeeFormat, built from FamilyFeeStatementReportFormatItems. The
        ''' entity ID becomes FamilyFeeReportFormatID and Name becomes FormatName.
        ''' </summary>
        Private Shared Function GetView553() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpFamilyFeeFormat
        [CAREData.Store.tlkpFamilyFeeFormat](T1.tlkpFamilyFeeFormat_FamilyFeeReportFormatID, T1.tlkpFamilyFeeFormat_FormatName)
    FROM (
        SELECT 
            T.ID AS tlkpFamilyFeeFormat_FamilyFeeReportFormatID, 
            T.Name AS tlkpFamilyFeeFormat_FormatName, 
            True AS _from0
        FROM CAREEntities.FamilyFeeStatementReportFormatItems AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for FamilyFeeStatementReportFormatItems, reversing those two renames.
        ''' </summary>
        Private Shared Function GetView554() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyFeeStatementReportFormatItems
        [CAREData.FamilyFeeStatementReportFormatItem](T1.FamilyFeeStatementReportFormatItem_ID, T1.FamilyFeeStatementReportFormatItem_Name)
    FROM (
        SELECT 
            T.FamilyFeeReportFormatID AS FamilyFeeStatementReportFormatItem_ID, 
            T.FormatName AS FamilyFeeStatementReportFormatItem_Name, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpFamilyFeeFormat AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side tlkpFoodProgramEligibility, built from FoodProgramEligibilities. Apart from
        ''' the key, every column keeps its name. That includes FoodProgramEligibilityStatusID,
        ''' which is copied as a plain scalar; this view holds no join to the status table.
        ''' </summary>
        Private Shared Function GetView555() As MappingViews.DbMappingView
            ' Rows map one for one with no filter, so each eligibility entity yields exactly one
            ' store row, whatever value its status ID holds.
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpFoodProgramEligibility
        [CAREData.Store.tlkpFoodProgramEligibility](T1.tlkpFoodProgramEligibility_FoodProgramEligibilityID, T1.tlkpFoodProgramEligibility_EffectiveDate, T1.tlkpFoodProgramEligibility_FamilySize, T1.tlkpFoodProgramEligibility_IncomeStart, T1.tlkpFoodProgramEligibility_IncomeStop, T1.tlkpFoodProgramEligibility_FoodProgramEligibilityStatusID)
    FROM (
        SELECT 
            T.ID AS tlkpFoodProgramEligibility_FoodProgramEligibilityID, 
            T.EffectiveDate AS tlkpFoodProgramEligibility_EffectiveDate, 
            T.FamilySize AS tlkpFoodProgramEligibility_FamilySize, 
            T.IncomeStart AS tlkpFoodProgramEligibility_IncomeStart, 
            T.IncomeStop AS tlkpFoodProgramEligibility_IncomeStop, 
            T.FoodProgramEligibilityStatusID AS tlkpFoodProgramEligibility_FoodProgramEligibilityStatusID, 
            True AS _from0
        FROM CAREEntities.FoodProgramEligibilities AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side tlkpFoodProgramEligibilityStatus, built from FoodProgramEligibilityStatuses.
        ''' ID, Name and Code become FoodProgramEligibilityStatusID, FoodProgramEligibilityStatus
        ''' and FoodProgramEligibilityStatusCode.
        ''' </summary>
        Private Shared Function GetView556() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpFoodProgramEligibilityStatus
        [CAREData.Store.tlkpFoodProgramEligibilityStatus](T1.tlkpFoodProgramEligibilityStatus_FoodProgramEligibilityStatusID, T1.tlkpFoodProgramEligibilityStatus_FoodProgramEligibilityStatus, T1.tlkpFoodProgramEligibilityStatus_FoodProgramEligibilityStatusCode)
    FROM (
        SELECT 
            T.ID AS tlkpFoodProgramEligibilityStatus_FoodProgramEligibilityStatusID, 
            T.Name AS tlkpFoodProgramEligibilityStatus_FoodProgramEligibilityStatus, 
            T.Code AS tlkpFoodProgramEligibilityStatus_FoodProgramEligibilityStatusCode, 
            True AS _from0
        FROM CAREEntities.FoodProgramEligibilityStatuses AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for FoodProgramEligibilities. Only FoodProgramEligibilityID is renamed, to
        ''' ID. EffectiveDate, FamilySize, IncomeStart, IncomeStop and the status ID reach the
        ''' entity unchanged.
        ''' </summary>
        Private Shared Function GetView557() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FoodProgramEligibilities
        [CAREData.FoodProgramEligibility](T1.FoodProgramEligibility_ID, T1.FoodProgramEligibility_EffectiveDate, T1.FoodProgramEligibility_FamilySize, T1.FoodProgramEligibility_IncomeStart, T1.FoodProgramEligibility_IncomeStop, T1.FoodProgramEligibility_FoodProgramEligibilityStatusID)
    FROM (
        SELECT 
            T.FoodProgramEligibilityID AS FoodProgramEligibility_ID, 
            T.EffectiveDate AS FoodProgramEligibility_EffectiveDate, 
            T.FamilySize AS FoodProgramEligibility_FamilySize, 
            T.IncomeStart AS FoodProgramEligibility_IncomeStart, 
            T.IncomeStop AS FoodProgramEligibility_IncomeStop, 
            T.FoodProgramEligibilityStatusID AS FoodProgramEligibility_FoodProgramEligibilityStatusID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpFoodProgramEligibility AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for FoodProgramEligibilityStatuses, the reverse of GetView556: the prefixed
        ''' status, name and code columns become ID, Name and Code.
        ''' </summary>
        Private Shared Function GetView558() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FoodProgramEligibilityStatuses
        [CAREData.FoodProgramEligibilityStatus](T1.FoodProgramEligibilityStatus_ID, T1.FoodProgramEligibilityStatus_Name, T1.FoodProgramEligibilityStatus_Code)
    FROM (
        SELECT 
            T.FoodProgramEligibilityStatusID AS FoodProgramEligibilityStatus_ID, 
            T.FoodProgramEligibilityStatus AS FoodProgramEligibilityStatus_Name, 
            T.FoodProgramEligibilityStatusCode AS FoodProgramEligibilityStatus_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpFoodProgramEligibilityStatus AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side tlkpFTCutoff, built from FullTimeCutoffs. The entity names put the qualifier
        ''' last and the store names put it first: ProviderPaymentCutoff becomes
        ''' FTCutoffProviderPayment, and FamilyFeeCutoff becomes FTCutoffFamilyFee.
        ''' </summary>
        Private Shared Function GetView559() As MappingViews.DbMappingView
            ' EffectiveDate and RateTypeCode pass through unchanged. The two cutoff values appear
            ' as provider payment, then family fee, in both this constructor and the one in
            ' GetView560.
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpFTCutoff
        [CAREData.Store.tlkpFTCutoff](T1.tlkpFTCutoff_FTCutoffID, T1.tlkpFTCutoff_EffectiveDate, T1.tlkpFTCutoff_RateTypeCode, T1.tlkpFTCutoff_FTCutoffProviderPayment, T1.tlkpFTCutoff_FTCutoffFamilyFee)
    FROM (
        SELECT 
            T.ID AS tlkpFTCutoff_FTCutoffID, 
            T.EffectiveDate AS tlkpFTCutoff_EffectiveDate, 
            T.RateTypeCode AS tlkpFTCutoff_RateTypeCode, 
            T.ProviderPaymentCutoff AS tlkpFTCutoff_FTCutoffProviderPayment, 
            T.FamilyFeeCutoff AS tlkpFTCutoff_FTCutoffFamilyFee, 
            True AS _from0
        FROM CAREEntities.FullTimeCutoffs AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for FullTimeCutoffs, undoing those renames. For example, FTCutoffID becomes
        ''' ID and FTCutoffProviderPayment becomes ProviderPaymentCutoff.
        ''' </summary>
        Private Shared Function GetView560() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FullTimeCutoffs
        [CAREData.FullTimeCutoff](T1.FullTimeCutoff_ID, T1.FullTimeCutoff_EffectiveDate, T1.FullTimeCutoff_RateTypeCode, T1.FullTimeCutoff_ProviderPaymentCutoff, T1.FullTimeCutoff_FamilyFeeCutoff)
    FROM (
        SELECT 
            T.FTCutoffID AS FullTimeCutoff_ID, 
            T.EffectiveDate AS FullTimeCutoff_EffectiveDate, 
            T.RateTypeCode AS FullTimeCutoff_RateTypeCode, 
            T.FTCutoffProviderPayment AS FullTimeCutoff_ProviderPaymentCutoff, 
            T.FTCutoffFamilyFee AS FullTimeCutoff_FamilyFeeCutoff, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpFTCutoff AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side tlkpHoliday, built from Holidays: Date becomes HolidayDate, Name becomes
        ''' Holiday, and Federal keeps its name.
        ''' </summary>
        Private Shared Function GetView561() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpHoliday
        [CAREData.Store.tlkpHoliday](T1.tlkpHoliday_HolidayID, T1.tlkpHoliday_HolidayDate, T1.tlkpHoliday_Holiday, T1.tlkpHoliday_Federal)
    FROM (
        SELECT 
            T.ID AS tlkpHoliday_HolidayID, 
            T.Date AS tlkpHoliday_HolidayDate, 
            T.Name AS tlkpHoliday_Holiday, 
            T.Federal AS tlkpHoliday_Federal, 
            True AS _from0
        FROM CAREEntities.Holidays AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for Holidays: HolidayDate, Holiday and Federal become Date, Name and Federal.
        ''' </summary>
        Private Shared Function GetView562() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing Holidays
        [CAREData.Holiday](T1.Holiday_ID, T1.Holiday_Date, T1.Holiday_Name, T1.Holiday_Federal)
    FROM (
        SELECT 
            T.HolidayID AS Holiday_ID, 
            T.HolidayDate AS Holiday_Date, 
            T.Holiday AS Holiday_Name, 
            T.Federal AS Holiday_Federal, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpHoliday AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side tlkpIncomeAssessment, built from IncomeAssessments: ID and Name become
        ''' IncomeAssessmentID and IncomeAssessment.
        ''' </summary>
        Private Shared Function GetView563() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpIncomeAssessment
        [CAREData.Store.tlkpIncomeAssessment](T1.tlkpIncomeAssessment_IncomeAssessmentID, T1.tlkpIncomeAssessment_IncomeAssessment)
    FROM (
        SELECT 
            T.ID AS tlkpIncomeAssessment_IncomeAssessmentID, 
            T.Name AS tlkpIncomeAssessment_IncomeAssessment, 
            True AS _from0
        FROM CAREEntities.IncomeAssessments AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for IncomeAssessments, reversing those two renames.
        ''' </summary>
        Private Shared Function GetView564() As MappingViews.DbMappingView
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing IncomeAssessments
        [CAREData.IncomeAssessment](T1.IncomeAssessment_ID, T1.IncomeAssessment_Name)
    FROM (
        SELECT 
            T.IncomeAssessmentID AS IncomeAssessment_ID, 
            T.IncomeAssessment AS IncomeAssessment_Name, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpIncomeAssessment AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side tblCaseNumberMask, built from CaseNumberInputMasks. Its store columns carry
        ''' an Input prefix: ID, Length and Value become InputID, InputLength and InputMask.
        ''' </summary>
        Private Shared Function GetView565() As MappingViews.DbMappingView
            ' Value is bracketed for the same keyword reason as in GetView537. For example, an
            ' entity's Value text ends up in the InputMask column, while Length goes to
            ' InputLength unchanged in content.
            Return New MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblCaseNumberMask
        [CAREData.Store.tblCaseNumberMask](T1.tblCaseNumberMask_InputID, T1.tblCaseNumberMask_InputLength, T1.tblCaseNumberMask_InputMask)
    FROM (
        SELECT 
            T.ID AS tblCaseNumberMask_InputID, 
            T.Length AS tblCaseNumberMask_InputLength, 
            T.[Value] AS tblCaseNumberMask_InputMask, 
            True AS _from0
        FROM CAREEntities.CaseNumberInputMasks AS T
    ) AS T1")
        End Function

    End Class

End Namespace
