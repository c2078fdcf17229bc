''' <summary>
''' What the provider payment entry screen reads of a schedule line, from the columns the line
''' has: its period is its schedule's, a line that is not Variable spreads its hours evenly, and
''' rates are kept per line, so no day has a rate entry of its own.
''' </summary>
Partial Public Class ScheduleDetail
    Public ReadOnly Property StartDate As Date?
        Get
            Return Schedule.StartDate
        End Get
    End Property

    Public ReadOnly Property StopDate As Date?
        Get
            Return Schedule.StopDate
        End Get
    End Property

    Public ReadOnly Property IsEvenlySpread As Boolean?
        Get
            Return Not Variable
        End Get
    End Property

    Public ReadOnly Property RateEntryDay1 As Decimal?
    Public ReadOnly Property RateEntryDay2 As Decimal?
    Public ReadOnly Property RateEntryDay3 As Decimal?
    Public ReadOnly Property RateEntryDay4 As Decimal?
    Public ReadOnly Property RateEntryDay5 As Decimal?
    Public ReadOnly Property RateEntryDay6 As Decimal?
    Public ReadOnly Property RateEntryDay7 As Decimal?
End Class
