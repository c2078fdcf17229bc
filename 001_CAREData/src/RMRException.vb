''' <summary>
''' Holds one schedule-detail row as a plain set of read/write properties, pairing the scheduled
''' care with the rate charged, a base and market rate, and the effective dates behind them. The
''' constructor fills every property at once, and nothing in the class checks, computes or links the
''' values.
''' </summary>
Public Class RMRException
    Public Property ScheduleDetailID As Integer
    Public Property ScheduleID As Integer
    Public Property ProviderTypeID As Integer
    Public Property ProviderType As String
    Public Property AgeBracket As String
    Public Property PaymentTypeID As Short
    Public Property PaymentType As String
    ''' <summary>
    ''' StartTime and StopTime may be Nothing, and Hours and WeeklyHours are stored as given rather
    ''' than worked out from these times.
    ''' </summary>
    Public Property StartTime As System.Nullable(Of Date)
    Public Property StopTime As System.Nullable(Of Date)
    Public Property Hours As Decimal
    Public Property WeeklyHours As Decimal
    Public Property CareTimeCode As String
    Public Property CareTime As String
    Public Property RateTypeID As Short
    Public Property RateType As String
    Public Property Rate As Decimal
    Public Property RMRDescriptionID As Integer
    Public Property RMRDescription As String
    Public Property ScheduleEffectiveDate As System.Nullable(Of Date)
    Public Property RMREffectiveDate As System.Nullable(Of Date)
    Public Property MultiplierEffectiveDate As System.Nullable(Of Date)
    Public Property RMRMultiplier As Decimal
    ''' <summary>
    ''' BaseRMR and MarketRate may also be Nothing, so readers must check HasValue before comparing
    ''' them with Rate.
    ''' </summary>
    Public Property BaseRMR As System.Nullable(Of Decimal)
    Public Property MarketRate As System.Nullable(Of Decimal)
    ''' <summary>
    ''' AboveRMR is a stored flag, not computed here from Rate, BaseRMR or MarketRate, so a caller
    ''' that changes any of those must keep it consistent.
    ''' </summary>
    Public Property AboveRMR As Boolean

    ''' <summary>
    ''' Parameters come in the same order as the properties, and all are passed by value, which is
    ''' the default in Visual Basic. Each name differs from its property only in case, and Visual
    ''' Basic ignores case, so the Me. prefix is what makes each assignment write the property
    ''' rather than the parameter.
    ''' </summary>
    Public Sub New(ByVal scheduleDetailID As Integer, scheduleID As Integer, providerTypeID As Integer, providerType As String, ageBracket As String, paymentTypeID As Short, paymentType As String, startTime As Nullable(Of Date), stopTime As Nullable(Of Date), hours As Decimal, weeklyHours As Decimal, careTimeCode As String, careTime As String, rateTypeID As Short, rateType As String, rate As Decimal, rmrDescriptionID As Integer, rmrDescription As String, scheduleEffectiveDate As Nullable(Of Date), rmrEffectiveDate As Nullable(Of Date), multiplierEffectiveDate As Nullable(Of Date), rmrMultiplier As Decimal, baseRMR As Nullable(Of Decimal), marketRate As Nullable(Of Decimal), aboveRMR As Boolean)
        Me.ScheduleDetailID = scheduleDetailID
        Me.ScheduleID = scheduleID
        Me.ProviderTypeID = providerTypeID
        Me.ProviderType = providerType
        Me.AgeBracket = ageBracket
        Me.PaymentTypeID = paymentTypeID
        Me.PaymentType = paymentType
        Me.StartTime = startTime
        Me.StopTime = stopTime
        Me.Hours = hours
        Me.WeeklyHours = weeklyHours
        Me.CareTimeCode = careTimeCode
        Me.CareTime = careTime
        Me.RateTypeID = rateTypeID
        Me.RateType = rateType
        Me.Rate = rate
        Me.RMRDescriptionID = rmrDescriptionID
        Me.RMRDescription = rmrDescription
        Me.ScheduleEffectiveDate = scheduleEffectiveDate
        Me.RMREffectiveDate = rmrEffectiveDate
        Me.MultiplierEffectiveDate = multiplierEffectiveDate
        Me.RMRMultiplier = rmrMultiplier
        Me.BaseRMR = baseRMR
        Me.MarketRate = marketRate
        Me.AboveRMR = aboveRMR
    End Sub

End Class
