' Holds pre-built Entity Framework mapping views inside a partial class that derives from
' DbMappingViewCache, with one Entity SQL string per shared function. Each of the 14 functions
' reads one conceptual entity set of CAREEntities and builds one instance of a CAREData.Store type
' per entity, so each store type is described in terms of the conceptual model. Every query has
' the same two-level shape. An inner SELECT renames each conceptual property to an alias prefixed
' with the store type's name, and an outer SELECT VALUE passes those aliases to the store type's
' constructor. None of the functions touches shared state, and each call returns a new
' DbMappingView wrapping a constant string that the VB compiler never checks.
Namespace Edm_EntityMappingGeneratedViews

    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache
        
        ''' <summary>
        ''' Maps each ProviderContacts entity to one tlnkproviderCommunication store row, and since
        ''' there is no WHERE clause the mapping is one to one. Names differ between the two sides,
        ''' and this query is where they are matched up: ID becomes providerCommunicationID,
        ''' ContactTypeID becomes CommTypeID, and Detail becomes PhoneNumber. A contact whose Detail
        ''' holds a phone string therefore fills the store PhoneNumber column, and renaming a
        ''' conceptual property means editing the matching T.&lt;name&gt; here.
        ''' </summary>
        Private Shared Function GetView217() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The store type constructor takes its arguments by position, so the 12 values in the
            ' outer list must stay in the store type's property order. Swapping two entries of the
            ' same type, such as UpdateUserID and EntryUserID, would still parse but would write
            ' each value into the other's column.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkproviderCommunication
        [CAREData.Store.tlnkproviderCommunication](T1.tlnkproviderCommunication_providerCommunicationID, T1.tlnkproviderCommunication_providerID, T1.tlnkproviderCommunication_CommTypeID, T1.tlnkproviderCommunication_ParentTypeID, T1.tlnkproviderCommunication_PhoneNumber, T1.tlnkproviderCommunication_Extension, T1.tlnkproviderCommunication_UpdateUserID, T1.tlnkproviderCommunication_UpdateDate, T1.tlnkproviderCommunication_EntryUserID, T1.tlnkproviderCommunication_EntryDate, T1.tlnkproviderCommunication_AddSMS, T1.tlnkproviderCommunication_PhoneCarrierID)
    FROM (
        SELECT 
            T.ID AS tlnkproviderCommunication_providerCommunicationID, 
            T.ProviderID AS tlnkproviderCommunication_providerID, 
            T.ContactTypeID AS tlnkproviderCommunication_CommTypeID, 
            T.ParentTypeID AS tlnkproviderCommunication_ParentTypeID, 
            T.Detail AS tlnkproviderCommunication_PhoneNumber, 
            T.Extension AS tlnkproviderCommunication_Extension, 
            T.UpdateUserID AS tlnkproviderCommunication_UpdateUserID, 
            T.UpdateDate AS tlnkproviderCommunication_UpdateDate, 
            T.EntryUserID AS tlnkproviderCommunication_EntryUserID, 
            T.EntryDate AS tlnkproviderCommunication_EntryDate, 
            T.AddSMS AS tlnkproviderCommunication_AddSMS, 
            T.PhoneCarrierID AS tlnkproviderCommunication_PhoneCarrierID, 
            True AS _from0
        FROM CAREEntities.ProviderContacts AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds one tlnkChildEmergencyContact row per ChildEmergencyContacts entity, with 22
        ''' values per row. Most properties pass through under the same name; the only renames are
        ''' ID to ChildEmergencyContactID and Name to ContactName. Both RelationshipID and
        ''' Relationship are carried, as are three separate flags: AddSMS, CellPhoneAddSMS and
        ''' HomePhoneAddSMS.
        ''' </summary>
        Private Shared Function GetView218() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The source property is written as T.[Relationship] because the brackets escape the
            ' name, so Entity SQL reads it as an identifier and not as a keyword. The outer alias
            ' tlnkChildEmergencyContact_Relationship needs no brackets because its prefix already
            ' makes it a distinct identifier.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkChildEmergencyContact
        [CAREData.Store.tlnkChildEmergencyContact](T1.tlnkChildEmergencyContact_ChildEmergencyContactID, T1.tlnkChildEmergencyContact_ChildID, T1.tlnkChildEmergencyContact_CommTypeID, T1.tlnkChildEmergencyContact_PhoneNumber, T1.tlnkChildEmergencyContact_Extension, T1.tlnkChildEmergencyContact_UpdateUserID, T1.tlnkChildEmergencyContact_UpdateDate, T1.tlnkChildEmergencyContact_EntryUserID, T1.tlnkChildEmergencyContact_EntryDate, T1.tlnkChildEmergencyContact_AddSMS, T1.tlnkChildEmergencyContact_ContactName, T1.tlnkChildEmergencyContact_ContactInfoTypeID, T1.tlnkChildEmergencyContact_Address, T1.tlnkChildEmergencyContact_City, T1.tlnkChildEmergencyContact_State, T1.tlnkChildEmergencyContact_ZipCode, T1.tlnkChildEmergencyContact_RelationshipID, T1.tlnkChildEmergencyContact_HomePhoneNumber, T1.tlnkChildEmergencyContact_CellPhoneNumber, T1.tlnkChildEmergencyContact_CellPhoneAddSMS, T1.tlnkChildEmergencyContact_HomePhoneAddSMS, T1.tlnkChildEmergencyContact_Relationship)
    FROM (
        SELECT 
            T.ID AS tlnkChildEmergencyContact_ChildEmergencyContactID, 
            T.ChildID AS tlnkChildEmergencyContact_ChildID, 
            T.CommTypeID AS tlnkChildEmergencyContact_CommTypeID, 
            T.PhoneNumber AS tlnkChildEmergencyContact_PhoneNumber, 
            T.Extension AS tlnkChildEmergencyContact_Extension, 
            T.UpdateUserID AS tlnkChildEmergencyContact_UpdateUserID, 
            T.UpdateDate AS tlnkChildEmergencyContact_UpdateDate, 
            T.EntryUserID AS tlnkChildEmergencyContact_EntryUserID, 
            T.EntryDate AS tlnkChildEmergencyContact_EntryDate, 
            T.AddSMS AS tlnkChildEmergencyContact_AddSMS, 
            T.Name AS tlnkChildEmergencyContact_ContactName, 
            T.ContactInfoTypeID AS tlnkChildEmergencyContact_ContactInfoTypeID, 
            T.Address AS tlnkChildEmergencyContact_Address, 
            T.City AS tlnkChildEmergencyContact_City, 
            T.State AS tlnkChildEmergencyContact_State, 
            T.ZipCode AS tlnkChildEmergencyContact_ZipCode, 
            T.RelationshipID AS tlnkChildEmergencyContact_RelationshipID, 
            T.HomePhoneNumber AS tlnkChildEmergencyContact_HomePhoneNumber, 
            T.CellPhoneNumber AS tlnkChildEmergencyContact_CellPhoneNumber, 
            T.CellPhoneAddSMS AS tlnkChildEmergencyContact_CellPhoneAddSMS, 
            T.HomePhoneAddSMS AS tlnkChildEmergencyContact_HomePhoneAddSMS, 
            T.[Relationship] AS tlnkChildEmergencyContact_Relationship, 
            True AS _from0
        FROM CAREEntities.ChildEmergencyContacts AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the view for tlnkFamilyNOA_VALSATRO_ST106_Denied from the set of the same name.
        ''' </summary>
        Private Shared Function GetView219() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Unlike the other views in this class, the inner aliases here contain a dot, as in
            ' tlnkFamilyNOA_VALSATRO_ST106_Denied.ProviderName. Each alias is therefore wrapped in
            ' square brackets both where it is defined and where T1 reads it, because without the
            ' brackets the dot would be parsed as member access on T1. All nine columns keep their
            ' source names, so no property is renamed.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOA_VALSATRO_ST106_Denied
        [CAREData.Store.tlnkFamilyNOA_VALSATRO_ST106_Denied](T1.[tlnkFamilyNOA_VALSATRO_ST106_Denied.FamilyNOAST106DeniedID], T1.[tlnkFamilyNOA_VALSATRO_ST106_Denied.FamilyNOAID], T1.[tlnkFamilyNOA_VALSATRO_ST106_Denied.ProviderName], T1.[tlnkFamilyNOA_VALSATRO_ST106_Denied.ProviderAddress1], T1.[tlnkFamilyNOA_VALSATRO_ST106_Denied.ProviderAddress2], T1.[tlnkFamilyNOA_VALSATRO_ST106_Denied.ProviderCity], T1.[tlnkFamilyNOA_VALSATRO_ST106_Denied.ProviderState], T1.[tlnkFamilyNOA_VALSATRO_ST106_Denied.ProviderZipCode], T1.[tlnkFamilyNOA_VALSATRO_ST106_Denied.ProviderTypeID])
    FROM (
        SELECT 
            T.FamilyNOAST106DeniedID AS [tlnkFamilyNOA_VALSATRO_ST106_Denied.FamilyNOAST106DeniedID], 
            T.FamilyNOAID AS [tlnkFamilyNOA_VALSATRO_ST106_Denied.FamilyNOAID], 
            T.ProviderName AS [tlnkFamilyNOA_VALSATRO_ST106_Denied.ProviderName], 
            T.ProviderAddress1 AS [tlnkFamilyNOA_VALSATRO_ST106_Denied.ProviderAddress1], 
            T.ProviderAddress2 AS [tlnkFamilyNOA_VALSATRO_ST106_Denied.ProviderAddress2], 
            T.ProviderCity AS [tlnkFamilyNOA_VALSATRO_ST106_Denied.ProviderCity], 
            T.ProviderState AS [tlnkFamilyNOA_VALSATRO_ST106_Denied.ProviderState], 
            T.ProviderZipCode AS [tlnkFamilyNOA_VALSATRO_ST106_Denied.ProviderZipCode], 
            T.ProviderTypeID AS [tlnkFamilyNOA_VALSATRO_ST106_Denied.ProviderTypeID], 
            True AS _from0
        FROM CAREEntities.FamilyNOA_VALSATRO_ST106_Denied AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Produces one tblFamilyServiceNeed store row per FamilyServiceNeeds entity, with 23
        ''' values per row. Only the key is renamed, from ID to FamilyServiceNeedID. The pairs
        ''' ServiceStartDate/ServiceStopDate and StartDate/StopDate are four distinct properties
        ''' that map to four distinct columns.
        ''' </summary>
        Private Shared Function GetView220() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Adding a column to the store type requires both a new alias in the inner SELECT and
            ' a matching T1 entry at the same position in the constructor list. Adding only one of
            ' the two leaves the argument count or order out of step with the type.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblFamilyServiceNeed
        [CAREData.Store.tblFamilyServiceNeed](T1.tblFamilyServiceNeed_FamilyServiceNeedID, T1.tblFamilyServiceNeed_FamilyID, T1.tblFamilyServiceNeed_NeedStatusID, T1.tblFamilyServiceNeed_FamilyMemberID, T1.tblFamilyServiceNeed_ServiceStartDate, T1.tblFamilyServiceNeed_ServiceStopDate, T1.tblFamilyServiceNeed_School, T1.tblFamilyServiceNeed_Employment, T1.tblFamilyServiceNeed_Name, T1.tblFamilyServiceNeed_Address1, T1.tblFamilyServiceNeed_Address2, T1.tblFamilyServiceNeed_City, T1.tblFamilyServiceNeed_State, T1.tblFamilyServiceNeed_ZipCode, T1.tblFamilyServiceNeed_StartDate, T1.tblFamilyServiceNeed_StopDate, T1.tblFamilyServiceNeed_Notes, T1.tblFamilyServiceNeed_UpdateUserID, T1.tblFamilyServiceNeed_UpdateDate, T1.tblFamilyServiceNeed_EntryUserID, T1.tblFamilyServiceNeed_EntryDate, T1.tblFamilyServiceNeed_GradesReceived, T1.tblFamilyServiceNeed_IndustryTypeID)
    FROM (
        SELECT 
            T.ID AS tblFamilyServiceNeed_FamilyServiceNeedID, 
            T.FamilyID AS tblFamilyServiceNeed_FamilyID, 
            T.NeedStatusID AS tblFamilyServiceNeed_NeedStatusID, 
            T.FamilyMemberID AS tblFamilyServiceNeed_FamilyMemberID, 
            T.ServiceStartDate AS tblFamilyServiceNeed_ServiceStartDate, 
            T.ServiceStopDate AS tblFamilyServiceNeed_ServiceStopDate, 
            T.School AS tblFamilyServiceNeed_School, 
            T.Employment AS tblFamilyServiceNeed_Employment, 
            T.Name AS tblFamilyServiceNeed_Name, 
            T.Address1 AS tblFamilyServiceNeed_Address1, 
            T.Address2 AS tblFamilyServiceNeed_Address2, 
            T.City AS tblFamilyServiceNeed_City, 
            T.State AS tblFamilyServiceNeed_State, 
            T.ZipCode AS tblFamilyServiceNeed_ZipCode, 
            T.StartDate AS tblFamilyServiceNeed_StartDate, 
            T.StopDate AS tblFamilyServiceNeed_StopDate, 
            T.Notes AS tblFamilyServiceNeed_Notes, 
            T.UpdateUserID AS tblFamilyServiceNeed_UpdateUserID, 
            T.UpdateDate AS tblFamilyServiceNeed_UpdateDate, 
            T.EntryUserID AS tblFamilyServiceNeed_EntryUserID, 
            T.EntryDate AS tblFamilyServiceNeed_EntryDate, 
            T.GradesReceived AS tblFamilyServiceNeed_GradesReceived, 
            T.IndustryTypeID AS tblFamilyServiceNeed_IndustryTypeID, 
            True AS _from0
        FROM CAREEntities.FamilyServiceNeeds AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps FamilyServiceNeedSchedules to tblFamilyServiceNeedSchedule with five values per
        ''' row, renaming ID to FamilyServiceNeedScheduleID. FamilyServiceNeedID passes through
        ''' under its own name, which is the same name the tblFamilyServiceNeed view gives to its
        ''' set's ID.
        ''' </summary>
        Private Shared Function GetView221() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Whatever WeeklyHours and Memo hold is copied as is, because the query has no WHERE
            ' clause and no default expression. Every schedule entity therefore yields exactly one
            ' row.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblFamilyServiceNeedSchedule
        [CAREData.Store.tblFamilyServiceNeedSchedule](T1.tblFamilyServiceNeedSchedule_FamilyServiceNeedScheduleID, T1.tblFamilyServiceNeedSchedule_FamilyServiceNeedID, T1.tblFamilyServiceNeedSchedule_EffectiveDate, T1.tblFamilyServiceNeedSchedule_WeeklyHours, T1.tblFamilyServiceNeedSchedule_Memo)
    FROM (
        SELECT 
            T.ID AS tblFamilyServiceNeedSchedule_FamilyServiceNeedScheduleID, 
            T.FamilyServiceNeedID AS tblFamilyServiceNeedSchedule_FamilyServiceNeedID, 
            T.EffectiveDate AS tblFamilyServiceNeedSchedule_EffectiveDate, 
            T.WeeklyHours AS tblFamilyServiceNeedSchedule_WeeklyHours, 
            T.Memo AS tblFamilyServiceNeedSchedule_Memo, 
            True AS _from0
        FROM CAREEntities.FamilyServiceNeedSchedules AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds tblFamilyPaymentPlanQueue rows from FamilyPaymentPlanQueues with ten values per
        ''' row, renaming ID to PaymentPlanQueueID. TotalAmount, NumberOfPayments and InvoiceIDs
        ''' pass straight through and nothing is computed from them. For example, a plan of 300 over
        ''' 3 payments is stored as 300 and 3, not as three amounts of 100.
        ''' </summary>
        Private Shared Function GetView222() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Void is carried as a plain value, and nothing in the query tests it. A voided queue
            ' entry therefore still produces a row like any other.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblFamilyPaymentPlanQueue
        [CAREData.Store.tblFamilyPaymentPlanQueue](T1.tblFamilyPaymentPlanQueue_PaymentPlanQueueID, T1.tblFamilyPaymentPlanQueue_FamilyID, T1.tblFamilyPaymentPlanQueue_CreationDate, T1.tblFamilyPaymentPlanQueue_EffectiveDate, T1.tblFamilyPaymentPlanQueue_Description, T1.tblFamilyPaymentPlanQueue_TotalAmount, T1.tblFamilyPaymentPlanQueue_NumberOfPayments, T1.tblFamilyPaymentPlanQueue_Void, T1.tblFamilyPaymentPlanQueue_InvoiceIDs, T1.tblFamilyPaymentPlanQueue_EntryDate)
    FROM (
        SELECT 
            T.ID AS tblFamilyPaymentPlanQueue_PaymentPlanQueueID, 
            T.FamilyID AS tblFamilyPaymentPlanQueue_FamilyID, 
            T.CreationDate AS tblFamilyPaymentPlanQueue_CreationDate, 
            T.EffectiveDate AS tblFamilyPaymentPlanQueue_EffectiveDate, 
            T.Description AS tblFamilyPaymentPlanQueue_Description, 
            T.TotalAmount AS tblFamilyPaymentPlanQueue_TotalAmount, 
            T.NumberOfPayments AS tblFamilyPaymentPlanQueue_NumberOfPayments, 
            T.Void AS tblFamilyPaymentPlanQueue_Void, 
            T.InvoiceIDs AS tblFamilyPaymentPlanQueue_InvoiceIDs, 
            T.EntryDate AS tblFamilyPaymentPlanQueue_EntryDate, 
            True AS _from0
        FROM CAREEntities.FamilyPaymentPlanQueues AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps SchedulePaymentNotes to tblSchedulePaymentNote with eight values per row. As in the
        ''' FamilyNOA_VALSATRO_ST106_Denied view, the source key is already named
        ''' SchedulePaymentNoteID, so no property is renamed.
        ''' </summary>
        Private Shared Function GetView223() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' MarkRead is copied unchanged and the query neither reads nor sets it, so the store
            ' value always equals the conceptual value.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblSchedulePaymentNote
        [CAREData.Store.tblSchedulePaymentNote](T1.tblSchedulePaymentNote_SchedulePaymentNoteID, T1.tblSchedulePaymentNote_ScheduleID, T1.tblSchedulePaymentNote_NoteDescription, T1.tblSchedulePaymentNote_MarkRead, T1.tblSchedulePaymentNote_UpdateUserID, T1.tblSchedulePaymentNote_UpdateDate, T1.tblSchedulePaymentNote_EntryUserID, T1.tblSchedulePaymentNote_EntryDate)
    FROM (
        SELECT 
            T.SchedulePaymentNoteID AS tblSchedulePaymentNote_SchedulePaymentNoteID, 
            T.ScheduleID AS tblSchedulePaymentNote_ScheduleID, 
            T.NoteDescription AS tblSchedulePaymentNote_NoteDescription, 
            T.MarkRead AS tblSchedulePaymentNote_MarkRead, 
            T.UpdateUserID AS tblSchedulePaymentNote_UpdateUserID, 
            T.UpdateDate AS tblSchedulePaymentNote_UpdateDate, 
            T.EntryUserID AS tblSchedulePaymentNote_EntryUserID, 
            T.EntryDate AS tblSchedulePaymentNote_EntryDate, 
            True AS _from0
        FROM CAREEntities.SchedulePaymentNotes AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps FamilyServiceNeedScheduleDetails to tblFamilyServiceNeedScheduleDetail with 16
        ''' values per row, renaming only ID to FamilyServiceNeedScheduleDetailID. The seven weekday
        ''' values run Sunday through Saturday in the constructor list, and that order has to match
        ''' the store type's property order.
        ''' </summary>
        Private Shared Function GetView224() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Nothing here is derived: Hours, WeeklyHours and the two travel-minute values are
            ' copied independently. For example, a detail with Hours 4 and two weekdays set keeps
            ' whatever WeeklyHours the entity carries, rather than a computed 8.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblFamilyServiceNeedScheduleDetail
        [CAREData.Store.tblFamilyServiceNeedScheduleDetail](T1.tblFamilyServiceNeedScheduleDetail_FamilyServiceNeedScheduleDetailID, T1.tblFamilyServiceNeedScheduleDetail_FamilyServiceNeedScheduleID, T1.tblFamilyServiceNeedScheduleDetail_Variable, T1.tblFamilyServiceNeedScheduleDetail_StartTime, T1.tblFamilyServiceNeedScheduleDetail_StopTime, T1.tblFamilyServiceNeedScheduleDetail_Hours, T1.tblFamilyServiceNeedScheduleDetail_WeeklyHours, T1.tblFamilyServiceNeedScheduleDetail_Sunday, T1.tblFamilyServiceNeedScheduleDetail_Monday, T1.tblFamilyServiceNeedScheduleDetail_Tuesday, T1.tblFamilyServiceNeedScheduleDetail_Wednesday, T1.tblFamilyServiceNeedScheduleDetail_Thursday, T1.tblFamilyServiceNeedScheduleDetail_Friday, T1.tblFamilyServiceNeedScheduleDetail_Saturday, T1.tblFamilyServiceNeedScheduleDetail_StartTravelTimeMinutes, T1.tblFamilyServiceNeedScheduleDetail_EndTravelTimeMinutes)
    FROM (
        SELECT 
            T.ID AS tblFamilyServiceNeedScheduleDetail_FamilyServiceNeedScheduleDetailID, 
            T.FamilyServiceNeedScheduleID AS tblFamilyServiceNeedScheduleDetail_FamilyServiceNeedScheduleID, 
            T.Variable AS tblFamilyServiceNeedScheduleDetail_Variable, 
            T.StartTime AS tblFamilyServiceNeedScheduleDetail_StartTime, 
            T.StopTime AS tblFamilyServiceNeedScheduleDetail_StopTime, 
            T.Hours AS tblFamilyServiceNeedScheduleDetail_Hours, 
            T.WeeklyHours AS tblFamilyServiceNeedScheduleDetail_WeeklyHours, 
            T.Sunday AS tblFamilyServiceNeedScheduleDetail_Sunday, 
            T.Monday AS tblFamilyServiceNeedScheduleDetail_Monday, 
            T.Tuesday AS tblFamilyServiceNeedScheduleDetail_Tuesday, 
            T.Wednesday AS tblFamilyServiceNeedScheduleDetail_Wednesday, 
            T.Thursday AS tblFamilyServiceNeedScheduleDetail_Thursday, 
            T.Friday AS tblFamilyServiceNeedScheduleDetail_Friday, 
            T.Saturday AS tblFamilyServiceNeedScheduleDetail_Saturday, 
            T.StartTravelTimeMinutes AS tblFamilyServiceNeedScheduleDetail_StartTravelTimeMinutes, 
            T.EndTravelTimeMinutes AS tblFamilyServiceNeedScheduleDetail_EndTravelTimeMinutes, 
            True AS _from0
        FROM CAREEntities.FamilyServiceNeedScheduleDetails AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps FamilyServiceNeedContacts to tlnkFamilyServiceNeedContacts with ten values per row,
        ''' renaming only ID to FamilyServiceNeedContactsID. FamilyServiceNeedID keeps its name,
        ''' which matches the alias the tblFamilyServiceNeed view gives to its key.
        ''' </summary>
        Private Shared Function GetView225() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' In this store type, PhoneNumber and Extension come before CommTypeID. In the
            ' provider and child contact views above, CommTypeID comes first, so entries copied
            ' from those views must be reordered to keep the positions aligned.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyServiceNeedContacts
        [CAREData.Store.tlnkFamilyServiceNeedContacts](T1.tlnkFamilyServiceNeedContacts_FamilyServiceNeedContactsID, T1.tlnkFamilyServiceNeedContacts_FamilyServiceNeedID, T1.tlnkFamilyServiceNeedContacts_PhoneNumber, T1.tlnkFamilyServiceNeedContacts_Extension, T1.tlnkFamilyServiceNeedContacts_CommTypeID, T1.tlnkFamilyServiceNeedContacts_UpdateUserID, T1.tlnkFamilyServiceNeedContacts_UpdateDate, T1.tlnkFamilyServiceNeedContacts_EntryUserID, T1.tlnkFamilyServiceNeedContacts_EntryDate, T1.tlnkFamilyServiceNeedContacts_ContactName)
    FROM (
        SELECT 
            T.ID AS tlnkFamilyServiceNeedContacts_FamilyServiceNeedContactsID, 
            T.FamilyServiceNeedID AS tlnkFamilyServiceNeedContacts_FamilyServiceNeedID, 
            T.PhoneNumber AS tlnkFamilyServiceNeedContacts_PhoneNumber, 
            T.Extension AS tlnkFamilyServiceNeedContacts_Extension, 
            T.CommTypeID AS tlnkFamilyServiceNeedContacts_CommTypeID, 
            T.UpdateUserID AS tlnkFamilyServiceNeedContacts_UpdateUserID, 
            T.UpdateDate AS tlnkFamilyServiceNeedContacts_UpdateDate, 
            T.EntryUserID AS tlnkFamilyServiceNeedContacts_EntryUserID, 
            T.EntryDate AS tlnkFamilyServiceNeedContacts_EntryDate, 
            T.ContactName AS tlnkFamilyServiceNeedContacts_ContactName, 
            True AS _from0
        FROM CAREEntities.FamilyServiceNeedContacts AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps the ProviderNonOperationalDayTypes set to tlkpProviderNonOperationalDayType with
        ''' three values per row, and all three are renamed. ID gets the ID suffix, Name becomes
        ''' ProviderNonOperationalDayType, and Code gets the Code suffix, so the conceptual Name
        ''' lands in the column that repeats the type's name.
        ''' </summary>
        Private Shared Function GetView226() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Because the store-side aliases embed the type name, renaming a conceptual property
            ' changes only its T.<name> here. For example, renaming Name to Title would mean
            ' editing only T.Name, while the alias and the constructor list stay the same.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpProviderNonOperationalDayType
        [CAREData.Store.tlkpProviderNonOperationalDayType](T1.tlkpProviderNonOperationalDayType_ProviderNonOperationalDayTypeID, T1.tlkpProviderNonOperationalDayType_ProviderNonOperationalDayType, T1.tlkpProviderNonOperationalDayType_ProviderNonOperationalDayTypeCode)
    FROM (
        SELECT 
            T.ID AS tlkpProviderNonOperationalDayType_ProviderNonOperationalDayTypeID, 
            T.Name AS tlkpProviderNonOperationalDayType_ProviderNonOperationalDayType, 
            T.Code AS tlkpProviderNonOperationalDayType_ProviderNonOperationalDayTypeCode, 
            True AS _from0
        FROM CAREEntities.ProviderNonOperationalDayTypes AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps FamilyNOAImages to tlnkFamilyNOAImage with five values per row, renaming ID to
        ''' FamilyNOAImageID. FamilyNOAID keeps its name, as it also does in the
        ''' FamilyNOA_VALSATRO_ST106_Denied view.
        ''' </summary>
        Private Shared Function GetView227() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' This store type lists EntryDate before EntryUserID. The contact views above put the
            ' user ID before its date, so the order here must not be changed to match theirs.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlnkFamilyNOAImage
        [CAREData.Store.tlnkFamilyNOAImage](T1.tlnkFamilyNOAImage_FamilyNOAImageID, T1.tlnkFamilyNOAImage_FamilyNOAID, T1.tlnkFamilyNOAImage_Image, T1.tlnkFamilyNOAImage_EntryDate, T1.tlnkFamilyNOAImage_EntryUserID)
    FROM (
        SELECT 
            T.ID AS tlnkFamilyNOAImage_FamilyNOAImageID, 
            T.FamilyNOAID AS tlnkFamilyNOAImage_FamilyNOAID, 
            T.Image AS tlnkFamilyNOAImage_Image, 
            T.EntryDate AS tlnkFamilyNOAImage_EntryDate, 
            T.EntryUserID AS tlnkFamilyNOAImage_EntryUserID, 
            True AS _from0
        FROM CAREEntities.FamilyNOAImages AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps CertificateImages to tcertCertificateImage with seven values per row, renaming ID
        ''' to CertificateImageID. FamilyImage and ProviderImage are separate properties copied side
        ''' by side, and the query does not require either of them to hold a value.
        ''' </summary>
        Private Shared Function GetView228() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The first five values follow the same order as the tlnkFamilyNOAImage view: key,
            ' parent ID, Image, EntryDate, EntryUserID. The two extra values are appended at the
            ' end, so positions 1 to 5 line up between the two views.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tcertCertificateImage
        [CAREData.Store.tcertCertificateImage](T1.tcertCertificateImage_CertificateImageID, T1.tcertCertificateImage_CertificateID, T1.tcertCertificateImage_Image, T1.tcertCertificateImage_EntryDate, T1.tcertCertificateImage_EntryUserID, T1.tcertCertificateImage_FamilyImage, T1.tcertCertificateImage_ProviderImage)
    FROM (
        SELECT 
            T.ID AS tcertCertificateImage_CertificateImageID, 
            T.CertificateID AS tcertCertificateImage_CertificateID, 
            T.Image AS tcertCertificateImage_Image, 
            T.EntryDate AS tcertCertificateImage_EntryDate, 
            T.EntryUserID AS tcertCertificateImage_EntryUserID, 
            T.FamilyImage AS tcertCertificateImage_FamilyImage, 
            T.ProviderImage AS tcertCertificateImage_ProviderImage, 
            True AS _from0
        FROM CAREEntities.CertificateImages AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps SchoolHours to tlkpSchoolHours with 18 values per row. These are the key, SchoolID,
        ''' a description, and an Hours/From/To triple for each weekday from Monday through Friday,
        ''' giving 3 + 5 × 3 = 18. ID becomes SchoolHoursID and Name becomes SchoolHoursDescription,
        ''' and there are no weekend columns.
        ''' </summary>
        Private Shared Function GetView229() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Each weekday triple is copied as three independent values. Nothing checks that
            ' MondayHours equals the span from MondayHoursFrom to MondayHoursTo.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tlkpSchoolHours
        [CAREData.Store.tlkpSchoolHours](T1.tlkpSchoolHours_SchoolHoursID, T1.tlkpSchoolHours_SchoolID, T1.tlkpSchoolHours_SchoolHoursDescription, T1.tlkpSchoolHours_MondayHours, T1.tlkpSchoolHours_MondayHoursFrom, T1.tlkpSchoolHours_MondayHoursTo, T1.tlkpSchoolHours_TuesdayHours, T1.tlkpSchoolHours_TuesdayHoursFrom, T1.tlkpSchoolHours_TuesdayHoursTo, T1.tlkpSchoolHours_WednesdayHours, T1.tlkpSchoolHours_WednesdayHoursFrom, T1.tlkpSchoolHours_WednesdayHoursTo, T1.tlkpSchoolHours_ThursdayHours, T1.tlkpSchoolHours_ThursdayHoursFrom, T1.tlkpSchoolHours_ThursdayHoursTo, T1.tlkpSchoolHours_FridayHours, T1.tlkpSchoolHours_FridayHoursFrom, T1.tlkpSchoolHours_FridayHoursTo)
    FROM (
        SELECT 
            T.ID AS tlkpSchoolHours_SchoolHoursID, 
            T.SchoolID AS tlkpSchoolHours_SchoolID, 
            T.Name AS tlkpSchoolHours_SchoolHoursDescription, 
            T.MondayHours AS tlkpSchoolHours_MondayHours, 
            T.MondayHoursFrom AS tlkpSchoolHours_MondayHoursFrom, 
            T.MondayHoursTo AS tlkpSchoolHours_MondayHoursTo, 
            T.TuesdayHours AS tlkpSchoolHours_TuesdayHours, 
            T.TuesdayHoursFrom AS tlkpSchoolHours_TuesdayHoursFrom, 
            T.TuesdayHoursTo AS tlkpSchoolHours_TuesdayHoursTo, 
            T.WednesdayHours AS tlkpSchoolHours_WednesdayHours, 
            T.WednesdayHoursFrom AS tlkpSchoolHours_WednesdayHoursFrom, 
            T.WednesdayHoursTo AS tlkpSchoolHours_WednesdayHoursTo, 
            T.ThursdayHours AS tlkpSchoolHours_ThursdayHours, 
            T.ThursdayHoursFrom AS tlkpSchoolHours_ThursdayHoursFrom, 
            T.ThursdayHoursTo AS tlkpSchoolHours_ThursdayHoursTo, 
            T.FridayHours AS tlkpSchoolHours_FridayHours, 
            T.FridayHoursFrom AS tlkpSchoolHours_FridayHoursFrom, 
            T.FridayHoursTo AS tlkpSchoolHours_FridayHoursTo, 
            True AS _from0
        FROM CAREEntities.SchoolHours AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Maps ProviderPaymentWaivedDelinquentFees to tblProviderPaymentWaivedDelinquentFee with
        ''' nine values per row, renaming ID to ProviderPaymentWaivedDelinquentFeeID. There is no
        ''' GROUP BY or DISTINCT, so two entities with the same ChildID, ProviderID and dates still
        ''' give two rows.
        ''' </summary>
        Private Shared Function GetView230() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Amount and WaivedDelinquentFee are copied as separate values, and neither is
            ' subtracted from the other. For example, an Amount of 50 with a waived fee of 10 is
            ' stored as 50 and 10.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing tblProviderPaymentWaivedDelinquentFee
        [CAREData.Store.tblProviderPaymentWaivedDelinquentFee](T1.tblProviderPaymentWaivedDelinquentFee_ProviderPaymentWaivedDelinquentFeeID, T1.tblProviderPaymentWaivedDelinquentFee_ChildID, T1.tblProviderPaymentWaivedDelinquentFee_ProviderID, T1.tblProviderPaymentWaivedDelinquentFee_StartDate, T1.tblProviderPaymentWaivedDelinquentFee_StopDate, T1.tblProviderPaymentWaivedDelinquentFee_CareTimeID, T1.tblProviderPaymentWaivedDelinquentFee_RateTypeID, T1.tblProviderPaymentWaivedDelinquentFee_Amount, T1.tblProviderPaymentWaivedDelinquentFee_WaivedDelinquentFee)
    FROM (
        SELECT 
            T.ID AS tblProviderPaymentWaivedDelinquentFee_ProviderPaymentWaivedDelinquentFeeID, 
            T.ChildID AS tblProviderPaymentWaivedDelinquentFee_ChildID, 
            T.ProviderID AS tblProviderPaymentWaivedDelinquentFee_ProviderID, 
            T.StartDate AS tblProviderPaymentWaivedDelinquentFee_StartDate, 
            T.StopDate AS tblProviderPaymentWaivedDelinquentFee_StopDate, 
            T.CareTimeID AS tblProviderPaymentWaivedDelinquentFee_CareTimeID, 
            T.RateTypeID AS tblProviderPaymentWaivedDelinquentFee_RateTypeID, 
            T.Amount AS tblProviderPaymentWaivedDelinquentFee_Amount, 
            T.WaivedDelinquentFee AS tblProviderPaymentWaivedDelinquentFee_WaivedDelinquentFee, 
            True AS _from0
        FROM CAREEntities.ProviderPaymentWaivedDelinquentFees AS T
    ) AS T1")
        End Function
    End Class
End Namespace
