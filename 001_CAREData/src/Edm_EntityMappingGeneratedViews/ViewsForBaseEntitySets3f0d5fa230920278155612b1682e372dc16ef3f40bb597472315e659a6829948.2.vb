' Supplies Entity Framework with ready-made Entity SQL mapping views. Each view describes how to
' build one store-side row type (CAREData.Store.*) from the conceptual entity sets and
' associations in the CAREEntities container. Each private shared GetViewN method takes no input
' and returns a new DbMappingView wrapping a fixed query string, and the methods share no state.
' Every query has the same shape: an inner SELECT renames conceptual properties to TypeName_Column
' aliases, and an outer SELECT VALUE passes those aliases by position to the store type's
' constructor. The query text must agree with the model, because a property or alias that no
' longer exists makes the query fail to compile.
Imports System.Data.Entity
Imports System.Data.Entity.Core.Metadata.Edm
Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache
        
        ''' <summary>
        ''' Builds the view for the store type tlnkFamilyIncome from the FamilyIncomes entity set.
        ''' There is no filter or join, so each FamilyIncomes entity yields exactly one store row.
        ''' </summary>
        Private Shared Function GetView13() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Only two key-like properties are renamed: ID becomes FamilyIncomeID and
            ' FamilyIncomeFeeHistoryID becomes IncomeFeeID. The numbered groups (pay period,
            ' multiplier and description 2 to 5, and CalcTotalAmount1 to 5) must keep the same
            ' order in the inner list and in the constructor, because constructor arguments bind
            ' by position, not by alias name. The constant _from0 column is selected but never
            ' passed to the constructor.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
