' Supplies Entity Framework with ready-made Entity SQL mapping views, one per store table, so the
' mapping between the CAREEntities conceptual sets and the CAREData.Store tables does not have to
' be worked out when the model loads. Each Private Shared GetViewNNN function wraps one fixed
' query string in a new DbMappingView and keeps no state, so the functions can be called in any
' order and any number of times. Every query reads a single conceptual entity set, renames each
' property to a store-side alias, and passes those aliases by position to the store type's
' constructor. The result is one store row per entity, which is the direction Entity Framework
' uses when it turns entity changes into table writes.
Imports System.Data.Entity
Imports System.Data.Entity.Infrastructure
Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache

        ''' <summary>
        ''' Builds the view for the tlkpRMRMultiplier store table from CAREEntities.RMRMultipliers;
        ''' it takes no input and creates a new DbMappingView around the same constant text on every
        ''' call.
        ''' </summary>
        Private Shared Function GetView166() As DbMappingView
            ' The constructor arguments are matched by position, not by alias, so the eleven T1
            ' columns must stay in the store type's property order. Two properties are renamed:
            ' conceptual ID feeds RMRMultiplierID and Code feeds RMRMultiplierCode. An entity with
            ' ID 5 and Code "A" therefore becomes a store row whose RMRMultiplierID is 5 and whose
            ' RMRMultiplierCode is "A". There is no WHERE clause, so each entity in the set gives
            ' exactly one row.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpRMRMultiplier
        [CAREData.Store.tlkpRMRMultiplier](T1.tlkpRMRMultiplier_RMRMultiplierID, T1.tlkpRMRMultiplier_RMRDescriptionID, T1.tlkpRMRMultiplier_EffectiveDate, T1.tlkpRMRMultiplier_Multiplier, T1.tlkpRMRMultiplier_RMRMultiplierCode, T1.tlkpRMRMultiplier_EveningWeekendFromRelation, T1.tlkpRMRMultiplier_EveningWeekendFromPercent, T1.tlkpRMRMultiplier_EveningWeekendToRelation, T1.tlkpRMRMultiplier_EveningWeekendToPercent, T1.tlkpRMRMultiplier_AppliesToExempt, T1.tlkpRMRMultiplier_AppliesToNonExempt)
    FROM (
        SELECT 
            T.ID AS tlkpRMRMultiplier_RMRMultiplierID, 
            T.RMRDescriptionID AS tlkpRMRMultiplier_RMRDescriptionID, 
            T.EffectiveDate AS tlkpRMRMultiplier_EffectiveDate, 
            T.Multiplier AS tlkpRMRMultiplier_Multiplier, 
            T.Code AS tlkpRMRMultiplier_RMRMultiplierCode, 
            T.EveningWeekendFromRelation AS tlkpRMRMultiplier_EveningWeekendFromRelation, 
            T.EveningWeekendFromPercent AS tlkpRMRMultiplier_EveningWeekendFromPercent, 
            T.EveningWeekendToRelation AS tlkpRMRMultiplier_EveningWeekendToRelation, 
            T.EveningWeekendToPercent AS tlkpRMRMultiplier_EveningWeekendToPercent, 
            T.AppliesToExempt AS tlkpRMRMultiplier_AppliesToExempt, 
            T.AppliesToNonExempt AS tlkpRMRMultiplier_AppliesToNonExempt, 
            True AS _from0
        FROM CAREEntities.RMRMultipliers AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for tlkpSchoolDistrict from CAREEntities.SchoolDistricts, the smallest
        ''' shape in this class with only a key and a name.
        ''' </summary>
        Private Shared Function GetView167() As DbMappingView
            ' ID becomes SchoolDistrictID and Name becomes the column called SchoolDistrict. An
            ' entity with ID 3 and Name "North" yields the store row (3, "North"). Swapping the
            ' two arguments would try to put the name into the key column.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpSchoolDistrict
        [CAREData.Store.tlkpSchoolDistrict](T1.tlkpSchoolDistrict_SchoolDistrictID, T1.tlkpSchoolDistrict_SchoolDistrict)
    FROM (
        SELECT 
            T.ID AS tlkpSchoolDistrict_SchoolDistrictID, 
            T.Name AS tlkpSchoolDistrict_SchoolDistrict, 
            True AS _from0
        FROM CAREEntities.SchoolDistricts AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for tlkpSchoolDistrictVacation from
        ''' CAREEntities.SchoolDistrictVacations, tying each vacation row to a district through
        ''' SchoolDistrictID.
        ''' </summary>
        Private Shared Function GetView168() As DbMappingView
            ' The conceptual Name lands in the store column Description, and SchoolDistrictID
            ' passes through unchanged. StartDate and StopDate are copied as they are; the view
            ' never compares them, so a stop date earlier than the start date would be written
            ' unchanged.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpSchoolDistrictVacation
        [CAREData.Store.tlkpSchoolDistrictVacation](T1.tlkpSchoolDistrictVacation_SchoolDistrictVacationID, T1.tlkpSchoolDistrictVacation_SchoolDistrictID, T1.tlkpSchoolDistrictVacation_Description, T1.tlkpSchoolDistrictVacation_StartDate, T1.tlkpSchoolDistrictVacation_StopDate)
    FROM (
        SELECT 
            T.ID AS tlkpSchoolDistrictVacation_SchoolDistrictVacationID, 
            T.SchoolDistrictID AS tlkpSchoolDistrictVacation_SchoolDistrictID, 
            T.Name AS tlkpSchoolDistrictVacation_Description, 
            T.StartDate AS tlkpSchoolDistrictVacation_StartDate, 
            T.StopDate AS tlkpSchoolDistrictVacation_StopDate, 
            True AS _from0
        FROM CAREEntities.SchoolDistrictVacations AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for tlkpSchoolTrackVacation from CAREEntities.SchoolTrackVacations. It
        ''' has six positional arguments, one more than the district vacation view.
        ''' </summary>
        Private Shared Function GetView169() As DbMappingView
            ' The conceptual SchoolTrackVacationTemplateID becomes TemplateSchoolTrackVacationID,
            ' with the words in a different order, and it sits second among the arguments, ahead
            ' of SchoolTrackID. Name again becomes Description.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpSchoolTrackVacation
        [CAREData.Store.tlkpSchoolTrackVacation](T1.tlkpSchoolTrackVacation_SchoolTrackVacationID, T1.tlkpSchoolTrackVacation_TemplateSchoolTrackVacationID, T1.tlkpSchoolTrackVacation_SchoolTrackID, T1.tlkpSchoolTrackVacation_Description, T1.tlkpSchoolTrackVacation_StartDate, T1.tlkpSchoolTrackVacation_StopDate)
    FROM (
        SELECT 
            T.ID AS tlkpSchoolTrackVacation_SchoolTrackVacationID, 
            T.SchoolTrackVacationTemplateID AS tlkpSchoolTrackVacation_TemplateSchoolTrackVacationID, 
            T.SchoolTrackID AS tlkpSchoolTrackVacation_SchoolTrackID, 
            T.Name AS tlkpSchoolTrackVacation_Description, 
            T.StartDate AS tlkpSchoolTrackVacation_StartDate, 
            T.StopDate AS tlkpSchoolTrackVacation_StopDate, 
            True AS _from0
        FROM CAREEntities.SchoolTrackVacations AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for tlkpTemplateSchoolTrack from CAREEntities.SchoolTrackTemplates. The
        ''' store and conceptual names put their words in opposite orders, so a search for one name
        ''' will not find the other.
        ''' </summary>
        Private Shared Function GetView170() As DbMappingView
            ' ID becomes TemplateSchoolTrackID and Name becomes SchoolTrack. For example, ID 2
            ' with Name "B" gives the store row (2, "B").
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpTemplateSchoolTrack
        [CAREData.Store.tlkpTemplateSchoolTrack](T1.tlkpTemplateSchoolTrack_TemplateSchoolTrackID, T1.tlkpTemplateSchoolTrack_SchoolTrack)
    FROM (
        SELECT 
            T.ID AS tlkpTemplateSchoolTrack_TemplateSchoolTrackID, 
            T.Name AS tlkpTemplateSchoolTrack_SchoolTrack, 
            True AS _from0
        FROM CAREEntities.SchoolTrackTemplates AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for tlkpTemplateSchoolTrackVacation from
        ''' CAREEntities.SchoolTrackVacationTemplates, the template-level counterpart of the
        ''' vacations in GetView169.
        ''' </summary>
        Private Shared Function GetView171() As DbMappingView
            ' The conceptual SchoolTrackTemplateID becomes the store column TemplateSchoolTrackID.
            ' That is the same column name that GetView170 gives to the key of
            ' tlkpTemplateSchoolTrack, so these rows point at the template-track rows by that
            ' value.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpTemplateSchoolTrackVacation
        [CAREData.Store.tlkpTemplateSchoolTrackVacation](T1.tlkpTemplateSchoolTrackVacation_TemplateSchoolTrackVacationID, T1.tlkpTemplateSchoolTrackVacation_TemplateSchoolTrackID, T1.tlkpTemplateSchoolTrackVacation_Description, T1.tlkpTemplateSchoolTrackVacation_StartDate, T1.tlkpTemplateSchoolTrackVacation_StopDate)
    FROM (
        SELECT 
            T.ID AS tlkpTemplateSchoolTrackVacation_TemplateSchoolTrackVacationID, 
            T.SchoolTrackTemplateID AS tlkpTemplateSchoolTrackVacation_TemplateSchoolTrackID, 
            T.Name AS tlkpTemplateSchoolTrackVacation_Description, 
            T.StartDate AS tlkpTemplateSchoolTrackVacation_StartDate, 
            T.StopDate AS tlkpTemplateSchoolTrackVacation_StopDate, 
            True AS _from0
        FROM CAREEntities.SchoolTrackVacationTemplates AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for tlkpParticipantOtherDocuments_ST110A from
        ''' CAREEntities.FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocuments, carrying a code
        ''' together with English and Spanish names.
        ''' </summary>
        Private Shared Function GetView172() As DbMappingView
            ' Each alias contains a dot, so Entity SQL needs it in square brackets, both where the
            ' inner SELECT defines it and where the outer projection reads it as T1.[...]. Without
            ' the brackets the dot would be read as member access on T1. Name maps to
            ' ParticipantOtherDocuments and NameSpanish maps to ParticipantOtherDocumentsSpanish.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpParticipantOtherDocuments_ST110A
        [CAREData.Store.tlkpParticipantOtherDocuments_ST110A](T1.[tlkpParticipantOtherDocuments_ST110A.ParticipantOtherDocumentsID], T1.[tlkpParticipantOtherDocuments_ST110A.ParticipantOtherDocumentsCode], T1.[tlkpParticipantOtherDocuments_ST110A.ParticipantOtherDocuments], T1.[tlkpParticipantOtherDocuments_ST110A.ParticipantOtherDocumentsSpanish])
    FROM (
        SELECT 
            T.ID AS [tlkpParticipantOtherDocuments_ST110A.ParticipantOtherDocumentsID], 
            T.Code AS [tlkpParticipantOtherDocuments_ST110A.ParticipantOtherDocumentsCode], 
            T.Name AS [tlkpParticipantOtherDocuments_ST110A.ParticipantOtherDocuments], 
            T.NameSpanish AS [tlkpParticipantOtherDocuments_ST110A.ParticipantOtherDocumentsSpanish], 
            True AS _from0
        FROM CAREEntities.FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocuments AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for tlkpProviderOtherDocuments_ST110A from the matching provider set. It
        ''' has the same shape as GetView172, so a column change to one of these two usually has to
        ''' be made in the other as well.
        ''' </summary>
        Private Shared Function GetView173() As DbMappingView
            ' The four positional arguments are ID, Code, Name and NameSpanish in that order, with
            ' bracketed dotted aliases for the same reason given in GetView172.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpProviderOtherDocuments_ST110A
        [CAREData.Store.tlkpProviderOtherDocuments_ST110A](T1.[tlkpProviderOtherDocuments_ST110A.ProviderOtherDocumentsID], T1.[tlkpProviderOtherDocuments_ST110A.ProviderOtherDocumentsCode], T1.[tlkpProviderOtherDocuments_ST110A.ProviderOtherDocuments], T1.[tlkpProviderOtherDocuments_ST110A.ProviderOtherDocumentsSpanish])
    FROM (
        SELECT 
            T.ID AS [tlkpProviderOtherDocuments_ST110A.ProviderOtherDocumentsID], 
            T.Code AS [tlkpProviderOtherDocuments_ST110A.ProviderOtherDocumentsCode], 
            T.Name AS [tlkpProviderOtherDocuments_ST110A.ProviderOtherDocuments], 
            T.NameSpanish AS [tlkpProviderOtherDocuments_ST110A.ProviderOtherDocumentsSpanish], 
            True AS _from0
        FROM CAREEntities.FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocuments AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for tlkpTrustlineResults from CAREEntities.TrustlineResults.
        ''' </summary>
        Private Shared Function GetView174() As DbMappingView
            ' Here Name comes before Code among the constructor arguments, which is the reverse of
            ' the ST110A views. The order follows each store type's own properties, so argument
            ' order cannot be copied from one view to another.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlkpTrustlineResults
        [CAREData.Store.tlkpTrustlineResults](T1.tlkpTrustlineResults_TrustlineResultsID, T1.tlkpTrustlineResults_ResultsDescription, T1.tlkpTrustlineResults_ResultsCode)
    FROM (
        SELECT 
            T.ID AS tlkpTrustlineResults_TrustlineResultsID, 
            T.Name AS tlkpTrustlineResults_ResultsDescription, 
            T.Code AS tlkpTrustlineResults_ResultsCode, 
            True AS _from0
        FROM CAREEntities.TrustlineResults AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for tcertCertificate from CAREEntities.Certificates, with eleven
        ''' positional arguments.
        ''' </summary>
        Private Shared Function GetView175() As DbMappingView
            ' Only two properties change name: ID becomes CertificateID and
            ' CertificateReportTypeID becomes the column called Type. For example, a certificate
            ' whose CertificateReportTypeID is 4 is stored with Type 4. The other nine properties
            ' keep their names.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tcertCertificate
        [CAREData.Store.tcertCertificate](T1.tcertCertificate_CertificateID, T1.tcertCertificate_CreationDate, T1.tcertCertificate_EffectiveDate, T1.tcertCertificate_RequireActiveSchedule, T1.tcertCertificate_Notes, T1.tcertCertificate_Type, T1.tcertCertificate_PrintAddress, T1.tcertCertificate_Spanish, T1.tcertCertificate_Amendment, T1.tcertCertificate_UserID, T1.tcertCertificate_IncludeAllChildren)
    FROM (
        SELECT 
            T.ID AS tcertCertificate_CertificateID, 
            T.CreationDate AS tcertCertificate_CreationDate, 
            T.EffectiveDate AS tcertCertificate_EffectiveDate, 
            T.RequireActiveSchedule AS tcertCertificate_RequireActiveSchedule, 
            T.Notes AS tcertCertificate_Notes, 
            T.CertificateReportTypeID AS tcertCertificate_Type, 
            T.PrintAddress AS tcertCertificate_PrintAddress, 
            T.Spanish AS tcertCertificate_Spanish, 
            T.Amendment AS tcertCertificate_Amendment, 
            T.UserID AS tcertCertificate_UserID, 
            T.IncludeAllChildren AS tcertCertificate_IncludeAllChildren, 
            True AS _from0
        FROM CAREEntities.Certificates AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for tcertSchedule from CAREEntities.CertificateSchedules. At
        ''' twenty-three columns it is one of the two widest projections in this class.
        ''' </summary>
        Private Shared Function GetView176() As DbMappingView
            ' ID becomes CertificateScheduleID and ScheduleStatusID becomes CertificateStatusID;
            ' the remaining twenty-one columns keep their names. Because the arguments are
            ' positional, a column moved out of its slot would hand its value to the wrong store
            ' property, for example passing PayActual where PayEnrolled is expected.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tcertSchedule
        [CAREData.Store.tcertSchedule](T1.tcertSchedule_CertificateScheduleID, T1.tcertSchedule_CertificateID, T1.tcertSchedule_ScheduleID, T1.tcertSchedule_ChildID, T1.tcertSchedule_ProviderID, T1.tcertSchedule_StartDate, T1.tcertSchedule_StopDate, T1.tcertSchedule_WeeklyHoursRegular, T1.tcertSchedule_WeeklyHoursVacation, T1.tcertSchedule_DateEntered, T1.tcertSchedule_PrimaryProvider, T1.tcertSchedule_IncludeInProjection, T1.tcertSchedule_PayFamily, T1.tcertSchedule_Related, T1.tcertSchedule_SiblingDiscount, T1.tcertSchedule_PayActual, T1.tcertSchedule_PayEnrolled, T1.tcertSchedule_Premium, T1.tcertSchedule_ReferenceNumber, T1.tcertSchedule_Memo, T1.tcertSchedule_CertificateStatusID, T1.tcertSchedule_ClassroomID, T1.tcertSchedule_SpecialNeedsRMRMultiplier)
    FROM (
        SELECT 
            T.ID AS tcertSchedule_CertificateScheduleID, 
            T.CertificateID AS tcertSchedule_CertificateID, 
            T.ScheduleID AS tcertSchedule_ScheduleID, 
            T.ChildID AS tcertSchedule_ChildID, 
            T.ProviderID AS tcertSchedule_ProviderID, 
            T.StartDate AS tcertSchedule_StartDate, 
            T.StopDate AS tcertSchedule_StopDate, 
            T.WeeklyHoursRegular AS tcertSchedule_WeeklyHoursRegular, 
            T.WeeklyHoursVacation AS tcertSchedule_WeeklyHoursVacation, 
            T.DateEntered AS tcertSchedule_DateEntered, 
            T.PrimaryProvider AS tcertSchedule_PrimaryProvider, 
            T.IncludeInProjection AS tcertSchedule_IncludeInProjection, 
            T.PayFamily AS tcertSchedule_PayFamily, 
            T.Related AS tcertSchedule_Related, 
            T.SiblingDiscount AS tcertSchedule_SiblingDiscount, 
            T.PayActual AS tcertSchedule_PayActual, 
            T.PayEnrolled AS tcertSchedule_PayEnrolled, 
            T.Premium AS tcertSchedule_Premium, 
            T.ReferenceNumber AS tcertSchedule_ReferenceNumber, 
            T.Memo AS tcertSchedule_Memo, 
            T.ScheduleStatusID AS tcertSchedule_CertificateStatusID, 
            T.ClassroomID AS tcertSchedule_ClassroomID, 
            T.SpecialNeedsRMRMultiplier AS tcertSchedule_SpecialNeedsRMRMultiplier, 
            True AS _from0
        FROM CAREEntities.CertificateSchedules AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for tblAttendanceHistory from CAREEntities.AttendanceHistoryItems, one
        ''' row per history item.
        ''' </summary>
        Private Shared Function GetView177() As DbMappingView
            ' All eleven columns pass straight through, and only ID is renamed, to
            ' AttendanceHistoryID. TotalHours and the four meal flags are copied as they are
            ' rather than calculated here.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblAttendanceHistory
        [CAREData.Store.tblAttendanceHistory](T1.tblAttendanceHistory_AttendanceHistoryID, T1.tblAttendanceHistory_ChildID, T1.tblAttendanceHistory_ProviderID, T1.tblAttendanceHistory_ClassroomID, T1.tblAttendanceHistory_AttendanceDate, T1.tblAttendanceHistory_TotalHours, T1.tblAttendanceHistory_CareTimeID, T1.tblAttendanceHistory_Breakfast, T1.tblAttendanceHistory_Lunch, T1.tblAttendanceHistory_Snack, T1.tblAttendanceHistory_Dinner)
    FROM (
        SELECT 
            T.ID AS tblAttendanceHistory_AttendanceHistoryID, 
            T.ChildID AS tblAttendanceHistory_ChildID, 
            T.ProviderID AS tblAttendanceHistory_ProviderID, 
            T.ClassroomID AS tblAttendanceHistory_ClassroomID, 
            T.AttendanceDate AS tblAttendanceHistory_AttendanceDate, 
            T.TotalHours AS tblAttendanceHistory_TotalHours, 
            T.CareTimeID AS tblAttendanceHistory_CareTimeID, 
            T.Breakfast AS tblAttendanceHistory_Breakfast, 
            T.Lunch AS tblAttendanceHistory_Lunch, 
            T.Snack AS tblAttendanceHistory_Snack, 
            T.Dinner AS tblAttendanceHistory_Dinner, 
            True AS _from0
        FROM CAREEntities.AttendanceHistoryItems AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for tblAttendanceHistoryDetail from
        ''' CAREEntities.AttendanceHistoryDetailItems. Each detail row carries the
        ''' AttendanceHistoryID of a header row that GetView177 maps.
        ''' </summary>
        Private Shared Function GetView178() As DbMappingView
            ' The fifteen columns are copied independently, so Hours is not derived from TimeIn
            ' and TimeOut, and Pay is not derived from FullTimeRate or PartTimeRate. Whatever
            ' values the entity holds are the values the row receives. Only ID is renamed, to
            ' AttendanceHistoryDetailID.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblAttendanceHistoryDetail
        [CAREData.Store.tblAttendanceHistoryDetail](T1.tblAttendanceHistoryDetail_AttendanceHistoryDetailID, T1.tblAttendanceHistoryDetail_AttendanceHistoryID, T1.tblAttendanceHistoryDetail_TimeIn, T1.tblAttendanceHistoryDetail_TimeOut, T1.tblAttendanceHistoryDetail_Hours, T1.tblAttendanceHistoryDetail_ProgramID, T1.tblAttendanceHistoryDetail_ClassroomID, T1.tblAttendanceHistoryDetail_ScheduleDetailID, T1.tblAttendanceHistoryDetail_RateTypeID, T1.tblAttendanceHistoryDetail_FullTimeRate, T1.tblAttendanceHistoryDetail_PartTimeRate, T1.tblAttendanceHistoryDetail_Pay, T1.tblAttendanceHistoryDetail_ManualEntry, T1.tblAttendanceHistoryDetail_EveningWeekendPercentageWeekly, T1.tblAttendanceHistoryDetail_EveningWeekendPercentageMonthly)
    FROM (
        SELECT 
            T.ID AS tblAttendanceHistoryDetail_AttendanceHistoryDetailID, 
            T.AttendanceHistoryID AS tblAttendanceHistoryDetail_AttendanceHistoryID, 
            T.TimeIn AS tblAttendanceHistoryDetail_TimeIn, 
            T.TimeOut AS tblAttendanceHistoryDetail_TimeOut, 
            T.Hours AS tblAttendanceHistoryDetail_Hours, 
            T.ProgramID AS tblAttendanceHistoryDetail_ProgramID, 
            T.ClassroomID AS tblAttendanceHistoryDetail_ClassroomID, 
            T.ScheduleDetailID AS tblAttendanceHistoryDetail_ScheduleDetailID, 
            T.RateTypeID AS tblAttendanceHistoryDetail_RateTypeID, 
            T.FullTimeRate AS tblAttendanceHistoryDetail_FullTimeRate, 
            T.PartTimeRate AS tblAttendanceHistoryDetail_PartTimeRate, 
            T.Pay AS tblAttendanceHistoryDetail_Pay, 
            T.ManualEntry AS tblAttendanceHistoryDetail_ManualEntry, 
            T.EveningWeekendPercentageWeekly AS tblAttendanceHistoryDetail_EveningWeekendPercentageWeekly, 
            T.EveningWeekendPercentageMonthly AS tblAttendanceHistoryDetail_EveningWeekendPercentageMonthly, 
            True AS _from0
        FROM CAREEntities.AttendanceHistoryDetailItems AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for tblFamilyFeeAdjustmentResult from
        ''' CAREEntities.FamilyFeeAdjustmentItems. At twenty-five columns it is the widest
        ''' projection in this class.
        ''' </summary>
        Private Shared Function GetView179() As DbMappingView
            ' ID becomes ResultID, and every other property keeps its name. The planned values
            ' (ProgramID, Rate, Units, Total) and the Real* values sit side by side in fixed
            ' slots. AdjustmentTotal is copied, not computed, so a Total of 100 and a RealTotal of
            ' 80 give no 20 here unless the entity already holds it.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblFamilyFeeAdjustmentResult
        [CAREData.Store.tblFamilyFeeAdjustmentResult](T1.tblFamilyFeeAdjustmentResult_ResultID, T1.tblFamilyFeeAdjustmentResult_FamilyID, T1.tblFamilyFeeAdjustmentResult_ChildID, T1.tblFamilyFeeAdjustmentResult_ProgramID, T1.tblFamilyFeeAdjustmentResult_InvoiceID, T1.tblFamilyFeeAdjustmentResult_ScheduleID, T1.tblFamilyFeeAdjustmentResult_ScheduleDetailID, T1.tblFamilyFeeAdjustmentResult_ProviderID, T1.tblFamilyFeeAdjustmentResult_StartDate, T1.tblFamilyFeeAdjustmentResult_StopDate, T1.tblFamilyFeeAdjustmentResult_PaymentTypeID, T1.tblFamilyFeeAdjustmentResult_RateTypeID, T1.tblFamilyFeeAdjustmentResult_CareTimeID, T1.tblFamilyFeeAdjustmentResult_Rate, T1.tblFamilyFeeAdjustmentResult_Units, T1.tblFamilyFeeAdjustmentResult_Total, T1.tblFamilyFeeAdjustmentResult_RealProgramID, T1.tblFamilyFeeAdjustmentResult_RealPaymentTypeID, T1.tblFamilyFeeAdjustmentResult_RealRateTypeID, T1.tblFamilyFeeAdjustmentResult_RealCareTimeID, T1.tblFamilyFeeAdjustmentResult_RealRate, T1.tblFamilyFeeAdjustmentResult_RealUnits, T1.tblFamilyFeeAdjustmentResult_RealTotal, T1.tblFamilyFeeAdjustmentResult_AdjustmentTotal, T1.tblFamilyFeeAdjustmentResult_UserID)
    FROM (
        SELECT 
            T.ID AS tblFamilyFeeAdjustmentResult_ResultID, 
            T.FamilyID AS tblFamilyFeeAdjustmentResult_FamilyID, 
            T.ChildID AS tblFamilyFeeAdjustmentResult_ChildID, 
            T.ProgramID AS tblFamilyFeeAdjustmentResult_ProgramID, 
            T.InvoiceID AS tblFamilyFeeAdjustmentResult_InvoiceID, 
            T.ScheduleID AS tblFamilyFeeAdjustmentResult_ScheduleID, 
            T.ScheduleDetailID AS tblFamilyFeeAdjustmentResult_ScheduleDetailID, 
            T.ProviderID AS tblFamilyFeeAdjustmentResult_ProviderID, 
            T.StartDate AS tblFamilyFeeAdjustmentResult_StartDate, 
            T.StopDate AS tblFamilyFeeAdjustmentResult_StopDate, 
            T.PaymentTypeID AS tblFamilyFeeAdjustmentResult_PaymentTypeID, 
            T.RateTypeID AS tblFamilyFeeAdjustmentResult_RateTypeID, 
            T.CareTimeID AS tblFamilyFeeAdjustmentResult_CareTimeID, 
            T.Rate AS tblFamilyFeeAdjustmentResult_Rate, 
            T.Units AS tblFamilyFeeAdjustmentResult_Units, 
            T.Total AS tblFamilyFeeAdjustmentResult_Total, 
            T.RealProgramID AS tblFamilyFeeAdjustmentResult_RealProgramID, 
            T.RealPaymentTypeID AS tblFamilyFeeAdjustmentResult_RealPaymentTypeID, 
            T.RealRateTypeID AS tblFamilyFeeAdjustmentResult_RealRateTypeID, 
            T.RealCareTimeID AS tblFamilyFeeAdjustmentResult_RealCareTimeID, 
            T.RealRate AS tblFamilyFeeAdjustmentResult_RealRate, 
            T.RealUnits AS tblFamilyFeeAdjustmentResult_RealUnits, 
            T.RealTotal AS tblFamilyFeeAdjustmentResult_RealTotal, 
            T.AdjustmentTotal AS tblFamilyFeeAdjustmentResult_AdjustmentTotal, 
            T.UserID AS tblFamilyFeeAdjustmentResult_UserID, 
            True AS _from0
        FROM CAREEntities.FamilyFeeAdjustmentItems AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for tlnkChildRace from CAREEntities.ChildRaces. Each row links one child
        ''' to one race under its own key.
        ''' </summary>
        Private Shared Function GetView180() As DbMappingView
            ' ID becomes ChildRaceID, and ChildID and RaceID pass through. The view adds no
            ' uniqueness rule, so a child with two race entries produces two rows with the same
            ' ChildID.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkChildRace
        [CAREData.Store.tlnkChildRace](T1.tlnkChildRace_ChildRaceID, T1.tlnkChildRace_ChildID, T1.tlnkChildRace_RaceID)
    FROM (
        SELECT 
            T.ID AS tlnkChildRace_ChildRaceID, 
            T.ChildID AS tlnkChildRace_ChildID, 
            T.RaceID AS tlnkChildRace_RaceID, 
            True AS _from0
        FROM CAREEntities.ChildRaces AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for tblClassroomLog from CAREEntities.ClassroomLogNotes. The set name
        ''' ends in LogNotes while the table ends in Log.
        ''' </summary>
        Private Shared Function GetView181() As DbMappingView
            ' ID becomes ClassroomLogID. The entry and update user IDs and dates are copied
            ' positionally as the last four of the eight arguments, with no default filled in by
            ' the view.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblClassroomLog
        [CAREData.Store.tblClassroomLog](T1.tblClassroomLog_ClassroomLogID, T1.tblClassroomLog_ClassroomID, T1.tblClassroomLog_LogEntry, T1.tblClassroomLog_LogDate, T1.tblClassroomLog_UpdateUserID, T1.tblClassroomLog_UpdateDate, T1.tblClassroomLog_EntryUserID, T1.tblClassroomLog_EntryDate)
    FROM (
        SELECT 
            T.ID AS tblClassroomLog_ClassroomLogID, 
            T.ClassroomID AS tblClassroomLog_ClassroomID, 
            T.LogEntry AS tblClassroomLog_LogEntry, 
            T.LogDate AS tblClassroomLog_LogDate, 
            T.UpdateUserID AS tblClassroomLog_UpdateUserID, 
            T.UpdateDate AS tblClassroomLog_UpdateDate, 
            T.EntryUserID AS tblClassroomLog_EntryUserID, 
            T.EntryDate AS tblClassroomLog_EntryDate, 
            True AS _from0
        FROM CAREEntities.ClassroomLogNotes AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for tblClassroomTeacher from CAREEntities.ClassroomTeachers, with eleven
        ''' positional arguments.
        ''' </summary>
        Private Shared Function GetView182() As DbMappingView
            ' ID becomes ClassroomTeacherID. PrimaryTeacher is copied per row, and the view does
            ' not limit a classroom to one primary teacher or check StartDate against StopDate.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tblClassroomTeacher
        [CAREData.Store.tblClassroomTeacher](T1.tblClassroomTeacher_ClassroomTeacherID, T1.tblClassroomTeacher_ClassroomID, T1.tblClassroomTeacher_LastName, T1.tblClassroomTeacher_FirstName, T1.tblClassroomTeacher_StartDate, T1.tblClassroomTeacher_StopDate, T1.tblClassroomTeacher_PrimaryTeacher, T1.tblClassroomTeacher_UpdateUserID, T1.tblClassroomTeacher_UpdateDate, T1.tblClassroomTeacher_EntryUserID, T1.tblClassroomTeacher_EntryDate)
    FROM (
        SELECT 
            T.ID AS tblClassroomTeacher_ClassroomTeacherID, 
            T.ClassroomID AS tblClassroomTeacher_ClassroomID, 
            T.LastName AS tblClassroomTeacher_LastName, 
            T.FirstName AS tblClassroomTeacher_FirstName, 
            T.StartDate AS tblClassroomTeacher_StartDate, 
            T.StopDate AS tblClassroomTeacher_StopDate, 
            T.PrimaryTeacher AS tblClassroomTeacher_PrimaryTeacher, 
            T.UpdateUserID AS tblClassroomTeacher_UpdateUserID, 
            T.UpdateDate AS tblClassroomTeacher_UpdateDate, 
            T.EntryUserID AS tblClassroomTeacher_EntryUserID, 
            T.EntryDate AS tblClassroomTeacher_EntryDate, 
            True AS _from0
        FROM CAREEntities.ClassroomTeachers AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Builds the view for tlnkProviderProgram from CAREEntities.ProviderPrograms, the last
        ''' view in this class.
        ''' </summary>
        Private Shared Function GetView183() As DbMappingView
            ' ID becomes ProviderProgramID. ProviderID, ProgramID and the four audit columns pass
            ' through unchanged, giving seven positional arguments in store order.
            Return New DbMappingView("
    SELECT VALUE -- Constructing tlnkProviderProgram
        [CAREData.Store.tlnkProviderProgram](T1.tlnkProviderProgram_ProviderProgramID, T1.tlnkProviderProgram_ProviderID, T1.tlnkProviderProgram_ProgramID, T1.tlnkProviderProgram_UpdateUserID, T1.tlnkProviderProgram_UpdateDate, T1.tlnkProviderProgram_EntryUserID, T1.tlnkProviderProgram_EntryDate)
    FROM (
        SELECT 
            T.ID AS tlnkProviderProgram_ProviderProgramID, 
            T.ProviderID AS tlnkProviderProgram_ProviderID, 
            T.ProgramID AS tlnkProviderProgram_ProgramID, 
            T.UpdateUserID AS tlnkProviderProgram_UpdateUserID, 
            T.UpdateDate AS tlnkProviderProgram_UpdateDate, 
            T.EntryUserID AS tlnkProviderProgram_EntryUserID, 
            T.EntryDate AS tlnkProviderProgram_EntryDate, 
            True AS _from0
        FROM CAREEntities.ProviderPrograms AS T
    ) AS T1")
        End Function
    End Class
End Namespace
