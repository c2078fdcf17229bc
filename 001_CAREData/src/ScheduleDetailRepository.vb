' Guards and performs data access for ScheduleDetail records under view, edit and division rights.
' Before each create, update or delete, the family's division is resolved into the shared
' familyDivisionID field. It comes either from an attached Schedule or from reloading the stored
' detail with its Schedule, Child and Family, and the work is then passed to the base repository.
' Find and List return ScheduleDetail rows without eager-loading their related records.
Imports CAREData.ModelValidation
Imports System.Data.Entity
Imports CAREData.CAREDataRepository

Partial Public Class ScheduleDetailRepository : Inherits EntityListRepository(Of ScheduleDetail)
    Public ScheduleDetailValidations As ScheduleDetailValidator

    ''' <summary>
    ''' Creates a new instance of the ScheduleDetail repository.
    ''' </summary>
    ''' <param name="EntityData">Instance of the CAREData entities.</param>
    ''' <param name="Username">The active username instantiating this object.</param>
    ''' <remarks></remarks>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        ObjectName = "Schedule_subDetailEditForm"
        CannotAddMessage = "You do not have permission to add a new schedule record."
        CannotDeleteMessage = "You do not have permission to delete schedule records."
        CannotEditMessage = "You do not have permission to edit schedule records."
        CannotViewMessage = "You do not have permission to view schedule records."
        PrimaryValidator = ScheduleDetailValidations
        EntityGroup = "ScheduleDetails"
        Initialize()
    End Sub

    Public Overrides Function Create(record As ScheduleDetail) As ScheduleDetail
        ' A new detail has no stored ID yet, so the division is read from its schedule when one is
        ' attached; otherwise it is looked up by the detail's own ID.
        If record.Schedule IsNot Nothing Then
            ' Reads Child and Family directly from the attached Schedule object instead of
            ' querying the detail by ID.
            familyDivisionID = record.Schedule.Child.Family.DivisionID
        Else
            SetFamilyDivisionID(record.ID)
        End If
        Return MyBase.Create(record)
    End Function

    Public Overrides Function Delete(record As ScheduleDetail) As Boolean
        SetFamilyDivisionID(record.ID)
        Return MyBase.Delete(record)
    End Function

    Public Overrides Function Find(id As Integer) As ScheduleDetail
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Returns Nothing when no detail has that ID.
            Return Entities.ScheduleDetails _
                .Where(Function(e) e.ID = id) _
                .Select(Function(e) e).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' An omitted scheduleID defaults to 0, so the filter matches only details whose Schedule has
    ''' ID 0. No ordering is applied.
    ''' </summary>
    Public Overrides Function List(Optional scheduleID As Integer = Nothing) As List(Of ScheduleDetail)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Dim _list = Entities.ScheduleDetails _
                .Where(Function(e) e.Schedule.ID = scheduleID) _
                .Select(Function(e) e).ToList
            Return _list
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Update(record As ScheduleDetail) As ScheduleDetail
        ' The division is resolved by looking up the detail by its ID in the context before the
        ' base update runs.
        SetFamilyDivisionID(record.ID)
        Return MyBase.Update(record)
    End Function

    Private Sub SetFamilyDivisionID(scheduleDetailID As Integer)
        ' The Include path loads Schedule, Child and Family in one query. If the ID does not
        ' match, familyDivisionID keeps its previous value.
        Dim _schedule_detail = Entities.ScheduleDetails.Include("Schedule.Child.Family").FirstOrDefault(Function(c) c.ID = scheduleDetailID)
        If _schedule_detail IsNot Nothing Then
            familyDivisionID = _schedule_detail.Schedule.Child.Family.DivisionID
        End If
    End Sub

End Class
