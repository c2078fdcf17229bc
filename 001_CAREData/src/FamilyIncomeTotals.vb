''' <summary>
''' Model Class for a Family's income totals
''' </summary>
''' <remarks></remarks>
Public Class FamilyIncomeTotals

    ''' <summary>
    ''' Both totals start at 0 rather than null.
    ''' </summary>
    Public Property IncomeTotal As Nullable(Of Decimal) = 0

    Public Property FoodIncomeTotal As Nullable(Of Decimal) = 0

End Class
