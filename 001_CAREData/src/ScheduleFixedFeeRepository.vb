' Gives permission-checked access to a schedule's fixed-fee rows in the shared entity model. Reads
' and the new-record factory first check the user's rights and throw a ModelValidationException
' with the security summary when those rights are missing. Reads also eager-load Program and
' FixedFeeType. At construction and before create, update and delete, the owning schedule is
' looked up, so the family's division, family and provider IDs match the schedule being changed.
' SortedList orders rows by fee date in a direction taken from a system option.
Imports System.Linq
Imports CAREData.ModelValidation
Public Class ScheduleFixedFeeRepository
    Inherits EntityListRepository(Of ScheduleFixedFee)

    Public ScheduleFixedFeeValidations As ScheduleFixedFeeValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional scheduleID As Integer = 0)
        MyBase.New(EntityData, Username)
        ' Created before the validator, because the validator is given this repository's schedule
        ' repository.
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "ScheduleFixedFeeForm"
        CannotAddMessage = "You do not have permission to add a new rate."
        CannotDeleteMessage = "You do not have permission to delete rates."
        CannotEditMessage = "You do not have permission to edit rates."
        CannotViewMessage = "You do not have permission to view rates."

        ' Kept in a public field and also registered as the primary validator, so both refer to
        ' one instance.
        ScheduleFixedFeeValidations = New ScheduleFixedFeeValidator(Me, CAREDataRepository.ScheduleRepository(0))
        PrimaryValidator = ScheduleFixedFeeValidations

        EntityGroup = "ScheduleFixedFees"
        ' Runs before Initialize. With the default scheduleID of 0, the IDs are set only if a
        ' schedule with ID 0 exists.
        SetFamilyDivisionID(scheduleID)
        Initialize()

    End Sub


    Public Overrides Function Create(ByVal record As ScheduleFixedFee) As ScheduleFixedFee
        ' Uses the record's own schedule, so the IDs follow the row being changed rather than the
        ' schedule given at construction.
        SetFamilyDivisionID(record.ScheduleID)
        Return MyBase.Create(record)
    End Function

    Public Overrides Function Delete(ByVal record As ScheduleFixedFee) As Boolean
        SetFamilyDivisionID(record.ScheduleID)
        Return MyBase.Delete(record)
    End Function


    Public Overrides Function Find(id As Integer) As ScheduleFixedFee
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Returns Nothing when no fee has that ID.
            Return (From e In Entities.ScheduleFixedFees _
                    .Include("Program") _
                    .Include("FixedFeeType") _
                    Where e.ID = id _
                    Select e).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional parentId As Integer = 0) As System.Collections.Generic.List(Of ScheduleFixedFee)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Returns an empty list when the schedule has no fees.
            Return (From e In Entities.ScheduleFixedFees _
                    .Include("Program") _
                    .Include("FixedFeeType") _
                    Where e.ScheduleID = parentId _
                    Select e).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overloads Function [New](scheduleID As Integer) As ScheduleFixedFee
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' Defaults the new fee's program to the first program the function returns for the
            ' schedule; ProgramID stays Nothing when it returns none.
            Dim scheduleProgram = Entities.Schedule_subFixedFee_Program(scheduleID).FirstOrDefault()
            Dim programID As Nullable(Of Integer) = Nothing
            If scheduleProgram IsNot Nothing Then
                programID = scheduleProgram.ProgramID
            End If

            Return New ScheduleFixedFee With {.ProgramID = programID}
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Update(record As ScheduleFixedFee) As ScheduleFixedFee
        SetFamilyDivisionID(record.ScheduleID)
        Return MyBase.Update(record)
    End Function

    Public Overloads Function SortedList(Optional parentId As Integer = 0) As System.Collections.Generic.List(Of ScheduleFixedFee)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Dim sortOrder As Integer = ListSortOption()
            Dim IQ As IQueryable(Of ScheduleFixedFee)

            IQ = (From e In Entities.ScheduleFixedFees _
                  .Include("Program") _
                  .Include("FixedFeeType") _
                  Where e.ScheduleID = parentId _
                  Select e)

            ' An option of 1 sorts oldest first. Any other value, including the 0 used when the
            ' option is empty, sorts newest first.
            If sortOrder = 1 Then
                Return (From i In IQ _
                        Order By i.FeeDate).ToList()
            Else
                Return (From i In IQ _
                        Order By i.FeeDate Descending).ToList()
            End If

        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function


    Public Function ListSortOption() As Integer
        Dim db As New DatabaseUtilities(Entities.Connection)
        Return Utilities.DefaultIfEmpty(db.GetSystemOption("FixedFeeSortOrder"), 0)
    End Function


    Private Sub SetFamilyDivisionID(scheduleID As Integer)
        ' Set userName and userDivision needed for stored procedure validations
        Dim scheduleRecord = (From c In Entities.Schedules _
                        .Include("Child.Family") _
                        Where c.ID = scheduleID).FirstOrDefault()

        ' When no schedule matches, the IDs keep whatever values an earlier call left.
        If scheduleRecord IsNot Nothing Then
            familyDivisionID = scheduleRecord.Child.Family.DivisionID
            UserFamilyID = scheduleRecord.Child.FamilyID
            UserProviderID = scheduleRecord.ProviderID
        End If

    End Sub

End Class
