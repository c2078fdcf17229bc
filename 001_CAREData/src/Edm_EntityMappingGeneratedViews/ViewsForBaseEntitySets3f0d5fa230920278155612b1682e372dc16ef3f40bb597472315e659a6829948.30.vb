' Supplies Entity Framework with fixed Entity SQL mapping views for nine import tables, so the
' runtime can use this text instead of building views from the mapping itself. The functions come
' in pairs, one pair per table. The first of each pair builds the store type CAREData.Store.timpX
' from the conceptual set CAREEntities.ImportXs, which is the direction used when saving. The
' second builds the conceptual type CAREData.ImportX from the store table
' CAREDataStoreContainer.timpX, which is the direction used when reading. Each view copies every
' column under the same name, with no filter, join or cast. The functions share no state, and each
' call returns a new DbMappingView.
Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache

        ''' <summary>
        ''' Update view for the attendance history table. It tells Entity Framework how rows of
        ''' timpAttendanceHistory are expressed in terms of the ImportAttendanceHistories set when
        ''' changes are saved. Its pair is GetView606, and the two must list the same 21 columns or
        ''' the round trip between them no longer lines up.
        ''' </summary>
        Private Shared Function GetView605() As DbMappingView
            ' The type constructor takes its arguments by position, not by name, so their order
            ' must follow the property order of the store type. For example, the fifth argument,
            ' timpAttendanceHistory_AttendanceDate, fills the fifth property, AttendanceDate.
            ' Swapping two arguments of compatible type would put each value in the other column
            ' without any error.
            Return New DbMappingView("
    SELECT VALUE -- Constructing timpAttendanceHistory
        [CAREData.Store.timpAttendanceHistory](T1.timpAttendanceHistory_ID, T1.timpAttendanceHistory_ChildUniqueID, T1.timpAttendanceHistory_ProviderID, T1.timpAttendanceHistory_ClassroomID, T1.timpAttendanceHistory_AttendanceDate, T1.timpAttendanceHistory_TotalHours, T1.timpAttendanceHistory_Breakfast, T1.timpAttendanceHistory_Lunch, T1.timpAttendanceHistory_Snack, T1.timpAttendanceHistory_Dinner, T1.timpAttendanceHistory_TimeIn, T1.timpAttendanceHistory_TimeOut, T1.timpAttendanceHistory_Hours, T1.timpAttendanceHistory_ManualEntry, T1.timpAttendanceHistory_LatchKey, T1.timpAttendanceHistory_Classname, T1.timpAttendanceHistory_RoomNumber, T1.timpAttendanceHistory_ProgramID, T1.timpAttendanceHistory_Department, T1.timpAttendanceHistory_AttendanceRangeStart, T1.timpAttendanceHistory_AttendanceRangeStop)
    FROM (
        SELECT 
            T.ID AS timpAttendanceHistory_ID, 
            T.ChildUniqueID AS timpAttendanceHistory_ChildUniqueID, 
            T.ProviderID AS timpAttendanceHistory_ProviderID, 
            T.ClassroomID AS timpAttendanceHistory_ClassroomID, 
            T.AttendanceDate AS timpAttendanceHistory_AttendanceDate, 
            T.TotalHours AS timpAttendanceHistory_TotalHours, 
            T.Breakfast AS timpAttendanceHistory_Breakfast, 
            T.Lunch AS timpAttendanceHistory_Lunch, 
            T.Snack AS timpAttendanceHistory_Snack, 
            T.Dinner AS timpAttendanceHistory_Dinner, 
            T.TimeIn AS timpAttendanceHistory_TimeIn, 
            T.TimeOut AS timpAttendanceHistory_TimeOut, 
            T.Hours AS timpAttendanceHistory_Hours, 
            T.ManualEntry AS timpAttendanceHistory_ManualEntry, 
            T.LatchKey AS timpAttendanceHistory_LatchKey, 
            T.Classname AS timpAttendanceHistory_Classname, 
            T.RoomNumber AS timpAttendanceHistory_RoomNumber, 
            T.ProgramID AS timpAttendanceHistory_ProgramID, 
            T.Department AS timpAttendanceHistory_Department, 
            T.AttendanceRangeStart AS timpAttendanceHistory_AttendanceRangeStart, 
            T.AttendanceRangeStop AS timpAttendanceHistory_AttendanceRangeStop, 
            True AS _from0
        FROM CAREEntities.ImportAttendanceHistories AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for the same table in the other direction. Entity Framework uses it to
        ''' materialize ImportAttendanceHistory entities when that set is read. It takes every row
        ''' of timpAttendanceHistory, since there is no WHERE clause.
        ''' </summary>
        Private Shared Function GetView606() As DbMappingView
            ' The inner SELECT renames each store column with an ImportAttendanceHistory_ prefix,
            ' and the outer constructor reads those aliases back. A column added to the entity
            ' needs a line here, an argument in the constructor, and the matching entries in
            ' GetView605.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ImportAttendanceHistories
        [CAREData.ImportAttendanceHistory](T1.ImportAttendanceHistory_ID, T1.ImportAttendanceHistory_ChildUniqueID, T1.ImportAttendanceHistory_ProviderID, T1.ImportAttendanceHistory_ClassroomID, T1.ImportAttendanceHistory_AttendanceDate, T1.ImportAttendanceHistory_TotalHours, T1.ImportAttendanceHistory_Breakfast, T1.ImportAttendanceHistory_Lunch, T1.ImportAttendanceHistory_Snack, T1.ImportAttendanceHistory_Dinner, T1.ImportAttendanceHistory_TimeIn, T1.ImportAttendanceHistory_TimeOut, T1.ImportAttendanceHistory_Hours, T1.ImportAttendanceHistory_ManualEntry, T1.ImportAttendanceHistory_LatchKey, T1.ImportAttendanceHistory_Classname, T1.ImportAttendanceHistory_RoomNumber, T1.ImportAttendanceHistory_ProgramID, T1.ImportAttendanceHistory_Department, T1.ImportAttendanceHistory_AttendanceRangeStart, T1.ImportAttendanceHistory_AttendanceRangeStop)
    FROM (
        SELECT 
            T.ID AS ImportAttendanceHistory_ID, 
            T.ChildUniqueID AS ImportAttendanceHistory_ChildUniqueID, 
            T.ProviderID AS ImportAttendanceHistory_ProviderID, 
            T.ClassroomID AS ImportAttendanceHistory_ClassroomID, 
            T.AttendanceDate AS ImportAttendanceHistory_AttendanceDate, 
            T.TotalHours AS ImportAttendanceHistory_TotalHours, 
            T.Breakfast AS ImportAttendanceHistory_Breakfast, 
            T.Lunch AS ImportAttendanceHistory_Lunch, 
            T.Snack AS ImportAttendanceHistory_Snack, 
            T.Dinner AS ImportAttendanceHistory_Dinner, 
            T.TimeIn AS ImportAttendanceHistory_TimeIn, 
            T.TimeOut AS ImportAttendanceHistory_TimeOut, 
            T.Hours AS ImportAttendanceHistory_Hours, 
            T.ManualEntry AS ImportAttendanceHistory_ManualEntry, 
            T.LatchKey AS ImportAttendanceHistory_LatchKey, 
            T.Classname AS ImportAttendanceHistory_Classname, 
            T.RoomNumber AS ImportAttendanceHistory_RoomNumber, 
            T.ProgramID AS ImportAttendanceHistory_ProgramID, 
            T.Department AS ImportAttendanceHistory_Department, 
            T.AttendanceRangeStart AS ImportAttendanceHistory_AttendanceRangeStart, 
            T.AttendanceRangeStop AS ImportAttendanceHistory_AttendanceRangeStop, 
            True AS _from0
        FROM CAREDataStoreContainer.timpAttendanceHistory AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for the child table, mapping ImportChildren back onto timpChild column for
        ''' column, 21 in all; its pair is GetView608.
        ''' </summary>
        Private Shared Function GetView607() As DbMappingView
            ' As with the attendance views, arguments go by position. SSN is the fourteenth
            ' argument here, so it must stay the fourteenth property of the store type, and
            ' Exclude9600 is the seventeenth.
            Return New DbMappingView("
    SELECT VALUE -- Constructing timpChild
        [CAREData.Store.timpChild](T1.timpChild_ID, T1.timpChild_FamilyUniqueID, T1.timpChild_ChildUniqueID, T1.timpChild_CaseNumber, T1.timpChild_FirstName, T1.timpChild_LastName, T1.timpChild_BirthDate, T1.timpChild_GenderID, T1.timpChild_EthnicityID, T1.timpChild_NativeLanguageID, T1.timpChild_ConcurrentCare, T1.timpChild_FirstEnrolled, T1.timpChild_TermDate, T1.timpChild_SSN, T1.timpChild_RaceID, T1.timpChild_FosterChild, T1.timpChild_Exclude9600, T1.timpChild_DefaultProgramID, T1.timpChild_Department, T1.timpChild_TerminationReasonID, T1.timpChild_LivesWithGuardian)
    FROM (
        SELECT 
            T.ID AS timpChild_ID, 
            T.FamilyUniqueID AS timpChild_FamilyUniqueID, 
            T.ChildUniqueID AS timpChild_ChildUniqueID, 
            T.CaseNumber AS timpChild_CaseNumber, 
            T.FirstName AS timpChild_FirstName, 
            T.LastName AS timpChild_LastName, 
            T.BirthDate AS timpChild_BirthDate, 
            T.GenderID AS timpChild_GenderID, 
            T.EthnicityID AS timpChild_EthnicityID, 
            T.NativeLanguageID AS timpChild_NativeLanguageID, 
            T.ConcurrentCare AS timpChild_ConcurrentCare, 
            T.FirstEnrolled AS timpChild_FirstEnrolled, 
            T.TermDate AS timpChild_TermDate, 
            T.SSN AS timpChild_SSN, 
            T.RaceID AS timpChild_RaceID, 
            T.FosterChild AS timpChild_FosterChild, 
            T.Exclude9600 AS timpChild_Exclude9600, 
            T.DefaultProgramID AS timpChild_DefaultProgramID, 
            T.Department AS timpChild_Department, 
            T.TerminationReasonID AS timpChild_TerminationReasonID, 
            T.LivesWithGuardian AS timpChild_LivesWithGuardian, 
            True AS _from0
        FROM CAREEntities.ImportChildren AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view that materializes ImportChild entities from every row of timpChild. Entity
        ''' Framework parses this text when it loads the view, so a property renamed in the model
        ''' but not here shows up as an error at that point rather than at compile time.
        ''' </summary>
        Private Shared Function GetView608() As DbMappingView
            ' Both FamilyUniqueID and ChildUniqueID are carried over as plain values. No join to
            ' any family or child set happens in this view, so the entity holds the identifiers
            ' exactly as stored.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ImportChildren
        [CAREData.ImportChild](T1.ImportChild_ID, T1.ImportChild_FamilyUniqueID, T1.ImportChild_ChildUniqueID, T1.ImportChild_CaseNumber, T1.ImportChild_FirstName, T1.ImportChild_LastName, T1.ImportChild_BirthDate, T1.ImportChild_GenderID, T1.ImportChild_EthnicityID, T1.ImportChild_NativeLanguageID, T1.ImportChild_ConcurrentCare, T1.ImportChild_FirstEnrolled, T1.ImportChild_TermDate, T1.ImportChild_SSN, T1.ImportChild_RaceID, T1.ImportChild_FosterChild, T1.ImportChild_Exclude9600, T1.ImportChild_DefaultProgramID, T1.ImportChild_Department, T1.ImportChild_TerminationReasonID, T1.ImportChild_LivesWithGuardian)
    FROM (
        SELECT 
            T.ID AS ImportChild_ID, 
            T.FamilyUniqueID AS ImportChild_FamilyUniqueID, 
            T.ChildUniqueID AS ImportChild_ChildUniqueID, 
            T.CaseNumber AS ImportChild_CaseNumber, 
            T.FirstName AS ImportChild_FirstName, 
            T.LastName AS ImportChild_LastName, 
            T.BirthDate AS ImportChild_BirthDate, 
            T.GenderID AS ImportChild_GenderID, 
            T.EthnicityID AS ImportChild_EthnicityID, 
            T.NativeLanguageID AS ImportChild_NativeLanguageID, 
            T.ConcurrentCare AS ImportChild_ConcurrentCare, 
            T.FirstEnrolled AS ImportChild_FirstEnrolled, 
            T.TermDate AS ImportChild_TermDate, 
            T.SSN AS ImportChild_SSN, 
            T.RaceID AS ImportChild_RaceID, 
            T.FosterChild AS ImportChild_FosterChild, 
            T.Exclude9600 AS ImportChild_Exclude9600, 
            T.DefaultProgramID AS ImportChild_DefaultProgramID, 
            T.Department AS ImportChild_Department, 
            T.TerminationReasonID AS ImportChild_TerminationReasonID, 
            T.LivesWithGuardian AS ImportChild_LivesWithGuardian, 
            True AS _from0
        FROM CAREDataStoreContainer.timpChild AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for child absences: five columns, ID through AbsenceStopDate, taken from
        ''' ImportChildAbsences. The start and stop dates pass through unchanged, whatever their
        ''' order.
        ''' </summary>
        Private Shared Function GetView609() As DbMappingView
            ' Traced example: an ImportChildAbsence whose five properties are ID, ChildUniqueID,
            ' AbsenceTypeID, AbsenceStartDate and AbsenceStopDate yields one timpChildAbsence with
            ' the same five values in the same positions.
            Return New DbMappingView("
    SELECT VALUE -- Constructing timpChildAbsence
        [CAREData.Store.timpChildAbsence](T1.timpChildAbsence_ID, T1.timpChildAbsence_ChildUniqueID, T1.timpChildAbsence_AbsenceTypeID, T1.timpChildAbsence_AbsenceStartDate, T1.timpChildAbsence_AbsenceStopDate)
    FROM (
        SELECT 
            T.ID AS timpChildAbsence_ID, 
            T.ChildUniqueID AS timpChildAbsence_ChildUniqueID, 
            T.AbsenceTypeID AS timpChildAbsence_AbsenceTypeID, 
            T.AbsenceStartDate AS timpChildAbsence_AbsenceStartDate, 
            T.AbsenceStopDate AS timpChildAbsence_AbsenceStopDate, 
            True AS _from0
        FROM CAREEntities.ImportChildAbsences AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view reading timpChildAbsence into ImportChildAbsence. The constructor call and
        ''' the inner SELECT must both list five names, in the same order as GetView609's.
        ''' </summary>
        Private Shared Function GetView610() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing ImportChildAbsences
        [CAREData.ImportChildAbsence](T1.ImportChildAbsence_ID, T1.ImportChildAbsence_ChildUniqueID, T1.ImportChildAbsence_AbsenceTypeID, T1.ImportChildAbsence_AbsenceStartDate, T1.ImportChildAbsence_AbsenceStopDate)
    FROM (
        SELECT 
            T.ID AS ImportChildAbsence_ID, 
            T.ChildUniqueID AS ImportChildAbsence_ChildUniqueID, 
            T.AbsenceTypeID AS ImportChildAbsence_AbsenceTypeID, 
            T.AbsenceStartDate AS ImportChildAbsence_AbsenceStartDate, 
            T.AbsenceStopDate AS ImportChildAbsence_AbsenceStopDate, 
            True AS _from0
        FROM CAREDataStoreContainer.timpChildAbsence AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for timpChildLOA, built from ImportChildLOAs with six columns. ID and
        ''' ChildLOAID are copied as two separate properties; neither is derived from the other
        ''' here.
        ''' </summary>
        Private Shared Function GetView611() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing timpChildLOA
        [CAREData.Store.timpChildLOA](T1.timpChildLOA_ID, T1.timpChildLOA_ChildLOAID, T1.timpChildLOA_ChildUniqueID, T1.timpChildLOA_StartDate, T1.timpChildLOA_StopDate, T1.timpChildLOA_LOAMemo)
    FROM (
        SELECT 
            T.ID AS timpChildLOA_ID, 
            T.ChildLOAID AS timpChildLOA_ChildLOAID, 
            T.ChildUniqueID AS timpChildLOA_ChildUniqueID, 
            T.StartDate AS timpChildLOA_StartDate, 
            T.StopDate AS timpChildLOA_StopDate, 
            T.LOAMemo AS timpChildLOA_LOAMemo, 
            True AS _from0
        FROM CAREEntities.ImportChildLOAs AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view that turns every timpChildLOA row into an ImportChildLOA entity, with the
        ''' same six columns in the same order.
        ''' </summary>
        Private Shared Function GetView612() As DbMappingView
            ' The LOAMemo column is the last of the six arguments. Adding a column after it means
            ' appending an argument after LOAMemo here and in GetView611, keeping both lists
            ' aligned with the type's property order.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ImportChildLOAs
        [CAREData.ImportChildLOA](T1.ImportChildLOA_ID, T1.ImportChildLOA_ChildLOAID, T1.ImportChildLOA_ChildUniqueID, T1.ImportChildLOA_StartDate, T1.ImportChildLOA_StopDate, T1.ImportChildLOA_LOAMemo)
    FROM (
        SELECT 
            T.ID AS ImportChildLOA_ID, 
            T.ChildLOAID AS ImportChildLOA_ChildLOAID, 
            T.ChildUniqueID AS ImportChildLOA_ChildUniqueID, 
            T.StartDate AS ImportChildLOA_StartDate, 
            T.StopDate AS ImportChildLOA_StopDate, 
            T.LOAMemo AS ImportChildLOA_LOAMemo, 
            True AS _from0
        FROM CAREDataStoreContainer.timpChildLOA AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for timpChildNoCareReason. It copies six columns from
        ''' ImportChildNoCareReasons, ending with the memo text after the start and stop dates.
        ''' </summary>
        Private Shared Function GetView613() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing timpChildNoCareReason
        [CAREData.Store.timpChildNoCareReason](T1.timpChildNoCareReason_ID, T1.timpChildNoCareReason_ChildUniqueID, T1.timpChildNoCareReason_NoCareReasonID, T1.timpChildNoCareReason_NoCareStartDate, T1.timpChildNoCareReason_NoCareStopDate, T1.timpChildNoCareReason_NoCareReasonMemo)
    FROM (
        SELECT 
            T.ID AS timpChildNoCareReason_ID, 
            T.ChildUniqueID AS timpChildNoCareReason_ChildUniqueID, 
            T.NoCareReasonID AS timpChildNoCareReason_NoCareReasonID, 
            T.NoCareStartDate AS timpChildNoCareReason_NoCareStartDate, 
            T.NoCareStopDate AS timpChildNoCareReason_NoCareStopDate, 
            T.NoCareReasonMemo AS timpChildNoCareReason_NoCareReasonMemo, 
            True AS _from0
        FROM CAREEntities.ImportChildNoCareReasons AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for ImportChildNoCareReasons. It is the mirror of GetView613, so any change
        ''' to one column list must be made in both.
        ''' </summary>
        Private Shared Function GetView614() As DbMappingView
            ' NoCareStartDate and NoCareStopDate keep their fourth and fifth positions in both
            ' directions. If they were exchanged in only one of the two views, saving and
            ' reloading a record would swap its dates.
            Return New DbMappingView("
    SELECT VALUE -- Constructing ImportChildNoCareReasons
        [CAREData.ImportChildNoCareReason](T1.ImportChildNoCareReason_ID, T1.ImportChildNoCareReason_ChildUniqueID, T1.ImportChildNoCareReason_NoCareReasonID, T1.ImportChildNoCareReason_NoCareStartDate, T1.ImportChildNoCareReason_NoCareStopDate, T1.ImportChildNoCareReason_NoCareReasonMemo)
    FROM (
        SELECT 
            T.ID AS ImportChildNoCareReason_ID, 
            T.ChildUniqueID AS ImportChildNoCareReason_ChildUniqueID, 
            T.NoCareReasonID AS ImportChildNoCareReason_NoCareReasonID, 
            T.NoCareStartDate AS ImportChildNoCareReason_NoCareStartDate, 
            T.NoCareStopDate AS ImportChildNoCareReason_NoCareStopDate, 
            T.NoCareReasonMemo AS ImportChildNoCareReason_NoCareReasonMemo, 
            True AS _from0
        FROM CAREDataStoreContainer.timpChildNoCareReason AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' The smallest pair: three columns. An ImportChildRace with ID, ChildUniqueID and RaceID
        ''' becomes a timpChildRace holding the same three values.
        ''' </summary>
        Private Shared Function GetView615() As DbMappingView
            ' The store entity set is reached through the conceptual container name CAREEntities,
            ' while the query view below reads CAREDataStoreContainer. Each view always reads from
            ' the side opposite to the type it constructs.
            Return New DbMappingView("
    SELECT VALUE -- Constructing timpChildRace
        [CAREData.Store.timpChildRace](T1.timpChildRace_ID, T1.timpChildRace_ChildUniqueID, T1.timpChildRace_RaceID)
    FROM (
        SELECT 
            T.ID AS timpChildRace_ID, 
            T.ChildUniqueID AS timpChildRace_ChildUniqueID, 
            T.RaceID AS timpChildRace_RaceID, 
            True AS _from0
        FROM CAREEntities.ImportChildRaces AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view that materializes ImportChildRace entities from all rows of timpChildRace. It
        ''' applies no filter on RaceID or ChildUniqueID.
        ''' </summary>
        Private Shared Function GetView616() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing ImportChildRaces
        [CAREData.ImportChildRace](T1.ImportChildRace_ID, T1.ImportChildRace_ChildUniqueID, T1.ImportChildRace_RaceID)
    FROM (
        SELECT 
            T.ID AS ImportChildRace_ID, 
            T.ChildUniqueID AS ImportChildRace_ChildUniqueID, 
            T.RaceID AS ImportChildRace_RaceID, 
            True AS _from0
        FROM CAREDataStoreContainer.timpChildRace AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for timpChildSchool, built from ImportChildSchools with six columns: ID,
        ''' ChildUniqueID, SchoolName, SchoolTrackName, StartDate and StopDate.
        ''' </summary>
        Private Shared Function GetView617() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing timpChildSchool
        [CAREData.Store.timpChildSchool](T1.timpChildSchool_ID, T1.timpChildSchool_ChildUniqueID, T1.timpChildSchool_SchoolName, T1.timpChildSchool_SchoolTrackName, T1.timpChildSchool_StartDate, T1.timpChildSchool_StopDate)
    FROM (
        SELECT 
            T.ID AS timpChildSchool_ID, 
            T.ChildUniqueID AS timpChildSchool_ChildUniqueID, 
            T.SchoolName AS timpChildSchool_SchoolName, 
            T.SchoolTrackName AS timpChildSchool_SchoolTrackName, 
            T.StartDate AS timpChildSchool_StartDate, 
            T.StopDate AS timpChildSchool_StopDate, 
            True AS _from0
        FROM CAREEntities.ImportChildSchools AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view for ImportChildSchools. SchoolName and SchoolTrackName are text columns
        ''' copied as they are, so both views must keep them in third and fourth place.
        ''' </summary>
        Private Shared Function GetView618() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing ImportChildSchools
        [CAREData.ImportChildSchool](T1.ImportChildSchool_ID, T1.ImportChildSchool_ChildUniqueID, T1.ImportChildSchool_SchoolName, T1.ImportChildSchool_SchoolTrackName, T1.ImportChildSchool_StartDate, T1.ImportChildSchool_StopDate)
    FROM (
        SELECT 
            T.ID AS ImportChildSchool_ID, 
            T.ChildUniqueID AS ImportChildSchool_ChildUniqueID, 
            T.SchoolName AS ImportChildSchool_SchoolName, 
            T.SchoolTrackName AS ImportChildSchool_SchoolTrackName, 
            T.StartDate AS ImportChildSchool_StartDate, 
            T.StopDate AS ImportChildSchool_StopDate, 
            True AS _from0
        FROM CAREDataStoreContainer.timpChildSchool AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for timpChildSpecialNeed from ImportChildSpecialNeeds, five columns with the
        ''' same layout as the absence view but keyed by SpecialNeedID.
        ''' </summary>
        Private Shared Function GetView619() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing timpChildSpecialNeed
        [CAREData.Store.timpChildSpecialNeed](T1.timpChildSpecialNeed_ID, T1.timpChildSpecialNeed_ChildUniqueID, T1.timpChildSpecialNeed_SpecialNeedID, T1.timpChildSpecialNeed_StartDate, T1.timpChildSpecialNeed_StopDate)
    FROM (
        SELECT 
            T.ID AS timpChildSpecialNeed_ID, 
            T.ChildUniqueID AS timpChildSpecialNeed_ChildUniqueID, 
            T.SpecialNeedID AS timpChildSpecialNeed_SpecialNeedID, 
            T.StartDate AS timpChildSpecialNeed_StartDate, 
            T.StopDate AS timpChildSpecialNeed_StopDate, 
            True AS _from0
        FROM CAREEntities.ImportChildSpecialNeeds AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view reading every timpChildSpecialNeed row into an ImportChildSpecialNeed entity,
        ''' in the same column order as GetView619.
        ''' </summary>
        Private Shared Function GetView620() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing ImportChildSpecialNeeds
        [CAREData.ImportChildSpecialNeed](T1.ImportChildSpecialNeed_ID, T1.ImportChildSpecialNeed_ChildUniqueID, T1.ImportChildSpecialNeed_SpecialNeedID, T1.ImportChildSpecialNeed_StartDate, T1.ImportChildSpecialNeed_StopDate)
    FROM (
        SELECT 
            T.ID AS ImportChildSpecialNeed_ID, 
            T.ChildUniqueID AS ImportChildSpecialNeed_ChildUniqueID, 
            T.SpecialNeedID AS ImportChildSpecialNeed_SpecialNeedID, 
            T.StartDate AS ImportChildSpecialNeed_StartDate, 
            T.StopDate AS ImportChildSpecialNeed_StopDate, 
            True AS _from0
        FROM CAREDataStoreContainer.timpChildSpecialNeed AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Update view for timpClassroom, built from ImportClassrooms with four columns.
        ''' ProviderID, Classname and RoomNumber are also columns of the attendance history table,
        ''' yet this view takes them only from the classroom set.
        ''' </summary>
        Private Shared Function GetView621() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing timpClassroom
        [CAREData.Store.timpClassroom](T1.timpClassroom_ID, T1.timpClassroom_ProviderID, T1.timpClassroom_Classname, T1.timpClassroom_RoomNumber)
    FROM (
        SELECT 
            T.ID AS timpClassroom_ID, 
            T.ProviderID AS timpClassroom_ProviderID, 
            T.Classname AS timpClassroom_Classname, 
            T.RoomNumber AS timpClassroom_RoomNumber, 
            True AS _from0
        FROM CAREEntities.ImportClassrooms AS T
    ) AS T1")
        End Function

        ''' <summary>
        ''' Query view that materializes ImportClassroom entities from every timpClassroom row. It
        ''' is the last view here, and like the others it returns a new DbMappingView on each call.
        ''' </summary>
        Private Shared Function GetView622() As DbMappingView
            Return New DbMappingView("
    SELECT VALUE -- Constructing ImportClassrooms
        [CAREData.ImportClassroom](T1.ImportClassroom_ID, T1.ImportClassroom_ProviderID, T1.ImportClassroom_Classname, T1.ImportClassroom_RoomNumber)
    FROM (
        SELECT 
            T.ID AS ImportClassroom_ID, 
            T.ProviderID AS ImportClassroom_ProviderID, 
            T.Classname AS ImportClassroom_Classname, 
            T.RoomNumber AS ImportClassroom_RoomNumber, 
            True AS _from0
        FROM CAREDataStoreContainer.timpClassroom AS T
    ) AS T1")
        End Function

    End Class
End Namespace
