' Supplies Entity Framework with precompiled mapping views. Each shared function wraps one Entity
' SQL query in a DbMappingView that tells the library how to build one CAREData entity set from
' one table of CAREDataStoreContainer, so the library does not have to generate that view at
' runtime. Every query here has the same shape. An inner SELECT renames each store column to an
' EntityName_Property alias, and an outer SELECT VALUE passes those aliases to the entity type's
' constructor. No query filters, joins or converts, so each entity set mirrors its table row for
' row. The functions keep no state, can be called in any order, and each call builds a new view
' object.
Namespace Edm_EntityMappingGeneratedViews
    
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits System.Data.Entity.Infrastructure.MappingViews.DbMappingViewCache
        
        ''' <summary>
        ''' Builds the view for the Certificates set from tcertCertificate. The entity's ID comes
        ''' from the CertificateID column, and its CertificateReportTypeID comes from a column named
        ''' Type. Renaming either store column means editing its alias here.
        ''' </summary>
        Private Shared Function GetView442() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' SELECT VALUE returns the constructed entities themselves rather than rows that wrap
            ' them. Constructor arguments are positional: the eleventh alias,
            ' Certificate_IncludeAllChildren, fills the eleventh member of CAREData.Certificate,
            ' so the list must follow the type's member order exactly. With no WHERE clause, an
            ' empty table yields an empty set, and NULL column values reach the properties
            ' unchanged.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing Certificates
        [CAREData.Certificate](T1.Certificate_ID, T1.Certificate_CreationDate, T1.Certificate_EffectiveDate, T1.Certificate_RequireActiveSchedule, T1.Certificate_Notes, T1.Certificate_CertificateReportTypeID, T1.Certificate_PrintAddress, T1.Certificate_Spanish, T1.Certificate_Amendment, T1.Certificate_UserID, T1.Certificate_IncludeAllChildren)
    FROM (
        SELECT 
            T.CertificateID AS Certificate_ID, 
            T.CreationDate AS Certificate_CreationDate, 
            T.EffectiveDate AS Certificate_EffectiveDate, 
            T.RequireActiveSchedule AS Certificate_RequireActiveSchedule, 
            T.Notes AS Certificate_Notes, 
            T.Type AS Certificate_CertificateReportTypeID, 
            T.PrintAddress AS Certificate_PrintAddress, 
            T.Spanish AS Certificate_Spanish, 
            T.Amendment AS Certificate_Amendment, 
            T.UserID AS Certificate_UserID, 
            T.IncludeAllChildren AS Certificate_IncludeAllChildren, 
            True AS _from0
        FROM CAREDataStoreContainer.tcertCertificate AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds the CertificateSchedules view from tcertSchedule. Besides the key, taken from
        ''' CertificateScheduleID, the one name mismatch is the ScheduleStatusID property, which is
        ''' fed by the store column CertificateStatusID.
        ''' </summary>
        Private Shared Function GetView443() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Twenty-three aliases are passed in the order the CertificateSchedule type declares
            ' its members. Because every column is named explicitly, a new column in tcertSchedule
            ' has no effect until both the inner select and this argument list carry it.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing CertificateSchedules
        [CAREData.CertificateSchedule](T1.CertificateSchedule_ID, T1.CertificateSchedule_CertificateID, T1.CertificateSchedule_ScheduleID, T1.CertificateSchedule_ChildID, T1.CertificateSchedule_ProviderID, T1.CertificateSchedule_StartDate, T1.CertificateSchedule_StopDate, T1.CertificateSchedule_WeeklyHoursRegular, T1.CertificateSchedule_WeeklyHoursVacation, T1.CertificateSchedule_DateEntered, T1.CertificateSchedule_PrimaryProvider, T1.CertificateSchedule_IncludeInProjection, T1.CertificateSchedule_PayFamily, T1.CertificateSchedule_Related, T1.CertificateSchedule_SiblingDiscount, T1.CertificateSchedule_PayActual, T1.CertificateSchedule_PayEnrolled, T1.CertificateSchedule_Premium, T1.CertificateSchedule_ReferenceNumber, T1.CertificateSchedule_Memo, T1.CertificateSchedule_ScheduleStatusID, T1.CertificateSchedule_ClassroomID, T1.CertificateSchedule_SpecialNeedsRMRMultiplier)
    FROM (
        SELECT 
            T.CertificateScheduleID AS CertificateSchedule_ID, 
            T.CertificateID AS CertificateSchedule_CertificateID, 
            T.ScheduleID AS CertificateSchedule_ScheduleID, 
            T.ChildID AS CertificateSchedule_ChildID, 
            T.ProviderID AS CertificateSchedule_ProviderID, 
            T.StartDate AS CertificateSchedule_StartDate, 
            T.StopDate AS CertificateSchedule_StopDate, 
            T.WeeklyHoursRegular AS CertificateSchedule_WeeklyHoursRegular, 
            T.WeeklyHoursVacation AS CertificateSchedule_WeeklyHoursVacation, 
            T.DateEntered AS CertificateSchedule_DateEntered, 
            T.PrimaryProvider AS CertificateSchedule_PrimaryProvider, 
            T.IncludeInProjection AS CertificateSchedule_IncludeInProjection, 
            T.PayFamily AS CertificateSchedule_PayFamily, 
            T.Related AS CertificateSchedule_Related, 
            T.SiblingDiscount AS CertificateSchedule_SiblingDiscount, 
            T.PayActual AS CertificateSchedule_PayActual, 
            T.PayEnrolled AS CertificateSchedule_PayEnrolled, 
            T.Premium AS CertificateSchedule_Premium, 
            T.ReferenceNumber AS CertificateSchedule_ReferenceNumber, 
            T.Memo AS CertificateSchedule_Memo, 
            T.CertificateStatusID AS CertificateSchedule_ScheduleStatusID, 
            T.ClassroomID AS CertificateSchedule_ClassroomID, 
            T.SpecialNeedsRMRMultiplier AS CertificateSchedule_SpecialNeedsRMRMultiplier, 
            True AS _from0
        FROM CAREDataStoreContainer.tcertSchedule AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds AttendanceHistoryItems from tblAttendanceHistory. The AttendanceHistoryID column
        ''' becomes the entity property ID, and the other ten columns are copied under their own
        ''' names.
        ''' </summary>
        Private Shared Function GetView444() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Each row becomes one AttendanceHistoryItem. TotalHours is copied as stored, and
            ' nothing here derives it from the detail rows that GetView445 reads from
            ' tblAttendanceHistoryDetail.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing AttendanceHistoryItems
        [CAREData.AttendanceHistoryItem](T1.AttendanceHistoryItem_ID, T1.AttendanceHistoryItem_ChildID, T1.AttendanceHistoryItem_ProviderID, T1.AttendanceHistoryItem_ClassroomID, T1.AttendanceHistoryItem_AttendanceDate, T1.AttendanceHistoryItem_TotalHours, T1.AttendanceHistoryItem_CareTimeID, T1.AttendanceHistoryItem_Breakfast, T1.AttendanceHistoryItem_Lunch, T1.AttendanceHistoryItem_Snack, T1.AttendanceHistoryItem_Dinner)
    FROM (
        SELECT 
            T.AttendanceHistoryID AS AttendanceHistoryItem_ID, 
            T.ChildID AS AttendanceHistoryItem_ChildID, 
            T.ProviderID AS AttendanceHistoryItem_ProviderID, 
            T.ClassroomID AS AttendanceHistoryItem_ClassroomID, 
            T.AttendanceDate AS AttendanceHistoryItem_AttendanceDate, 
            T.TotalHours AS AttendanceHistoryItem_TotalHours, 
            T.CareTimeID AS AttendanceHistoryItem_CareTimeID, 
            T.Breakfast AS AttendanceHistoryItem_Breakfast, 
            T.Lunch AS AttendanceHistoryItem_Lunch, 
            T.Snack AS AttendanceHistoryItem_Snack, 
            T.Dinner AS AttendanceHistoryItem_Dinner, 
            True AS _from0
        FROM CAREDataStoreContainer.tblAttendanceHistory AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds AttendanceHistoryDetailItems from tblAttendanceHistoryDetail.
        ''' AttendanceHistoryDetailID becomes ID, while AttendanceHistoryID stays an ordinary
        ''' property; no relationship is resolved in this query.
        ''' </summary>
        Private Shared Function GetView445() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Fifteen arguments in member order. The rates, Hours, Pay and both
            ' EveningWeekendPercentage values are read raw with no arithmetic, so Pay is whatever
            ' the table holds, not a product of the rate and Hours columns.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing AttendanceHistoryDetailItems
        [CAREData.AttendanceHistoryDetailItem](T1.AttendanceHistoryDetailItem_ID, T1.AttendanceHistoryDetailItem_AttendanceHistoryID, T1.AttendanceHistoryDetailItem_TimeIn, T1.AttendanceHistoryDetailItem_TimeOut, T1.AttendanceHistoryDetailItem_Hours, T1.AttendanceHistoryDetailItem_ProgramID, T1.AttendanceHistoryDetailItem_ClassroomID, T1.AttendanceHistoryDetailItem_ScheduleDetailID, T1.AttendanceHistoryDetailItem_RateTypeID, T1.AttendanceHistoryDetailItem_FullTimeRate, T1.AttendanceHistoryDetailItem_PartTimeRate, T1.AttendanceHistoryDetailItem_Pay, T1.AttendanceHistoryDetailItem_ManualEntry, T1.AttendanceHistoryDetailItem_EveningWeekendPercentageWeekly, T1.AttendanceHistoryDetailItem_EveningWeekendPercentageMonthly)
    FROM (
        SELECT 
            T.AttendanceHistoryDetailID AS AttendanceHistoryDetailItem_ID, 
            T.AttendanceHistoryID AS AttendanceHistoryDetailItem_AttendanceHistoryID, 
            T.TimeIn AS AttendanceHistoryDetailItem_TimeIn, 
            T.TimeOut AS AttendanceHistoryDetailItem_TimeOut, 
            T.Hours AS AttendanceHistoryDetailItem_Hours, 
            T.ProgramID AS AttendanceHistoryDetailItem_ProgramID, 
            T.ClassroomID AS AttendanceHistoryDetailItem_ClassroomID, 
            T.ScheduleDetailID AS AttendanceHistoryDetailItem_ScheduleDetailID, 
            T.RateTypeID AS AttendanceHistoryDetailItem_RateTypeID, 
            T.FullTimeRate AS AttendanceHistoryDetailItem_FullTimeRate, 
            T.PartTimeRate AS AttendanceHistoryDetailItem_PartTimeRate, 
            T.Pay AS AttendanceHistoryDetailItem_Pay, 
            T.ManualEntry AS AttendanceHistoryDetailItem_ManualEntry, 
            T.EveningWeekendPercentageWeekly AS AttendanceHistoryDetailItem_EveningWeekendPercentageWeekly, 
            T.EveningWeekendPercentageMonthly AS AttendanceHistoryDetailItem_EveningWeekendPercentageMonthly, 
            True AS _from0
        FROM CAREDataStoreContainer.tblAttendanceHistoryDetail AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds FamilyFeeAdjustmentItems from tblFamilyFeeAdjustmentResult, taking the entity
        ''' property ID from the ResultID column.
        ''' </summary>
        Private Shared Function GetView446() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Paired columns such as Rate and RealRate, or Total and RealTotal, each become a
            ' separate property. AdjustmentTotal is read from its own column rather than computed
            ' from them: stored values Total 100, RealTotal 80 and AdjustmentTotal 0 arrive as
            ' 100, 80 and 0. The twenty-five arguments must match the type's member order.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyFeeAdjustmentItems
        [CAREData.FamilyFeeAdjustmentItem](T1.FamilyFeeAdjustmentItem_ID, T1.FamilyFeeAdjustmentItem_FamilyID, T1.FamilyFeeAdjustmentItem_ChildID, T1.FamilyFeeAdjustmentItem_ProgramID, T1.FamilyFeeAdjustmentItem_InvoiceID, T1.FamilyFeeAdjustmentItem_ScheduleID, T1.FamilyFeeAdjustmentItem_ScheduleDetailID, T1.FamilyFeeAdjustmentItem_ProviderID, T1.FamilyFeeAdjustmentItem_StartDate, T1.FamilyFeeAdjustmentItem_StopDate, T1.FamilyFeeAdjustmentItem_PaymentTypeID, T1.FamilyFeeAdjustmentItem_RateTypeID, T1.FamilyFeeAdjustmentItem_CareTimeID, T1.FamilyFeeAdjustmentItem_Rate, T1.FamilyFeeAdjustmentItem_Units, T1.FamilyFeeAdjustmentItem_Total, T1.FamilyFeeAdjustmentItem_RealProgramID, T1.FamilyFeeAdjustmentItem_RealPaymentTypeID, T1.FamilyFeeAdjustmentItem_RealRateTypeID, T1.FamilyFeeAdjustmentItem_RealCareTimeID, T1.FamilyFeeAdjustmentItem_RealRate, T1.FamilyFeeAdjustmentItem_RealUnits, T1.FamilyFeeAdjustmentItem_RealTotal, T1.FamilyFeeAdjustmentItem_AdjustmentTotal, T1.FamilyFeeAdjustmentItem_UserID)
    FROM (
        SELECT 
            T.ResultID AS FamilyFeeAdjustmentItem_ID, 
            T.FamilyID AS FamilyFeeAdjustmentItem_FamilyID, 
            T.ChildID AS FamilyFeeAdjustmentItem_ChildID, 
            T.ProgramID AS FamilyFeeAdjustmentItem_ProgramID, 
            T.InvoiceID AS FamilyFeeAdjustmentItem_InvoiceID, 
            T.ScheduleID AS FamilyFeeAdjustmentItem_ScheduleID, 
            T.ScheduleDetailID AS FamilyFeeAdjustmentItem_ScheduleDetailID, 
            T.ProviderID AS FamilyFeeAdjustmentItem_ProviderID, 
            T.StartDate AS FamilyFeeAdjustmentItem_StartDate, 
            T.StopDate AS FamilyFeeAdjustmentItem_StopDate, 
            T.PaymentTypeID AS FamilyFeeAdjustmentItem_PaymentTypeID, 
            T.RateTypeID AS FamilyFeeAdjustmentItem_RateTypeID, 
            T.CareTimeID AS FamilyFeeAdjustmentItem_CareTimeID, 
            T.Rate AS FamilyFeeAdjustmentItem_Rate, 
            T.Units AS FamilyFeeAdjustmentItem_Units, 
            T.Total AS FamilyFeeAdjustmentItem_Total, 
            T.RealProgramID AS FamilyFeeAdjustmentItem_RealProgramID, 
            T.RealPaymentTypeID AS FamilyFeeAdjustmentItem_RealPaymentTypeID, 
            T.RealRateTypeID AS FamilyFeeAdjustmentItem_RealRateTypeID, 
            T.RealCareTimeID AS FamilyFeeAdjustmentItem_RealCareTimeID, 
            T.RealRate AS FamilyFeeAdjustmentItem_RealRate, 
            T.RealUnits AS FamilyFeeAdjustmentItem_RealUnits, 
            T.RealTotal AS FamilyFeeAdjustmentItem_RealTotal, 
            T.AdjustmentTotal AS FamilyFeeAdjustmentItem_AdjustmentTotal, 
            T.UserID AS FamilyFeeAdjustmentItem_UserID, 
            True AS _from0
        FROM CAREDataStoreContainer.tblFamilyFeeAdjustmentResult AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds ChildRaces from tlnkChildRace using three columns: ChildRaceID as ID, plus the
        ''' ChildID and RaceID pair.
        ''' </summary>
        Private Shared Function GetView447() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Each table row becomes its own ChildRace, so a child with two rows gets two
            ' entities. Nothing here removes repeated ChildID and RaceID pairs.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ChildRaces
        [CAREData.ChildRace](T1.ChildRace_ID, T1.ChildRace_ChildID, T1.ChildRace_RaceID)
    FROM (
        SELECT 
            T.ChildRaceID AS ChildRace_ID, 
            T.ChildID AS ChildRace_ChildID, 
            T.RaceID AS ChildRace_RaceID, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkChildRace AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds ClassroomLogNotes from tblClassroomLog, with ClassroomLogID read as ID.
        ''' </summary>
        Private Shared Function GetView448() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Eight arguments in member order. The entry and update user IDs and dates are
            ' separate columns copied as stored, so the view neither fills UpdateDate from
            ' EntryDate nor checks that one follows the other.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ClassroomLogNotes
        [CAREData.ClassroomLogNote](T1.ClassroomLogNote_ID, T1.ClassroomLogNote_ClassroomID, T1.ClassroomLogNote_LogEntry, T1.ClassroomLogNote_LogDate, T1.ClassroomLogNote_UpdateUserID, T1.ClassroomLogNote_UpdateDate, T1.ClassroomLogNote_EntryUserID, T1.ClassroomLogNote_EntryDate)
    FROM (
        SELECT 
            T.ClassroomLogID AS ClassroomLogNote_ID, 
            T.ClassroomID AS ClassroomLogNote_ClassroomID, 
            T.LogEntry AS ClassroomLogNote_LogEntry, 
            T.LogDate AS ClassroomLogNote_LogDate, 
            T.UpdateUserID AS ClassroomLogNote_UpdateUserID, 
            T.UpdateDate AS ClassroomLogNote_UpdateDate, 
            T.EntryUserID AS ClassroomLogNote_EntryUserID, 
            T.EntryDate AS ClassroomLogNote_EntryDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tblClassroomLog AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds ClassroomTeachers from tblClassroomTeacher, with ClassroomTeacherID read as ID.
        ''' </summary>
        Private Shared Function GetView449() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' StartDate, StopDate and PrimaryTeacher are copied without checks. Overlapping date
            ' ranges, a StopDate before its StartDate, or several primary teachers for one
            ' classroom all appear in the set exactly as stored.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ClassroomTeachers
        [CAREData.ClassroomTeacher](T1.ClassroomTeacher_ID, T1.ClassroomTeacher_ClassroomID, T1.ClassroomTeacher_LastName, T1.ClassroomTeacher_FirstName, T1.ClassroomTeacher_StartDate, T1.ClassroomTeacher_StopDate, T1.ClassroomTeacher_PrimaryTeacher, T1.ClassroomTeacher_UpdateUserID, T1.ClassroomTeacher_UpdateDate, T1.ClassroomTeacher_EntryUserID, T1.ClassroomTeacher_EntryDate)
    FROM (
        SELECT 
            T.ClassroomTeacherID AS ClassroomTeacher_ID, 
            T.ClassroomID AS ClassroomTeacher_ClassroomID, 
            T.LastName AS ClassroomTeacher_LastName, 
            T.FirstName AS ClassroomTeacher_FirstName, 
            T.StartDate AS ClassroomTeacher_StartDate, 
            T.StopDate AS ClassroomTeacher_StopDate, 
            T.PrimaryTeacher AS ClassroomTeacher_PrimaryTeacher, 
            T.UpdateUserID AS ClassroomTeacher_UpdateUserID, 
            T.UpdateDate AS ClassroomTeacher_UpdateDate, 
            T.EntryUserID AS ClassroomTeacher_EntryUserID, 
            T.EntryDate AS ClassroomTeacher_EntryDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tblClassroomTeacher AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds ProviderPrograms from tlnkProviderProgram. ProviderProgramID becomes ID, and
        ''' ProviderID and ProgramID are kept as plain properties.
        ''' </summary>
        Private Shared Function GetView450() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Seven arguments in member order. As in GetView447, each row becomes one entity, and
            ' repeated ProviderID and ProgramID pairs are not merged.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ProviderPrograms
        [CAREData.ProviderProgram](T1.ProviderProgram_ID, T1.ProviderProgram_ProviderID, T1.ProviderProgram_ProgramID, T1.ProviderProgram_UpdateUserID, T1.ProviderProgram_UpdateDate, T1.ProviderProgram_EntryUserID, T1.ProviderProgram_EntryDate)
    FROM (
        SELECT 
            T.ProviderProgramID AS ProviderProgram_ID, 
            T.ProviderID AS ProviderProgram_ProviderID, 
            T.ProgramID AS ProviderProgram_ProgramID, 
            T.UpdateUserID AS ProviderProgram_UpdateUserID, 
            T.UpdateDate AS ProviderProgram_UpdateDate, 
            T.EntryUserID AS ProviderProgram_EntryUserID, 
            T.EntryDate AS ProviderProgram_EntryDate, 
            True AS _from0
        FROM CAREDataStoreContainer.tlnkProviderProgram AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds ProviderPaymentHistoryArchiveItems from tarcAPLedger. Unlike the earlier views,
        ''' the first constructor argument is LedgerID, which carries its column's own name rather
        ''' than an ID alias.
        ''' </summary>
        Private Shared Function GetView451() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Thirty-eight arguments make this the longest list here. One alias out of place would
            ' set the wrong property, or fail when member types disagree, so check any edit
            ' against both the inner select and the type's member order. Void, Exported and
            ' DirectDepositExport are copied as stored, and with no WHERE clause, voided rows are
            ' included.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing ProviderPaymentHistoryArchiveItems
        [CAREData.ProviderPaymentHistoryArchiveItem](T1.ProviderPaymentHistoryArchiveItem_LedgerID, T1.ProviderPaymentHistoryArchiveItem_LedgerDate, T1.ProviderPaymentHistoryArchiveItem_QueueSubmissionDate, T1.ProviderPaymentHistoryArchiveItem_ControlNumber, T1.ProviderPaymentHistoryArchiveItem_BatchID, T1.ProviderPaymentHistoryArchiveItem_VoucherID, T1.ProviderPaymentHistoryArchiveItem_FamilyID, T1.ProviderPaymentHistoryArchiveItem_ChildID, T1.ProviderPaymentHistoryArchiveItem_ProgramID, T1.ProviderPaymentHistoryArchiveItem_ScheduleID, T1.ProviderPaymentHistoryArchiveItem_ScheduleDetailID, T1.ProviderPaymentHistoryArchiveItem_ProviderID, T1.ProviderPaymentHistoryArchiveItem_ProviderGarnishmentID, T1.ProviderPaymentHistoryArchiveItem_StartDate, T1.ProviderPaymentHistoryArchiveItem_StopDate, T1.ProviderPaymentHistoryArchiveItem_PaymentTypeID, T1.ProviderPaymentHistoryArchiveItem_RateTypeID, T1.ProviderPaymentHistoryArchiveItem_CareTimeID, T1.ProviderPaymentHistoryArchiveItem_Rate, T1.ProviderPaymentHistoryArchiveItem_Units, T1.ProviderPaymentHistoryArchiveItem_Total, T1.ProviderPaymentHistoryArchiveItem_InExcessOfMonthlyRMR, T1.ProviderPaymentHistoryArchiveItem_UserID, T1.ProviderPaymentHistoryArchiveItem_WorkerNumber, T1.ProviderPaymentHistoryArchiveItem_Void, T1.ProviderPaymentHistoryArchiveItem_Exported, T1.ProviderPaymentHistoryArchiveItem_ExportDate, T1.ProviderPaymentHistoryArchiveItem_DirectDepositExport, T1.ProviderPaymentHistoryArchiveItem_DirectDepositExportDate, T1.ProviderPaymentHistoryArchiveItem_IssueDate, T1.ProviderPaymentHistoryArchiveItem_WarrantNumber, T1.ProviderPaymentHistoryArchiveItem_PayFamily, T1.ProviderPaymentHistoryArchiveItem_Breakfast, T1.ProviderPaymentHistoryArchiveItem_Lunch, T1.ProviderPaymentHistoryArchiveItem_Snack, T1.ProviderPaymentHistoryArchiveItem_Dinner, T1.ProviderPaymentHistoryArchiveItem_TransferDate, T1.ProviderPaymentHistoryArchiveItem_Notes)
    FROM (
        SELECT 
            T.LedgerID AS ProviderPaymentHistoryArchiveItem_LedgerID, 
            T.LedgerDate AS ProviderPaymentHistoryArchiveItem_LedgerDate, 
            T.QueueSubmissionDate AS ProviderPaymentHistoryArchiveItem_QueueSubmissionDate, 
            T.ControlNumber AS ProviderPaymentHistoryArchiveItem_ControlNumber, 
            T.BatchID AS ProviderPaymentHistoryArchiveItem_BatchID, 
            T.VoucherID AS ProviderPaymentHistoryArchiveItem_VoucherID, 
            T.FamilyID AS ProviderPaymentHistoryArchiveItem_FamilyID, 
            T.ChildID AS ProviderPaymentHistoryArchiveItem_ChildID, 
            T.ProgramID AS ProviderPaymentHistoryArchiveItem_ProgramID, 
            T.ScheduleID AS ProviderPaymentHistoryArchiveItem_ScheduleID, 
            T.ScheduleDetailID AS ProviderPaymentHistoryArchiveItem_ScheduleDetailID, 
            T.ProviderID AS ProviderPaymentHistoryArchiveItem_ProviderID, 
            T.ProviderGarnishmentID AS ProviderPaymentHistoryArchiveItem_ProviderGarnishmentID, 
            T.StartDate AS ProviderPaymentHistoryArchiveItem_StartDate, 
            T.StopDate AS ProviderPaymentHistoryArchiveItem_StopDate, 
            T.PaymentTypeID AS ProviderPaymentHistoryArchiveItem_PaymentTypeID, 
            T.RateTypeID AS ProviderPaymentHistoryArchiveItem_RateTypeID, 
            T.CareTimeID AS ProviderPaymentHistoryArchiveItem_CareTimeID, 
            T.Rate AS ProviderPaymentHistoryArchiveItem_Rate, 
            T.Units AS ProviderPaymentHistoryArchiveItem_Units, 
            T.Total AS ProviderPaymentHistoryArchiveItem_Total, 
            T.InExcessOfMonthlyRMR AS ProviderPaymentHistoryArchiveItem_InExcessOfMonthlyRMR, 
            T.UserID AS ProviderPaymentHistoryArchiveItem_UserID, 
            T.WorkerNumber AS ProviderPaymentHistoryArchiveItem_WorkerNumber, 
            T.Void AS ProviderPaymentHistoryArchiveItem_Void, 
            T.Exported AS ProviderPaymentHistoryArchiveItem_Exported, 
            T.ExportDate AS ProviderPaymentHistoryArchiveItem_ExportDate, 
            T.DirectDepositExport AS ProviderPaymentHistoryArchiveItem_DirectDepositExport, 
            T.DirectDepositExportDate AS ProviderPaymentHistoryArchiveItem_DirectDepositExportDate, 
            T.IssueDate AS ProviderPaymentHistoryArchiveItem_IssueDate, 
            T.WarrantNumber AS ProviderPaymentHistoryArchiveItem_WarrantNumber, 
            T.PayFamily AS ProviderPaymentHistoryArchiveItem_PayFamily, 
            T.Breakfast AS ProviderPaymentHistoryArchiveItem_Breakfast, 
            T.Lunch AS ProviderPaymentHistoryArchiveItem_Lunch, 
            T.Snack AS ProviderPaymentHistoryArchiveItem_Snack, 
            T.Dinner AS ProviderPaymentHistoryArchiveItem_Dinner, 
            T.TransferDate AS ProviderPaymentHistoryArchiveItem_TransferDate, 
            T.Notes AS ProviderPaymentHistoryArchiveItem_Notes, 
            True AS _from0
        FROM CAREDataStoreContainer.tarcAPLedger AS T
    ) AS T1")
        End Function
        
        ''' <summary>
        ''' Builds FamilyFeeHistoryArchiveItems from tarcARLedger. Like GetView451, it starts from
        ''' LedgerID, and every property alias is formed from its column's name.
        ''' </summary>
        Private Shared Function GetView452() As System.Data.Entity.Infrastructure.MappingViews.DbMappingView
            ' Twenty-six arguments in member order. Total, PostingTotal and Amount come from three
            ' separate columns and are not reconciled here. As in GetView451, the Void flag is
            ' read, but no row is filtered out by it.
            Return New System.Data.Entity.Infrastructure.MappingViews.DbMappingView("
    SELECT VALUE -- Constructing FamilyFeeHistoryArchiveItems
        [CAREData.FamilyFeeHistoryArchiveItem](T1.FamilyFeeHistoryArchiveItem_LedgerID, T1.FamilyFeeHistoryArchiveItem_LedgerDate, T1.FamilyFeeHistoryArchiveItem_BatchID, T1.FamilyFeeHistoryArchiveItem_InvoiceID, T1.FamilyFeeHistoryArchiveItem_InvoiceDate, T1.FamilyFeeHistoryArchiveItem_FamilyID, T1.FamilyFeeHistoryArchiveItem_ChildID, T1.FamilyFeeHistoryArchiveItem_ProgramID, T1.FamilyFeeHistoryArchiveItem_ScheduleID, T1.FamilyFeeHistoryArchiveItem_ProviderID, T1.FamilyFeeHistoryArchiveItem_StartDate, T1.FamilyFeeHistoryArchiveItem_StopDate, T1.FamilyFeeHistoryArchiveItem_PaymentTypeID, T1.FamilyFeeHistoryArchiveItem_RateTypeID, T1.FamilyFeeHistoryArchiveItem_CareTimeID, T1.FamilyFeeHistoryArchiveItem_Rate, T1.FamilyFeeHistoryArchiveItem_Units, T1.FamilyFeeHistoryArchiveItem_Total, T1.FamilyFeeHistoryArchiveItem_PostingTotal, T1.FamilyFeeHistoryArchiveItem_TransactionTypeID, T1.FamilyFeeHistoryArchiveItem_PaymentMethodID, T1.FamilyFeeHistoryArchiveItem_ReferenceNo, T1.FamilyFeeHistoryArchiveItem_Description, T1.FamilyFeeHistoryArchiveItem_Amount, T1.FamilyFeeHistoryArchiveItem_UserID, T1.FamilyFeeHistoryArchiveItem_Void)
    FROM (
        SELECT 
            T.LedgerID AS FamilyFeeHistoryArchiveItem_LedgerID, 
            T.LedgerDate AS FamilyFeeHistoryArchiveItem_LedgerDate, 
            T.BatchID AS FamilyFeeHistoryArchiveItem_BatchID, 
            T.InvoiceID AS FamilyFeeHistoryArchiveItem_InvoiceID, 
            T.InvoiceDate AS FamilyFeeHistoryArchiveItem_InvoiceDate, 
            T.FamilyID AS FamilyFeeHistoryArchiveItem_FamilyID, 
            T.ChildID AS FamilyFeeHistoryArchiveItem_ChildID, 
            T.ProgramID AS FamilyFeeHistoryArchiveItem_ProgramID, 
            T.ScheduleID AS FamilyFeeHistoryArchiveItem_ScheduleID, 
            T.ProviderID AS FamilyFeeHistoryArchiveItem_ProviderID, 
            T.StartDate AS FamilyFeeHistoryArchiveItem_StartDate, 
            T.StopDate AS FamilyFeeHistoryArchiveItem_StopDate, 
            T.PaymentTypeID AS FamilyFeeHistoryArchiveItem_PaymentTypeID, 
            T.RateTypeID AS FamilyFeeHistoryArchiveItem_RateTypeID, 
            T.CareTimeID AS FamilyFeeHistoryArchiveItem_CareTimeID, 
            T.Rate AS FamilyFeeHistoryArchiveItem_Rate, 
            T.Units AS FamilyFeeHistoryArchiveItem_Units, 
            T.Total AS FamilyFeeHistoryArchiveItem_Total, 
            T.PostingTotal AS FamilyFeeHistoryArchiveItem_PostingTotal, 
            T.TransactionTypeID AS FamilyFeeHistoryArchiveItem_TransactionTypeID, 
            T.PaymentMethodID AS FamilyFeeHistoryArchiveItem_PaymentMethodID, 
            T.ReferenceNo AS FamilyFeeHistoryArchiveItem_ReferenceNo, 
            T.Description AS FamilyFeeHistoryArchiveItem_Description, 
            T.Amount AS FamilyFeeHistoryArchiveItem_Amount, 
            T.UserID AS FamilyFeeHistoryArchiveItem_UserID, 
            T.Void AS FamilyFeeHistoryArchiveItem_Void, 
            True AS _from0
        FROM CAREDataStoreContainer.tarcARLedger AS T
    ) AS T1")
        End Function
        
    End Class
    
End Namespace
