''' <summary>
''' Provides data access for FENVARIO8501Queue records, each tied to a family, along with a
''' validator for them. The repository's constructor sets the permission messages, object name and
''' family ID. It also installs an FENVARIO8501QueueValidator as the primary validator before
''' calling Initialize. Each list method finds a family ID, either directly or from a schedule's or
''' child's record. It returns that family's queue records sorted by the family's primary last name,
''' or every record when the family ID is not positive. The validator runs its list of validations
''' against one record and reports whether all of them passed.
''' </summary>
Public Class _8501QueueRepository
    Inherits EntityListRepository(Of FENVARIO8501Queue)

    Public SignatureValidator As FENVARIO8501QueueValidator
    Public MELRATIA9600SecurityValidations As ModelValidation.SecurityValidator

    ''' <summary>
    ''' The validator is created with a reference to this repository and assigned as
    ''' PrimaryValidator before Initialize runs. An omitted familyID is Nothing, which is 0 for an
    ''' Integer.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String, Optional familyID As Integer = Nothing)
        MyBase.New(EntityData, Username)
        ObjectName = "8501LockQueueForm"
        CannotAddMessage = "You do not have permission to add a new family 8501 record."
        CannotDeleteMessage = "You do not have permission to delete family 8501 records."
        CannotEditMessage = "You do not have permission to edit family 8501 records."
        CannotViewMessage = "You do not have permission to view family 8501 records."
        SignatureValidator = New FENVARIO8501QueueValidator(Me)
        MyBase.PrimaryValidator = SignatureValidator
        EntityGroup = "FamilyForm"
        Me.UserFamilyID = familyID
        Me.Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As FENVARIO8501Queue
        ' Include("Family") loads the related family with the record, and FirstOrDefault returns
        ' Nothing when no record has the ID.
        Return (From l In Entities.FENVARIO8501Queue.Include("Family")
                Where l.ID = id
                Select l).FirstOrDefault
    End Function

    Public Overrides Function List(Optional ByVal familyID As Integer = Nothing) As List(Of FENVARIO8501Queue)
        ' The default familyID of 0, or any negative value, skips the filter and returns every
        ' queue record.
        If familyID > 0 Then
            Return (From e In Entities.FENVARIO8501Queue
                    Where e.FamilyID = familyID
                    Order By e.Family.PrimaryLastName).ToList
        Else
            Return (From e In Entities.FENVARIO8501Queue
                Order By e.Family.PrimaryLastName).ToList
        End If
    End Function

    Public Function ListBySchedule(Optional ByVal scheduleID As Integer = Nothing) As List(Of FENVARIO8501Queue)
        Dim schedule = (From e In Entities.Schedules.Include("Child")
                        Where e.ID = scheduleID).FirstOrDefault
        ' When no schedule matches, the null-conditional gives Nothing, so the test below fails
        ' and all records are returned.
        Dim familyID = If(schedule?.Child.FamilyID, Nothing)
        If familyID > 0 Then
            Return (From e In Entities.FENVARIO8501Queue
                    Where e.FamilyID = familyID
                    Order By e.Family.PrimaryLastName).ToList
        Else
            Return (From e In Entities.FENVARIO8501Queue
                    Order By e.Family.PrimaryLastName).ToList
        End If

    End Function
    Public Function ListByChild(ByVal childID As Integer) As List(Of FENVARIO8501Queue)
        Dim child = (From e In Entities.Children
                     Where e.ID = childID).FirstOrDefault
        Dim familyID = child.FamilyID
        If familyID > 0 Then
            Return (From e In Entities.FENVARIO8501Queue
                    Where e.FamilyID = familyID
                    Order By e.Family.PrimaryLastName).ToList
        Else
            Return (From e In Entities.FENVARIO8501Queue
                    Order By e.Family.PrimaryLastName).ToList
        End If
    End Function
    Public Function ListByChildAttendance(ByVal childID As Integer, ByVal AttendanceDate As Date) As List(Of FENVARIO8501Queue)
        Dim child = (From e In Entities.Children
                     Where e.ID = childID).FirstOrDefault
        Dim familyID = child.FamilyID
        If familyID > 0 Then
            ' Keeps the family's records effective on or after the attendance date. For example,
            ' an attendance date of day 10 keeps records effective on day 10 or day 15 but drops
            ' day 9. The fallback branch applies no date filter.
            Return (From e In Entities.FENVARIO8501Queue
                    Where e.FamilyID = familyID And e.EffectiveDate >= AttendanceDate
                    Order By e.Family.PrimaryLastName).ToList
        Else
            Return (From e In Entities.FENVARIO8501Queue
                    Order By e.Family.PrimaryLastName).ToList
        End If
    End Function
End Class

Public Class FENVARIO8501QueueValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of FENVARIO8501Queue)

    Private repository As _8501QueueRepository

    Private FENVARIO8501Queue As FENVARIO8501Queue

    Public Sub New(ByRef repository As _8501QueueRepository)
        ' Starts valid with an empty validation list, so a record passes until validations are
        ' added.
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
    End Sub

    Public Function Validate(ByRef Formvalidate As FENVARIO8501Queue) As Boolean Implements ModelValidation.ICustomEntityValidator(Of FENVARIO8501Queue).Validate
        ' Resetting on each call stops a failure from an earlier record carrying over to this one.
        IsValid = True

        Me.FENVARIO8501Queue = Formvalidate

        ' Every validation runs even after one fails, and a single failure makes the result False.
        For Each Validation In Validations
            If Not Validation.Validate(Me.FENVARIO8501Queue) Then IsValid = False
        Next

        ' With no validations, this returns True.
        Return IsValid

    End Function

End Class
