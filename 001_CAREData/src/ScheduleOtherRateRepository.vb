' Reads and writes the other rates attached to a schedule, with permission checks and validation
' supplied by its base repository. Before each create, update or delete it looks up the record's
' schedule to set the family, division and provider context. The constructor does the same for an
' optional schedule ID before calling Initialize. Reads include the care time, rate type and
' payment type, and two helper methods pass straight through to entity-model query functions.
Imports CAREData.ModelValidation

Public Class ScheduleOtherRateRepository
    Inherits EntityListRepository(Of ScheduleOtherRate)

    Public ScheduleOtherRateValidations As ScheduleOtherRateValidator

    Sub New(ByRef EntityData As CAREEntities, ByVal Username As String, Optional ByVal scheduleID As Integer = 0)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "Schedule_subOtherRates"

        CannotAddMessage = "You do not have permission to add a new rate."
        CannotDeleteMessage = "You do not have permission to delete rates."
        CannotEditMessage = "You do not have permission to edit rates."
        CannotViewMessage = "You do not have permission to view rates."

        ' The validator gets this repository and a schedule repository obtained with 0 from the
        ' shared CAREDataRepository.
        ScheduleOtherRateValidations = New ScheduleOtherRateValidator(Me, Me.CAREDataRepository.ScheduleRepository(0))
        PrimaryValidator = ScheduleOtherRateValidations
        EntityGroup = "ScheduleOtherRates"
        ' The context is set before Initialize runs, and with the default scheduleID of 0 a lookup
        ' that finds no schedule leaves it unchanged.
        SetFamilyDivisionID(scheduleID)
        Initialize()
    End Sub

    Public Overrides Function Create(record As ScheduleOtherRate) As ScheduleOtherRate
        ' Context comes from the record's ScheduleID, so it matches the schedule the record names
        ' at the time of the call.
        SetFamilyDivisionID(record.ScheduleID)
        Return MyBase.Create(record)
    End Function

    Public Overrides Function Delete(record As ScheduleOtherRate) As Boolean
        SetFamilyDivisionID(record.ScheduleID)
        Return MyBase.Delete(record)
    End Function

    Public Overrides Function Find(id As Integer) As ScheduleOtherRate

        ' View rights are checked with 0 rather than the rate's ID, and without them a
        ' ModelValidationException carrying the error summary is thrown.
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return (From e In Entities.ScheduleOtherRates.Include("CareTime").Include("RateType").Include("PaymentType")
                            Where e.ID = id
                            Select e).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function List(Optional parentId As Integer = 0) As List(Of ScheduleOtherRate)
        Dim statuses As List(Of ScheduleOtherRate)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            statuses = (From e In Entities.ScheduleOtherRates.Include("CareTime").Include("RateType").Include("PaymentType")
                            Where e.ScheduleID = parentId
                            Select e).OrderByDescending(Function(d) d.EntryDate.HasValue).ThenByDescending(Function(v) v.EntryDate).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Return statuses
    End Function

    Public Overrides Function Update(record As ScheduleOtherRate) As ScheduleOtherRate
        SetFamilyDivisionID(record.ScheduleID)
        Return MyBase.Update(record)
    End Function

    Private Sub SetFamilyDivisionID(scheduleID As Integer)
        Dim foundSchedule As Schedule

        foundSchedule = (From c In Entities.Schedules.Include("Child.Family")
                    Where c.ID = scheduleID).FirstOrDefault()

        ' When no schedule matches, the fields keep whatever values a previous call set.
        If foundSchedule IsNot Nothing Then
            familyDivisionID = foundSchedule.Child.Family.DivisionID
            UserFamilyID = foundSchedule.Child.FamilyID
            UserProviderID = foundSchedule.ProviderID
        End If
    End Sub

    Public Function OtherRates(ScheduleID As Integer, ScheduleDetailID As Integer, PaymentTypeID As Integer, CareTimeID As Integer, Action As Byte) As List(Of ScheduleOtherRatesItem)
        ' CByte throws an OverflowException if CareTimeID is outside 0 to 255, and PaymentTypeID
        ' is passed on as a string.
        Return Entities.GetScheduleOtherRates(ScheduleID, ScheduleDetailID, CStr(PaymentTypeID), CByte(CareTimeID), Action).ToList()
    End Function

    Public Function ActiveSchedules_OtherRates(childID As Integer, providerID As Integer, startDate As Date, stopDate As Date) As List(Of ScheduleOtherRatesItem)
        Return Entities.GetAllActiveOtherRates(childID, providerID, startDate, stopDate).ToList()
    End Function

End Class
