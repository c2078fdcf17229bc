' Decides whether a Schedule may be deleted. The nested ValidateLinkedRecords asks the
' ScheduleRepository, in a fixed order, whether the schedule has linked records of each kind. It
' stops at the first kind found and returns False with a message naming it. The outer validator
' runs that single validation and copies the failure text into Message.
Imports System.Data.Entity.Core.Objects
Imports CAREData.ModelValidation

Public Class ScheduleDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Schedule)
    Public Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As ScheduleRepository

        Public Sub New(ByVal _field As String, ByRef repository As ScheduleRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        ''' <summary>
        ''' The ElseIf chain fixes precedence: only the first check that finds records is queried to
        ''' the end and sets Message. For example, a schedule with both fixed fees and attendance
        ''' history reports only the fixed-fee message, and the history query is never run. If every
        ''' check finds nothing, the schedule passes.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' Payment history is tested first, so its provider-worded message wins over all the
            ' schedule-specific ones.
            If CheckProviderPaymentHistory(dataObject) Then
                Message = "This provider has payment history and cannot be deleted."
                Return False
            ElseIf CheckArchievedProviderPayment(dataObject) Then
                Message = "This schedule has archived payments in the system.  The schedule cannot be deleted."
                Return False
            ElseIf CheckAttendanceSheetEntry(dataObject) Then
                Message = "This schedule has entries in the Provider Payment Entry.  The schedule cannot be deleted."
                Return False
            ElseIf CheckProviderPaymentQueue(dataObject) Then
                Message = "This schedule has entries in the Provider Payment Queue.  The schedule cannot be deleted."
                Return False
            ElseIf CheckFixedFees(dataObject) Then
                Message = "This schedule has fixed fee(s) and cannot be deleted."
                Return False
            ElseIf CheckFamilyFeeEntries(dataObject) Then
                Message = "This schedule has entries in the Family Fee Entry.  The schedule cannot be deleted."
                Return False
            ElseIf CheckAttendanceSheetHistory(dataObject) Then
                Message = "This schedule has attendance records in the system.  The schedule cannot be deleted."
                Return False
            End If
            Return True
        End Function
        ''' <summary>
        ''' Each Check method passes the schedule's ID straight to a repository query; True means
        ''' blocking records exist.
        ''' </summary>
        Public Function CheckArchievedProviderPayment(ByRef Schedule As Schedule) As Boolean
            Return repository.HasArchievedProviderPayment(Schedule.ID)
        End Function
        Public Function CheckAttendanceSheetEntry(ByRef Schedule As Schedule) As Boolean
            Return repository.HasAttendanceSheetEntry(Schedule.ID)
        End Function
        Public Function CheckFixedFees(ByRef Schedule As Schedule) As Boolean
            Return repository.HasScheduleFees(Schedule.ID)
        End Function
        Public Function CheckFamilyFeeEntries(ByRef Schedule As Schedule) As Boolean
            Return repository.HasFamilyFeesEntry(Schedule.ID)
        End Function
        Public Function CheckProviderPaymentQueue(ByRef Schedule As Schedule) As Boolean
            Return repository.HasProviderPaymentQueue(Schedule.ID)
        End Function
        Public Function CheckProviderPaymentHistory(ByRef Schedule As Schedule) As Boolean
            Return repository.HasProviderPaymentHistory(Schedule.ID)
        End Function
        Public Function CheckAttendanceSheetHistory(ByRef Schedule As Schedule) As Boolean

            ' Unlike the other checks, attendance history is matched by provider, classroom and
            ' the schedule's date range as well as its ID.
            Return repository.HasAttendanceSheetHistory(Schedule.ID, Schedule.ProviderID, Schedule.ClassroomID, Schedule.StartDate, Schedule.StopDate)
        End Function
    End Class

    ''' <summary>
    ''' Set only when a validation fails, and kept until the next failure overwrites it.
    ''' </summary>
    Public Message As String = ""
    Private repository As ScheduleRepository
    Private recordToValidate As Schedule
    Public Sub New(ByRef repository As ScheduleRepository)
        MyBase.IsValid = True
        Me.repository = repository

        MyBase.Validations = New List(Of ValidationBase)
        MyBase.Validations.Add(New ValidateLinkedRecords("ScheduleID", Me.repository))
    End Sub

    ''' <summary>
    ''' Runs every validation, and the last failure sets Message.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As Schedule) As Boolean Implements ICustomEntityValidator(Of Schedule).Validate
        ' Resetting IsValid lets one instance be reused; Message is not reset.
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each validation In MyBase.Validations
            If Not validation.Validate(Me.recordToValidate) Then
                Message = validation.Message
                IsValid = False
            End If
        Next

        Return IsValid
    End Function
End Class
