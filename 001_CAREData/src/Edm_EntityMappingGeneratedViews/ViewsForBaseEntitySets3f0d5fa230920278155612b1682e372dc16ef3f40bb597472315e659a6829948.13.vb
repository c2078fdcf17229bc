' Supplies precompiled Entity Framework 6 mapping views as Entity SQL text. There is one shared
' function per entity set or association set, and each wraps its query in a DbMappingView. Every
' view reads one store table under CAREDataStoreContainer, renames its columns in an inner SELECT,
' and feeds the renamed values by position into a CAREData type constructor in the outer SELECT
' VALUE. Most sets are plain column-to-property copies. The Users view also attaches references to
' Divisions and Groups, and two further views derive the matching association sets from the same
' tlkpUser rows. The functions share no state and can be called in any order, since each call
' builds a new DbMappingView from a fixed string.
Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews

    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache

        ''' <summary>
        ''' Builds the Divisions view from tlkpDivision. The store column named Division becomes the
        ''' Name property, so a row with DivisionID 3 and Division "North" yields a Division whose
        ''' ID is 3 and Name is "North". ReferenceNumberRequired, DivisionCode and Inactive keep
        ''' their store names after the Division_ prefix and are copied unchanged.
        ''' </summary>
        Private Shared Function GetView240() As DbMappingView
            ' The text starts with a line break and ends each clause with vbCrLf, so the query is
            ' one multi-line Entity SQL string. The line breaks are only whitespace to the parser;
            ' what matters is the words and their order.
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing Divisions" & vbCrLf &
                "        [CAREData.Division](T1.Division_ID, T1.Division_Name, T1.Division_ReferenceNumberRequired, T1.Division_DivisionCode, T1.Division_Inactive)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.DivisionID AS Division_ID, " & vbCrLf &
                "            T.Division AS Division_Name, " & vbCrLf &
                "            T.ReferenceNumberRequired AS Division_ReferenceNumberRequired, " & vbCrLf &
                "            T.DivisionCode AS Division_DivisionCode, " & vbCrLf &
                "            T.Inactive AS Division_Inactive, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpDivision AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' A three-column lookup: EthnicityID, Ethnicity and EthnicityCode fill ID, Name and Code,
        ''' in that order. The [CAREData.Ethnicity] constructor matches its arguments by position,
        ''' not by alias. Reordering the inner SELECT alone changes nothing, but reordering the
        ''' constructor list moves values into different properties.
        ''' </summary>
        Private Shared Function GetView241() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing Ethnicities" & vbCrLf &
                "        [CAREData.Ethnicity](T1.Ethnicity_ID, T1.Ethnicity_Name, T1.Ethnicity_Code)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.EthnicityID AS Ethnicity_ID, " & vbCrLf &
                "            T.Ethnicity AS Ethnicity_Name, " & vbCrLf &
                "            T.EthnicityCode AS Ethnicity_Code, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpEthnicity AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Uses the same ID, Name, Code shape as the other small lookups. The store column
        ''' FamilyMember, which repeats the table's base name, is the one renamed to Name. Every
        ''' tlkpFamilyMember row becomes one FamilyMember, because there is no WHERE clause at any
        ''' level.
        ''' </summary>
        Private Shared Function GetView242() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing FamilyMembers" & vbCrLf &
                "        [CAREData.FamilyMember](T1.FamilyMember_ID, T1.FamilyMember_Name, T1.FamilyMember_Code)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.FamilyMemberID AS FamilyMember_ID, " & vbCrLf &
                "            T.FamilyMember AS FamilyMember_Name, " & vbCrLf &
                "            T.FamilyMemberCode AS FamilyMember_Code, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpFamilyMember AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps tlkpGender the same way: GenderID to ID, Gender to Name, GenderCode to Code. No
        ''' filtering or conversion is applied, so stored nulls and duplicates pass through exactly
        ''' as the table holds them.
        ''' </summary>
        Private Shared Function GetView243() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing Genders" & vbCrLf &
                "        [CAREData.Gender](T1.Gender_ID, T1.Gender_Name, T1.Gender_Code)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.GenderID AS Gender_ID, " & vbCrLf &
                "            T.Gender AS Gender_Name, " & vbCrLf &
                "            T.GenderCode AS Gender_Code, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpGender AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Adds two flags, ApplyToSubsidy and ApplyToFoodProgram, after the usual ID, Name and
        ''' Code. The view copies them as stored, without conversion. A new flag would need an alias
        ''' in the inner SELECT and a slot in the constructor at the position of the matching
        ''' property.
        ''' </summary>
        Private Shared Function GetView244() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing IncomeSources" & vbCrLf &
                "        [CAREData.IncomeSource](T1.IncomeSource_ID, T1.IncomeSource_Name, T1.IncomeSource_Code, T1.IncomeSource_ApplyToSubsidy, T1.IncomeSource_ApplyToFoodProgram)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.IncomeSourceID AS IncomeSource_ID, " & vbCrLf &
                "            T.IncomeSource AS IncomeSource_Name, " & vbCrLf &
                "            T.IncomeSourceCode AS IncomeSource_Code, " & vbCrLf &
                "            T.ApplyToSubsidy AS IncomeSource_ApplyToSubsidy, " & vbCrLf &
                "            T.ApplyToFoodProgram AS IncomeSource_ApplyToFoodProgram, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpIncomeSource AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps tlkpNativeLanguage with the ID, Name, Code pattern. NativeLanguage becomes Name,
        ''' and NativeLanguageCode becomes Code.
        ''' </summary>
        Private Shared Function GetView245() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing NativeLanguages" & vbCrLf &
                "        [CAREData.NativeLanguage](T1.NativeLanguage_ID, T1.NativeLanguage_Name, T1.NativeLanguage_Code)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.NativeLanguageID AS NativeLanguage_ID, " & vbCrLf &
                "            T.NativeLanguage AS NativeLanguage_Name, " & vbCrLf &
                "            T.NativeLanguageCode AS NativeLanguage_Code, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpNativeLanguage AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Name comes from the PayPeriod column. AnnualConversionFactor is passed through as the
        ''' third argument without any arithmetic in the view, so the entity holds exactly the
        ''' stored factor.
        ''' </summary>
        Private Shared Function GetView246() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing PayPeriods" & vbCrLf &
                "        [CAREData.PayPeriod](T1.PayPeriod_ID, T1.PayPeriod_Name, T1.PayPeriod_AnnualConversionFactor)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.PayPeriodID AS PayPeriod_ID, " & vbCrLf &
                "            T.PayPeriod AS PayPeriod_Name, " & vbCrLf &
                "            T.AnnualConversionFactor AS PayPeriod_AnnualConversionFactor, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpPayPeriod AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' The Relationship column is written as T.[Relationship] with brackets. RELATIONSHIP is
        ''' also an Entity SQL keyword, as its use in the Users view shows, so the brackets keep it
        ''' read as a column name. The neighbouring RelationshipID and RelationshipCode need no
        ''' escaping.
        ''' </summary>
        Private Shared Function GetView247() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing Relationships" & vbCrLf &
                "        [CAREData.Relationship](T1.Relationship_ID, T1.Relationship_Name, T1.Relationship_Code)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.RelationshipID AS Relationship_ID, " & vbCrLf &
                "            T.[Relationship] AS Relationship_Name, " & vbCrLf &
                "            T.RelationshipCode AS Relationship_Code, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpRelationship AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps tlkpTerminationReason onto ID, Name and Code. TerminationReason becomes Name, the
        ''' same renaming used by the other single-name lookups.
        ''' </summary>
        Private Shared Function GetView248() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing TerminationReasons" & vbCrLf &
                "        [CAREData.TerminationReason](T1.TerminationReason_ID, T1.TerminationReason_Name, T1.TerminationReason_Code)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.TerminationReasonID AS TerminationReason_ID, " & vbCrLf &
                "            T.TerminationReason AS TerminationReason_Name, " & vbCrLf &
                "            T.TerminationReasonCode AS TerminationReason_Code, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpTerminationReason AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds FamilyIncomes from tlnkFamilyIncome, using 27 positional constructor arguments.
        ''' The store column IncomeFeeID is exposed as FamilyIncomeFeeHistoryID. This is the one
        ''' alias here whose property name differs from its column, so a search by column name will
        ''' not find the property. The unnumbered IncomePayPeriod and IncomePayPeriodMultiplier come
        ''' before CalcTotalAmount1 to 5, and the numbered pay periods and descriptions follow.
        ''' IncomeSourceID and FamilyMemberID are copied as scalar values; this view adds no
        ''' RELATIONSHIP clause, so it builds no references.
        ''' </summary>
        Private Shared Function GetView249() As DbMappingView
            ' A new or removed column must be changed in both lists at the same position. If the
            ' constructor list is off by one slot, each later value goes to the wrong property, or
            ' the view fails if the types do not match.
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing FamilyIncomes" & vbCrLf &
                "        [CAREData.FamilyIncome](T1.FamilyIncome_ID, T1.FamilyIncome_IncomeAmount, T1.FamilyIncome_FamilyMemberName, T1.FamilyIncome_FamilyIncomeFeeHistoryID, T1.FamilyIncome_IncomeSourceID, T1.FamilyIncome_FamilyMemberID, T1.FamilyIncome_IncomeDescription, T1.FamilyIncome_IncomeCalculationMethod, T1.FamilyIncome_IncomePayPeriod, T1.FamilyIncome_IncomePayPeriodMultiplier, T1.FamilyIncome_CalcTotalAmount1, T1.FamilyIncome_CalcTotalAmount2, T1.FamilyIncome_CalcTotalAmount3, T1.FamilyIncome_CalcTotalAmount4, T1.FamilyIncome_CalcTotalAmount5, T1.FamilyIncome_IncomePayPeriod2, T1.FamilyIncome_IncomePayPeriodMultiplier2, T1.FamilyIncome_IncomePayPeriod3, T1.FamilyIncome_IncomePayPeriodMultiplier3, T1.FamilyIncome_IncomePayPeriod4, T1.FamilyIncome_IncomePayPeriodMultiplier4, T1.FamilyIncome_IncomePayPeriod5, T1.FamilyIncome_IncomePayPeriodMultiplier5, T1.FamilyIncome_IncomeDescription2, T1.FamilyIncome_IncomeDescription3, T1.FamilyIncome_IncomeDescription4, T1.FamilyIncome_IncomeDescription5)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.FamilyIncomeID AS FamilyIncome_ID, " & vbCrLf &
                "            T.IncomeAmount AS FamilyIncome_IncomeAmount, " & vbCrLf &
                "            T.FamilyMemberName AS FamilyIncome_FamilyMemberName, " & vbCrLf &
                "            T.IncomeFeeID AS FamilyIncome_FamilyIncomeFeeHistoryID, " & vbCrLf &
                "            T.IncomeSourceID AS FamilyIncome_IncomeSourceID, " & vbCrLf &
                "            T.FamilyMemberID AS FamilyIncome_FamilyMemberID, " & vbCrLf &
                "            T.IncomeDescription AS FamilyIncome_IncomeDescription, " & vbCrLf &
                "            T.IncomeCalculationMethod AS FamilyIncome_IncomeCalculationMethod, " & vbCrLf &
                "            T.IncomePayPeriod AS FamilyIncome_IncomePayPeriod, " & vbCrLf &
                "            T.IncomePayPeriodMultiplier AS FamilyIncome_IncomePayPeriodMultiplier, " & vbCrLf &
                "            T.CalcTotalAmount1 AS FamilyIncome_CalcTotalAmount1, " & vbCrLf &
                "            T.CalcTotalAmount2 AS FamilyIncome_CalcTotalAmount2, " & vbCrLf &
                "            T.CalcTotalAmount3 AS FamilyIncome_CalcTotalAmount3, " & vbCrLf &
                "            T.CalcTotalAmount4 AS FamilyIncome_CalcTotalAmount4, " & vbCrLf &
                "            T.CalcTotalAmount5 AS FamilyIncome_CalcTotalAmount5, " & vbCrLf &
                "            T.IncomePayPeriod2 AS FamilyIncome_IncomePayPeriod2, " & vbCrLf &
                "            T.IncomePayPeriodMultiplier2 AS FamilyIncome_IncomePayPeriodMultiplier2, " & vbCrLf &
                "            T.IncomePayPeriod3 AS FamilyIncome_IncomePayPeriod3, " & vbCrLf &
                "            T.IncomePayPeriodMultiplier3 AS FamilyIncome_IncomePayPeriodMultiplier3, " & vbCrLf &
                "            T.IncomePayPeriod4 AS FamilyIncome_IncomePayPeriod4, " & vbCrLf &
                "            T.IncomePayPeriodMultiplier4 AS FamilyIncome_IncomePayPeriodMultiplier4, " & vbCrLf &
                "            T.IncomePayPeriod5 AS FamilyIncome_IncomePayPeriod5, " & vbCrLf &
                "            T.IncomePayPeriodMultiplier5 AS FamilyIncome_IncomePayPeriodMultiplier5, " & vbCrLf &
                "            T.IncomeDescription2 AS FamilyIncome_IncomeDescription2, " & vbCrLf &
                "            T.IncomeDescription3 AS FamilyIncome_IncomeDescription3, " & vbCrLf &
                "            T.IncomeDescription4 AS FamilyIncome_IncomeDescription4, " & vbCrLf &
                "            T.IncomeDescription5 AS FamilyIncome_IncomeDescription5, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlnkFamilyIncome AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Counties come from tsysFIPSCounty. The store columns carry a FIPS prefix that the
        ''' properties drop, so FIPSCountyID, FIPSCounty and FIPSCountyCode become ID, Name and
        ''' Code. Renaming a County property means editing the alias and the constructor argument,
        ''' while the FIPS column names stay as they are.
        ''' </summary>
        Private Shared Function GetView250() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing Counties" & vbCrLf &
                "        [CAREData.County](T1.County_ID, T1.County_Name, T1.County_Code)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.FIPSCountyID AS County_ID, " & vbCrLf &
                "            T.FIPSCounty AS County_Name, " & vbCrLf &
                "            T.FIPSCountyCode AS County_Code, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tsysFIPSCounty AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' GroupName becomes Name, and DisplayLicenseExpirationNotice is copied unchanged as the
        ''' third argument. The Users view and the user-to-group association view build references
        ''' into this set by GroupID.
        ''' </summary>
        Private Shared Function GetView251() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing Groups" & vbCrLf &
                "        [CAREData.Group](T1.Group_ID, T1.Group_Name, T1.Group_DisplayLicenseExpirationNotice)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.GroupID AS Group_ID, " & vbCrLf &
                "            T.GroupName AS Group_Name, " & vbCrLf &
                "            T.DisplayLicenseExpirationNotice AS Group_DisplayLicenseExpirationNotice, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpGroup AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the Users view from tlkpUser, with 20 scalar properties taken in constructor
        ''' order. DivisionID and GroupID are selected into the inner query under bracketed dotted
        ''' aliases, but they are not constructor arguments. They only supply key values for the
        ''' relationship ends. CELDivisionID is a separate column that is copied as an ordinary
        ''' scalar.
        ''' </summary>
        Private Shared Function GetView252() As DbMappingView
            ' WITH RELATIONSHIP turns each key into a reference. CREATEREF builds a Division
            ' reference in CAREEntities.Divisions from DivisionID and a Group reference in
            ' CAREEntities.Groups from GroupID, then attaches each to the User as the Division or
            ' tlkpGroup end of its association. The dotted aliases need brackets because of the
            ' dots. Renaming one means changing both the inner SELECT and the ROW that reads it.
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing Users" & vbCrLf &
                "        [CAREData.User](T1.User_ID, T1.User_FirstName, T1.User_LastName, T1.User_Logon, T1.User_Password, T1.User_PasswordDate, T1.User_PasswordExpirationDays, T1.User_ForcePasswordChange, T1.User_LoggedIn, T1.User_WLLoggedIn, T1.User_HostName, T1.User_DivisionAdmin, T1.User_CELDivisionID, T1.User_CELDivisionAdmin, T1.User_CELAgencyID, T1.User_CELIPAddress, T1.User_Inactive, T1.User_MachineKey, T1.User_Email, T1.User_SMSCaseloadOnly) WITH " & vbCrLf &
                "        RELATIONSHIP(CREATEREF(CAREEntities.Divisions, ROW(T1.[FK_tlkpUser_tlkpDivision.Division.ID]),[CAREData.Division]),[CAREData.FK_tlkpUser_tlkpDivision],tlkpUser,Division) " & vbCrLf &
                "        RELATIONSHIP(CREATEREF(CAREEntities.Groups, ROW(T1.[FK_tlkpUser_tlkpGroup.tlkpGroup.ID]),[CAREData.Group]),[CAREData.FK_tlkpUser_tlkpGroup],tlkpUser,tlkpGroup) " & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.UserID AS User_ID, " & vbCrLf &
                "            T.FirstName AS User_FirstName, " & vbCrLf &
                "            T.LastName AS User_LastName, " & vbCrLf &
                "            T.Logon AS User_Logon, " & vbCrLf &
                "            T.Password AS User_Password, " & vbCrLf &
                "            T.PasswordDate AS User_PasswordDate, " & vbCrLf &
                "            T.PasswordExpirationDays AS User_PasswordExpirationDays, " & vbCrLf &
                "            T.ForcePasswordChange AS User_ForcePasswordChange, " & vbCrLf &
                "            T.LoggedIn AS User_LoggedIn, " & vbCrLf &
                "            T.WLLoggedIn AS User_WLLoggedIn, " & vbCrLf &
                "            T.HostName AS User_HostName, " & vbCrLf &
                "            T.DivisionAdmin AS User_DivisionAdmin, " & vbCrLf &
                "            T.CELDivisionID AS User_CELDivisionID, " & vbCrLf &
                "            T.CELDivisionAdmin AS User_CELDivisionAdmin, " & vbCrLf &
                "            T.CELAgencyID AS User_CELAgencyID, " & vbCrLf &
                "            T.CELIPAddress AS User_CELIPAddress, " & vbCrLf &
                "            T.Inactive AS User_Inactive, " & vbCrLf &
                "            T.MachineKey AS User_MachineKey, " & vbCrLf &
                "            T.Email AS User_Email, " & vbCrLf &
                "            T.SMSCaseloadOnly AS User_SMSCaseloadOnly, " & vbCrLf &
                "            True AS _from0, " & vbCrLf &
                "            T.DivisionID AS [FK_tlkpUser_tlkpDivision.Division.ID], " & vbCrLf &
                "            T.GroupID AS [FK_tlkpUser_tlkpGroup.tlkpGroup.ID]" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpUser AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Derives the FK_tlkpUser_tlkpDivision association set from tlkpUser, because the key
        ''' lives on the user row and not in a separate table. The nesting works outward. T1 picks
        ''' DivisionID and UserID. T2 turns UserID into a reference into CAREEntities.Users. T3
        ''' turns DivisionID into a reference into CAREEntities.Divisions. The outer SELECT VALUE
        ''' then pairs the two, Division end first. For a row with UserID 7 and DivisionID 2, the
        ''' result links User 7 to Division 2.
        ''' </summary>
        Private Shared Function GetView253() As DbMappingView
            ' This view and the Users view read DivisionID from the same tlkpUser column, so the
            ' reference attached to a User and the association built here come from one value.
            ' Changing the column in one view and not the other would make the two descriptions of
            ' the link differ.
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing FK_tlkpUser_tlkpDivision" & vbCrLf &
                "        [CAREData.FK_tlkpUser_tlkpDivision](T3.[FK_tlkpUser_tlkpDivision.Division], T3.[FK_tlkpUser_tlkpDivision.tlkpUser])" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT -- Constructing Division" & vbCrLf &
                "            CreateRef(CAREEntities.Divisions, row(T2.[FK_tlkpUser_tlkpDivision.Division.ID]), [CAREData.Division]) AS [FK_tlkpUser_tlkpDivision.Division], " & vbCrLf &
                "            T2.[FK_tlkpUser_tlkpDivision.tlkpUser]" & vbCrLf &
                "        FROM (" & vbCrLf &
                "            SELECT -- Constructing tlkpUser" & vbCrLf &
                "                T1.[FK_tlkpUser_tlkpDivision.Division.ID], " & vbCrLf &
                "                CreateRef(CAREEntities.Users, row(T1.[FK_tlkpUser_tlkpDivision.tlkpUser.ID]), [CAREData.User]) AS [FK_tlkpUser_tlkpDivision.tlkpUser]" & vbCrLf &
                "            FROM (" & vbCrLf &
                "                SELECT " & vbCrLf &
                "                    T.DivisionID AS [FK_tlkpUser_tlkpDivision.Division.ID], " & vbCrLf &
                "                    T.UserID AS [FK_tlkpUser_tlkpDivision.tlkpUser.ID], " & vbCrLf &
                "                    True AS _from0" & vbCrLf &
                "                FROM CAREDataStoreContainer.tlkpUser AS T" & vbCrLf &
                "            ) AS T1" & vbCrLf &
                "        ) AS T2" & vbCrLf &
                "    ) AS T3")
        End Function

        ''' <summary>
        ''' Uses the same three-step construction as the Division association, here for
        ''' FK_tlkpUser_tlkpGroup. GroupID becomes a reference into CAREEntities.Groups and UserID a
        ''' reference into CAREEntities.Users, with the tlkpGroup end listed first. The end names
        ''' tlkpGroup and tlkpUser are the same ones used in the second RELATIONSHIP clause of the
        ''' Users view.
        ''' </summary>
        Private Shared Function GetView254() As DbMappingView
            ' Each tlkpUser row yields one association instance, because there is no filter or
            ' join. For example, UserID 7 with GroupID 4 produces a single link between User 7 and
            ' Group 4.
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing FK_tlkpUser_tlkpGroup" & vbCrLf &
                "        [CAREData.FK_tlkpUser_tlkpGroup](T3.[FK_tlkpUser_tlkpGroup.tlkpGroup], T3.[FK_tlkpUser_tlkpGroup.tlkpUser])" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT -- Constructing tlkpGroup" & vbCrLf &
                "            CreateRef(CAREEntities.Groups, row(T2.[FK_tlkpUser_tlkpGroup.tlkpGroup.ID]), [CAREData.Group]) AS [FK_tlkpUser_tlkpGroup.tlkpGroup], " & vbCrLf &
                "            T2.[FK_tlkpUser_tlkpGroup.tlkpUser]" & vbCrLf &
                "        FROM (" & vbCrLf &
                "            SELECT -- Constructing tlkpUser" & vbCrLf &
                "                T1.[FK_tlkpUser_tlkpGroup.tlkpGroup.ID], " & vbCrLf &
                "                CreateRef(CAREEntities.Users, row(T1.[FK_tlkpUser_tlkpGroup.tlkpUser.ID]), [CAREData.User]) AS [FK_tlkpUser_tlkpGroup.tlkpUser]" & vbCrLf &
                "            FROM (" & vbCrLf &
                "                SELECT " & vbCrLf &
                "                    T.GroupID AS [FK_tlkpUser_tlkpGroup.tlkpGroup.ID], " & vbCrLf &
                "                    T.UserID AS [FK_tlkpUser_tlkpGroup.tlkpUser.ID], " & vbCrLf &
                "                    True AS _from0" & vbCrLf &
                "                FROM CAREDataStoreContainer.tlkpUser AS T" & vbCrLf &
                "            ) AS T1" & vbCrLf &
                "        ) AS T2" & vbCrLf &
                "    ) AS T3")
        End Function

        ''' <summary>
        ''' Objects come from tlkpObject. ObjectName, ObjectAlias and ObjectDescription drop their
        ''' Object prefix in the aliases, and CARENETObjectName keeps its full name. ObjectTypeID is
        ''' carried as a plain scalar; this view does not build a reference to ObjectTypes.
        ''' </summary>
        Private Shared Function GetView255() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing Objects" & vbCrLf &
                "        [CAREData.Object](T1.Object_ID, T1.Object_Name, T1.Object_Alias, T1.Object_Description, T1.Object_ObjectTypeID, T1.Object_CARENETObjectName)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.ObjectID AS Object_ID, " & vbCrLf &
                "            T.ObjectName AS Object_Name, " & vbCrLf &
                "            T.ObjectAlias AS Object_Alias, " & vbCrLf &
                "            T.ObjectDescription AS Object_Description, " & vbCrLf &
                "            T.ObjectTypeID AS Object_ObjectTypeID, " & vbCrLf &
                "            T.CARENETObjectName AS Object_CARENETObjectName, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpObject AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Maps tlkpObjectControl onto 12 constructor arguments. ObjectControlID becomes ID, and
        ''' every other column keeps its store name after the ObjectControl_ prefix. RowSource,
        ''' ColumnCount and DisplayColumn are copied unchanged. ObjectID is a scalar here, with no
        ''' RELATIONSHIP clause linking it to Objects.
        ''' </summary>
        Private Shared Function GetView256() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing ObjectControls" & vbCrLf &
                "        [CAREData.ObjectControl](T1.ObjectControl_ID, T1.ObjectControl_ControlType, T1.ObjectControl_ObjectSub1, T1.ObjectControl_ObjectSub2, T1.ObjectControl_ControlName, T1.ObjectControl_ControlAlias, T1.ObjectControl_RowSource, T1.ObjectControl_ColumnCount, T1.ObjectControl_DisplayColumn, T1.ObjectControl_ObjectID, T1.ObjectControl_CARENETControlName, T1.ObjectControl_CARENETObjectSub)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.ObjectControlID AS ObjectControl_ID, " & vbCrLf &
                "            T.ControlType AS ObjectControl_ControlType, " & vbCrLf &
                "            T.ObjectSub1 AS ObjectControl_ObjectSub1, " & vbCrLf &
                "            T.ObjectSub2 AS ObjectControl_ObjectSub2, " & vbCrLf &
                "            T.ControlName AS ObjectControl_ControlName, " & vbCrLf &
                "            T.ControlAlias AS ObjectControl_ControlAlias, " & vbCrLf &
                "            T.RowSource AS ObjectControl_RowSource, " & vbCrLf &
                "            T.ColumnCount AS ObjectControl_ColumnCount, " & vbCrLf &
                "            T.DisplayColumn AS ObjectControl_DisplayColumn, " & vbCrLf &
                "            T.ObjectID AS ObjectControl_ObjectID, " & vbCrLf &
                "            T.CARENETControlName AS ObjectControl_CARENETControlName, " & vbCrLf &
                "            T.CARENETObjectSub AS ObjectControl_CARENETObjectSub, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpObjectControl AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' The smallest view in the set: only ObjectTypeID and ObjectType, which become ID and
        ''' Name.
        ''' </summary>
        Private Shared Function GetView257() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing ObjectTypes" & vbCrLf &
                "        [CAREData.ObjectType](T1.ObjectType_ID, T1.ObjectType_Name)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.ObjectTypeID AS ObjectType_ID, " & vbCrLf &
                "            T.ObjectType AS ObjectType_Name, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlkpObjectType AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' SecurityRights come from tlnkSecurity, and SecurityID becomes ID. GroupID and ObjectID
        ''' are copied as scalar properties. Unlike the GroupID on tlkpUser, they produce no
        ''' RELATIONSHIP clause and no association view here. CanView, CanAdd, CanEdit and CanDelete
        ''' are passed through as stored, so any combining of rights happens outside this view.
        ''' </summary>
        Private Shared Function GetView258() As DbMappingView
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing SecurityRights" & vbCrLf &
                "        [CAREData.SecurityRight](T1.SecurityRight_ID, T1.SecurityRight_GroupID, T1.SecurityRight_ObjectID, T1.SecurityRight_CanView, T1.SecurityRight_CanAdd, T1.SecurityRight_CanEdit, T1.SecurityRight_CanDelete)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.SecurityID AS SecurityRight_ID, " & vbCrLf &
                "            T.GroupID AS SecurityRight_GroupID, " & vbCrLf &
                "            T.ObjectID AS SecurityRight_ObjectID, " & vbCrLf &
                "            T.CanView AS SecurityRight_CanView, " & vbCrLf &
                "            T.CanAdd AS SecurityRight_CanAdd, " & vbCrLf &
                "            T.CanEdit AS SecurityRight_CanEdit, " & vbCrLf &
                "            T.CanDelete AS SecurityRight_CanDelete, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tlnkSecurity AS T" & vbCrLf &
                "    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds Children from tblChild, using 42 positional constructor arguments. Several
        ''' columns are renamed: ChildUniqueIdentifier becomes UniqueIdentifier, SecondaryChildID
        ''' becomes SecondaryID, and ChildUniqueID becomes UniqueID. AVS_StateID and AVS_PersonID
        ''' are aliased as bracketed dotted names rather than with the Child_ prefix, and the
        ''' constructor reads them under the same bracketed names. FamilyID, EthnicityID, GenderID
        ''' and the other ID columns are scalars, since this view builds no references.
        ''' </summary>
        Private Shared Function GetView259() As DbMappingView
            ' With this many arguments, a new column needs an alias in the inner SELECT and an
            ' inserted slot at the matching position in the constructor list. Appending the column
            ' to only one of the two lists shifts nothing but leaves the view inconsistent with
            ' the Child type.
            Return New DbMappingView(vbCrLf &
                "    SELECT VALUE -- Constructing Children" & vbCrLf &
                "        [CAREData.Child](T1.Child_ID, T1.Child_UniqueIdentifier, T1.Child_CaseNumber, T1.Child_FirstName, T1.Child_LastName, T1.Child_BirthDate, T1.Child_ConcurrentCare, T1.Child_FirstEnrolled, T1.Child_TermDate, T1.Child_LOA, T1.Child_LOAStartDate, T1.Child_LOAStopDate, T1.Child_SSN, T1.Child_SecondaryID, T1.Child_FosterChild, T1.Child_Exclude9600, T1.Child_CD9608OnFile, T1.Child_CD9608Transfer, T1.Child_CD9608TransferDate, T1.Child_CD9608EstimatedMonthlySavings, T1.Child_CD9608ReasonForRemainingInSubsidizedCare, T1.Child_IntakeIDCH, T1.Child_UpdateUserID, T1.Child_UpdateDate, T1.Child_EntryUserID, T1.Child_EntryDate, T1.Child_UniqueID, T1.Child_FamilyID, T1.Child_EthnicityID, T1.Child_GenderID, T1.Child_NativeLanguageID, T1.Child_TerminationReasonID, T1.Child_DefaultProgramID, T1.Child_GEARSClientID, T1.Child_GuardianChild, T1.Child_PhysicianName, T1.Child_PhysicianPhoneNumber, T1.Child_MiddleName, T1.Child_ExcludeFromFoodProgram, T1.[Child.AVS_StateID], T1.[Child.AVS_PersonID], T1.Child_GradeLevelID)" & vbCrLf &
                "    FROM (" & vbCrLf &
                "        SELECT " & vbCrLf &
                "            T.ChildID AS Child_ID, " & vbCrLf &
                "            T.ChildUniqueIdentifier AS Child_UniqueIdentifier, " & vbCrLf &
                "            T.CaseNumber AS Child_CaseNumber, " & vbCrLf &
                "            T.FirstName AS Child_FirstName, " & vbCrLf &
                "            T.LastName AS Child_LastName, " & vbCrLf &
                "            T.BirthDate AS Child_BirthDate, " & vbCrLf &
                "            T.ConcurrentCare AS Child_ConcurrentCare, " & vbCrLf &
                "            T.FirstEnrolled AS Child_FirstEnrolled, " & vbCrLf &
                "            T.TermDate AS Child_TermDate, " & vbCrLf &
                "            T.LOA AS Child_LOA, " & vbCrLf &
                "            T.LOAStartDate AS Child_LOAStartDate, " & vbCrLf &
                "            T.LOAStopDate AS Child_LOAStopDate, " & vbCrLf &
                "            T.SSN AS Child_SSN, " & vbCrLf &
                "            T.SecondaryChildID AS Child_SecondaryID, " & vbCrLf &
                "            T.FosterChild AS Child_FosterChild, " & vbCrLf &
                "            T.Exclude9600 AS Child_Exclude9600, " & vbCrLf &
                "            T.CD9608OnFile AS Child_CD9608OnFile, " & vbCrLf &
                "            T.CD9608Transfer AS Child_CD9608Transfer, " & vbCrLf &
                "            T.CD9608TransferDate AS Child_CD9608TransferDate, " & vbCrLf &
                "            T.CD9608EstimatedMonthlySavings AS Child_CD9608EstimatedMonthlySavings, " & vbCrLf &
                "            T.CD9608ReasonForRemainingInSubsidizedCare AS Child_CD9608ReasonForRemainingInSubsidizedCare, " & vbCrLf &
                "            T.IntakeIDCH AS Child_IntakeIDCH, " & vbCrLf &
                "            T.UpdateUserID AS Child_UpdateUserID, " & vbCrLf &
                "            T.UpdateDate AS Child_UpdateDate, " & vbCrLf &
                "            T.EntryUserID AS Child_EntryUserID, " & vbCrLf &
                "            T.EntryDate AS Child_EntryDate, " & vbCrLf &
                "            T.ChildUniqueID AS Child_UniqueID, " & vbCrLf &
                "            T.FamilyID AS Child_FamilyID, " & vbCrLf &
                "            T.EthnicityID AS Child_EthnicityID, " & vbCrLf &
                "            T.GenderID AS Child_GenderID, " & vbCrLf &
                "            T.NativeLanguageID AS Child_NativeLanguageID, " & vbCrLf &
                "            T.TerminationReasonID AS Child_TerminationReasonID, " & vbCrLf &
                "            T.DefaultProgramID AS Child_DefaultProgramID, " & vbCrLf &
                "            T.GEARSClientID AS Child_GEARSClientID, " & vbCrLf &
                "            T.GuardianChild AS Child_GuardianChild, " & vbCrLf &
                "            T.PhysicianName AS Child_PhysicianName, " & vbCrLf &
                "            T.PhysicianPhoneNumber AS Child_PhysicianPhoneNumber, " & vbCrLf &
                "            T.MiddleName AS Child_MiddleName, " & vbCrLf &
                "            T.ExcludeFromFoodProgram AS Child_ExcludeFromFoodProgram, " & vbCrLf &
                "            T.AVS_StateID AS [Child.AVS_StateID], " & vbCrLf &
                "            T.AVS_PersonID AS [Child.AVS_PersonID], " & vbCrLf &
                "            T.GradeLevelID AS Child_GradeLevelID, " & vbCrLf &
                "            True AS _from0" & vbCrLf &
                "        FROM CAREDataStoreContainer.tblChild AS T" & vbCrLf &
                "    ) AS T1")
        End Function

    End Class
End Namespace
