' Supplies Entity Framework with ready-made mapping views for twenty entity sets, each an Entity
' SQL string wrapped in a DbMappingView. Every view reads one conceptual entity set under
' CAREEntities and builds the matching CAREData.Store row type from it, so each store row's shape
' is derived from the entity's properties. The class derives from DbMappingViewCache and is
' Partial, and the functions are Private Shared, so only code inside this class can reach them.
' The functions read no fields, and each call returns a new DbMappingView.
Option Strict On

Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews

    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache

        ''' <summary>
        ''' Every view here is a two-level query. The inner SELECT gives each conceptual property a
        ''' column alias prefixed with the store table name. The outer SELECT VALUE then passes
        ''' those aliases to the store type's constructor. In this view the entity's ID lands in
        ''' FamilyComplianceID, and the other seven properties keep their names.
        ''' </summary>
        Private Shared Function GetView40() As DbMappingView
            ' The Entity SQL sits inside a multi-line string literal, so the VB compiler never
            ' checks it. A misspelt entity set or property name shows up only when Entity
            ' Framework loads this view. The line breaks inside the literal are plain whitespace
            ' to Entity SQL, and the text after -- is an Entity SQL comment.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblFamilyCompliance
        [CAREData.Store.tblFamilyCompliance](T1.tblFamilyCompliance_FamilyComplianceID, T1.tblFamilyCompliance_FamilyID, T1.tblFamilyCompliance_SpecialistID, T1.tblFamilyCompliance_DueDate, T1.tblFamilyCompliance_UpdateUserID, T1.tblFamilyCompliance_UpdateDate, T1.tblFamilyCompliance_EntryUserID, T1.tblFamilyCompliance_EntryDate)
    FROM (
        SELECT 
            T.ID AS tblFamilyCompliance_FamilyComplianceID, 
            T.FamilyID AS tblFamilyCompliance_FamilyID, 
            T.SpecialistID AS tblFamilyCompliance_SpecialistID, 
            T.DueDate AS tblFamilyCompliance_DueDate, 
            T.UpdateUserID AS tblFamilyCompliance_UpdateUserID, 
            T.UpdateDate AS tblFamilyCompliance_UpdateDate, 
            T.EntryUserID AS tblFamilyCompliance_EntryUserID, 
            T.EntryDate AS tblFamilyCompliance_EntryDate, 
            True AS _from0
        FROM CAREEntities.FamilyCompliances AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tblFamilyComplianceTask rows from FamilyComplianceTasks, with ID becoming
        ''' FamilyComplianceTaskID. FamilyComplianceID and ComplianceTaskID are copied as plain
        ''' values; no join is done, because the query reads a single entity set.
        ''' </summary>
        Private Shared Function GetView41() As DbMappingView
            ' Constructor arguments are positional, so the five T1 columns must follow the store
            ' type's member order. Swapping two of them would, for example, put Memo into
            ' CompletionDate or make the view fail type checking when it is loaded.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblFamilyComplianceTask
        [CAREData.Store.tblFamilyComplianceTask](T1.tblFamilyComplianceTask_FamilyComplianceTaskID, T1.tblFamilyComplianceTask_FamilyComplianceID, T1.tblFamilyComplianceTask_ComplianceTaskID, T1.tblFamilyComplianceTask_Memo, T1.tblFamilyComplianceTask_CompletionDate)
    FROM (
        SELECT 
            T.ID AS tblFamilyComplianceTask_FamilyComplianceTaskID, 
            T.FamilyComplianceID AS tblFamilyComplianceTask_FamilyComplianceID, 
            T.ComplianceTaskID AS tblFamilyComplianceTask_ComplianceTaskID, 
            T.Memo AS tblFamilyComplianceTask_Memo, 
            T.CompletionDate AS tblFamilyComplianceTask_CompletionDate, 
            True AS _from0
        FROM CAREEntities.FamilyComplianceTasks AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tlkpComplianceTask from ComplianceTasks. Two properties are renamed on the way:
        ''' Name becomes the ComplianceTask column and Code becomes ComplianceTaskCode. Family,
        ''' Provider and Schedule pass through under their own names.
        ''' </summary>
        Private Shared Function GetView42() As DbMappingView
            ' If a property is added to the ComplianceTask entity and its store table, the new
            ' column must go into both the inner SELECT list and the constructor argument list, in
            ' the store type's order. Adding it to only one of them leaves the view out of step
            ' with the model.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpComplianceTask
        [CAREData.Store.tlkpComplianceTask](T1.tlkpComplianceTask_ComplianceTaskID, T1.tlkpComplianceTask_ComplianceTask, T1.tlkpComplianceTask_Family, T1.tlkpComplianceTask_Provider, T1.tlkpComplianceTask_Schedule, T1.tlkpComplianceTask_ComplianceTaskCode)
    FROM (
        SELECT 
            T.ID AS tlkpComplianceTask_ComplianceTaskID, 
            T.Name AS tlkpComplianceTask_ComplianceTask, 
            T.Family AS tlkpComplianceTask_Family, 
            T.Provider AS tlkpComplianceTask_Provider, 
            T.Schedule AS tlkpComplianceTask_Schedule, 
            T.Code AS tlkpComplianceTask_ComplianceTaskCode, 
            True AS _from0
        FROM CAREEntities.ComplianceTasks AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tlkpSpecialist from Specialists with eleven columns, the widest lookup in this
        ''' class. Only ID is renamed, to SpecialistID. The supervisor's first and last names are
        ''' copied as two flat columns.
        ''' </summary>
        Private Shared Function GetView43() As DbMappingView
            ' T names each Specialists entity and T1 names the inner projection. The outer query
            ' reads values only through T1, so every property must first be given an alias in the
            ' inner SELECT before the constructor can use it.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpSpecialist
        [CAREData.Store.tlkpSpecialist](T1.tlkpSpecialist_SpecialistID, T1.tlkpSpecialist_FirstName, T1.tlkpSpecialist_LastName, T1.tlkpSpecialist_AgencyID, T1.tlkpSpecialist_Title, T1.tlkpSpecialist_Phone, T1.tlkpSpecialist_Extension, T1.tlkpSpecialist_Email, T1.tlkpSpecialist_Active, T1.tlkpSpecialist_SupervisorFirstName, T1.tlkpSpecialist_SupervisorLastName)
    FROM (
        SELECT 
            T.ID AS tlkpSpecialist_SpecialistID, 
            T.FirstName AS tlkpSpecialist_FirstName, 
            T.LastName AS tlkpSpecialist_LastName, 
            T.AgencyID AS tlkpSpecialist_AgencyID, 
            T.Title AS tlkpSpecialist_Title, 
            T.Phone AS tlkpSpecialist_Phone, 
            T.Extension AS tlkpSpecialist_Extension, 
            T.Email AS tlkpSpecialist_Email, 
            T.Active AS tlkpSpecialist_Active, 
            T.SupervisorFirstName AS tlkpSpecialist_SupervisorFirstName, 
            T.SupervisorLastName AS tlkpSpecialist_SupervisorLastName, 
            True AS _from0
        FROM CAREEntities.Specialists AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tlnkFamilySpecialist from FamilySpecialists, with ID renamed to
        ''' FamilySpecialistID. Each row pairs FamilyID with SpecialistID and carries
        ''' PrimarySpecialist plus the four entry and update audit columns.
        ''' </summary>
        Private Shared Function GetView44() As DbMappingView
            ' Eight constructor arguments match the eight selected aliases. The counts must agree,
            ' because an Entity SQL type constructor takes one argument per member of the store
            ' type.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilySpecialist
        [CAREData.Store.tlnkFamilySpecialist](T1.tlnkFamilySpecialist_FamilySpecialistID, T1.tlnkFamilySpecialist_FamilyID, T1.tlnkFamilySpecialist_SpecialistID, T1.tlnkFamilySpecialist_PrimarySpecialist, T1.tlnkFamilySpecialist_UpdateUserID, T1.tlnkFamilySpecialist_UpdateDate, T1.tlnkFamilySpecialist_EntryUserID, T1.tlnkFamilySpecialist_EntryDate)
    FROM (
        SELECT 
            T.ID AS tlnkFamilySpecialist_FamilySpecialistID, 
            T.FamilyID AS tlnkFamilySpecialist_FamilyID, 
            T.SpecialistID AS tlnkFamilySpecialist_SpecialistID, 
            T.PrimarySpecialist AS tlnkFamilySpecialist_PrimarySpecialist, 
            T.UpdateUserID AS tlnkFamilySpecialist_UpdateUserID, 
            T.UpdateDate AS tlnkFamilySpecialist_UpdateDate, 
            T.EntryUserID AS tlnkFamilySpecialist_EntryUserID, 
            T.EntryDate AS tlnkFamilySpecialist_EntryDate, 
            True AS _from0
        FROM CAREEntities.FamilySpecialists AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tlnkSpecialistUser from SpecialistUsers, pairing SpecialistID with UserID and
        ''' carrying ExpirationNotice. Unlike tlnkFamilySpecialist it has no entry or update audit
        ''' columns, so only four values are passed.
        ''' </summary>
        Private Shared Function GetView45() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkSpecialistUser
        [CAREData.Store.tlnkSpecialistUser](T1.tlnkSpecialistUser_SpecialistUserID, T1.tlnkSpecialistUser_SpecialistID, T1.tlnkSpecialistUser_UserID, T1.tlnkSpecialistUser_ExpirationNotice)
    FROM (
        SELECT 
            T.ID AS tlnkSpecialistUser_SpecialistUserID, 
            T.SpecialistID AS tlnkSpecialistUser_SpecialistID, 
            T.UserID AS tlnkSpecialistUser_UserID, 
            T.ExpirationNotice AS tlnkSpecialistUser_ExpirationNotice, 
            True AS _from0
        FROM CAREEntities.SpecialistUsers AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tblFamilyDocument from FamilyDocuments. Date, Description and Filepath map to
        ''' DocumentDate, DocumentDescription and DocumentFilepath. DocumentData and
        ''' DocumentContentType keep their names.
        ''' </summary>
        Private Shared Function GetView46() As DbMappingView
            ' DocumentData is passed before DocumentContentType here, whereas GetView54 passes
            ' them the other way round. Each argument list follows its own store type's member
            ' order, so neither list should be copied onto the other.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblFamilyDocument
        [CAREData.Store.tblFamilyDocument](T1.tblFamilyDocument_FamilyDocumentID, T1.tblFamilyDocument_FamilyID, T1.tblFamilyDocument_DocumentCategoryID, T1.tblFamilyDocument_DocumentDate, T1.tblFamilyDocument_DocumentDescription, T1.tblFamilyDocument_DocumentFilepath, T1.tblFamilyDocument_DocumentData, T1.tblFamilyDocument_DocumentContentType, T1.tblFamilyDocument_UpdateUserID, T1.tblFamilyDocument_UpdateDate, T1.tblFamilyDocument_EntryUserID, T1.tblFamilyDocument_EntryDate)
    FROM (
        SELECT 
            T.ID AS tblFamilyDocument_FamilyDocumentID, 
            T.FamilyID AS tblFamilyDocument_FamilyID, 
            T.DocumentCategoryID AS tblFamilyDocument_DocumentCategoryID, 
            T.Date AS tblFamilyDocument_DocumentDate, 
            T.Description AS tblFamilyDocument_DocumentDescription, 
            T.Filepath AS tblFamilyDocument_DocumentFilepath, 
            T.DocumentData AS tblFamilyDocument_DocumentData, 
            T.DocumentContentType AS tblFamilyDocument_DocumentContentType, 
            T.UpdateUserID AS tblFamilyDocument_UpdateUserID, 
            T.UpdateDate AS tblFamilyDocument_UpdateDate, 
            T.EntryUserID AS tblFamilyDocument_EntryUserID, 
            T.EntryDate AS tblFamilyDocument_EntryDate, 
            True AS _from0
        FROM CAREEntities.FamilyDocuments AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tlkpDocumentCategory from DocumentCategories using the usual lookup renames: ID
        ''' becomes DocumentCategoryID, Name becomes DocumentCategory and Code becomes
        ''' DocumentCategoryCode.
        ''' </summary>
        Private Shared Function GetView47() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpDocumentCategory
        [CAREData.Store.tlkpDocumentCategory](T1.tlkpDocumentCategory_DocumentCategoryID, T1.tlkpDocumentCategory_DocumentCategory, T1.tlkpDocumentCategory_DocumentCategoryCode)
    FROM (
        SELECT 
            T.ID AS tlkpDocumentCategory_DocumentCategoryID, 
            T.Name AS tlkpDocumentCategory_DocumentCategory, 
            T.Code AS tlkpDocumentCategory_DocumentCategoryCode, 
            True AS _from0
        FROM CAREEntities.DocumentCategories AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tblFamilyEmployment from FamilyEmployments with eighteen columns. The entity's
        ''' ParentType property feeds the ParentTypeID column, while IndustryTypeID and
        ''' FamilyNeedStatusID keep the same names on both sides.
        ''' </summary>
        Private Shared Function GetView48() As DbMappingView
            ' FamilyNeedStatusID is the last constructor argument, after the audit columns,
            ' matching its place at the end of the inner SELECT. Which store member receives each
            ' value is decided by the argument order, not by the alias names.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblFamilyEmployment
        [CAREData.Store.tblFamilyEmployment](T1.tblFamilyEmployment_FamilyEmploymentID, T1.tblFamilyEmployment_FamilyID, T1.tblFamilyEmployment_ParentTypeID, T1.tblFamilyEmployment_IndustryTypeID, T1.tblFamilyEmployment_CompanyName, T1.tblFamilyEmployment_Address1, T1.tblFamilyEmployment_Address2, T1.tblFamilyEmployment_City, T1.tblFamilyEmployment_State, T1.tblFamilyEmployment_ZipCode, T1.tblFamilyEmployment_StartDate, T1.tblFamilyEmployment_StopDate, T1.tblFamilyEmployment_Notes, T1.tblFamilyEmployment_UpdateUserID, T1.tblFamilyEmployment_UpdateDate, T1.tblFamilyEmployment_EntryUserID, T1.tblFamilyEmployment_EntryDate, T1.tblFamilyEmployment_FamilyNeedStatusID)
    FROM (
        SELECT 
            T.ID AS tblFamilyEmployment_FamilyEmploymentID, 
            T.FamilyID AS tblFamilyEmployment_FamilyID, 
            T.ParentType AS tblFamilyEmployment_ParentTypeID, 
            T.IndustryTypeID AS tblFamilyEmployment_IndustryTypeID, 
            T.CompanyName AS tblFamilyEmployment_CompanyName, 
            T.Address1 AS tblFamilyEmployment_Address1, 
            T.Address2 AS tblFamilyEmployment_Address2, 
            T.City AS tblFamilyEmployment_City, 
            T.State AS tblFamilyEmployment_State, 
            T.ZipCode AS tblFamilyEmployment_ZipCode, 
            T.StartDate AS tblFamilyEmployment_StartDate, 
            T.StopDate AS tblFamilyEmployment_StopDate, 
            T.Notes AS tblFamilyEmployment_Notes, 
            T.UpdateUserID AS tblFamilyEmployment_UpdateUserID, 
            T.UpdateDate AS tblFamilyEmployment_UpdateDate, 
            T.EntryUserID AS tblFamilyEmployment_EntryUserID, 
            T.EntryDate AS tblFamilyEmployment_EntryDate, 
            T.FamilyNeedStatusID AS tblFamilyEmployment_FamilyNeedStatusID, 
            True AS _from0
        FROM CAREEntities.FamilyEmployments AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tblFamilySchool from FamilySchools. Its shape mirrors GetView48, with ParentType
        ''' again feeding ParentTypeID and SchoolName taken from the entity's Name. GradesReceived
        ''' appears in place of the company and industry columns.
        ''' </summary>
        Private Shared Function GetView49() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblFamilySchool
        [CAREData.Store.tblFamilySchool](T1.tblFamilySchool_FamilySchoolID, T1.tblFamilySchool_FamilyID, T1.tblFamilySchool_ParentTypeID, T1.tblFamilySchool_SchoolName, T1.tblFamilySchool_Address1, T1.tblFamilySchool_Address2, T1.tblFamilySchool_City, T1.tblFamilySchool_State, T1.tblFamilySchool_ZipCode, T1.tblFamilySchool_StartDate, T1.tblFamilySchool_StopDate, T1.tblFamilySchool_GradesReceived, T1.tblFamilySchool_Notes, T1.tblFamilySchool_UpdateUserID, T1.tblFamilySchool_UpdateDate, T1.tblFamilySchool_EntryUserID, T1.tblFamilySchool_EntryDate, T1.tblFamilySchool_FamilyNeedStatusID)
    FROM (
        SELECT 
            T.ID AS tblFamilySchool_FamilySchoolID, 
            T.FamilyID AS tblFamilySchool_FamilyID, 
            T.ParentType AS tblFamilySchool_ParentTypeID, 
            T.Name AS tblFamilySchool_SchoolName, 
            T.Address1 AS tblFamilySchool_Address1, 
            T.Address2 AS tblFamilySchool_Address2, 
            T.City AS tblFamilySchool_City, 
            T.State AS tblFamilySchool_State, 
            T.ZipCode AS tblFamilySchool_ZipCode, 
            T.StartDate AS tblFamilySchool_StartDate, 
            T.StopDate AS tblFamilySchool_StopDate, 
            T.GradesReceived AS tblFamilySchool_GradesReceived, 
            T.Notes AS tblFamilySchool_Notes, 
            T.UpdateUserID AS tblFamilySchool_UpdateUserID, 
            T.UpdateDate AS tblFamilySchool_UpdateDate, 
            T.EntryUserID AS tblFamilySchool_EntryUserID, 
            T.EntryDate AS tblFamilySchool_EntryDate, 
            T.FamilyNeedStatusID AS tblFamilySchool_FamilyNeedStatusID, 
            True AS _from0
        FROM CAREEntities.FamilySchools AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tlkpIndustryType from IndustryTypes, where Name and Code become IndustryType and
        ''' IndustryTypeCode, and ID becomes IndustryTypeID.
        ''' </summary>
        Private Shared Function GetView50() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpIndustryType
        [CAREData.Store.tlkpIndustryType](T1.tlkpIndustryType_IndustryTypeID, T1.tlkpIndustryType_IndustryType, T1.tlkpIndustryType_IndustryTypeCode)
    FROM (
        SELECT 
            T.ID AS tlkpIndustryType_IndustryTypeID, 
            T.Name AS tlkpIndustryType_IndustryType, 
            T.Code AS tlkpIndustryType_IndustryTypeCode, 
            True AS _from0
        FROM CAREEntities.IndustryTypes AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tblFamilySocialWorker from FamilySocialWorkers. The entity's ID feeds the
        ''' FamilyID column, so the store row's FamilyID equals the entity's ID, and there is no
        ''' separate FamilySocialWorkerID column. Name, FileNo, Region, State, Phone and Extension
        ''' gain an SW prefix on the store side.
        ''' </summary>
        Private Shared Function GetView51() As DbMappingView
            ' Fourteen arguments are passed. DCFS, FosterCare and ExpirationDate keep their names
            ' and sit between the SW columns and the audit columns in the constructor call.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblFamilySocialWorker
        [CAREData.Store.tblFamilySocialWorker](T1.tblFamilySocialWorker_FamilyID, T1.tblFamilySocialWorker_SWName, T1.tblFamilySocialWorker_SWFileNo, T1.tblFamilySocialWorker_SWRegion, T1.tblFamilySocialWorker_SWState, T1.tblFamilySocialWorker_SWPhone, T1.tblFamilySocialWorker_SWExtension, T1.tblFamilySocialWorker_DCFS, T1.tblFamilySocialWorker_FosterCare, T1.tblFamilySocialWorker_ExpirationDate, T1.tblFamilySocialWorker_UpdateUserID, T1.tblFamilySocialWorker_UpdateDate, T1.tblFamilySocialWorker_EntryUserID, T1.tblFamilySocialWorker_EntryDate)
    FROM (
        SELECT 
            T.ID AS tblFamilySocialWorker_FamilyID, 
            T.Name AS tblFamilySocialWorker_SWName, 
            T.FileNo AS tblFamilySocialWorker_SWFileNo, 
            T.Region AS tblFamilySocialWorker_SWRegion, 
            T.State AS tblFamilySocialWorker_SWState, 
            T.Phone AS tblFamilySocialWorker_SWPhone, 
            T.Extension AS tblFamilySocialWorker_SWExtension, 
            T.DCFS AS tblFamilySocialWorker_DCFS, 
            T.FosterCare AS tblFamilySocialWorker_FosterCare, 
            T.ExpirationDate AS tblFamilySocialWorker_ExpirationDate, 
            T.UpdateUserID AS tblFamilySocialWorker_UpdateUserID, 
            T.UpdateDate AS tblFamilySocialWorker_UpdateDate, 
            T.EntryUserID AS tblFamilySocialWorker_EntryUserID, 
            T.EntryDate AS tblFamilySocialWorker_EntryDate, 
            True AS _from0
        FROM CAREEntities.FamilySocialWorkers AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tblProviderCompliance from ProviderCompliances. Compared with GetView40, it
        ''' carries ProviderID instead of FamilyID and adds a CompletionDate column, which
        ''' tblFamilyCompliance lacks.
        ''' </summary>
        Private Shared Function GetView52() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblProviderCompliance
        [CAREData.Store.tblProviderCompliance](T1.tblProviderCompliance_ProviderComplianceID, T1.tblProviderCompliance_ProviderID, T1.tblProviderCompliance_SpecialistID, T1.tblProviderCompliance_DueDate, T1.tblProviderCompliance_CompletionDate, T1.tblProviderCompliance_UpdateUserID, T1.tblProviderCompliance_UpdateDate, T1.tblProviderCompliance_EntryUserID, T1.tblProviderCompliance_EntryDate)
    FROM (
        SELECT 
            T.ID AS tblProviderCompliance_ProviderComplianceID, 
            T.ProviderID AS tblProviderCompliance_ProviderID, 
            T.SpecialistID AS tblProviderCompliance_SpecialistID, 
            T.DueDate AS tblProviderCompliance_DueDate, 
            T.CompletionDate AS tblProviderCompliance_CompletionDate, 
            T.UpdateUserID AS tblProviderCompliance_UpdateUserID, 
            T.UpdateDate AS tblProviderCompliance_UpdateDate, 
            T.EntryUserID AS tblProviderCompliance_EntryUserID, 
            T.EntryDate AS tblProviderCompliance_EntryDate, 
            True AS _from0
        FROM CAREEntities.ProviderCompliances AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tblProviderComplianceTask from ProviderComplianceTasks. It has the same
        ''' five-column shape as GetView41, with ProviderComplianceID in place of FamilyComplianceID
        ''' and ComplianceTaskID copied as a plain value.
        ''' </summary>
        Private Shared Function GetView53() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblProviderComplianceTask
        [CAREData.Store.tblProviderComplianceTask](T1.tblProviderComplianceTask_ProviderComplianceTaskID, T1.tblProviderComplianceTask_ProviderComplianceID, T1.tblProviderComplianceTask_ComplianceTaskID, T1.tblProviderComplianceTask_Memo, T1.tblProviderComplianceTask_CompletionDate)
    FROM (
        SELECT 
            T.ID AS tblProviderComplianceTask_ProviderComplianceTaskID, 
            T.ProviderComplianceID AS tblProviderComplianceTask_ProviderComplianceID, 
            T.ComplianceTaskID AS tblProviderComplianceTask_ComplianceTaskID, 
            T.Memo AS tblProviderComplianceTask_Memo, 
            T.CompletionDate AS tblProviderComplianceTask_CompletionDate, 
            True AS _from0
        FROM CAREEntities.ProviderComplianceTasks AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tblProviderDocument from ProviderDocuments. It uses the same Date, Description
        ''' and Filepath renames as GetView46, with ProviderID in place of FamilyID.
        ''' </summary>
        Private Shared Function GetView54() As DbMappingView
            ' DocumentContentType comes before DocumentData in both the inner SELECT and the
            ' constructor call, the reverse of GetView46. Keep this order when editing the view.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblProviderDocument
        [CAREData.Store.tblProviderDocument](T1.tblProviderDocument_ProviderDocumentID, T1.tblProviderDocument_ProviderID, T1.tblProviderDocument_DocumentCategoryID, T1.tblProviderDocument_DocumentDate, T1.tblProviderDocument_DocumentDescription, T1.tblProviderDocument_DocumentFilepath, T1.tblProviderDocument_DocumentContentType, T1.tblProviderDocument_DocumentData, T1.tblProviderDocument_UpdateUserID, T1.tblProviderDocument_UpdateDate, T1.tblProviderDocument_EntryUserID, T1.tblProviderDocument_EntryDate)
    FROM (
        SELECT 
            T.ID AS tblProviderDocument_ProviderDocumentID, 
            T.ProviderID AS tblProviderDocument_ProviderID, 
            T.DocumentCategoryID AS tblProviderDocument_DocumentCategoryID, 
            T.Date AS tblProviderDocument_DocumentDate, 
            T.Description AS tblProviderDocument_DocumentDescription, 
            T.Filepath AS tblProviderDocument_DocumentFilepath, 
            T.DocumentContentType AS tblProviderDocument_DocumentContentType, 
            T.DocumentData AS tblProviderDocument_DocumentData, 
            T.UpdateUserID AS tblProviderDocument_UpdateUserID, 
            T.UpdateDate AS tblProviderDocument_UpdateDate, 
            T.EntryUserID AS tblProviderDocument_EntryUserID, 
            T.EntryDate AS tblProviderDocument_EntryDate, 
            True AS _from0
        FROM CAREEntities.ProviderDocuments AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tblProviderGAIN from ProviderGAINs, seven values in all. ID becomes
        ''' ProviderGAINID, and ProviderID and GAINNumber are copied along with the four audit
        ''' columns.
        ''' </summary>
        Private Shared Function GetView55() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblProviderGAIN
        [CAREData.Store.tblProviderGAIN](T1.tblProviderGAIN_ProviderGAINID, T1.tblProviderGAIN_ProviderID, T1.tblProviderGAIN_GAINNumber, T1.tblProviderGAIN_UpdateUserID, T1.tblProviderGAIN_UpdateDate, T1.tblProviderGAIN_EntryUserID, T1.tblProviderGAIN_EntryDate)
    FROM (
        SELECT 
            T.ID AS tblProviderGAIN_ProviderGAINID, 
            T.ProviderID AS tblProviderGAIN_ProviderID, 
            T.GAINNumber AS tblProviderGAIN_GAINNumber, 
            T.UpdateUserID AS tblProviderGAIN_UpdateUserID, 
            T.UpdateDate AS tblProviderGAIN_UpdateDate, 
            T.EntryUserID AS tblProviderGAIN_EntryUserID, 
            T.EntryDate AS tblProviderGAIN_EntryDate, 
            True AS _from0
        FROM CAREEntities.ProviderGAINs AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tblProviderGarnishment from ProviderGarnishments. Only ID is renamed, to
        ''' ProviderGarnishmentID. GarnishmentType, GarnishmentRate, GarnishmentTotal, StartDate,
        ''' StopDate and PayTo keep their names.
        ''' </summary>
        Private Shared Function GetView56() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblProviderGarnishment
        [CAREData.Store.tblProviderGarnishment](T1.tblProviderGarnishment_ProviderGarnishmentID, T1.tblProviderGarnishment_ProviderID, T1.tblProviderGarnishment_GarnishmentType, T1.tblProviderGarnishment_GarnishmentRate, T1.tblProviderGarnishment_GarnishmentTotal, T1.tblProviderGarnishment_StartDate, T1.tblProviderGarnishment_StopDate, T1.tblProviderGarnishment_PayTo, T1.tblProviderGarnishment_UpdateUserID, T1.tblProviderGarnishment_UpdateDate, T1.tblProviderGarnishment_EntryUserID, T1.tblProviderGarnishment_EntryDate)
    FROM (
        SELECT 
            T.ID AS tblProviderGarnishment_ProviderGarnishmentID, 
            T.ProviderID AS tblProviderGarnishment_ProviderID, 
            T.GarnishmentType AS tblProviderGarnishment_GarnishmentType, 
            T.GarnishmentRate AS tblProviderGarnishment_GarnishmentRate, 
            T.GarnishmentTotal AS tblProviderGarnishment_GarnishmentTotal, 
            T.StartDate AS tblProviderGarnishment_StartDate, 
            T.StopDate AS tblProviderGarnishment_StopDate, 
            T.PayTo AS tblProviderGarnishment_PayTo, 
            T.UpdateUserID AS tblProviderGarnishment_UpdateUserID, 
            T.UpdateDate AS tblProviderGarnishment_UpdateDate, 
            T.EntryUserID AS tblProviderGarnishment_EntryUserID, 
            T.EntryDate AS tblProviderGarnishment_EntryDate, 
            True AS _from0
        FROM CAREEntities.ProviderGarnishments AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tlkpCareTime from CareTimes. Besides the Name and Code renames, it copies
        ''' HoursStart and HoursStop under their own names.
        ''' </summary>
        Private Shared Function GetView57() As DbMappingView
            ' Entity SQL checks each constructor argument against the store member's type when the
            ' view is loaded. A type change to HoursStart or HoursStop on one side therefore has
            ' to be matched on the other.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpCareTime
        [CAREData.Store.tlkpCareTime](T1.tlkpCareTime_CareTimeID, T1.tlkpCareTime_CareTime, T1.tlkpCareTime_CareTimeCode, T1.tlkpCareTime_HoursStart, T1.tlkpCareTime_HoursStop)
    FROM (
        SELECT 
            T.ID AS tlkpCareTime_CareTimeID, 
            T.Name AS tlkpCareTime_CareTime, 
            T.Code AS tlkpCareTime_CareTimeCode, 
            T.HoursStart AS tlkpCareTime_HoursStart, 
            T.HoursStop AS tlkpCareTime_HoursStop, 
            True AS _from0
        FROM CAREEntities.CareTimes AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tlkpPaymentType from PaymentTypes. The entity property ShowOnProviderPaymentEntry
        ''' feeds the store column ShowTSE, the only rename in this class that is not a plain prefix
        ''' or suffix change.
        ''' </summary>
        Private Shared Function GetView58() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpPaymentType
        [CAREData.Store.tlkpPaymentType](T1.tlkpPaymentType_PaymentTypeID, T1.tlkpPaymentType_PaymentType, T1.tlkpPaymentType_PaymentTypeCode, T1.tlkpPaymentType_ShowTSE)
    FROM (
        SELECT 
            T.ID AS tlkpPaymentType_PaymentTypeID, 
            T.Name AS tlkpPaymentType_PaymentType, 
            T.Code AS tlkpPaymentType_PaymentTypeCode, 
            T.ShowOnProviderPaymentEntry AS tlkpPaymentType_ShowTSE, 
            True AS _from0
        FROM CAREEntities.PaymentTypes AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds tlkpRateType from RateTypes. NameSpanish feeds RateTypeSpanish and Name feeds
        ''' RateType, so the store keeps both names as separate columns.
        ''' </summary>
        Private Shared Function GetView59() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpRateType
        [CAREData.Store.tlkpRateType](T1.tlkpRateType_RateTypeID, T1.tlkpRateType_RateType, T1.tlkpRateType_RateTypeSpanish, T1.tlkpRateType_RateTypeCode)
    FROM (
        SELECT 
            T.ID AS tlkpRateType_RateTypeID, 
            T.Name AS tlkpRateType_RateType, 
            T.NameSpanish AS tlkpRateType_RateTypeSpanish, 
            T.Code AS tlkpRateType_RateTypeCode, 
            True AS _from0
        FROM CAREEntities.RateTypes AS T
    ) AS T1")
        End Function

    End Class

End Namespace
