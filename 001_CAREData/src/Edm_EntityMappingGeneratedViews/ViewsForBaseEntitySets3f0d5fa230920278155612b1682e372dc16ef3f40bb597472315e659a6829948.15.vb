' Supplies Entity SQL mapping views that turn rows of store tables in CAREDataStoreContainer into
' CAREData entity instances, one shared function per entity set. Each function wraps a fixed query
' string in a new DbMappingView. In that query, an inner SELECT reads one table, renames each
' column to an alias named after the target property, and adds a constant True column called
' _from0. The outer SELECT VALUE then passes those aliases, by position, to the entity type's
' constructor. The functions share no state and need no call order.
Option Strict Off
Option Explicit On

Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView287() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Builds ContactType entities from tlkpCommunicationType, where CommTypeID, CommType
            ' and CommTypeCode become ID, Name and Code. Table and type names differ, so the inner
            ' alias is the only link between them; renaming a property means changing both the
            ' alias and the matching T1 reference in the constructor list. There is no WHERE
            ' clause, so every table row yields one entity and an empty table yields an empty set.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ContactTypes
        [CAREData.ContactType](T1.ContactType_ID, T1.ContactType_Name, T1.ContactType_Code)
    FROM (
        SELECT 
            T.CommTypeID AS ContactType_ID, 
            T.CommType AS ContactType_Name, 
            T.CommTypeCode AS ContactType_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpCommunicationType AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView288() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Type constructor arguments are positional. These eight T1 values must follow the
            ' order in which FamilyCompliance declares its properties; the inner SELECT order does
            ' not matter, though here the two agree. Swapping two arguments of the same type, such
            ' as UpdateDate and EntryDate, would still parse but would load each date into the
            ' other property. FamilyID and SpecialistID arrive as plain scalar columns, and no
            ' related rows are read.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyCompliances
        [CAREData.FamilyCompliance](T1.FamilyCompliance_ID, T1.FamilyCompliance_DueDate, T1.FamilyCompliance_UpdateUserID, T1.FamilyCompliance_UpdateDate, T1.FamilyCompliance_EntryUserID, T1.FamilyCompliance_EntryDate, T1.FamilyCompliance_FamilyID, T1.FamilyCompliance_SpecialistID)
    FROM (
        SELECT 
            T.FamilyComplianceID AS FamilyCompliance_ID, 
            T.DueDate AS FamilyCompliance_DueDate, 
            T.UpdateUserID AS FamilyCompliance_UpdateUserID, 
            T.UpdateDate AS FamilyCompliance_UpdateDate, 
            T.EntryUserID AS FamilyCompliance_EntryUserID, 
            T.EntryDate AS FamilyCompliance_EntryDate, 
            T.FamilyID AS FamilyCompliance_FamilyID, 
            T.SpecialistID AS FamilyCompliance_SpecialistID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilyCompliance AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView289() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Each row of tblFamilyComplianceTask becomes one FamilyComplianceTask that carries
            ' FamilyComplianceID and ComplianceTaskID as scalar values. Because the view reads no
            ' other table, a task row whose FamilyComplianceID matches no row in
            ' tblFamilyCompliance is still returned.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyComplianceTasks
        [CAREData.FamilyComplianceTask](T1.FamilyComplianceTask_ID, T1.FamilyComplianceTask_CompletionDate, T1.FamilyComplianceTask_Memo, T1.FamilyComplianceTask_FamilyComplianceID, T1.FamilyComplianceTask_ComplianceTaskID)
    FROM (
        SELECT 
            T.FamilyComplianceTaskID AS FamilyComplianceTask_ID, 
            T.CompletionDate AS FamilyComplianceTask_CompletionDate, 
            T.Memo AS FamilyComplianceTask_Memo, 
            T.FamilyComplianceID AS FamilyComplianceTask_FamilyComplianceID, 
            T.ComplianceTaskID AS FamilyComplianceTask_ComplianceTaskID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilyComplianceTask AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView290() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Name comes from the column named ComplianceTask, while Family, Provider and Schedule
            ' keep their names behind the type prefix. The constant _from0 column is selected but
            ' not used by the outer constructor. To add a property, add a column alias here and an
            ' argument at the matching position in the constructor list.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ComplianceTasks
        [CAREData.ComplianceTask](T1.ComplianceTask_ID, T1.ComplianceTask_Name, T1.ComplianceTask_Family, T1.ComplianceTask_Provider, T1.ComplianceTask_Schedule, T1.ComplianceTask_Code)
    FROM (
        SELECT 
            T.ComplianceTaskID AS ComplianceTask_ID, 
            T.ComplianceTask AS ComplianceTask_Name, 
            T.Family AS ComplianceTask_Family, 
            T.Provider AS ComplianceTask_Provider, 
            T.Schedule AS ComplianceTask_Schedule, 
            T.ComplianceTaskCode AS ComplianceTask_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpComplianceTask AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView291() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Eleven columns of tlkpSpecialist map one to one onto Specialist properties. The
            ' supervisor's first and last names are text on the specialist row itself, not a link
            ' to another row. Active is passed through unchanged and nothing is filtered, so
            ' inactive specialists are part of the set; screening on Active has to be written into
            ' queries against it.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing Specialists
        [CAREData.Specialist](T1.Specialist_ID, T1.Specialist_FirstName, T1.Specialist_LastName, T1.Specialist_AgencyID, T1.Specialist_Phone, T1.Specialist_Extension, T1.Specialist_Active, T1.Specialist_Title, T1.Specialist_Email, T1.Specialist_SupervisorFirstName, T1.Specialist_SupervisorLastName)
    FROM (
        SELECT 
            T.SpecialistID AS Specialist_ID, 
            T.FirstName AS Specialist_FirstName, 
            T.LastName AS Specialist_LastName, 
            T.AgencyID AS Specialist_AgencyID, 
            T.Phone AS Specialist_Phone, 
            T.Extension AS Specialist_Extension, 
            T.Active AS Specialist_Active, 
            T.Title AS Specialist_Title, 
            T.Email AS Specialist_Email, 
            T.SupervisorFirstName AS Specialist_SupervisorFirstName, 
            T.SupervisorLastName AS Specialist_SupervisorLastName, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpSpecialist AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView292() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Reads the link table tlnkFamilySpecialist, pairing a FamilyID with a SpecialistID
            ' and carrying a PrimarySpecialist value. The view only projects columns, so it does
            ' not limit how many pairings of one family are marked primary. For example, a row
            ' with FamilyID 7 and SpecialistID 3 becomes an entity whose FamilyID property is 7
            ' and whose SpecialistID property is 3.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilySpecialists
        [CAREData.FamilySpecialist](T1.FamilySpecialist_ID, T1.FamilySpecialist_PrimarySpecialist, T1.FamilySpecialist_UpdateUserID, T1.FamilySpecialist_UpdateDate, T1.FamilySpecialist_EntryUserID, T1.FamilySpecialist_EntryDate, T1.FamilySpecialist_FamilyID, T1.FamilySpecialist_SpecialistID)
    FROM (
        SELECT 
            T.FamilySpecialistID AS FamilySpecialist_ID, 
            T.PrimarySpecialist AS FamilySpecialist_PrimarySpecialist, 
            T.UpdateUserID AS FamilySpecialist_UpdateUserID, 
            T.UpdateDate AS FamilySpecialist_UpdateDate, 
            T.EntryUserID AS FamilySpecialist_EntryUserID, 
            T.EntryDate AS FamilySpecialist_EntryDate, 
            T.FamilyID AS FamilySpecialist_FamilyID, 
            T.SpecialistID AS FamilySpecialist_SpecialistID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilySpecialist AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView293() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Maps tlnkSpecialistUser to SpecialistUser with four values: its own ID,
            ' ExpirationNotice, and the SpecialistID and UserID it links. The link rows stay
            ' entities in their own right, and this view puts no limit on how many rows share one
            ' SpecialistID or one UserID.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing SpecialistUsers
        [CAREData.SpecialistUser](T1.SpecialistUser_ID, T1.SpecialistUser_ExpirationNotice, T1.SpecialistUser_SpecialistID, T1.SpecialistUser_UserID)
    FROM (
        SELECT 
            T.SpecialistUserID AS SpecialistUser_ID, 
            T.ExpirationNotice AS SpecialistUser_ExpirationNotice, 
            T.SpecialistID AS SpecialistUser_SpecialistID, 
            T.UserID AS SpecialistUser_UserID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkSpecialistUser AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView294() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Columns prefixed Document lose that prefix on the entity: DocumentDate becomes Date,
            ' DocumentDescription becomes Description and DocumentFilepath becomes Filepath.
            ' DocumentData and DocumentContentType keep the prefix. DocumentData is projected
            ' along with every other column, so materializing a FamilyDocument through this view
            ' reads that column for each row.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyDocuments
        [CAREData.FamilyDocument](T1.FamilyDocument_ID, T1.FamilyDocument_Date, T1.FamilyDocument_Description, T1.FamilyDocument_Filepath, T1.FamilyDocument_UpdateUserID, T1.FamilyDocument_UpdateDate, T1.FamilyDocument_EntryUserID, T1.FamilyDocument_EntryDate, T1.FamilyDocument_FamilyID, T1.FamilyDocument_DocumentCategoryID, T1.FamilyDocument_DocumentData, T1.FamilyDocument_DocumentContentType)
    FROM (
        SELECT 
            T.FamilyDocumentID AS FamilyDocument_ID, 
            T.DocumentDate AS FamilyDocument_Date, 
            T.DocumentDescription AS FamilyDocument_Description, 
            T.DocumentFilepath AS FamilyDocument_Filepath, 
            T.UpdateUserID AS FamilyDocument_UpdateUserID, 
            T.UpdateDate AS FamilyDocument_UpdateDate, 
            T.EntryUserID AS FamilyDocument_EntryUserID, 
            T.EntryDate AS FamilyDocument_EntryDate, 
            T.FamilyID AS FamilyDocument_FamilyID, 
            T.DocumentCategoryID AS FamilyDocument_DocumentCategoryID, 
            T.DocumentData AS FamilyDocument_DocumentData, 
            T.DocumentContentType AS FamilyDocument_DocumentContentType, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilyDocument AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView295() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' A lookup view with the same three-part shape as ContactTypes: DocumentCategoryID,
            ' DocumentCategory and DocumentCategoryCode feed ID, Name and Code. Document rows
            ' elsewhere in the model carry a DocumentCategoryID, but this view does not check that
            ' those ids exist here.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing DocumentCategories
        [CAREData.DocumentCategory](T1.DocumentCategory_ID, T1.DocumentCategory_Name, T1.DocumentCategory_Code)
    FROM (
        SELECT 
            T.DocumentCategoryID AS DocumentCategory_ID, 
            T.DocumentCategory AS DocumentCategory_Name, 
            T.DocumentCategoryCode AS DocumentCategory_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpDocumentCategory AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView296() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Eighteen arguments go to the constructor in order. A new column must be placed at
            ' the matching position in that list; keeping the inner SELECT in the same order makes
            ' the two easy to compare. ParentTypeID is exposed under the name ParentType, without
            ' the ID suffix, yet it still holds the id value. IndustryTypeID and
            ' FamilyNeedStatusID pass through as scalars.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyEmployments
        [CAREData.FamilyEmployment](T1.FamilyEmployment_ID, T1.FamilyEmployment_ParentType, T1.FamilyEmployment_CompanyName, T1.FamilyEmployment_Address1, T1.FamilyEmployment_Address2, T1.FamilyEmployment_City, T1.FamilyEmployment_State, T1.FamilyEmployment_ZipCode, T1.FamilyEmployment_StartDate, T1.FamilyEmployment_StopDate, T1.FamilyEmployment_Notes, T1.FamilyEmployment_UpdateUserID, T1.FamilyEmployment_UpdateDate, T1.FamilyEmployment_EntryUserID, T1.FamilyEmployment_EntryDate, T1.FamilyEmployment_FamilyID, T1.FamilyEmployment_IndustryTypeID, T1.FamilyEmployment_FamilyNeedStatusID)
    FROM (
        SELECT 
            T.FamilyEmploymentID AS FamilyEmployment_ID, 
            T.ParentTypeID AS FamilyEmployment_ParentType, 
            T.CompanyName AS FamilyEmployment_CompanyName, 
            T.Address1 AS FamilyEmployment_Address1, 
            T.Address2 AS FamilyEmployment_Address2, 
            T.City AS FamilyEmployment_City, 
            T.State AS FamilyEmployment_State, 
            T.ZipCode AS FamilyEmployment_ZipCode, 
            T.StartDate AS FamilyEmployment_StartDate, 
            T.StopDate AS FamilyEmployment_StopDate, 
            T.Notes AS FamilyEmployment_Notes, 
            T.UpdateUserID AS FamilyEmployment_UpdateUserID, 
            T.UpdateDate AS FamilyEmployment_UpdateDate, 
            T.EntryUserID AS FamilyEmployment_EntryUserID, 
            T.EntryDate AS FamilyEmployment_EntryDate, 
            T.FamilyID AS FamilyEmployment_FamilyID, 
            T.IndustryTypeID AS FamilyEmployment_IndustryTypeID, 
            T.FamilyNeedStatusID AS FamilyEmployment_FamilyNeedStatusID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilyEmployment AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView297() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Follows GetView296 field for field, with three differences: SchoolName maps to Name,
            ' GradesReceived sits after StopDate, and there is no IndustryTypeID. For example, a
            ' tblFamilySchool row with SchoolName 'Lincoln' and ParentTypeID 2 yields a
            ' FamilySchool whose Name is 'Lincoln' and whose ParentType is 2.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilySchools
        [CAREData.FamilySchool](T1.FamilySchool_ID, T1.FamilySchool_ParentType, T1.FamilySchool_Name, T1.FamilySchool_Address1, T1.FamilySchool_Address2, T1.FamilySchool_City, T1.FamilySchool_State, T1.FamilySchool_ZipCode, T1.FamilySchool_StartDate, T1.FamilySchool_StopDate, T1.FamilySchool_GradesReceived, T1.FamilySchool_Notes, T1.FamilySchool_UpdateUserID, T1.FamilySchool_UpdateDate, T1.FamilySchool_EntryUserID, T1.FamilySchool_EntryDate, T1.FamilySchool_FamilyID, T1.FamilySchool_FamilyNeedStatusID)
    FROM (
        SELECT 
            T.FamilySchoolID AS FamilySchool_ID, 
            T.ParentTypeID AS FamilySchool_ParentType, 
            T.SchoolName AS FamilySchool_Name, 
            T.Address1 AS FamilySchool_Address1, 
            T.Address2 AS FamilySchool_Address2, 
            T.City AS FamilySchool_City, 
            T.State AS FamilySchool_State, 
            T.ZipCode AS FamilySchool_ZipCode, 
            T.StartDate AS FamilySchool_StartDate, 
            T.StopDate AS FamilySchool_StopDate, 
            T.GradesReceived AS FamilySchool_GradesReceived, 
            T.Notes AS FamilySchool_Notes, 
            T.UpdateUserID AS FamilySchool_UpdateUserID, 
            T.UpdateDate AS FamilySchool_UpdateDate, 
            T.EntryUserID AS FamilySchool_EntryUserID, 
            T.EntryDate AS FamilySchool_EntryDate, 
            T.FamilyID AS FamilySchool_FamilyID, 
            T.FamilyNeedStatusID AS FamilySchool_FamilyNeedStatusID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilySchool AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView298() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' A lookup view over tlkpIndustryType. The IndustryType column supplies Name, next to
            ' the ID and Code; FamilyEmployment rows hold an IndustryTypeID with the same name as
            ' this table's key column.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing IndustryTypes
        [CAREData.IndustryType](T1.IndustryType_ID, T1.IndustryType_Name, T1.IndustryType_Code)
    FROM (
        SELECT 
            T.IndustryTypeID AS IndustryType_ID, 
            T.IndustryType AS IndustryType_Name, 
            T.IndustryTypeCode AS IndustryType_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpIndustryType AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView299() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The ID property is filled from the table's FamilyID column, so each
            ' FamilySocialWorker's ID equals the family id on its row; for example, FamilyID 42
            ' gives ID 42. Columns prefixed SW drop the prefix: SWName becomes Name, and SWFileNo,
            ' SWRegion, SWState, SWPhone and SWExtension become FileNo, Region, State, Phone and
            ' Extension. DCFS, FosterCare and ExpirationDate keep their names.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilySocialWorkers
        [CAREData.FamilySocialWorker](T1.FamilySocialWorker_ID, T1.FamilySocialWorker_Name, T1.FamilySocialWorker_FileNo, T1.FamilySocialWorker_Region, T1.FamilySocialWorker_State, T1.FamilySocialWorker_Phone, T1.FamilySocialWorker_Extension, T1.FamilySocialWorker_DCFS, T1.FamilySocialWorker_FosterCare, T1.FamilySocialWorker_ExpirationDate, T1.FamilySocialWorker_UpdateUserID, T1.FamilySocialWorker_UpdateDate, T1.FamilySocialWorker_EntryUserID, T1.FamilySocialWorker_EntryDate)
    FROM (
        SELECT 
            T.FamilyID AS FamilySocialWorker_ID, 
            T.SWName AS FamilySocialWorker_Name, 
            T.SWFileNo AS FamilySocialWorker_FileNo, 
            T.SWRegion AS FamilySocialWorker_Region, 
            T.SWState AS FamilySocialWorker_State, 
            T.SWPhone AS FamilySocialWorker_Phone, 
            T.SWExtension AS FamilySocialWorker_Extension, 
            T.DCFS AS FamilySocialWorker_DCFS, 
            T.FosterCare AS FamilySocialWorker_FosterCare, 
            T.ExpirationDate AS FamilySocialWorker_ExpirationDate, 
            T.UpdateUserID AS FamilySocialWorker_UpdateUserID, 
            T.UpdateDate AS FamilySocialWorker_UpdateDate, 
            T.EntryUserID AS FamilySocialWorker_EntryUserID, 
            T.EntryDate AS FamilySocialWorker_EntryDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilySocialWorker AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView300() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Unlike the FamilyCompliance view, this one carries CompletionDate, placed as the
            ' ninth and last argument after ProviderID and SpecialistID. Moving it to an earlier
            ' position without matching the type's property order would shift each later value
            ' into the wrong property.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ProviderCompliances
        [CAREData.ProviderCompliance](T1.ProviderCompliance_ID, T1.ProviderCompliance_DueDate, T1.ProviderCompliance_UpdateUserID, T1.ProviderCompliance_UpdateDate, T1.ProviderCompliance_EntryUserID, T1.ProviderCompliance_EntryDate, T1.ProviderCompliance_ProviderID, T1.ProviderCompliance_SpecialistID, T1.ProviderCompliance_CompletionDate)
    FROM (
        SELECT 
            T.ProviderComplianceID AS ProviderCompliance_ID, 
            T.DueDate AS ProviderCompliance_DueDate, 
            T.UpdateUserID AS ProviderCompliance_UpdateUserID, 
            T.UpdateDate AS ProviderCompliance_UpdateDate, 
            T.EntryUserID AS ProviderCompliance_EntryUserID, 
            T.EntryDate AS ProviderCompliance_EntryDate, 
            T.ProviderID AS ProviderCompliance_ProviderID, 
            T.SpecialistID AS ProviderCompliance_SpecialistID, 
            T.CompletionDate AS ProviderCompliance_CompletionDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tblProviderCompliance AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView301() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Has the same shape as the family task view in GetView289, with ProviderComplianceID
            ' in place of FamilyComplianceID. ComplianceTaskID has the same name as the key column
            ' that GetView290 reads from tlkpComplianceTask, and this view does no join against
            ' it.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ProviderComplianceTasks
        [CAREData.ProviderComplianceTask](T1.ProviderComplianceTask_ID, T1.ProviderComplianceTask_CompletionDate, T1.ProviderComplianceTask_Memo, T1.ProviderComplianceTask_ProviderComplianceID, T1.ProviderComplianceTask_ComplianceTaskID)
    FROM (
        SELECT 
            T.ProviderComplianceTaskID AS ProviderComplianceTask_ID, 
            T.CompletionDate AS ProviderComplianceTask_CompletionDate, 
            T.Memo AS ProviderComplianceTask_Memo, 
            T.ProviderComplianceID AS ProviderComplianceTask_ProviderComplianceID, 
            T.ComplianceTaskID AS ProviderComplianceTask_ComplianceTaskID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblProviderComplianceTask AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView302() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Uses the same column renames as FamilyDocuments, but its constructor takes
            ' DocumentData and DocumentContentType before DocumentCategoryID, the reverse of
            ' GetView294. Copying one argument list into the other view would pass the category id
            ' where data is expected and shift the values that follow.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ProviderDocuments
        [CAREData.ProviderDocument](T1.ProviderDocument_ID, T1.ProviderDocument_Date, T1.ProviderDocument_Description, T1.ProviderDocument_Filepath, T1.ProviderDocument_UpdateUserID, T1.ProviderDocument_UpdateDate, T1.ProviderDocument_EntryUserID, T1.ProviderDocument_EntryDate, T1.ProviderDocument_ProviderID, T1.ProviderDocument_DocumentData, T1.ProviderDocument_DocumentContentType, T1.ProviderDocument_DocumentCategoryID)
    FROM (
        SELECT 
            T.ProviderDocumentID AS ProviderDocument_ID, 
            T.DocumentDate AS ProviderDocument_Date, 
            T.DocumentDescription AS ProviderDocument_Description, 
            T.DocumentFilepath AS ProviderDocument_Filepath, 
            T.UpdateUserID AS ProviderDocument_UpdateUserID, 
            T.UpdateDate AS ProviderDocument_UpdateDate, 
            T.EntryUserID AS ProviderDocument_EntryUserID, 
            T.EntryDate AS ProviderDocument_EntryDate, 
            T.ProviderID AS ProviderDocument_ProviderID, 
            T.DocumentData AS ProviderDocument_DocumentData, 
            T.DocumentContentType AS ProviderDocument_DocumentContentType, 
            T.DocumentCategoryID AS ProviderDocument_DocumentCategoryID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblProviderDocument AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView303() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Maps tblProviderGAIN with seven values. GAINNumber keeps its name behind the type
            ' prefix, and ProviderID ties each row to a provider; nothing here limits how many
            ' rows share one ProviderID.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ProviderGAINs
        [CAREData.ProviderGAIN](T1.ProviderGAIN_ID, T1.ProviderGAIN_GAINNumber, T1.ProviderGAIN_UpdateUserID, T1.ProviderGAIN_UpdateDate, T1.ProviderGAIN_EntryUserID, T1.ProviderGAIN_EntryDate, T1.ProviderGAIN_ProviderID)
    FROM (
        SELECT 
            T.ProviderGAINID AS ProviderGAIN_ID, 
            T.GAINNumber AS ProviderGAIN_GAINNumber, 
            T.UpdateUserID AS ProviderGAIN_UpdateUserID, 
            T.UpdateDate AS ProviderGAIN_UpdateDate, 
            T.EntryUserID AS ProviderGAIN_EntryUserID, 
            T.EntryDate AS ProviderGAIN_EntryDate, 
            T.ProviderID AS ProviderGAIN_ProviderID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblProviderGAIN AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView304() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' GarnishmentType, GarnishmentRate, GarnishmentTotal and PayTo pass through unchanged.
            ' The view computes nothing from them and does not check rate against total or
            ' StartDate against StopDate, so whatever the table holds, including a missing
            ' StopDate, reaches the entity as is.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ProviderGarnishments
        [CAREData.ProviderGarnishment](T1.ProviderGarnishment_ID, T1.ProviderGarnishment_GarnishmentType, T1.ProviderGarnishment_GarnishmentRate, T1.ProviderGarnishment_GarnishmentTotal, T1.ProviderGarnishment_StartDate, T1.ProviderGarnishment_StopDate, T1.ProviderGarnishment_PayTo, T1.ProviderGarnishment_UpdateUserID, T1.ProviderGarnishment_UpdateDate, T1.ProviderGarnishment_EntryUserID, T1.ProviderGarnishment_EntryDate, T1.ProviderGarnishment_ProviderID)
    FROM (
        SELECT 
            T.ProviderGarnishmentID AS ProviderGarnishment_ID, 
            T.GarnishmentType AS ProviderGarnishment_GarnishmentType, 
            T.GarnishmentRate AS ProviderGarnishment_GarnishmentRate, 
            T.GarnishmentTotal AS ProviderGarnishment_GarnishmentTotal, 
            T.StartDate AS ProviderGarnishment_StartDate, 
            T.StopDate AS ProviderGarnishment_StopDate, 
            T.PayTo AS ProviderGarnishment_PayTo, 
            T.UpdateUserID AS ProviderGarnishment_UpdateUserID, 
            T.UpdateDate AS ProviderGarnishment_UpdateDate, 
            T.EntryUserID AS ProviderGarnishment_EntryUserID, 
            T.EntryDate AS ProviderGarnishment_EntryDate, 
            T.ProviderID AS ProviderGarnishment_ProviderID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblProviderGarnishment AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView305() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Adds HoursStart and HoursStop to the usual ID, Name and Code lookup columns. The
            ' values come straight from tlkpCareTime, and the view does not check that HoursStart
            ' comes before HoursStop.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing CareTimes
        [CAREData.CareTime](T1.CareTime_ID, T1.CareTime_Name, T1.CareTime_Code, T1.CareTime_HoursStart, T1.CareTime_HoursStop)
    FROM (
        SELECT 
            T.CareTimeID AS CareTime_ID, 
            T.CareTime AS CareTime_Name, 
            T.CareTimeCode AS CareTime_Code, 
            T.HoursStart AS CareTime_HoursStart, 
            T.HoursStop AS CareTime_HoursStop, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpCareTime AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView306() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The ShowOnProviderPaymentEntry property is loaded from the column ShowTSE, the one
            ' place in this view where property and column names share nothing. When tracing that
            ' flag back to the table, search for ShowTSE here, because the entity name will not
            ' lead to it.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing PaymentTypes
        [CAREData.PaymentType](T1.PaymentType_ID, T1.PaymentType_Name, T1.PaymentType_Code, T1.PaymentType_ShowOnProviderPaymentEntry)
    FROM (
        SELECT 
            T.PaymentTypeID AS PaymentType_ID, 
            T.PaymentType AS PaymentType_Name, 
            T.PaymentTypeCode AS PaymentType_Code, 
            T.ShowTSE AS PaymentType_ShowOnProviderPaymentEntry, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpPaymentType AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView307() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Carries a second name, RateTypeSpanish, as NameSpanish next to Name, both from the
            ' same row of tlkpRateType. Adding another language would need a new alias and a new
            ' positional argument.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing RateTypes
        [CAREData.RateType](T1.RateType_ID, T1.RateType_Name, T1.RateType_NameSpanish, T1.RateType_Code)
    FROM (
        SELECT 
            T.RateTypeID AS RateType_ID, 
            T.RateType AS RateType_Name, 
            T.RateTypeSpanish AS RateType_NameSpanish, 
            T.RateTypeCode AS RateType_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpRateType AS T
    ) AS T1")
        End Function
        
        '''<summary>
        '''Gets the view text to use when querying the specified extent.
        '''</summary>
        Private Shared Function GetView308() As Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The widest view here, with twenty positional arguments. ProgramID, ProgramName and
            ' ProgramCode lose the Program prefix and become ID, Name and Code, while the other
            ' seventeen columns keep their names. Inactive is passed through and nothing is
            ' filtered, so inactive programs are loaded too. Any new property must go into both
            ' the alias list and the constructor list, at the position the Program type expects.
            Return New Global.System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing Programs
        [CAREData.Program](T1.Program_ID, T1.Program_Name, T1.Program_Department, T1.Program_CostCenter, T1.Program_MaxAgeLimit, T1.Program_TotalEncumb, T1.Program_Code, T1.Program_ProgramGroupID, T1.Program_ReimbursementRate, T1.Program_FamilyFeeSpecialistID, T1.Program_Inactive, T1.Program_RMRDescriptionID, T1.Program_UseProviderRMR, T1.Program_FamilyFeeSchedule, T1.Program_GLNumber, T1.Program_DisplayCode, T1.Program_AdditionalMonthsForCalculation, T1.Program_ContractServicePeriodStartDate, T1.Program_ContractServicePeriodStopDate, T1.Program_NOATypeID)
    FROM (
        SELECT 
            T.ProgramID AS Program_ID, 
            T.ProgramName AS Program_Name, 
            T.Department AS Program_Department, 
            T.CostCenter AS Program_CostCenter, 
            T.MaxAgeLimit AS Program_MaxAgeLimit, 
            T.TotalEncumb AS Program_TotalEncumb, 
            T.ProgramCode AS Program_Code, 
            T.ProgramGroupID AS Program_ProgramGroupID, 
            T.ReimbursementRate AS Program_ReimbursementRate, 
            T.FamilyFeeSpecialistID AS Program_FamilyFeeSpecialistID, 
            T.Inactive AS Program_Inactive, 
            T.RMRDescriptionID AS Program_RMRDescriptionID, 
            T.UseProviderRMR AS Program_UseProviderRMR, 
            T.FamilyFeeSchedule AS Program_FamilyFeeSchedule, 
            T.GLNumber AS Program_GLNumber, 
            T.DisplayCode AS Program_DisplayCode, 
            T.AdditionalMonthsForCalculation AS Program_AdditionalMonthsForCalculation, 
            T.ContractServicePeriodStartDate AS Program_ContractServicePeriodStartDate, 
            T.ContractServicePeriodStopDate AS Program_ContractServicePeriodStopDate, 
            T.NOATypeID AS Program_NOATypeID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblProgram AS T
    ) AS T1")
        End Function
    End Class
End Namespace
