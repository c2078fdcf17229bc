' Gives permission-checked read access to care times and checks an hour range against the other
' care times. Find and List throw a ModelValidationException when view rights are refused. The
' constructor wires in a CareTimeValidator before calling Initialize.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

''' <summary> Used to validate/save the Care Times ... </summary>
Public Class CareTimeRepository
    Inherits EntityListRepository(Of CareTime)

    Public CareTimeValidator As CareTimeValidator


 
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupCareTimeForm"
        'Authentication Messages
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        CareTimeValidator = New CareTimeValidator(Me)
        PrimaryValidator = CareTimeValidator
        EntityGroup = "CareTimes"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As CareTime
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From i In Entities.CareTimes
                    Where i.ID = id).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of CareTime)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' The final OrderBy makes Code the primary sort key.
            Return (From n In Entities.CareTimes
                    Order By n.Name).OrderBy(Function(e) e.Code).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function



    ''' <summary>
    ''' True when any other care time's range overlaps StartHours to StopHours, while ranges that
    ''' only touch are allowed. With an existing 8 to 12, the range 10 to 14 overlaps because 10
    ''' lies in 8 up to 12. The range 12 to 14 does not, since 12 is not below 12, 14 is not at most
    ''' 12, and 12 is not at most 8. The CareTimeID test keeps an edited record from matching
    ''' itself.
    ''' </summary>
    Public Function DateRangeOverlap(StartHours As Decimal?, StopHours As Decimal?, CareTimeID As Integer) As Boolean
        Return Not Entities.CareTimes.FirstOrDefault(
            Function(c) ((StartHours >= c.HoursStart And StartHours < c.HoursStop) Or
                (StopHours > c.HoursStart And StopHours <= c.HoursStop) Or
                (StartHours <= c.HoursStart And StopHours >= c.HoursStop)) And CareTimeID <> c.ID) Is Nothing

    End Function

End Class
