' Supplies Entity Framework with precompiled mapping views as Entity SQL text, so the framework
' can use them instead of building views from the mapping at runtime. Each method wraps one
' constant string in a new DbMappingView and shares no state with the others, so the methods can
' be called in any order. Most views come in pairs for one table. A query view reads a store set
' in CAREDataStoreContainer and constructs a conceptual CAREData type. An update view reads a
' conceptual set in CAREEntities and constructs the matching CAREData.Store row type. In every
' view an inner SELECT renames columns to aliases, and the outer SELECT VALUE passes those aliases
' by position to the type's constructor.
Imports System.CodeDom.Compiler
Imports System.Data.Entity
Imports System.Data.Entity.Core.Metadata.Edm
Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache
        
        ''' <summary>
        ''' Query view for FamilyNOA_VALSATRO_ST106_Termination. Its aliases contain a dot, so each one
        ''' is bracketed. The three columns keep their names.
        ''' </summary>
        Private Shared Function GetView708() As DbMappingView
            ' The constructor arguments are positional, so their order must follow the property
            ' order of the entity type, not the alias names. A new column must be added at the
            ' same position both in the inner select and in the argument list. The True AS _from0
            ' column is projected but never read by the outer constructor, because a single source
            ' set means every row comes from the same fragment.
            Return New DbMappingView("
    SELECT VALUE -- Constructing FamilyNOA_VALSATRO_ST106_Termination
        [CAREData.FamilyNOA_VALSATRO_ST106_Termination](T1.[FamilyNOA_VALSATRO_ST106_Termination.FamilyNOAST106TerminationID], T1.[FamilyNOA_VALSATRO_ST106_Termination.FamilyNOAID], T1.[FamilyNOA_VALSATRO_ST106_Termination.LastDayOfService])
    FROM (
        SELECT 
            T.FamilyNOAST106TerminationID AS [FamilyNOA_VALSATRO_ST106_Termination.FamilyNOAST106TerminationID], 
            T.FamilyNOAID AS [FamilyNOA_VALSATRO_ST106_Termination.FamilyNOAID], 
            T.LastDayOfService AS [FamilyNOA_VALSATRO_ST106_Termination.LastDayOfService], 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkFamilyNOA_VALSATRO_ST106_Termination AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Update view for the calendar table: it turns CAREEntities.Calendars entities back into
        ''' CAREData.Store.tblCalendar rows, which is the direction used when changes are saved.
        ''' </summary>
        Private Shared Function GetView709() As DbMappingView
            ' All eleven properties keep the same names on both sides, so this view and GetView710
            ' differ only in their source set, their target type and the prefix of their aliases.
            ' Renaming a calendar property on one side means changing the column reference here,
            ' not just the alias.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblCalendar
        [CAREData.Store.tblCalendar](T1.tblCalendar_CalendarDate, T1.tblCalendar_DayOfWeek, T1.tblCalendar_Holiday, T1.tblCalendar_RelativeWeekStopDay, T1.tblCalendar_WeekNumber, T1.tblCalendar_WeekStart, T1.tblCalendar_WeekStop, T1.tblCalendar_MonthStart, T1.tblCalendar_MonthStop, T1.tblCalendar_BusinessWeekStart, T1.tblCalendar_BusinessWeekStop)
    FROM (
        SELECT 
            T.CalendarDate AS tblCalendar_CalendarDate, 
            T.DayOfWeek AS tblCalendar_DayOfWeek, 
            T.Holiday AS tblCalendar_Holiday, 
            T.RelativeWeekStopDay AS tblCalendar_RelativeWeekStopDay, 
            T.WeekNumber AS tblCalendar_WeekNumber, 
            T.WeekStart AS tblCalendar_WeekStart, 
            T.WeekStop AS tblCalendar_WeekStop, 
            T.MonthStart AS tblCalendar_MonthStart, 
            T.MonthStop AS tblCalendar_MonthStop, 
            T.BusinessWeekStart AS tblCalendar_BusinessWeekStart, 
            T.BusinessWeekStop AS tblCalendar_BusinessWeekStop, 
            True AS _from0
        FROM CAREEntities.Calendars AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Query view for the Calendars set: it builds CAREData.Calendar entities from the store's
        ''' tblCalendar rows, one entity per row with no filter.
        ''' </summary>
        Private Shared Function GetView710() As DbMappingView
            ' The Calendar_ aliases are local to this query, so they only have to match between
            ' the inner select and the outer constructor call. The argument order, from
            ' CalendarDate through BusinessWeekStop, must stay the same as the property order of
            ' CAREData.Calendar.
            Return New DbMappingView("
    SELECT VALUE -- Constructing Calendars
        [CAREData.Calendar](T1.Calendar_CalendarDate, T1.Calendar_DayOfWeek, T1.Calendar_Holiday, T1.Calendar_RelativeWeekStopDay, T1.Calendar_WeekNumber, T1.Calendar_WeekStart, T1.Calendar_WeekStop, T1.Calendar_MonthStart, T1.Calendar_MonthStop, T1.Calendar_BusinessWeekStart, T1.Calendar_BusinessWeekStop)
    FROM (
        SELECT 
            T.CalendarDate AS Calendar_CalendarDate, 
            T.DayOfWeek AS Calendar_DayOfWeek, 
            T.Holiday AS Calendar_Holiday, 
            T.RelativeWeekStopDay AS Calendar_RelativeWeekStopDay, 
            T.WeekNumber AS Calendar_WeekNumber, 
            T.WeekStart AS Calendar_WeekStart, 
            T.WeekStop AS Calendar_WeekStop, 
            T.MonthStart AS Calendar_MonthStart, 
            T.MonthStop AS Calendar_MonthStop, 
            T.BusinessWeekStart AS Calendar_BusinessWeekStart, 
            T.BusinessWeekStop AS Calendar_BusinessWeekStop, 
            True AS _from0
        FROM CAREDataStoreContainer.tblCalendar AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Update view for attendance detail rows: it projects the fifteen properties of each
        ''' CAREEntities.tmpAttendanceHistoryDetails entity into the store type
        ''' tmpAttendanceHistoryDetail.
        ''' </summary>
        Private Shared Function GetView711() As DbMappingView
            ' The store type and the conceptual type share the name tmpAttendanceHistoryDetail, so
            ' only the CAREData.Store qualifier tells this update view apart from the query view
            ' in GetView712. Both views also use the same alias prefix, which causes no clash
            ' because each alias lives inside its own query.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tmpAttendanceHistoryDetail
        [CAREData.Store.tmpAttendanceHistoryDetail](T1.tmpAttendanceHistoryDetail_AttendanceHistoryDetailID, T1.tmpAttendanceHistoryDetail_AttendanceHistoryID, T1.tmpAttendanceHistoryDetail_TimeIn, T1.tmpAttendanceHistoryDetail_TimeOut, T1.tmpAttendanceHistoryDetail_Hours, T1.tmpAttendanceHistoryDetail_ProgramID, T1.tmpAttendanceHistoryDetail_ClassroomID, T1.tmpAttendanceHistoryDetail_ScheduleDetailID, T1.tmpAttendanceHistoryDetail_ScheduleDetailCount, T1.tmpAttendanceHistoryDetail_RateTypeID, T1.tmpAttendanceHistoryDetail_FullTimeRate, T1.tmpAttendanceHistoryDetail_PartTimeRate, T1.tmpAttendanceHistoryDetail_Pay, T1.tmpAttendanceHistoryDetail_EveningWeekendPercentageWeekly, T1.tmpAttendanceHistoryDetail_EveningWeekendPercentageMonthly)
    FROM (
        SELECT 
            T.AttendanceHistoryDetailID AS tmpAttendanceHistoryDetail_AttendanceHistoryDetailID, 
            T.AttendanceHistoryID AS tmpAttendanceHistoryDetail_AttendanceHistoryID, 
            T.TimeIn AS tmpAttendanceHistoryDetail_TimeIn, 
            T.TimeOut AS tmpAttendanceHistoryDetail_TimeOut, 
            T.Hours AS tmpAttendanceHistoryDetail_Hours, 
            T.ProgramID AS tmpAttendanceHistoryDetail_ProgramID, 
            T.ClassroomID AS tmpAttendanceHistoryDetail_ClassroomID, 
            T.ScheduleDetailID AS tmpAttendanceHistoryDetail_ScheduleDetailID, 
            T.ScheduleDetailCount AS tmpAttendanceHistoryDetail_ScheduleDetailCount, 
            T.RateTypeID AS tmpAttendanceHistoryDetail_RateTypeID, 
            T.FullTimeRate AS tmpAttendanceHistoryDetail_FullTimeRate, 
            T.PartTimeRate AS tmpAttendanceHistoryDetail_PartTimeRate, 
            T.Pay AS tmpAttendanceHistoryDetail_Pay, 
            T.EveningWeekendPercentageWeekly AS tmpAttendanceHistoryDetail_EveningWeekendPercentageWeekly, 
            T.EveningWeekendPercentageMonthly AS tmpAttendanceHistoryDetail_EveningWeekendPercentageMonthly, 
            True AS _from0
        FROM CAREEntities.tmpAttendanceHistoryDetails AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Query view for the tmpAttendanceHistoryDetails set, built from the store table of the
        ''' same singular name.
        ''' </summary>
        Private Shared Function GetView712() As DbMappingView
            ' Each column passes straight through with no computation. The rates, Pay and the two
            ' EveningWeekend percentages reach the entity exactly as stored, and their types come
            ' from the mapped properties, not from this text.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tmpAttendanceHistoryDetails
        [CAREData.tmpAttendanceHistoryDetail](T1.tmpAttendanceHistoryDetail_AttendanceHistoryDetailID, T1.tmpAttendanceHistoryDetail_AttendanceHistoryID, T1.tmpAttendanceHistoryDetail_TimeIn, T1.tmpAttendanceHistoryDetail_TimeOut, T1.tmpAttendanceHistoryDetail_Hours, T1.tmpAttendanceHistoryDetail_ProgramID, T1.tmpAttendanceHistoryDetail_ClassroomID, T1.tmpAttendanceHistoryDetail_ScheduleDetailID, T1.tmpAttendanceHistoryDetail_ScheduleDetailCount, T1.tmpAttendanceHistoryDetail_RateTypeID, T1.tmpAttendanceHistoryDetail_FullTimeRate, T1.tmpAttendanceHistoryDetail_PartTimeRate, T1.tmpAttendanceHistoryDetail_Pay, T1.tmpAttendanceHistoryDetail_EveningWeekendPercentageWeekly, T1.tmpAttendanceHistoryDetail_EveningWeekendPercentageMonthly)
    FROM (
        SELECT 
            T.AttendanceHistoryDetailID AS tmpAttendanceHistoryDetail_AttendanceHistoryDetailID, 
            T.AttendanceHistoryID AS tmpAttendanceHistoryDetail_AttendanceHistoryID, 
            T.TimeIn AS tmpAttendanceHistoryDetail_TimeIn, 
            T.TimeOut AS tmpAttendanceHistoryDetail_TimeOut, 
            T.Hours AS tmpAttendanceHistoryDetail_Hours, 
            T.ProgramID AS tmpAttendanceHistoryDetail_ProgramID, 
            T.ClassroomID AS tmpAttendanceHistoryDetail_ClassroomID, 
            T.ScheduleDetailID AS tmpAttendanceHistoryDetail_ScheduleDetailID, 
            T.ScheduleDetailCount AS tmpAttendanceHistoryDetail_ScheduleDetailCount, 
            T.RateTypeID AS tmpAttendanceHistoryDetail_RateTypeID, 
            T.FullTimeRate AS tmpAttendanceHistoryDetail_FullTimeRate, 
            T.PartTimeRate AS tmpAttendanceHistoryDetail_PartTimeRate, 
            T.Pay AS tmpAttendanceHistoryDetail_Pay, 
            T.EveningWeekendPercentageWeekly AS tmpAttendanceHistoryDetail_EveningWeekendPercentageWeekly, 
            T.EveningWeekendPercentageMonthly AS tmpAttendanceHistoryDetail_EveningWeekendPercentageMonthly, 
            True AS _from0
        FROM CAREDataStoreContainer.tmpAttendanceHistoryDetail AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Update view for the 9600 report: it maps CAREEntities.MELRATIA9600 entities onto store
        ''' rows of tbl9600Report.
        ''' </summary>
        Private Shared Function GetView713() As DbMappingView
            ' The conceptual key ID is written into the store alias tbl9600Report_9600ReportID.
            ' GetView715 reads the same key back from the store column [9600ReportID]. Both views
            ' must change together if the key is renamed on either side.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tbl9600Report
        [CAREData.Store.tbl9600Report](T1.tbl9600Report_9600ReportID, T1.tbl9600Report_FamilyID, T1.tbl9600Report_EffectiveDate, T1.tbl9600Report_ApplicationType, T1.tbl9600Report_PrintAddress, T1.tbl9600Report_SectionVIIEligibilityStatus, T1.tbl9600Report_EntryUserID, T1.tbl9600Report_EntryDate, T1.tbl9600Report_SignedInPortal, T1.tbl9600Report_SignedByStaff, T1.tbl9600Report_ExcludePrivateScheduleHours)
    FROM (
        SELECT 
            T.ID AS tbl9600Report_9600ReportID, 
            T.FamilyID AS tbl9600Report_FamilyID, 
            T.EffectiveDate AS tbl9600Report_EffectiveDate, 
            T.ApplicationType AS tbl9600Report_ApplicationType, 
            T.PrintAddress AS tbl9600Report_PrintAddress, 
            T.SectionVIIEligibilityStatus AS tbl9600Report_SectionVIIEligibilityStatus, 
            T.EntryUserID AS tbl9600Report_EntryUserID, 
            T.EntryDate AS tbl9600Report_EntryDate, 
            T.SignedInPortal AS tbl9600Report_SignedInPortal, 
            T.SignedByStaff AS tbl9600Report_SignedByStaff, 
            T.ExcludePrivateScheduleHours AS tbl9600Report_ExcludePrivateScheduleHours, 
            True AS _from0
        FROM CAREEntities.MELRATIA9600 AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Update view for report images: it maps MELRATIA9600Image entities onto
        ''' tbl9600ReportImage rows.
        ''' </summary>
        Private Shared Function GetView714() As DbMappingView
            ' Two renames happen here: the entity's ID becomes the store's 9600ReportImageID, and
            ' C9600ReportID becomes 9600ReportID. The C prefix exists only on the conceptual side,
            ' where property names do not begin with a digit.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tbl9600ReportImage
        [CAREData.Store.tbl9600ReportImage](T1.tbl9600ReportImage_9600ReportImageID, T1.tbl9600ReportImage_9600ReportID, T1.tbl9600ReportImage_Image, T1.tbl9600ReportImage_EntryDate, T1.tbl9600ReportImage_EntryUserID, T1.tbl9600ReportImage_IPAddress, T1.tbl9600ReportImage_FamilyImage, T1.tbl9600ReportImage_ParentASignatureDate, T1.tbl9600ReportImage_ParentBSignatureDate, T1.tbl9600ReportImage_ParentBSignature, T1.tbl9600ReportImage_ParentInitials)
    FROM (
        SELECT 
            T.ID AS tbl9600ReportImage_9600ReportImageID, 
            T.C9600ReportID AS tbl9600ReportImage_9600ReportID, 
            T.Image AS tbl9600ReportImage_Image, 
            T.EntryDate AS tbl9600ReportImage_EntryDate, 
            T.EntryUserID AS tbl9600ReportImage_EntryUserID, 
            T.IPAddress AS tbl9600ReportImage_IPAddress, 
            T.FamilyImage AS tbl9600ReportImage_FamilyImage, 
            T.ParentASignatureDate AS tbl9600ReportImage_ParentASignatureDate, 
            T.ParentBSignatureDate AS tbl9600ReportImage_ParentBSignatureDate, 
            T.ParentBSignature AS tbl9600ReportImage_ParentBSignature, 
            T.ParentInitials AS tbl9600ReportImage_ParentInitials, 
            True AS _from0
        FROM CAREEntities.MELRATIA9600Image AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Query view that builds MELRATIA9600 entities from tbl9600Report rows, the reverse of
        ''' GetView713.
        ''' </summary>
        Private Shared Function GetView715() As DbMappingView
            ' The store column name begins with a digit, so it has to be escaped in brackets as
            ' [9600ReportID]. Without the brackets, Entity SQL would not parse it as an
            ' identifier. It becomes the entity's ID, while the other ten columns keep their
            ' names.
            Return New DbMappingView("
    SELECT VALUE -- Constructing MELRATIA9600
        [CAREData.MELRATIA9600](T1.MELRATIA9600_ID, T1.MELRATIA9600_FamilyID, T1.MELRATIA9600_EffectiveDate, T1.MELRATIA9600_ApplicationType, T1.MELRATIA9600_PrintAddress, T1.MELRATIA9600_SectionVIIEligibilityStatus, T1.MELRATIA9600_EntryUserID, T1.MELRATIA9600_EntryDate, T1.MELRATIA9600_SignedInPortal, T1.MELRATIA9600_SignedByStaff, T1.MELRATIA9600_ExcludePrivateScheduleHours)
    FROM (
        SELECT 
            T.[9600ReportID] AS MELRATIA9600_ID, 
            T.FamilyID AS MELRATIA9600_FamilyID, 
            T.EffectiveDate AS MELRATIA9600_EffectiveDate, 
            T.ApplicationType AS MELRATIA9600_ApplicationType, 
            T.PrintAddress AS MELRATIA9600_PrintAddress, 
            T.SectionVIIEligibilityStatus AS MELRATIA9600_SectionVIIEligibilityStatus, 
            T.EntryUserID AS MELRATIA9600_EntryUserID, 
            T.EntryDate AS MELRATIA9600_EntryDate, 
            T.SignedInPortal AS MELRATIA9600_SignedInPortal, 
            T.SignedByStaff AS MELRATIA9600_SignedByStaff, 
            T.ExcludePrivateScheduleHours AS MELRATIA9600_ExcludePrivateScheduleHours, 
            True AS _from0
        FROM CAREDataStoreContainer.tbl9600Report AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Query view that builds MELRATIA9600Image entities from tbl9600ReportImage rows, the
        ''' reverse of GetView714.
        ''' </summary>
        Private Shared Function GetView716() As DbMappingView
            ' Both [9600ReportImageID] and [9600ReportID] start with a digit and are bracketed.
            ' The second one feeds C9600ReportID, which links an image to its report. The image
            ' and signature columns pass through unchanged.
            Return New DbMappingView("
    SELECT VALUE -- Constructing MELRATIA9600Image
        [CAREData.MELRATIA9600Image](T1.MELRATIA9600Image_ID, T1.MELRATIA9600Image_C9600ReportID, T1.MELRATIA9600Image_Image, T1.MELRATIA9600Image_EntryDate, T1.MELRATIA9600Image_EntryUserID, T1.MELRATIA9600Image_IPAddress, T1.MELRATIA9600Image_FamilyImage, T1.MELRATIA9600Image_ParentASignatureDate, T1.MELRATIA9600Image_ParentBSignatureDate, T1.MELRATIA9600Image_ParentBSignature, T1.MELRATIA9600Image_ParentInitials)
    FROM (
        SELECT 
            T.[9600ReportImageID] AS MELRATIA9600Image_ID, 
            T.[9600ReportID] AS MELRATIA9600Image_C9600ReportID, 
            T.Image AS MELRATIA9600Image_Image, 
            T.EntryDate AS MELRATIA9600Image_EntryDate, 
            T.EntryUserID AS MELRATIA9600Image_EntryUserID, 
            T.IPAddress AS MELRATIA9600Image_IPAddress, 
            T.FamilyImage AS MELRATIA9600Image_FamilyImage, 
            T.ParentASignatureDate AS MELRATIA9600Image_ParentASignatureDate, 
            T.ParentBSignatureDate AS MELRATIA9600Image_ParentBSignatureDate, 
            T.ParentBSignature AS MELRATIA9600Image_ParentBSignature, 
            T.ParentInitials AS MELRATIA9600Image_ParentInitials, 
            True AS _from0
        FROM CAREDataStoreContainer.tbl9600ReportImage AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Update view for provider payment alerts: it turns ProviderPaymentRMRAlerts entities into
        ''' tblProviderPaymentRMRAlert rows.
        ''' </summary>
        Private Shared Function GetView717() As DbMappingView
            ' Only the key is renamed: the entity's ID is written to the store key
            ' ProviderPaymentAlertRMRRMRID. The other ten columns, from ProviderID through
            ' UpdateUserID, keep their names and stay in the same order as in GetView718.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblProviderPaymentRMRAlert
        [CAREData.Store.tblProviderPaymentRMRAlert](T1.tblProviderPaymentRMRAlert_ProviderPaymentAlertRMRRMRID, T1.tblProviderPaymentRMRAlert_ProviderID, T1.tblProviderPaymentRMRAlert_ChildID, T1.tblProviderPaymentRMRAlert_ScheduleID, T1.tblProviderPaymentRMRAlert_StartDate, T1.tblProviderPaymentRMRAlert_StopDate, T1.tblProviderPaymentRMRAlert_Description, T1.tblProviderPaymentRMRAlert_EntryDate, T1.tblProviderPaymentRMRAlert_EntryUserID, T1.tblProviderPaymentRMRAlert_UpdateDate, T1.tblProviderPaymentRMRAlert_UpdateUserID)
    FROM (
        SELECT 
            T.ID AS tblProviderPaymentRMRAlert_ProviderPaymentAlertRMRRMRID, 
            T.ProviderID AS tblProviderPaymentRMRAlert_ProviderID, 
            T.ChildID AS tblProviderPaymentRMRAlert_ChildID, 
            T.ScheduleID AS tblProviderPaymentRMRAlert_ScheduleID, 
            T.StartDate AS tblProviderPaymentRMRAlert_StartDate, 
            T.StopDate AS tblProviderPaymentRMRAlert_StopDate, 
            T.Description AS tblProviderPaymentRMRAlert_Description, 
            T.EntryDate AS tblProviderPaymentRMRAlert_EntryDate, 
            T.EntryUserID AS tblProviderPaymentRMRAlert_EntryUserID, 
            T.UpdateDate AS tblProviderPaymentRMRAlert_UpdateDate, 
            T.UpdateUserID AS tblProviderPaymentRMRAlert_UpdateUserID, 
            True AS _from0
        FROM CAREEntities.ProviderPaymentRMRAlerts AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Query view that builds ProviderPaymentRMRAlert entities from the store table, the
        ''' reverse of GetView717.
        ''' </summary>
        Private Shared Function GetView718() As DbMappingView
            ' The store key ProviderPaymentAlertRMRRMRID is read into the entity's ID. If the
            ' store key column is renamed, this reference and the alias in GetView717 must both be
            ' updated.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ProviderPaymentRMRAlerts
        [CAREData.ProviderPaymentRMRAlert](T1.ProviderPaymentRMRAlert_ID, T1.ProviderPaymentRMRAlert_ProviderID, T1.ProviderPaymentRMRAlert_ChildID, T1.ProviderPaymentRMRAlert_ScheduleID, T1.ProviderPaymentRMRAlert_StartDate, T1.ProviderPaymentRMRAlert_StopDate, T1.ProviderPaymentRMRAlert_Description, T1.ProviderPaymentRMRAlert_EntryDate, T1.ProviderPaymentRMRAlert_EntryUserID, T1.ProviderPaymentRMRAlert_UpdateDate, T1.ProviderPaymentRMRAlert_UpdateUserID)
    FROM (
        SELECT 
            T.ProviderPaymentAlertRMRRMRID AS ProviderPaymentRMRAlert_ID, 
            T.ProviderID AS ProviderPaymentRMRAlert_ProviderID, 
            T.ChildID AS ProviderPaymentRMRAlert_ChildID, 
            T.ScheduleID AS ProviderPaymentRMRAlert_ScheduleID, 
            T.StartDate AS ProviderPaymentRMRAlert_StartDate, 
            T.StopDate AS ProviderPaymentRMRAlert_StopDate, 
            T.Description AS ProviderPaymentRMRAlert_Description, 
            T.EntryDate AS ProviderPaymentRMRAlert_EntryDate, 
            T.EntryUserID AS ProviderPaymentRMRAlert_EntryUserID, 
            T.UpdateDate AS ProviderPaymentRMRAlert_UpdateDate, 
            T.UpdateUserID AS ProviderPaymentRMRAlert_UpdateUserID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblProviderPaymentRMRAlert AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Update view for SMS templates: it maps SMSTemplates entities onto tlkpSMSTemplate rows.
        ''' </summary>
        Private Shared Function GetView719() As DbMappingView
            ' The entity ID goes to the store key SMSTemplateID. TemplateCatagoryID is spelled the
            ' same way on both sides, and it must stay so, because the view refers to it by that
            ' exact name.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpSMSTemplate
        [CAREData.Store.tlkpSMSTemplate](T1.tlkpSMSTemplate_SMSTemplateID, T1.tlkpSMSTemplate_TemplateType, T1.tlkpSMSTemplate_Text, T1.tlkpSMSTemplate_Spanish, T1.tlkpSMSTemplate_TemplateCatagoryID)
    FROM (
        SELECT 
            T.ID AS tlkpSMSTemplate_SMSTemplateID, 
            T.TemplateType AS tlkpSMSTemplate_TemplateType, 
            T.Text AS tlkpSMSTemplate_Text, 
            T.Spanish AS tlkpSMSTemplate_Spanish, 
            T.TemplateCatagoryID AS tlkpSMSTemplate_TemplateCatagoryID, 
            True AS _from0
        FROM CAREEntities.SMSTemplates AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Query view that builds SMSTemplate entities from tlkpSMSTemplate rows.
        ''' </summary>
        Private Shared Function GetView720() As DbMappingView
            ' Every row of the lookup table becomes one entity, because the query has no WHERE
            ' clause. The English Text and Spanish columns are both copied as they are.
            Return New DbMappingView("
    SELECT VALUE -- Constructing SMSTemplates
        [CAREData.SMSTemplate](T1.SMSTemplate_ID, T1.SMSTemplate_TemplateType, T1.SMSTemplate_Text, T1.SMSTemplate_Spanish, T1.SMSTemplate_TemplateCatagoryID)
    FROM (
        SELECT 
            T.SMSTemplateID AS SMSTemplate_ID, 
            T.TemplateType AS SMSTemplate_TemplateType, 
            T.Text AS SMSTemplate_Text, 
            T.Spanish AS SMSTemplate_Spanish, 
            T.TemplateCatagoryID AS SMSTemplate_TemplateCatagoryID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpSMSTemplate AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Update view for zip code groups: it maps ZipCodeGroups entities onto tlkpZipCodeGroup
        ''' rows.
        ''' </summary>
        Private Shared Function GetView721() As DbMappingView
            ' All three columns are renamed: ID goes to ZipCodeGroupID, Name goes to ZipCodeGroup,
            ' and Code goes to ZipCodeGroupCode. GetView723 applies the reverse mapping.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpZipCodeGroup
        [CAREData.Store.tlkpZipCodeGroup](T1.tlkpZipCodeGroup_ZipCodeGroupID, T1.tlkpZipCodeGroup_ZipCodeGroup, T1.tlkpZipCodeGroup_ZipCodeGroupCode)
    FROM (
        SELECT 
            T.ID AS tlkpZipCodeGroup_ZipCodeGroupID, 
            T.Name AS tlkpZipCodeGroup_ZipCodeGroup, 
            T.Code AS tlkpZipCodeGroup_ZipCodeGroupCode, 
            True AS _from0
        FROM CAREEntities.ZipCodeGroups AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Update view for the link table that assigns single zip codes to a group, built from
        ''' CAREEntities.ZipcodeGroupZips.
        ''' </summary>
        Private Shared Function GetView722() As DbMappingView
            ' ID becomes the store key ZipCodeGroupZipID. ZipCodeGroupID and ZipCode pass through
            ' unchanged, so each entity yields one link row.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkZipCodeGroupZip
        [CAREData.Store.tlnkZipCodeGroupZip](T1.tlnkZipCodeGroupZip_ZipCodeGroupZipID, T1.tlnkZipCodeGroupZip_ZipCodeGroupID, T1.tlnkZipCodeGroupZip_ZipCode)
    FROM (
        SELECT 
            T.ID AS tlnkZipCodeGroupZip_ZipCodeGroupZipID, 
            T.ZipCodeGroupID AS tlnkZipCodeGroupZip_ZipCodeGroupID, 
            T.ZipCode AS tlnkZipCodeGroupZip_ZipCode, 
            True AS _from0
        FROM CAREEntities.ZipcodeGroupZips AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Query view that builds ZipcodeGroup entities from tlkpZipCodeGroup rows.
        ''' </summary>
        Private Shared Function GetView723() As DbMappingView
            ' The store column ZipCodeGroup has the same name as part of its table, but here it
            ' only supplies the entity's Name. ZipCodeGroupCode supplies Code.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ZipCodeGroups
        [CAREData.ZipcodeGroup](T1.ZipcodeGroup_ID, T1.ZipcodeGroup_Name, T1.ZipcodeGroup_Code)
    FROM (
        SELECT 
            T.ZipCodeGroupID AS ZipcodeGroup_ID, 
            T.ZipCodeGroup AS ZipcodeGroup_Name, 
            T.ZipCodeGroupCode AS ZipcodeGroup_Code, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpZipCodeGroup AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Query view that builds ZipcodeGroupZip entities from the tlnkZipCodeGroupZip link table.
        ''' </summary>
        Private Shared Function GetView724() As DbMappingView
            ' The store key ZipCodeGroupZipID becomes the entity's ID. ZipCodeGroupID stays as it
            ' is, so each entity can be matched to a ZipcodeGroup by that value.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ZipcodeGroupZips
        [CAREData.ZipcodeGroupZip](T1.ZipcodeGroupZip_ID, T1.ZipcodeGroupZip_ZipCodeGroupID, T1.ZipcodeGroupZip_ZipCode)
    FROM (
        SELECT 
            T.ZipCodeGroupZipID AS ZipcodeGroupZip_ID, 
            T.ZipCodeGroupID AS ZipcodeGroupZip_ZipCodeGroupID, 
            T.ZipCode AS ZipcodeGroupZip_ZipCode, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkZipCodeGroupZip AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Update view for grade levels: it maps GradeLevels entities onto tlkpGradeLevel rows.
        ''' </summary>
        Private Shared Function GetView725() As DbMappingView
            ' All four properties are renamed: ID, Name, Code and NumericID go to GradeLevelID,
            ' GradeLevel, GradeLevelCode and GradeLevelAsNumeric. The argument order must match
            ' the property order of the store type.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpGradeLevel
        [CAREData.Store.tlkpGradeLevel](T1.tlkpGradeLevel_GradeLevelID, T1.tlkpGradeLevel_GradeLevel, T1.tlkpGradeLevel_GradeLevelCode, T1.tlkpGradeLevel_GradeLevelAsNumeric)
    FROM (
        SELECT 
            T.ID AS tlkpGradeLevel_GradeLevelID, 
            T.Name AS tlkpGradeLevel_GradeLevel, 
            T.Code AS tlkpGradeLevel_GradeLevelCode, 
            T.NumericID AS tlkpGradeLevel_GradeLevelAsNumeric, 
            True AS _from0
        FROM CAREEntities.GradeLevels AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Query view that builds GradeLevel entities from tlkpGradeLevel rows, the reverse of
        ''' GetView725.
        ''' </summary>
        Private Shared Function GetView726() As DbMappingView
            ' GradeLevelAsNumeric becomes NumericID, and the three other columns lose their
            ' GradeLevel prefix on the entity side. A change to any of these four names must be
            ' made here and in GetView725.
            Return New DbMappingView("
    SELECT VALUE -- Constructing GradeLevels
        [CAREData.GradeLevel](T1.GradeLevel_ID, T1.GradeLevel_Name, T1.GradeLevel_Code, T1.GradeLevel_NumericID)
    FROM (
        SELECT 
            T.GradeLevelID AS GradeLevel_ID, 
            T.GradeLevel AS GradeLevel_Name, 
            T.GradeLevelCode AS GradeLevel_Code, 
            T.GradeLevelAsNumeric AS GradeLevel_NumericID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlkpGradeLevel AS T
    ) AS T1")
        End Function
    End Class
End Namespace
