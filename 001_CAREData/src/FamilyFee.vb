''' <summary>
''' Model Class for information on a Family fee
''' </summary>
''' <remarks></remarks>
Public Class FamilyFee

    ''' <summary>
    ''' Nullable amounts start at 0, so a new fee reads as zero rather than null until it is set.
    ''' </summary>
    Public Property IncomeTotal As Nullable(Of Decimal) = 0

    Public Property HourlyFee As Nullable(Of Decimal) = 0

    Public Property FTFee As Nullable(Of Decimal) = 0

    Public Property PTFee As Nullable(Of Decimal) = 0

    Public Property Rank As Integer

    Public Property Percentile As Nullable(Of Decimal) = 0

    Public Property TANF As String

    Public Property WaiveFee As Boolean

End Class
