' Gives data access for service need schedules and their detail rows under the
' FamilyServiceNeedScheduleForm security object. The constructor sets the messages, registers the
' schedule validator as PrimaryValidator, stores the family ID and then calls Initialize. Find,
' List and FindDetail check view rights, DeleteDetail checks delete rights and UpdateDetail checks
' edit rights. Each throws a ModelValidationException with the error summary when the right is
' denied. Detail rows are saved directly through the entity context rather than through the base
' class. ValidateEffectiveDate reports whether a need already has another schedule on a given
' date.
Imports System.Data.Entity.SqlServer.SqlProviderServices
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects

Public Class FamilyServiceNeedScheduleRepository
    Inherits EntityListRepository(Of FamilyServiceNeedSchedule)

    Public FamilyServiceNeedScheduleValidations As FamilyServiceNeedScheduleValidator

    Sub New(ByRef EntityData As CAREEntities, Username As String, Optional ByVal familyID As Integer = Nothing)
        MyBase.New(EntityData, Username)
        ObjectName = "FamilyServiceNeedScheduleForm"

        CannotAddMessage = "You do not have permission to add a new case note record."
        CannotDeleteMessage = "You do not have permission to delete case note records."
        CannotEditMessage = "You do not have permission to edit case note records."
        CannotViewMessage = "You do not have permission to view case note records."

        FamilyServiceNeedScheduleValidations = New FamilyServiceNeedScheduleValidator(Me)
        PrimaryValidator = FamilyServiceNeedScheduleValidations

        EntityGroup = "FamilyServiceNeedSchedules"
        UserFamilyID = familyID

        Initialize()
    End Sub

    Public Overrides Function Create(ByVal record As FamilyServiceNeedSchedule) As FamilyServiceNeedSchedule
        Return MyBase.Create(record)
    End Function

    Public Overrides Function Delete(ByVal record As FamilyServiceNeedSchedule) As Boolean
        Return MyBase.Delete(record)
    End Function

    Public Overloads Overrides Function Find(ByVal id As Integer) As FamilyServiceNeedSchedule

        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (
                From e In Entities.FamilyServiceNeedSchedules
                Where e.ID = id
                Select e
            ).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Returns the schedules of one service need, newest EffectiveDate first; the default parentID
    ''' of 0 matches only rows whose FamilyServiceNeedID is 0.
    ''' </summary>
    Public Overloads Overrides Function List(Optional parentID As Integer = Nothing) As List(Of FamilyServiceNeedSchedule)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (
                From e In Entities.FamilyServiceNeedSchedules
                Where e.FamilyServiceNeedID = parentID
                Order By e.EffectiveDate Descending
                Select e
            ).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function FindDetail(ByVal id As Integer) As FamilyServiceNeedScheduleDetail
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (
            From e In Entities.FamilyServiceNeedScheduleDetails
            Where e.ID = id
            Select e
        ).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function DeleteDetail(ByVal record As FamilyServiceNeedScheduleDetail) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            ' DeleteObject only marks the record. SaveChanges then commits it, and its returned
            ' count converts to Boolean, so any nonzero count gives True.
            Entities.DeleteObject(record)
            Return Entities.SaveChanges
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function UpdateDetail(ByVal record As FamilyServiceNeedScheduleDetail) As FamilyServiceNeedScheduleDetail
        If Not SecurityValidations.HasEditRights(CannotEditMessage) Then
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Dim entry As New Object
        Try
            ' No field is copied here. The record is expected to be tracked by Entities already,
            ' so SaveChanges persists whatever changes the context holds and the same object is
            ' returned.
            Entities.SaveChanges()
            Return record
        Catch ex As Exception

            ' Rethrows with the original stack trace intact.
            Throw
        End Try
    End Function

    Public Function CreateDetail(ByVal record As FamilyServiceNeedScheduleDetail) As FamilyServiceNeedScheduleDetail
        Dim entry As New Object
        entry = record
        Try
            Entities.AddToFamilyServiceNeedScheduleDetails(entry)
            SaveChanges()

            ' The new row's ID is only known after the save, so it is read from the saved object
            ' and the row is queried back for the caller.
            Dim id As Integer = entry.ID
            Return (From e In Entities.FamilyServiceNeedScheduleDetails
                   Where e.ID = id).FirstOrDefault()
        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Function ValidateEffectiveDate(ID As Integer, NeedID As Integer, EffectiveDate As Date) As Integer
        Dim ReturnValue = 0
        Dim FSN = (From e In Entities.FamilyServiceNeeds
                   Where e.ID = NeedID
                   Select e).FirstOrDefault
        ' Excluding the schedule's own ID means that editing schedule 5 skips schedule 5 itself,
        ' so saving it with an unchanged date does not count as a clash.
        Dim FSNS = (From e In Entities.FamilyServiceNeedSchedules
                    Where e.ID <> ID And e.FamilyServiceNeedID = NeedID
                    Select e).ToList

        For Each a In FSNS
            ' The comparison is exact Date equality, time part included; the first match sets 1
            ' and stops the loop, otherwise 0 is returned.
            If a.EffectiveDate = EffectiveDate Then
                ReturnValue = 1
                Exit For
            End If
        Next

        Return ReturnValue
    End Function

End Class
