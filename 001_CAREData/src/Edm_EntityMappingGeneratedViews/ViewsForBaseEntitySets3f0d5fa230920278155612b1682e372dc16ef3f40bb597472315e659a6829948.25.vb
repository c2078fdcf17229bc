' Supplies precompiled Entity SQL mapping views that Entity Framework reads through
' DbMappingViewCache, so it does not have to build them from the mapping at startup. Each private
' shared GetView method returns one DbMappingView, and its text projects the rows of one side of
' the mapping into entity instances of the other side. Most tables come in pairs. The first view
' of a pair rebuilds the store-side entity from the conceptual entity set, which is what writes
' use, and the second rebuilds the conceptual entity from the store table, which is what queries
' use. The two views of a pair must remain exact inverses, column for column, or data saved
' through one would not read back the same through the other.
#Region "Imports"

Imports System.Data.Entity.Infrastructure.MappingViews

#End Region

Namespace Edm_EntityMappingGeneratedViews

    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache

        ''' <summary>
        ''' Query view for the aspnetMemberships conceptual set, read straight from the
        ''' aspnet_Membership store table with no matching store-side view in this group.
        ''' </summary>
        Private Shared Function GetView506() As DbMappingView
            ' The inner select renames every store column with an aspnetMembership_ prefix, and
            ' the outer type constructor takes those values by position, so the argument order
            ' must match the declared property order of CAREData.aspnetMembership. Store column
            ' UserId becomes the entity's ID. The _from0 flag is computed but never read by the
            ' outer projection.
            Return New DbMappingView("
    SELECT VALUE -- Constructing aspnetMemberships
        [CAREData.aspnetMembership](T1.aspnetMembership_ApplicationId, T1.aspnetMembership_ID, T1.aspnetMembership_Password, T1.aspnetMembership_PasswordFormat, T1.aspnetMembership_PasswordSalt, T1.aspnetMembership_MobilePIN, T1.aspnetMembership_Email, T1.aspnetMembership_LoweredEmail, T1.aspnetMembership_PasswordQuestion, T1.aspnetMembership_PasswordAnswer, T1.aspnetMembership_IsApproved, T1.aspnetMembership_IsLockedOut, T1.aspnetMembership_CreateDate, T1.aspnetMembership_LastLoginDate, T1.aspnetMembership_LastPasswordChangedDate, T1.aspnetMembership_LastLockoutDate, T1.aspnetMembership_FailedPasswordAttemptCount, T1.aspnetMembership_FailedPasswordAttemptWindowStart, T1.aspnetMembership_FailedPasswordAnswerAttemptCount, T1.aspnetMembership_FailedPasswordAnswerAttemptWindowStart, T1.aspnetMembership_Comment)
    FROM (
        SELECT 
            T.ApplicationId AS aspnetMembership_ApplicationId, 
            T.UserId AS aspnetMembership_ID, 
            T.Password AS aspnetMembership_Password, 
            T.PasswordFormat AS aspnetMembership_PasswordFormat, 
            T.PasswordSalt AS aspnetMembership_PasswordSalt, 
            T.MobilePIN AS aspnetMembership_MobilePIN, 
            T.Email AS aspnetMembership_Email, 
            T.LoweredEmail AS aspnetMembership_LoweredEmail, 
            T.PasswordQuestion AS aspnetMembership_PasswordQuestion, 
            T.PasswordAnswer AS aspnetMembership_PasswordAnswer, 
            T.IsApproved AS aspnetMembership_IsApproved, 
            T.IsLockedOut AS aspnetMembership_IsLockedOut, 
            T.CreateDate AS aspnetMembership_CreateDate, 
            T.LastLoginDate AS aspnetMembership_LastLoginDate, 
            T.LastPasswordChangedDate AS aspnetMembership_LastPasswordChangedDate, 
            T.LastLockoutDate AS aspnetMembership_LastLockoutDate, 
            T.FailedPasswordAttemptCount AS aspnetMembership_FailedPasswordAttemptCount, 
            T.FailedPasswordAttemptWindowStart AS aspnetMembership_FailedPasswordAttemptWindowStart, 
            T.FailedPasswordAnswerAttemptCount AS aspnetMembership_FailedPasswordAnswerAttemptCount, 
            T.FailedPasswordAnswerAttemptWindowStart AS aspnetMembership_FailedPasswordAnswerAttemptWindowStart, 
            T.Comment AS aspnetMembership_Comment, 
            True AS _from0
        FROM CAREDataStoreContainer.aspnet_Membership AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for aspnetRoles, built from the aspnet_Roles table in the same two-level
        ''' pattern as the membership view.
        ''' </summary>
        Private Shared Function GetView507() As DbMappingView
            ' RoleId in the store maps to the entity key ID; the other four columns keep their
            ' names apart from the aspnetRole_ prefix.
            Return New DbMappingView("
    SELECT VALUE -- Constructing aspnetRoles
        [CAREData.aspnetRole](T1.aspnetRole_ApplicationId, T1.aspnetRole_ID, T1.aspnetRole_RoleName, T1.aspnetRole_LoweredRoleName, T1.aspnetRole_Description)
    FROM (
        SELECT 
            T.ApplicationId AS aspnetRole_ApplicationId, 
            T.RoleId AS aspnetRole_ID, 
            T.RoleName AS aspnetRole_RoleName, 
            T.LoweredRoleName AS aspnetRole_LoweredRoleName, 
            T.Description AS aspnetRole_Description, 
            True AS _from0
        FROM CAREDataStoreContainer.aspnet_Roles AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for the aspnet_UsersInRoles association set, built from a link table that
        ''' holds only the two foreign keys.
        ''' </summary>
        Private Shared Function GetView508() As DbMappingView
            ' Each nesting level turns one raw key into an entity reference. T1 exposes RoleId and
            ' UserId, T2 wraps UserId with CreateRef into a reference to an aspnetUsers entity,
            ' and T3 does the same for RoleId against aspnetRoles. For a row with RoleId r and
            ' UserId u, the result pairs the role whose ID is r with the user whose ID is u. The
            ' outer constructor lists the role end first and then the user end.
            Return New DbMappingView("
    SELECT VALUE -- Constructing aspnet_UsersInRoles
        [CAREData.aspnet_UsersInRoles](T3.[aspnet_UsersInRoles.aspnetRole], T3.[aspnet_UsersInRoles.aspnetUsers])
    FROM (
        SELECT -- Constructing aspnetRole
            CreateRef(CAREEntities.aspnetRoles, row(T2.[aspnet_UsersInRoles.aspnetRole.ID]), [CAREData.aspnetRole]) AS [aspnet_UsersInRoles.aspnetRole], 
            T2.[aspnet_UsersInRoles.aspnetUsers]
        FROM (
            SELECT -- Constructing aspnetUsers
                T1.[aspnet_UsersInRoles.aspnetRole.ID], 
                CreateRef(CAREEntities.aspnetUsers, row(T1.[aspnet_UsersInRoles.aspnetUsers.ID]), [CAREData.aspnetUsers]) AS [aspnet_UsersInRoles.aspnetUsers]
            FROM (
                SELECT 
                    T.RoleId AS [aspnet_UsersInRoles.aspnetRole.ID], 
                    T.UserId AS [aspnet_UsersInRoles.aspnetUsers.ID], 
                    True AS _from0
                FROM CAREDataStoreContainer.aspnet_UsersInRoles AS T
            ) AS T1
        ) AS T2
    ) AS T3")
        End Function

        ''' <summary>
        ''' Store-side view that rebuilds tblSystemSetup rows from the conceptual SystemSetups set;
        ''' it is the inverse of GetView510.
        ''' </summary>
        Private Shared Function GetView509() As DbMappingView
            ' Field and Value carry over unchanged. Value is bracketed because it is also an
            ' Entity SQL keyword, and without the brackets the text would not parse.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblSystemSetup
        [CAREData.Store.tblSystemSetup](T1.tblSystemSetup_Field, T1.tblSystemSetup_Value)
    FROM (
        SELECT 
            T.Field AS tblSystemSetup_Field, 
            T.[Value] AS tblSystemSetup_Value, 
            True AS _from0
        FROM CAREEntities.SystemSetups AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view that builds SystemSetup entities from tblSystemSetup, mirroring GetView509
        ''' column for column.
        ''' </summary>
        Private Shared Function GetView510() As DbMappingView
            ' If a column is added to the table, it has to appear both here and in GetView509, or
            ' one direction of the mapping would drop it.
            Return New DbMappingView("
    SELECT VALUE -- Constructing SystemSetups
        [CAREData.SystemSetup](T1.SystemSetup_Field, T1.SystemSetup_Value)
    FROM (
        SELECT 
            T.Field AS SystemSetup_Field, 
            T.[Value] AS SystemSetup_Value, 
            True AS _from0
        FROM CAREDataStoreContainer.tblSystemSetup AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side view for tlkpMonth, rebuilt from the conceptual Months set; it is the inverse
        ''' of GetView512.
        ''' </summary>
        Private Shared Function GetView511() As DbMappingView
            ' The names differ between the two sides. Conceptual ID, Name and NameSpanish feed
            ' store MonthID, Month and SpanishMonth, in that positional order.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpMonth
        [CAREData.Store.tlkpMonth](T1.tlkpMonth_MonthID, T1.tlkpMonth_Month, T1.tlkpMonth_SpanishMonth)
    FROM (
        SELECT 
            T.ID AS tlkpMonth_MonthID, 
            T.Name AS tlkpMonth_Month, 
            T.NameSpanish AS tlkpMonth_SpanishMonth, 
            True AS _from0
        FROM CAREEntities.Months AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for Months, built from tlkpMonth.
        ''' </summary>
        Private Shared Function GetView512() As DbMappingView
            ' This reverses the renames of GetView511. For example, a row with MonthID 3 comes
            ' back as a Month entity whose ID is 3, and its Month and SpanishMonth columns fill
            ' Name and NameSpanish.
            Return New DbMappingView("
    SELECT VALUE -- Constructing Months
        [CAREData.Month](T1.Month_ID, T1.Month_Name, T1.Month_NameSpanish)
    FROM (
        SELECT 
            T.MonthID AS Month_ID, 
            T.Month AS Month_Name, 
            T.SpanishMonth AS Month_NameSpanish, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpMonth AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side view for tlkpYear, built from the conceptual Years set.
        ''' </summary>
        Private Shared Function GetView513() As DbMappingView
            ' Conceptual ID and Name become store YearID and Year, and this must stay in step with
            ' the reverse renaming in GetView514.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpYear
        [CAREData.Store.tlkpYear](T1.tlkpYear_YearID, T1.tlkpYear_Year)
    FROM (
        SELECT 
            T.ID AS tlkpYear_YearID, 
            T.Name AS tlkpYear_Year, 
            True AS _from0
        FROM CAREEntities.Years AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for Years, built from tlkpYear; it is the inverse of GetView513.
        ''' </summary>
        Private Shared Function GetView514() As DbMappingView
            ' Store YearID is the conceptual key ID, and store Year becomes the Name property.
            Return New DbMappingView("
    SELECT VALUE -- Constructing Years
        [CAREData.Year](T1.Year_ID, T1.Year_Name)
    FROM (
        SELECT 
            T.YearID AS Year_ID, 
            T.Year AS Year_Name, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpYear AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side view for tblCalworksCaseLoad_Header, built from
        ''' CalWORKsCaseloadReportHeaders.
        ''' </summary>
        Private Shared Function GetView515() As DbMappingView
            ' The aliases here use the bracketed Table.Column form rather than an underscore
            ' prefix; they are only names inside the query and do not change the mapping. Six
            ' properties pass through by position, and the capitalisation of HeadquarteredCounty
            ' and CalWORKsAnalyst differs between the two sides.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblCalworksCaseLoad_Header
        [CAREData.Store.tblCalworksCaseLoad_Header](T1.[tblCalworksCaseLoad_Header.DivisionID], T1.[tblCalworksCaseLoad_Header.HeadQuarteredCounty], T1.[tblCalworksCaseLoad_Header.ServiceCounty], T1.[tblCalworksCaseLoad_Header.AgencyName], T1.[tblCalworksCaseLoad_Header.CalWorksAnalyst], T1.[tblCalworksCaseLoad_Header.VendorCode])
    FROM (
        SELECT 
            T.DivisionID AS [tblCalworksCaseLoad_Header.DivisionID], 
            T.HeadquarteredCounty AS [tblCalworksCaseLoad_Header.HeadQuarteredCounty], 
            T.ServiceCounty AS [tblCalworksCaseLoad_Header.ServiceCounty], 
            T.AgencyName AS [tblCalworksCaseLoad_Header.AgencyName], 
            T.CalWORKsAnalyst AS [tblCalworksCaseLoad_Header.CalWorksAnalyst], 
            T.VendorCode AS [tblCalworksCaseLoad_Header.VendorCode], 
            True AS _from0
        FROM CAREEntities.CalWORKsCaseloadReportHeaders AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for CalWORKsCaseloadReportHeaders, built from tblCalworksCaseLoad_Header,
        ''' mirroring GetView515.
        ''' </summary>
        Private Shared Function GetView516() As DbMappingView
            ' The six columns are read in the same order that GetView515 writes them, so the round
            ' trip keeps each value in its own property.
            Return New DbMappingView("
    SELECT VALUE -- Constructing CalWORKsCaseloadReportHeaders
        [CAREData.CalWORKsCaseloadReportHeader](T1.CalWORKsCaseloadReportHeader_DivisionID, T1.CalWORKsCaseloadReportHeader_HeadquarteredCounty, T1.CalWORKsCaseloadReportHeader_ServiceCounty, T1.CalWORKsCaseloadReportHeader_AgencyName, T1.CalWORKsCaseloadReportHeader_CalWORKsAnalyst, T1.CalWORKsCaseloadReportHeader_VendorCode)
    FROM (
        SELECT 
            T.DivisionID AS CalWORKsCaseloadReportHeader_DivisionID, 
            T.HeadQuarteredCounty AS CalWORKsCaseloadReportHeader_HeadquarteredCounty, 
            T.ServiceCounty AS CalWORKsCaseloadReportHeader_ServiceCounty, 
            T.AgencyName AS CalWORKsCaseloadReportHeader_AgencyName, 
            T.CalWorksAnalyst AS CalWORKsCaseloadReportHeader_CalWORKsAnalyst, 
            T.VendorCode AS CalWORKsCaseloadReportHeader_VendorCode, 
            True AS _from0
        FROM CAREDataStoreContainer.tblCalworksCaseLoad_Header AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side view for tblCD9400_Header, built from the CD9400ReportHeaders set.
        ''' </summary>
        Private Shared Function GetView517() As DbMappingView
            ' DivisionID, AgencyName and Site keep their names on both sides, so this view only
            ' reshapes the rows without renaming anything.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblCD9400_Header
        [CAREData.Store.tblCD9400_Header](T1.[tblCD9400_Header.DivisionID], T1.[tblCD9400_Header.AgencyName], T1.[tblCD9400_Header.Site])
    FROM (
        SELECT 
            T.DivisionID AS [tblCD9400_Header.DivisionID], 
            T.AgencyName AS [tblCD9400_Header.AgencyName], 
            T.Site AS [tblCD9400_Header.Site], 
            True AS _from0
        FROM CAREEntities.CD9400ReportHeaders AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for CD9400ReportHeaders, built from tblCD9400_Header; it is the inverse of
        ''' GetView517.
        ''' </summary>
        Private Shared Function GetView518() As DbMappingView
            ' The three positional arguments must follow the property order of
            ' CAREData.CD9400ReportHeader.
            Return New DbMappingView("
    SELECT VALUE -- Constructing CD9400ReportHeaders
        [CAREData.CD9400ReportHeader](T1.CD9400ReportHeader_DivisionID, T1.CD9400ReportHeader_AgencyName, T1.CD9400ReportHeader_Site)
    FROM (
        SELECT 
            T.DivisionID AS CD9400ReportHeader_DivisionID, 
            T.AgencyName AS CD9400ReportHeader_AgencyName, 
            T.Site AS CD9400ReportHeader_Site, 
            True AS _from0
        FROM CAREDataStoreContainer.tblCD9400_Header AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side view for tblCD9608B_Header, built from CD9608BReportHeaders.
        ''' </summary>
        Private Shared Function GetView519() As DbMappingView
            ' All five columns map across under identical names, and only the aliases change
            ' shape.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblCD9608B_Header
        [CAREData.Store.tblCD9608B_Header](T1.[tblCD9608B_Header.DivisionID], T1.[tblCD9608B_Header.AgencyName], T1.[tblCD9608B_Header.VendorNumber], T1.[tblCD9608B_Header.AgencyContact], T1.[tblCD9608B_Header.TelephoneNumber])
    FROM (
        SELECT 
            T.DivisionID AS [tblCD9608B_Header.DivisionID], 
            T.AgencyName AS [tblCD9608B_Header.AgencyName], 
            T.VendorNumber AS [tblCD9608B_Header.VendorNumber], 
            T.AgencyContact AS [tblCD9608B_Header.AgencyContact], 
            T.TelephoneNumber AS [tblCD9608B_Header.TelephoneNumber], 
            True AS _from0
        FROM CAREEntities.CD9608BReportHeaders AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for CD9608BReportHeaders, built from tblCD9608B_Header, mirroring GetView519.
        ''' </summary>
        Private Shared Function GetView520() As DbMappingView
            ' A column that is renamed or reordered here needs the same change in GetView519 to
            ' keep the pair consistent.
            Return New DbMappingView("
    SELECT VALUE -- Constructing CD9608BReportHeaders
        [CAREData.CD9608BReportHeader](T1.CD9608BReportHeader_DivisionID, T1.CD9608BReportHeader_AgencyName, T1.CD9608BReportHeader_VendorNumber, T1.CD9608BReportHeader_AgencyContact, T1.CD9608BReportHeader_TelephoneNumber)
    FROM (
        SELECT 
            T.DivisionID AS CD9608BReportHeader_DivisionID, 
            T.AgencyName AS CD9608BReportHeader_AgencyName, 
            T.VendorNumber AS CD9608BReportHeader_VendorNumber, 
            T.AgencyContact AS CD9608BReportHeader_AgencyContact, 
            T.TelephoneNumber AS CD9608BReportHeader_TelephoneNumber, 
            True AS _from0
        FROM CAREDataStoreContainer.tblCD9608B_Header AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Store-side view for tblCDD801A_Header, built from CDD801AReportHeaders.
        ''' </summary>
        Private Shared Function GetView521() As DbMappingView
            ' Only DivisionID and VendorNumber take part in this mapping, and both keep their
            ' names.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblCDD801A_Header
        [CAREData.Store.tblCDD801A_Header](T1.[tblCDD801A_Header.DivisionID], T1.[tblCDD801A_Header.VendorNumber])
    FROM (
        SELECT 
            T.DivisionID AS [tblCDD801A_Header.DivisionID], 
            T.VendorNumber AS [tblCDD801A_Header.VendorNumber], 
            True AS _from0
        FROM CAREEntities.CDD801AReportHeaders AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for CDD801AReportHeaders, built from tblCDD801A_Header; it is the inverse of
        ''' GetView521.
        ''' </summary>
        Private Shared Function GetView522() As DbMappingView
            ' As in every view here, the inner select adds an unused _from0 flag, and the outer
            ' constructor consumes the two renamed columns in declaration order.
            Return New DbMappingView("
    SELECT VALUE -- Constructing CDD801AReportHeaders
        [CAREData.CDD801AReportHeader](T1.CDD801AReportHeader_DivisionID, T1.CDD801AReportHeader_VendorNumber)
    FROM (
        SELECT 
            T.DivisionID AS CDD801AReportHeader_DivisionID, 
            T.VendorNumber AS CDD801AReportHeader_VendorNumber, 
            True AS _from0
        FROM CAREDataStoreContainer.tblCDD801A_Header AS T
    ) AS T1")
        End Function

    End Class

End Namespace