"
    SELECT VALUE -- Constructing tlnkFamilyIncome
        [CAREData.Store.tlnkFamilyIncome](T1.tlnkFamilyIncome_FamilyIncomeID, T1.tlnkFamilyIncome_IncomeFeeID, T1.tlnkFamilyIncome_IncomeSourceID, T1.tlnkFamilyIncome_IncomeAmount, T1.tlnkFamilyIncome_FamilyMemberID, T1.tlnkFamilyIncome_FamilyMemberName, T1.tlnkFamilyIncome_IncomeDescription, T1.tlnkFamilyIncome_IncomeCalculationMethod, T1.tlnkFamilyIncome_IncomePayPeriod, T1.tlnkFamilyIncome_IncomePayPeriodMultiplier, T1.tlnkFamilyIncome_CalcTotalAmount1, T1.tlnkFamilyIncome_CalcTotalAmount2, T1.tlnkFamilyIncome_CalcTotalAmount3, T1.tlnkFamilyIncome_CalcTotalAmount4, T1.tlnkFamilyIncome_CalcTotalAmount5, T1.tlnkFamilyIncome_IncomePayPeriod2, T1.tlnkFamilyIncome_IncomePayPeriodMultiplier2, T1.tlnkFamilyIncome_IncomePayPeriod3, T1.tlnkFamilyIncome_IncomePayPeriodMultiplier3, T1.tlnkFamilyIncome_IncomePayPeriod4, T1.tlnkFamilyIncome_IncomePayPeriodMultiplier4, T1.tlnkFamilyIncome_IncomePayPeriod5, T1.tlnkFamilyIncome_IncomePayPeriodMultiplier5, T1.tlnkFamilyIncome_IncomeDescription2, T1.tlnkFamilyIncome_IncomeDescription3, T1.tlnkFamilyIncome_IncomeDescription4, T1.tlnkFamilyIncome_IncomeDescription5)
    FROM (
        SELECT 
            T.ID AS tlnkFamilyIncome_FamilyIncomeID, 
            T.FamilyIncomeFeeHistoryID AS tlnkFamilyIncome_IncomeFeeID, 
            T.IncomeSourceID AS tlnkFamilyIncome_IncomeSourceID, 
            T.IncomeAmount AS tlnkFamilyIncome_IncomeAmount, 
            T.FamilyMemberID AS tlnkFamilyIncome_FamilyMemberID, 
            T.FamilyMemberName AS tlnkFamilyIncome_FamilyMemberName, 
            T.IncomeDescription AS tlnkFamilyIncome_IncomeDescription, 
            T.IncomeCalculationMethod AS tlnkFamilyIncome_IncomeCalculationMethod, 
            T.IncomePayPeriod AS tlnkFamilyIncome_IncomePayPeriod, 
            T.IncomePayPeriodMultiplier AS tlnkFamilyIncome_IncomePayPeriodMultiplier, 
            T.CalcTotalAmount1 AS tlnkFamilyIncome_CalcTotalAmount1, 
            T.CalcTotalAmount2 AS tlnkFamilyIncome_CalcTotalAmount2, 
            T.CalcTotalAmount3 AS tlnkFamilyIncome_CalcTotalAmount3, 
            T.CalcTotalAmount4 AS tlnkFamilyIncome_CalcTotalAmount4, 
            T.CalcTotalAmount5 AS tlnkFamilyIncome_CalcTotalAmount5, 
            T.IncomePayPeriod2 AS tlnkFamilyIncome_IncomePayPeriod2, 
            T.IncomePayPeriodMultiplier2 AS tlnkFamilyIncome_IncomePayPeriodMultiplier2, 
            T.IncomePayPeriod3 AS tlnkFamilyIncome_IncomePayPeriod3, 
            T.IncomePayPeriodMultiplier3 AS tlnkFamilyIncome_IncomePayPeriodMultiplier3, 
            T.IncomePayPeriod4 AS tlnkFamilyIncome_IncomePayPeriod4, 
            T.IncomePayPeriodMultiplier4 AS tlnkFamilyIncome_IncomePayPeriodMultiplier4, 
            T.IncomePayPeriod5 AS tlnkFamilyIncome_IncomePayPeriod5, 
            T.IncomePayPeriodMultiplier5 AS tlnkFamilyIncome_IncomePayPeriodMultiplier5, 
            T.IncomeDescription2 AS tlnkFamilyIncome_IncomeDescription2, 
            T.IncomeDescription3 AS tlnkFamilyIncome_IncomeDescription3, 
            T.IncomeDescription4 AS tlnkFamilyIncome_IncomeDescription4, 
            T.IncomeDescription5 AS tlnkFamilyIncome_IncomeDescription5, 
            True AS _from0
        FROM CAREEntities.FamilyIncomes AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds tsysFIPSCounty rows from the Counties entity set, renaming the conceptual ID,
        ''' Name and Code to FIPSCountyID, FIPSCounty and FIPSCountyCode.
        ''' </summary>
        Private Shared Function GetView14() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Worked example of positional binding: a Counties entity with ID 7, Name A and Code B
            ' becomes tsysFIPSCounty(7, A, B). Swapping the last two constructor arguments would,
            ' if the types permit, store Code in FIPSCounty and Name in FIPSCountyCode.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
"
    SELECT VALUE -- Constructing tsysFIPSCounty
        [CAREData.Store.tsysFIPSCounty](T1.tsysFIPSCounty_FIPSCountyID, T1.tsysFIPSCounty_FIPSCounty, T1.tsysFIPSCounty_FIPSCountyCode)
    FROM (
        SELECT 
            T.ID AS tsysFIPSCounty_FIPSCountyID, 
            T.Name AS tsysFIPSCounty_FIPSCounty, 
            T.Code AS tsysFIPSCounty_FIPSCountyCode, 
            True AS _from0
        FROM CAREEntities.Counties AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds one tlkpGroup row per Groups entity. ID and Name become GroupID and GroupName,
        ''' while DisplayLicenseExpirationNotice keeps its name.
        ''' </summary>
        Private Shared Function GetView15() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Group IDs also appear in two other views. GetView16 reads them through the key of
            ' the tlkpGroup end of FK_tlkpUser_tlkpGroup, whereas GetView20 reads GroupID as an
            ' ordinary SecurityRights property.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
"
    SELECT VALUE -- Constructing tlkpGroup
        [CAREData.Store.tlkpGroup](T1.tlkpGroup_GroupID, T1.tlkpGroup_GroupName, T1.tlkpGroup_DisplayLicenseExpirationNotice)
    FROM (
        SELECT 
            T.ID AS tlkpGroup_GroupID, 
            T.Name AS tlkpGroup_GroupName, 
            T.DisplayLicenseExpirationNotice AS tlkpGroup_DisplayLicenseExpirationNotice, 
            True AS _from0
        FROM CAREEntities.Groups AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds tlkpUser rows by joining three sources on the user key. The FK_tlkpUser_tlkpGroup
        ''' association supplies GroupID, FK_tlkpUser_tlkpDivision supplies DivisionID, and the
        ''' Users entity set supplies every other column. So GroupID and DivisionID come from
        ''' association ends, not from Users properties.
        ''' </summary>
        Private Shared Function GetView16() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Both joins are INNER, so a user yields a row only when it appears in the group
            ' association, the division association and Users; for example, a user with no
            ' division link produces no tlkpUser row. UserID and GroupID come from T1, DivisionID
            ' from T2 and the rest from T3. The three _from flags are carried into T4 but not
            ' passed to the constructor. The constructor order mixes sources (DivisionID sits
            ' between HostName and DivisionAdmin), so match it to the store type, not to the join
            ' order.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
"
    SELECT VALUE -- Constructing tlkpUser
        [CAREData.Store.tlkpUser](T4.tlkpUser_UserID, T4.tlkpUser_GroupID, T4.tlkpUser_FirstName, T4.tlkpUser_LastName, T4.tlkpUser_Logon, T4.tlkpUser_Password, T4.tlkpUser_PasswordDate, T4.tlkpUser_PasswordExpirationDays, T4.tlkpUser_ForcePasswordChange, T4.tlkpUser_LoggedIn, T4.tlkpUser_WLLoggedIn, T4.tlkpUser_HostName, T4.tlkpUser_DivisionID, T4.tlkpUser_DivisionAdmin, T4.tlkpUser_CELDivisionID, T4.tlkpUser_CELDivisionAdmin, T4.tlkpUser_CELAgencyID, T4.tlkpUser_CELIPAddress, T4.tlkpUser_Inactive, T4.tlkpUser_MachineKey, T4.tlkpUser_Email, T4.tlkpUser_SMSCaseloadOnly)
    FROM (
        SELECT T1.tlkpUser_UserID, T1.tlkpUser_GroupID, T3.tlkpUser_FirstName, T3.tlkpUser_LastName, T3.tlkpUser_Logon, T3.tlkpUser_Password, T3.tlkpUser_PasswordDate, T3.tlkpUser_PasswordExpirationDays, T3.tlkpUser_ForcePasswordChange, T3.tlkpUser_LoggedIn, T3.tlkpUser_WLLoggedIn, T3.tlkpUser_HostName, T2.tlkpUser_DivisionID, T3.tlkpUser_DivisionAdmin, T3.tlkpUser_CELDivisionID, T3.tlkpUser_CELDivisionAdmin, T3.tlkpUser_CELAgencyID, T3.tlkpUser_CELIPAddress, T3.tlkpUser_Inactive, T3.tlkpUser_MachineKey, T3.tlkpUser_Email, T3.tlkpUser_SMSCaseloadOnly, T3._from0, T2._from1, T1._from2
        FROM  (
            SELECT 
                Key(T.tlkpUser).ID AS tlkpUser_UserID, 
                Key(T.tlkpGroup).ID AS tlkpUser_GroupID, 
                True AS _from2
            FROM CAREEntities.FK_tlkpUser_tlkpGroup AS T) AS T1
            INNER JOIN (
            SELECT 
                Key(T.tlkpUser).ID AS tlkpUser_UserID, 
                Key(T.Division).ID AS tlkpUser_DivisionID, 
                True AS _from1
            FROM CAREEntities.FK_tlkpUser_tlkpDivision AS T) AS T2
            ON T1.tlkpUser_UserID = T2.tlkpUser_UserID
            INNER JOIN (
            SELECT 
                T.ID AS tlkpUser_UserID, 
                T.FirstName AS tlkpUser_FirstName, 
                T.LastName AS tlkpUser_LastName, 
                T.Logon AS tlkpUser_Logon, 
                T.Password AS tlkpUser_Password, 
                T.PasswordDate AS tlkpUser_PasswordDate, 
                T.PasswordExpirationDays AS tlkpUser_PasswordExpirationDays, 
                T.ForcePasswordChange AS tlkpUser_ForcePasswordChange, 
                T.LoggedIn AS tlkpUser_LoggedIn, 
                T.WLLoggedIn AS tlkpUser_WLLoggedIn, 
                T.HostName AS tlkpUser_HostName, 
                T.DivisionAdmin AS tlkpUser_DivisionAdmin, 
                T.CELDivisionID AS tlkpUser_CELDivisionID, 
                T.CELDivisionAdmin AS tlkpUser_CELDivisionAdmin, 
                T.CELAgencyID AS tlkpUser_CELAgencyID, 
                T.CELIPAddress AS tlkpUser_CELIPAddress, 
                T.Inactive AS tlkpUser_Inactive, 
                T.MachineKey AS tlkpUser_MachineKey, 
                T.Email AS tlkpUser_Email, 
                T.SMSCaseloadOnly AS tlkpUser_SMSCaseloadOnly, 
                True AS _from0
            FROM CAREEntities.Users AS T) AS T3
            ON T1.tlkpUser_UserID = T3.tlkpUser_UserID
    ) AS T4")
        End Function
        
        ''' <summary>
        ''' Builds tlkpObject rows from the Objects entity set. ID, Name, Alias and Description gain
        ''' the Object prefix, while ObjectTypeID and CARENETObjectName pass through unchanged.
        ''' </summary>
        Private Shared Function GetView17() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' ObjectTypeID is copied as a plain property of Objects, not read through an
            ' association key the way GetView16 reads its foreign keys.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
"
    SELECT VALUE -- Constructing tlkpObject
        [CAREData.Store.tlkpObject](T1.tlkpObject_ObjectID, T1.tlkpObject_ObjectTypeID, T1.tlkpObject_ObjectName, T1.tlkpObject_ObjectAlias, T1.tlkpObject_ObjectDescription, T1.tlkpObject_CARENETObjectName)
    FROM (
        SELECT 
            T.ID AS tlkpObject_ObjectID, 
            T.ObjectTypeID AS tlkpObject_ObjectTypeID, 
            T.Name AS tlkpObject_ObjectName, 
            T.Alias AS tlkpObject_ObjectAlias, 
            T.Description AS tlkpObject_ObjectDescription, 
            T.CARENETObjectName AS tlkpObject_CARENETObjectName, 
            True AS _from0
        FROM CAREEntities.Objects AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds tlkpObjectControl rows from the ObjectControls entity set, twelve columns per
        ''' row, with only ID renamed (to ObjectControlID).
        ''' </summary>
        Private Shared Function GetView18() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' ObjectID, ObjectSub1, ObjectSub2 and the CARENET columns are straight copies.
            ' Because every column binds by position, a new property must be inserted at the
            ' matching position in both the inner SELECT and the constructor list.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
"
    SELECT VALUE -- Constructing tlkpObjectControl
        [CAREData.Store.tlkpObjectControl](T1.tlkpObjectControl_ObjectControlID, T1.tlkpObjectControl_ObjectID, T1.tlkpObjectControl_ControlType, T1.tlkpObjectControl_ObjectSub1, T1.tlkpObjectControl_ObjectSub2, T1.tlkpObjectControl_ControlName, T1.tlkpObjectControl_ControlAlias, T1.tlkpObjectControl_RowSource, T1.tlkpObjectControl_ColumnCount, T1.tlkpObjectControl_DisplayColumn, T1.tlkpObjectControl_CARENETControlName, T1.tlkpObjectControl_CARENETObjectSub)
    FROM (
        SELECT 
            T.ID AS tlkpObjectControl_ObjectControlID, 
            T.ObjectID AS tlkpObjectControl_ObjectID, 
            T.ControlType AS tlkpObjectControl_ControlType, 
            T.ObjectSub1 AS tlkpObjectControl_ObjectSub1, 
            T.ObjectSub2 AS tlkpObjectControl_ObjectSub2, 
            T.ControlName AS tlkpObjectControl_ControlName, 
            T.ControlAlias AS tlkpObjectControl_ControlAlias, 
            T.RowSource AS tlkpObjectControl_RowSource, 
            T.ColumnCount AS tlkpObjectControl_ColumnCount, 
            T.DisplayColumn AS tlkpObjectControl_DisplayColumn, 
            T.CARENETControlName AS tlkpObjectControl_CARENETControlName, 
            T.CARENETObjectSub AS tlkpObjectControl_CARENETObjectSub, 
            True AS _from0
        FROM CAREEntities.ObjectControls AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds tlkpObjectType rows from the ObjectTypes entity set, mapping ID to ObjectTypeID
        ''' and Name to ObjectType.
        ''' </summary>
        Private Shared Function GetView19() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' This is the smallest view here, with two constructor arguments. An Entity SQL type
            ' constructor needs a value for each property in order, so the store type must have
            ' exactly these two properties in this order.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
"
    SELECT VALUE -- Constructing tlkpObjectType
        [CAREData.Store.tlkpObjectType](T1.tlkpObjectType_ObjectTypeID, T1.tlkpObjectType_ObjectType)
    FROM (
        SELECT 
            T.ID AS tlkpObjectType_ObjectTypeID, 
            T.Name AS tlkpObjectType_ObjectType, 
            True AS _from0
        FROM CAREEntities.ObjectTypes AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds tlnkSecurity rows from the SecurityRights entity set. Each row pairs a GroupID
        ''' with an ObjectID and carries CanView, CanAdd, CanEdit and CanDelete unchanged.
        ''' </summary>
        Private Shared Function GetView20() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Unlike in the user view, GroupID here is an ordinary SecurityRights property, so no
            ' join is needed. Each SecurityRights entity produces exactly one row, and the view
            ' does not check whether a matching group or object exists.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
"
    SELECT VALUE -- Constructing tlnkSecurity
        [CAREData.Store.tlnkSecurity](T1.tlnkSecurity_SecurityID, T1.tlnkSecurity_GroupID, T1.tlnkSecurity_ObjectID, T1.tlnkSecurity_CanView, T1.tlnkSecurity_CanAdd, T1.tlnkSecurity_CanEdit, T1.tlnkSecurity_CanDelete)
    FROM (
        SELECT 
            T.ID AS tlnkSecurity_SecurityID, 
            T.GroupID AS tlnkSecurity_GroupID, 
            T.ObjectID AS tlnkSecurity_ObjectID, 
            T.CanView AS tlnkSecurity_CanView, 
            T.CanAdd AS tlnkSecurity_CanAdd, 
            T.CanEdit AS tlnkSecurity_CanEdit, 
            T.CanDelete AS tlnkSecurity_CanDelete, 
            True AS _from0
        FROM CAREEntities.SecurityRights AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds one tblChild row per Children entity, with 42 constructor arguments. The renamed
        ''' properties are ID to ChildID, UniqueIdentifier to ChildUniqueIdentifier, UniqueID to
        ''' ChildUniqueID and SecondaryID to SecondaryChildID. UniqueIdentifier and UniqueID are
        ''' separate properties that fill separate columns. FamilyID comes before ChildID in the
        ''' argument list; keep that order, as arguments bind by position.
        ''' </summary>
        Private Shared Function GetView21() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The two AVS columns use bracketed aliases that contain a dot, such as
            ' [tblChild.AVS_StateID], instead of the underscore pattern. The brackets make each
            ' alias a single identifier, so the outer reference T1.[tblChild.AVS_StateID] must
            ' repeat them exactly. Without brackets, the dot would be read as member access on
            ' tblChild.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
"
    SELECT VALUE -- Constructing tblChild
        [CAREData.Store.tblChild](T1.tblChild_FamilyID, T1.tblChild_ChildID, T1.tblChild_ChildUniqueIdentifier, T1.tblChild_CaseNumber, T1.tblChild_FirstName, T1.tblChild_LastName, T1.tblChild_BirthDate, T1.tblChild_GenderID, T1.tblChild_EthnicityID, T1.tblChild_NativeLanguageID, T1.tblChild_ConcurrentCare, T1.tblChild_FirstEnrolled, T1.tblChild_TermDate, T1.tblChild_LOA, T1.tblChild_LOAStartDate, T1.tblChild_LOAStopDate, T1.tblChild_SSN, T1.tblChild_SecondaryChildID, T1.tblChild_GEARSClientID, T1.tblChild_FosterChild, T1.tblChild_GuardianChild, T1.tblChild_Exclude9600, T1.tblChild_DefaultProgramID, T1.tblChild_TerminationReasonID, T1.tblChild_CD9608OnFile, T1.tblChild_CD9608Transfer, T1.tblChild_CD9608TransferDate, T1.tblChild_CD9608EstimatedMonthlySavings, T1.tblChild_CD9608ReasonForRemainingInSubsidizedCare, T1.tblChild_IntakeIDCH, T1.tblChild_UpdateUserID, T1.tblChild_UpdateDate, T1.tblChild_EntryUserID, T1.tblChild_EntryDate, T1.tblChild_ChildUniqueID, T1.tblChild_PhysicianName, T1.tblChild_PhysicianPhoneNumber, T1.tblChild_MiddleName, T1.tblChild_ExcludeFromFoodProgram, T1.[tblChild.AVS_StateID], T1.[tblChild.AVS_PersonID], T1.tblChild_GradeLevelID)
    FROM (
        SELECT 
            T.FamilyID AS tblChild_FamilyID, 
            T.ID AS tblChild_ChildID, 
            T.UniqueIdentifier AS tblChild_ChildUniqueIdentifier, 
            T.CaseNumber AS tblChild_CaseNumber, 
            T.FirstName AS tblChild_FirstName, 
            T.LastName AS tblChild_LastName, 
            T.BirthDate AS tblChild_BirthDate, 
            T.GenderID AS tblChild_GenderID, 
            T.EthnicityID AS tblChild_EthnicityID, 
            T.NativeLanguageID AS tblChild_NativeLanguageID, 
            T.ConcurrentCare AS tblChild_ConcurrentCare, 
            T.FirstEnrolled AS tblChild_FirstEnrolled, 
            T.TermDate AS tblChild_TermDate, 
            T.LOA AS tblChild_LOA, 
            T.LOAStartDate AS tblChild_LOAStartDate, 
            T.LOAStopDate AS tblChild_LOAStopDate, 
            T.SSN AS tblChild_SSN, 
            T.SecondaryID AS tblChild_SecondaryChildID, 
            T.GEARSClientID AS tblChild_GEARSClientID, 
            T.FosterChild AS tblChild_FosterChild, 
            T.GuardianChild AS tblChild_GuardianChild, 
            T.Exclude9600 AS tblChild_Exclude9600, 
            T.DefaultProgramID AS tblChild_DefaultProgramID, 
            T.TerminationReasonID AS tblChild_TerminationReasonID, 
            T.CD9608OnFile AS tblChild_CD9608OnFile, 
            T.CD9608Transfer AS tblChild_CD9608Transfer, 
            T.CD9608TransferDate AS tblChild_CD9608TransferDate, 
            T.CD9608EstimatedMonthlySavings AS tblChild_CD9608EstimatedMonthlySavings, 
            T.CD9608ReasonForRemainingInSubsidizedCare AS tblChild_CD9608ReasonForRemainingInSubsidizedCare, 
            T.IntakeIDCH AS tblChild_IntakeIDCH, 
            T.UpdateUserID AS tblChild_UpdateUserID, 
            T.UpdateDate AS tblChild_UpdateDate, 
            T.EntryUserID AS tblChild_EntryUserID, 
            T.EntryDate AS tblChild_EntryDate, 
            T.UniqueID AS tblChild_ChildUniqueID, 
            T.PhysicianName AS tblChild_PhysicianName, 
            T.PhysicianPhoneNumber AS tblChild_PhysicianPhoneNumber, 
            T.MiddleName AS tblChild_MiddleName, 
            T.ExcludeFromFoodProgram AS tblChild_ExcludeFromFoodProgram, 
            T.AVS_StateID AS [tblChild.AVS_StateID], 
            T.AVS_PersonID AS [tblChild.AVS_PersonID], 
            T.GradeLevelID AS tblChild_GradeLevelID, 
            True AS _from0
        FROM CAREEntities.Children AS T
    ) AS T1")
        End Function
    End Class
End Namespace
