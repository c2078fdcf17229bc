' Supplies precomputed Entity Framework mapping views. Each Shared function wraps one Entity SQL
' query in a new DbMappingView, so the framework does not have to derive that view from the
' mapping at runtime. Most queries read a table in CAREDataStoreContainer and construct a CAREData
' entity, renaming store columns to conceptual property names along the way. The aspnet_ views
' that build CAREData.Store types run the other way: they read CAREEntities sets and build store
' rows, while aspnetUsers reads the aspnet_Users table back into an entity. The functions share no
' state, need no call order, and each call returns a fresh view object.
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Mapping
Imports System.Data.Entity.Infrastructure
Imports System.Data.Entity.ModelConfiguration.Conventions

Namespace Edm_EntityMappingGeneratedViews

    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache

        ''' <summary>
        ''' Get the view for aliased entity set 'FamilyPaymentPlanQueues'
        ''' </summary>
        Private Shared Function GetView489() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The type constructor in the outer SELECT VALUE takes its arguments by position, so
            ' the T1 columns must follow the declared property order of FamilyPaymentPlanQueue.
            ' Swapping two of them would feed values into the wrong properties or fail type
            ' checking. The inner query only renames: a row whose PaymentPlanQueueID is 7 yields
            ' an entity whose ID is 7, and the other nine columns pass through under the
            ' FamilyPaymentPlanQueue_ prefix. No filter is applied, so each row in
            ' tblFamilyPaymentPlanQueue becomes one entity.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
                "
    SELECT VALUE -- Constructing FamilyPaymentPlanQueues
        [CAREData.FamilyPaymentPlanQueue](T1.FamilyPaymentPlanQueue_ID, T1.FamilyPaymentPlanQueue_FamilyID, T1.FamilyPaymentPlanQueue_CreationDate, T1.FamilyPaymentPlanQueue_EffectiveDate, T1.FamilyPaymentPlanQueue_Description, T1.FamilyPaymentPlanQueue_TotalAmount, T1.FamilyPaymentPlanQueue_NumberOfPayments, T1.FamilyPaymentPlanQueue_Void, T1.FamilyPaymentPlanQueue_InvoiceIDs, T1.FamilyPaymentPlanQueue_EntryDate)
    FROM (
        SELECT 
            T.PaymentPlanQueueID AS FamilyPaymentPlanQueue_ID, 
            T.FamilyID AS FamilyPaymentPlanQueue_FamilyID, 
            T.CreationDate AS FamilyPaymentPlanQueue_CreationDate, 
            T.EffectiveDate AS FamilyPaymentPlanQueue_EffectiveDate, 
            T.Description AS FamilyPaymentPlanQueue_Description, 
            T.TotalAmount AS FamilyPaymentPlanQueue_TotalAmount, 
            T.NumberOfPayments AS FamilyPaymentPlanQueue_NumberOfPayments, 
            T.Void AS FamilyPaymentPlanQueue_Void, 
            T.InvoiceIDs AS FamilyPaymentPlanQueue_InvoiceIDs, 
            T.EntryDate AS FamilyPaymentPlanQueue_EntryDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilyPaymentPlanQueue AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Get the view for aliased entity set 'SchedulePaymentNotes'
        ''' </summary>
        Private Shared Function GetView490() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Every column keeps its store name apart from the added SchedulePaymentNote_ prefix,
            ' including SchedulePaymentNoteID, so here the key property is not renamed to ID. The
            ' eight constructor arguments match the eight inner columns one to one. A new column
            ' in tblSchedulePaymentNote has to be added to both lists, in matching property order,
            ' or the entity will not receive it.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
                "
    SELECT VALUE -- Constructing SchedulePaymentNotes
        [CAREData.SchedulePaymentNote](T1.SchedulePaymentNote_SchedulePaymentNoteID, T1.SchedulePaymentNote_ScheduleID, T1.SchedulePaymentNote_NoteDescription, T1.SchedulePaymentNote_MarkRead, T1.SchedulePaymentNote_UpdateUserID, T1.SchedulePaymentNote_UpdateDate, T1.SchedulePaymentNote_EntryUserID, T1.SchedulePaymentNote_EntryDate)
    FROM (
        SELECT 
            T.SchedulePaymentNoteID AS SchedulePaymentNote_SchedulePaymentNoteID, 
            T.ScheduleID AS SchedulePaymentNote_ScheduleID, 
            T.NoteDescription AS SchedulePaymentNote_NoteDescription, 
            T.MarkRead AS SchedulePaymentNote_MarkRead, 
            T.UpdateUserID AS SchedulePaymentNote_UpdateUserID, 
            T.UpdateDate AS SchedulePaymentNote_UpdateDate, 
            T.EntryUserID AS SchedulePaymentNote_EntryUserID, 
            T.EntryDate AS SchedulePaymentNote_EntryDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tblSchedulePaymentNote AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Get the view for aliased entity set 'FamilyServiceNeedScheduleDetails'
        ''' </summary>
        Private Shared Function GetView491() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Sixteen columns pass through in the order they are constructed, and only the key is
            ' renamed: FamilyServiceNeedScheduleDetailID becomes the ID property. The seven day
            ' columns, Sunday through Saturday, keep their store names and are positional
            ' arguments eight to fourteen, so inserting a new property before them shifts every
            ' later argument. The two travel-time columns close the list and must stay after
            ' Saturday.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
                "
    SELECT VALUE -- Constructing FamilyServiceNeedScheduleDetails
        [CAREData.FamilyServiceNeedScheduleDetail](T1.FamilyServiceNeedScheduleDetail_ID, T1.FamilyServiceNeedScheduleDetail_FamilyServiceNeedScheduleID, T1.FamilyServiceNeedScheduleDetail_Variable, T1.FamilyServiceNeedScheduleDetail_StartTime, T1.FamilyServiceNeedScheduleDetail_StopTime, T1.FamilyServiceNeedScheduleDetail_Hours, T1.FamilyServiceNeedScheduleDetail_WeeklyHours, T1.FamilyServiceNeedScheduleDetail_Sunday, T1.FamilyServiceNeedScheduleDetail_Monday, T1.FamilyServiceNeedScheduleDetail_Tuesday, T1.FamilyServiceNeedScheduleDetail_Wednesday, T1.FamilyServiceNeedScheduleDetail_Thursday, T1.FamilyServiceNeedScheduleDetail_Friday, T1.FamilyServiceNeedScheduleDetail_Saturday, T1.FamilyServiceNeedScheduleDetail_StartTravelTimeMinutes, T1.FamilyServiceNeedScheduleDetail_EndTravelTimeMinutes)
    FROM (
        SELECT 
            T.FamilyServiceNeedScheduleDetailID AS FamilyServiceNeedScheduleDetail_ID, 
            T.FamilyServiceNeedScheduleID AS FamilyServiceNeedScheduleDetail_FamilyServiceNeedScheduleID, 
            T.Variable AS FamilyServiceNeedScheduleDetail_Variable, 
            T.StartTime AS FamilyServiceNeedScheduleDetail_StartTime, 
            T.StopTime AS FamilyServiceNeedScheduleDetail_StopTime, 
            T.Hours AS FamilyServiceNeedScheduleDetail_Hours, 
            T.WeeklyHours AS FamilyServiceNeedScheduleDetail_WeeklyHours, 
            T.Sunday AS FamilyServiceNeedScheduleDetail_Sunday, 
            T.Monday AS FamilyServiceNeedScheduleDetail_Monday, 
            T.Tuesday AS FamilyServiceNeedScheduleDetail_Tuesday, 
            T.Wednesday AS FamilyServiceNeedScheduleDetail_Wednesday, 
            T.Thursday AS FamilyServiceNeedScheduleDetail_Thursday, 
            T.Friday AS FamilyServiceNeedScheduleDetail_Friday, 
            T.Saturday AS FamilyServiceNeedScheduleDetail_Saturday, 
            T.StartTravelTimeMinutes AS FamilyServiceNeedScheduleDetail_StartTravelTimeMinutes, 
            T.EndTravelTimeMinutes AS FamilyServiceNeedScheduleDetail_EndTravelTimeMinutes, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilyServiceNeedScheduleDetail AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Get the view for aliased entity set 'FamilyServiceNeedContacts'
        ''' </summary>
        Private Shared Function GetView492() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The store table name is plural, tlnkFamilyServiceNeedContacts, and so is its key
            ' column FamilyServiceNeedContactsID, while the entity and its ID property are
            ' singular; this query is where that renaming happens. For example, a row with
            ' FamilyServiceNeedContactsID 12 and FamilyServiceNeedID 3 yields a
            ' FamilyServiceNeedContact with ID 12 and FamilyServiceNeedID 3. ContactName is the
            ' last constructor argument, matching its place at the end of the inner projection.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
                "
    SELECT VALUE -- Constructing FamilyServiceNeedContacts
        [CAREData.FamilyServiceNeedContact](T1.FamilyServiceNeedContact_ID, T1.FamilyServiceNeedContact_FamilyServiceNeedID, T1.FamilyServiceNeedContact_PhoneNumber, T1.FamilyServiceNeedContact_Extension, T1.FamilyServiceNeedContact_CommTypeID, T1.FamilyServiceNeedContact_UpdateUserID, T1.FamilyServiceNeedContact_UpdateDate, T1.FamilyServiceNeedContact_EntryUserID, T1.FamilyServiceNeedContact_EntryDate, T1.FamilyServiceNeedContact_ContactName)
    FROM (
        SELECT 
            T.FamilyServiceNeedContactsID AS FamilyServiceNeedContact_ID, 
            T.FamilyServiceNeedID AS FamilyServiceNeedContact_FamilyServiceNeedID, 
            T.PhoneNumber AS FamilyServiceNeedContact_PhoneNumber, 
            T.Extension AS FamilyServiceNeedContact_Extension, 
            T.CommTypeID AS FamilyServiceNeedContact_CommTypeID, 
            T.UpdateUserID AS FamilyServiceNeedContact_UpdateUserID, 
            T.UpdateDate AS FamilyServiceNeedContact_UpdateDate, 
            T.EntryUserID AS FamilyServiceNeedContact_EntryUserID, 
            T.EntryDate AS FamilyServiceNeedContact_EntryDate, 
            T.ContactName AS FamilyServiceNeedContact_ContactName, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyServiceNeedContacts AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Get the view for aliased entity set 'ProviderNonOperationalDayTypes'
        ''' </summary>
        Private Shared Function GetView493() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Two store columns are renamed rather than just prefixed. The column named after the
            ' type itself, ProviderNonOperationalDayType, becomes the Name property, and
            ' ProviderNonOperationalDayTypeCode becomes Code. The key column becomes ID, so the
            ' three constructor arguments run ID, Name, Code, exactly as the inner select lists
            ' them.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
                "
    SELECT VALUE -- Constructing ProviderNonOperationalDayTypes
        [CAREData.ProviderNonOperationalDayType](T1.ProviderNonOperationalDayType_ID, T1.ProviderNonOperationalDayType_Name, T1.ProviderNonOperationalDayType_Code)
    FROM (
        SELECT 
            T.ProviderNonOperationalDayTypeID AS ProviderNonOperationalDayType_ID, 
            T.ProviderNonOperationalDayType AS ProviderNonOperationalDayType_Name, 
            T.ProviderNonOperationalDayTypeCode AS ProviderNonOperationalDayType_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpProviderNonOperationalDayType AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Get the view for aliased entity set 'FamilyNOAImages'
        ''' </summary>
        Private Shared Function GetView494() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Image is carried through under the same name with no conversion in this query. The
            ' key FamilyNOAImageID becomes ID, and FamilyNOAID keeps its name. The two entry-audit
            ' columns close the argument list in the same order as the projection.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
                "
    SELECT VALUE -- Constructing FamilyNOAImages
        [CAREData.FamilyNOAImage](T1.FamilyNOAImage_ID, T1.FamilyNOAImage_FamilyNOAID, T1.FamilyNOAImage_Image, T1.FamilyNOAImage_EntryDate, T1.FamilyNOAImage_EntryUserID)
    FROM (
        SELECT 
            T.FamilyNOAImageID AS FamilyNOAImage_ID, 
            T.FamilyNOAID AS FamilyNOAImage_FamilyNOAID, 
            T.Image AS FamilyNOAImage_Image, 
            T.EntryDate AS FamilyNOAImage_EntryDate, 
            T.EntryUserID AS FamilyNOAImage_EntryUserID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOAImage AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Get the view for aliased entity set 'CertificateImages'
        ''' </summary>
        Private Shared Function GetView495() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The seven arguments follow the projection: ID (from CertificateImageID),
            ' CertificateID, Image, EntryDate, EntryUserID, FamilyImage and ProviderImage. The
            ' view reads tcertCertificateImage with the same plain column rename as the other
            ' views, with no filtering or joins.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
                "
    SELECT VALUE -- Constructing CertificateImages
        [CAREData.CertificateImage](T1.CertificateImage_ID, T1.CertificateImage_CertificateID, T1.CertificateImage_Image, T1.CertificateImage_EntryDate, T1.CertificateImage_EntryUserID, T1.CertificateImage_FamilyImage, T1.CertificateImage_ProviderImage)
    FROM (
        SELECT 
            T.CertificateImageID AS CertificateImage_ID, 
            T.CertificateID AS CertificateImage_CertificateID, 
            T.Image AS CertificateImage_Image, 
            T.EntryDate AS CertificateImage_EntryDate, 
            T.EntryUserID AS CertificateImage_EntryUserID, 
            T.FamilyImage AS CertificateImage_FamilyImage, 
            T.ProviderImage AS CertificateImage_ProviderImage, 
            True AS _from0
        FROM CAREDataStoreContainer.tcertCertificateImage AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Get the view for aliased entity set 'SchoolHours'
        ''' </summary>
        Private Shared Function GetView496() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The view reads tlkpSchoolHours; its description column becomes the Name property and
            ' its key becomes ID. Each weekday from Monday to Friday contributes three columns in
            ' the fixed order Hours, HoursFrom, HoursTo. That gives fifteen day columns plus ID,
            ' SchoolID and Name, for eighteen arguments; neither list has Saturday or Sunday
            ' columns. The triples must stay in that order because constructor arguments are
            ' matched by position.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
                "
    SELECT VALUE -- Constructing SchoolHours
        [CAREData.SchoolHour](T1.SchoolHour_ID, T1.SchoolHour_SchoolID, T1.SchoolHour_Name, T1.SchoolHour_MondayHours, T1.SchoolHour_MondayHoursFrom, T1.SchoolHour_MondayHoursTo, T1.SchoolHour_TuesdayHours, T1.SchoolHour_TuesdayHoursFrom, T1.SchoolHour_TuesdayHoursTo, T1.SchoolHour_WednesdayHours, T1.SchoolHour_WednesdayHoursFrom, T1.SchoolHour_WednesdayHoursTo, T1.SchoolHour_ThursdayHours, T1.SchoolHour_ThursdayHoursFrom, T1.SchoolHour_ThursdayHoursTo, T1.SchoolHour_FridayHours, T1.SchoolHour_FridayHoursFrom, T1.SchoolHour_FridayHoursTo)
    FROM (
        SELECT 
            T.SchoolHoursID AS SchoolHour_ID, 
            T.SchoolID AS SchoolHour_SchoolID, 
            T.SchoolHoursDescription AS SchoolHour_Name, 
            T.MondayHours AS SchoolHour_MondayHours, 
            T.MondayHoursFrom AS SchoolHour_MondayHoursFrom, 
            T.MondayHoursTo AS SchoolHour_MondayHoursTo, 
            T.TuesdayHours AS SchoolHour_TuesdayHours, 
            T.TuesdayHoursFrom AS SchoolHour_TuesdayHoursFrom, 
            T.TuesdayHoursTo AS SchoolHour_TuesdayHoursTo, 
            T.WednesdayHours AS SchoolHour_WednesdayHours, 
            T.WednesdayHoursFrom AS SchoolHour_WednesdayHoursFrom, 
            T.WednesdayHoursTo AS SchoolHour_WednesdayHoursTo, 
            T.ThursdayHours AS SchoolHour_ThursdayHours, 
            T.ThursdayHoursFrom AS SchoolHour_ThursdayHoursFrom, 
            T.ThursdayHoursTo AS SchoolHour_ThursdayHoursTo, 
            T.FridayHours AS SchoolHour_FridayHours, 
            T.FridayHoursFrom AS SchoolHour_FridayHoursFrom, 
            T.FridayHoursTo AS SchoolHour_FridayHoursTo, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpSchoolHours AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Get the view for aliased entity set 'ProviderPaymentWaivedDelinquentFees'
        ''' </summary>
        Private Shared Function GetView497() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Nine columns map straight across, and only ProviderPaymentWaivedDelinquentFeeID is
            ' renamed, to ID. ChildID, ProviderID, the StartDate and StopDate range, CareTimeID,
            ' RateTypeID, Amount and WaivedDelinquentFee keep their store names. The outer
            ' constructor lists them in the same order, which must match the entity's declared
            ' property order.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
                "
    SELECT VALUE -- Constructing ProviderPaymentWaivedDelinquentFees
        [CAREData.ProviderPaymentWaivedDelinquentFee](T1.ProviderPaymentWaivedDelinquentFee_ID, T1.ProviderPaymentWaivedDelinquentFee_ChildID, T1.ProviderPaymentWaivedDelinquentFee_ProviderID, T1.ProviderPaymentWaivedDelinquentFee_StartDate, T1.ProviderPaymentWaivedDelinquentFee_StopDate, T1.ProviderPaymentWaivedDelinquentFee_CareTimeID, T1.ProviderPaymentWaivedDelinquentFee_RateTypeID, T1.ProviderPaymentWaivedDelinquentFee_Amount, T1.ProviderPaymentWaivedDelinquentFee_WaivedDelinquentFee)
    FROM (
        SELECT 
            T.ProviderPaymentWaivedDelinquentFeeID AS ProviderPaymentWaivedDelinquentFee_ID, 
            T.ChildID AS ProviderPaymentWaivedDelinquentFee_ChildID, 
            T.ProviderID AS ProviderPaymentWaivedDelinquentFee_ProviderID, 
            T.StartDate AS ProviderPaymentWaivedDelinquentFee_StartDate, 
            T.StopDate AS ProviderPaymentWaivedDelinquentFee_StopDate, 
            T.CareTimeID AS ProviderPaymentWaivedDelinquentFee_CareTimeID, 
            T.RateTypeID AS ProviderPaymentWaivedDelinquentFee_RateTypeID, 
            T.Amount AS ProviderPaymentWaivedDelinquentFee_Amount, 
            T.WaivedDelinquentFee AS ProviderPaymentWaivedDelinquentFee_WaivedDelinquentFee, 
            True AS _from0
        FROM CAREDataStoreContainer.tblProviderPaymentWaivedDelinquentFee AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Get the view for aliased entity set 'FamilyFeeProjectionResults'
        ''' </summary>
        Private Shared Function GetView498() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The key column is named ResultID in tblFamilyFeeProjectionResult but becomes the
            ' entity's ID property. A row with ResultID 40 and FamilyID 5, for example, gives an
            ' entity with ID 40 and FamilyID 5. The other eighteen columns keep their names: Rate,
            ' Units and Total are followed by the WaivedRate, WaivedUnits and WaivedTotal trio and
            ' then UserID, so all nineteen arguments stay in projection order.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
                "
    SELECT VALUE -- Constructing FamilyFeeProjectionResults
        [CAREData.FamilyFeeProjectionResult](T1.FamilyFeeProjectionResult_ID, T1.FamilyFeeProjectionResult_FamilyID, T1.FamilyFeeProjectionResult_ChildID, T1.FamilyFeeProjectionResult_ProgramID, T1.FamilyFeeProjectionResult_ScheduleID, T1.FamilyFeeProjectionResult_ScheduleDetailID, T1.FamilyFeeProjectionResult_ProviderID, T1.FamilyFeeProjectionResult_StartDate, T1.FamilyFeeProjectionResult_StopDate, T1.FamilyFeeProjectionResult_PaymentTypeID, T1.FamilyFeeProjectionResult_RateTypeID, T1.FamilyFeeProjectionResult_CareTimeID, T1.FamilyFeeProjectionResult_Rate, T1.FamilyFeeProjectionResult_Units, T1.FamilyFeeProjectionResult_Total, T1.FamilyFeeProjectionResult_WaivedRate, T1.FamilyFeeProjectionResult_WaivedUnits, T1.FamilyFeeProjectionResult_WaivedTotal, T1.FamilyFeeProjectionResult_UserID)
    FROM (
        SELECT 
            T.ResultID AS FamilyFeeProjectionResult_ID, 
            T.FamilyID AS FamilyFeeProjectionResult_FamilyID, 
            T.ChildID AS FamilyFeeProjectionResult_ChildID, 
            T.ProgramID AS FamilyFeeProjectionResult_ProgramID, 
            T.ScheduleID AS FamilyFeeProjectionResult_ScheduleID, 
            T.ScheduleDetailID AS FamilyFeeProjectionResult_ScheduleDetailID, 
            T.ProviderID AS FamilyFeeProjectionResult_ProviderID, 
            T.StartDate AS FamilyFeeProjectionResult_StartDate, 
            T.StopDate AS FamilyFeeProjectionResult_StopDate, 
            T.PaymentTypeID AS FamilyFeeProjectionResult_PaymentTypeID, 
            T.RateTypeID AS FamilyFeeProjectionResult_RateTypeID, 
            T.CareTimeID AS FamilyFeeProjectionResult_CareTimeID, 
            T.Rate AS FamilyFeeProjectionResult_Rate, 
            T.Units AS FamilyFeeProjectionResult_Units, 
            T.Total AS FamilyFeeProjectionResult_Total, 
            T.WaivedRate AS FamilyFeeProjectionResult_WaivedRate, 
            T.WaivedUnits AS FamilyFeeProjectionResult_WaivedUnits, 
            T.WaivedTotal AS FamilyFeeProjectionResult_WaivedTotal, 
            T.UserID AS FamilyFeeProjectionResult_UserID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilyFeeProjectionResult AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Get the view for aliased entity set 'FENVARIO8501Queue'
        ''' </summary>
        Private Shared Function GetView499() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' The store key column name starts with a digit, so Entity SQL requires it to be
            ' escaped in square brackets as T.[8501QueueID]; without the brackets the query would
            ' not parse. It becomes the ID property, while FamilyID and EffectiveDate pass through
            ' unchanged, giving a three-argument constructor.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
                "
    SELECT VALUE -- Constructing FENVARIO8501Queue
        [CAREData.FENVARIO8501Queue](T1.FENVARIO8501Queue_ID, T1.FENVARIO8501Queue_FamilyID, T1.FENVARIO8501Queue_EffectiveDate)
    FROM (
        SELECT 
            T.[8501QueueID] AS FENVARIO8501Queue_ID, 
            T.FamilyID AS FENVARIO8501Queue_FamilyID, 
            T.EffectiveDate AS FENVARIO8501Queue_EffectiveDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFENVARIO8501Queue AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Get the view for aliased entity set 'ProviderDirectDepositNotifications'
        ''' </summary>
        Private Shared Function GetView500() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Eighteen columns map across one for one. The key ProviderDirectDepositNotificationID
            ' is shortened to ID, and every other name is kept: CheckNumber and CheckDate, the
            ' provider address fields, the two detail descriptions, the invoice and payment range
            ' fields, EFTNotificationNo and VendorID. Because the arguments are positional, a new
            ' table column must be added to both the inner projection and the constructor, at the
            ' spot matching the entity's property order.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
                "
    SELECT VALUE -- Constructing ProviderDirectDepositNotifications
        [CAREData.ProviderDirectDepositNotification](T1.ProviderDirectDepositNotification_ID, T1.ProviderDirectDepositNotification_CheckNumber, T1.ProviderDirectDepositNotification_CheckDate, T1.ProviderDirectDepositNotification_ProviderID, T1.ProviderDirectDepositNotification_ProviderName, T1.ProviderDirectDepositNotification_ProviderAddress1, T1.ProviderDirectDepositNotification_ProviderCity, T1.ProviderDirectDepositNotification_ProviderState, T1.ProviderDirectDepositNotification_ProviderZipCode, T1.ProviderDirectDepositNotification_DetailDescription1, T1.ProviderDirectDepositNotification_DetailDescription2, T1.ProviderDirectDepositNotification_InvoiceNumber, T1.ProviderDirectDepositNotification_PaymentStartDate, T1.ProviderDirectDepositNotification_PaymentStopDate, T1.ProviderDirectDepositNotification_PaymentType, T1.ProviderDirectDepositNotification_InvoiceAmount, T1.ProviderDirectDepositNotification_EFTNotificationNo, T1.ProviderDirectDepositNotification_VendorID)
    FROM (
        SELECT 
            T.ProviderDirectDepositNotificationID AS ProviderDirectDepositNotification_ID, 
            T.CheckNumber AS ProviderDirectDepositNotification_CheckNumber, 
            T.CheckDate AS ProviderDirectDepositNotification_CheckDate, 
            T.ProviderID AS ProviderDirectDepositNotification_ProviderID, 
            T.ProviderName AS ProviderDirectDepositNotification_ProviderName, 
            T.ProviderAddress1 AS ProviderDirectDepositNotification_ProviderAddress1, 
            T.ProviderCity AS ProviderDirectDepositNotification_ProviderCity, 
            T.ProviderState AS ProviderDirectDepositNotification_ProviderState, 
            T.ProviderZipCode AS ProviderDirectDepositNotification_ProviderZipCode, 
            T.DetailDescription1 AS ProviderDirectDepositNotification_DetailDescription1, 
            T.DetailDescription2 AS ProviderDirectDepositNotification_DetailDescription2, 
            T.InvoiceNumber AS ProviderDirectDepositNotification_InvoiceNumber, 
            T.PaymentStartDate AS ProviderDirectDepositNotification_PaymentStartDate, 
            T.PaymentStopDate AS ProviderDirectDepositNotification_PaymentStopDate, 
            T.PaymentType AS ProviderDirectDepositNotification_PaymentType, 
            T.InvoiceAmount AS ProviderDirectDepositNotification_InvoiceAmount, 
            T.EFTNotificationNo AS ProviderDirectDepositNotification_EFTNotificationNo, 
            T.VendorID AS ProviderDirectDepositNotification_VendorID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblProviderDirectDepositNotification AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Get the view for aliased entity set 'aspnet_Users'
        ''' </summary>
        Private Shared Function GetView501() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Unlike the CAREData views above, this one builds a store row type,
            ' CAREData.Store.aspnet_Users, from the conceptual set CAREEntities.aspnetUsers, so it
            ' describes how entity values map back onto the table. The entity's ID property fills
            ' the UserId column, and all other properties keep their names. Each alias contains a
            ' dot, so it is bracketed both where it is defined and where T1 reads it.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
                "
    SELECT VALUE -- Constructing aspnet_Users
        [CAREData.Store.aspnet_Users](T1.[aspnet_Users.ApplicationId], T1.[aspnet_Users.UserId], T1.[aspnet_Users.UserName], T1.[aspnet_Users.LoweredUserName], T1.[aspnet_Users.MobileAlias], T1.[aspnet_Users.IsAnonymous], T1.[aspnet_Users.LastActivityDate])
    FROM (
        SELECT 
            T.ApplicationId AS [aspnet_Users.ApplicationId], 
            T.ID AS [aspnet_Users.UserId], 
            T.UserName AS [aspnet_Users.UserName], 
            T.LoweredUserName AS [aspnet_Users.LoweredUserName], 
            T.MobileAlias AS [aspnet_Users.MobileAlias], 
            T.IsAnonymous AS [aspnet_Users.IsAnonymous], 
            T.LastActivityDate AS [aspnet_Users.LastActivityDate], 
            True AS _from0
        FROM CAREEntities.aspnetUsers AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Get the view for aliased entity set 'aspnet_Membership'
        ''' </summary>
        Private Shared Function GetView502() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Each of the twenty-one store columns is filled from the entity property of the same
            ' name, except UserId, which comes from the entity's ID. The aliases take the form
            ' [aspnet_Membership.Column] and must be bracketed on both sides because of the dot.
            ' Constructor order follows the store row type, starting with ApplicationId and UserId
            ' and ending with Comment.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
                "
    SELECT VALUE -- Constructing aspnet_Membership
        [CAREData.Store.aspnet_Membership](T1.[aspnet_Membership.ApplicationId], T1.[aspnet_Membership.UserId], T1.[aspnet_Membership.Password], T1.[aspnet_Membership.PasswordFormat], T1.[aspnet_Membership.PasswordSalt], T1.[aspnet_Membership.MobilePIN], T1.[aspnet_Membership.Email], T1.[aspnet_Membership.LoweredEmail], T1.[aspnet_Membership.PasswordQuestion], T1.[aspnet_Membership.PasswordAnswer], T1.[aspnet_Membership.IsApproved], T1.[aspnet_Membership.IsLockedOut], T1.[aspnet_Membership.CreateDate], T1.[aspnet_Membership.LastLoginDate], T1.[aspnet_Membership.LastPasswordChangedDate], T1.[aspnet_Membership.LastLockoutDate], T1.[aspnet_Membership.FailedPasswordAttemptCount], T1.[aspnet_Membership.FailedPasswordAttemptWindowStart], T1.[aspnet_Membership.FailedPasswordAnswerAttemptCount], T1.[aspnet_Membership.FailedPasswordAnswerAttemptWindowStart], T1.[aspnet_Membership.Comment])
    FROM (
        SELECT 
            T.ApplicationId AS [aspnet_Membership.ApplicationId], 
            T.ID AS [aspnet_Membership.UserId], 
            T.Password AS [aspnet_Membership.Password], 
            T.PasswordFormat AS [aspnet_Membership.PasswordFormat], 
            T.PasswordSalt AS [aspnet_Membership.PasswordSalt], 
            T.MobilePIN AS [aspnet_Membership.MobilePIN], 
            T.Email AS [aspnet_Membership.Email], 
            T.LoweredEmail AS [aspnet_Membership.LoweredEmail], 
            T.PasswordQuestion AS [aspnet_Membership.PasswordQuestion], 
            T.PasswordAnswer AS [aspnet_Membership.PasswordAnswer], 
            T.IsApproved AS [aspnet_Membership.IsApproved], 
            T.IsLockedOut AS [aspnet_Membership.IsLockedOut], 
            T.CreateDate AS [aspnet_Membership.CreateDate], 
            T.LastLoginDate AS [aspnet_Membership.LastLoginDate], 
            T.LastPasswordChangedDate AS [aspnet_Membership.LastPasswordChangedDate], 
            T.LastLockoutDate AS [aspnet_Membership.LastLockoutDate], 
            T.FailedPasswordAttemptCount AS [aspnet_Membership.FailedPasswordAttemptCount], 
            T.FailedPasswordAttemptWindowStart AS [aspnet_Membership.FailedPasswordAttemptWindowStart], 
            T.FailedPasswordAnswerAttemptCount AS [aspnet_Membership.FailedPasswordAnswerAttemptCount], 
            T.FailedPasswordAnswerAttemptWindowStart AS [aspnet_Membership.FailedPasswordAnswerAttemptWindowStart], 
            T.Comment AS [aspnet_Membership.Comment], 
            True AS _from0
        FROM CAREEntities.aspnetMemberships AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Get the view for aliased entity set 'aspnet_Roles'
        ''' </summary>
        Private Shared Function GetView503() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Role entities become aspnet_Roles store rows. ID fills RoleId, while ApplicationId,
            ' RoleName, LoweredRoleName and Description keep their names. As in the other
            ' store-side views, the dotted aliases are bracketed.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
                "
    SELECT VALUE -- Constructing aspnet_Roles
        [CAREData.Store.aspnet_Roles](T1.[aspnet_Roles.ApplicationId], T1.[aspnet_Roles.RoleId], T1.[aspnet_Roles.RoleName], T1.[aspnet_Roles.LoweredRoleName], T1.[aspnet_Roles.Description])
    FROM (
        SELECT 
            T.ApplicationId AS [aspnet_Roles.ApplicationId], 
            T.ID AS [aspnet_Roles.RoleId], 
            T.RoleName AS [aspnet_Roles.RoleName], 
            T.LoweredRoleName AS [aspnet_Roles.LoweredRoleName], 
            T.Description AS [aspnet_Roles.Description], 
            True AS _from0
        FROM CAREEntities.aspnetRoles AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Get the view for aliased entity set 'aspnet_UsersInRoles'
        ''' </summary>
        Private Shared Function GetView504() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' CAREEntities.aspnet_UsersInRoles is read as a set whose rows reference an
            ' aspnetUsers end and an aspnetRole end. Key() takes the key of each referenced entity
            ' without loading the entity itself. The ID from each key fills the UserId and RoleId
            ' columns of the link row, so a link between a user with ID u and a role with ID r
            ' becomes the store row (u, r). This row type has no other columns.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
                "
    SELECT VALUE -- Constructing aspnet_UsersInRoles
        [CAREData.Store.aspnet_UsersInRoles](T1.[aspnet_UsersInRoles.UserId], T1.[aspnet_UsersInRoles.RoleId])
    FROM (
        SELECT 
            Key(T.aspnetUsers).ID AS [aspnet_UsersInRoles.UserId], 
            Key(T.aspnetRole).ID AS [aspnet_UsersInRoles.RoleId], 
            True AS _from0
        FROM CAREEntities.aspnet_UsersInRoles AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Get the view for aliased entity set 'aspnetUsers'
        ''' </summary>
        Private Shared Function GetView505() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' This runs in the opposite direction to the aspnet_Users view above. It reads rows of
            ' the aspnet_Users table in CAREDataStoreContainer and constructs CAREData.aspnetUsers
            ' entities, turning the UserId column into the ID property. The store-side view writes
            ' ID back to UserId, so the two renames mirror each other. The other six columns pass
            ' through by name.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView(
                "
    SELECT VALUE -- Constructing aspnetUsers
        [CAREData.aspnetUsers](T1.aspnetUsers_ApplicationId, T1.aspnetUsers_ID, T1.aspnetUsers_UserName, T1.aspnetUsers_LoweredUserName, T1.aspnetUsers_MobileAlias, T1.aspnetUsers_IsAnonymous, T1.aspnetUsers_LastActivityDate)
    FROM (
        SELECT 
            T.ApplicationId AS aspnetUsers_ApplicationId, 
            T.UserId AS aspnetUsers_ID, 
            T.UserName AS aspnetUsers_UserName, 
            T.LoweredUserName AS aspnetUsers_LoweredUserName, 
            T.MobileAlias AS aspnetUsers_MobileAlias, 
            T.IsAnonymous AS aspnetUsers_IsAnonymous, 
            T.LastActivityDate AS aspnetUsers_LastActivityDate, 
            True AS _from0
        FROM CAREDataStoreContainer.aspnet_Users AS T
    ) AS T1")
        End Function

    End Class

End Namespace
