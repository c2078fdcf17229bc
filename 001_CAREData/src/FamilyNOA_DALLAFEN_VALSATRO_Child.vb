''' <summary>
''' Holds one child's care entry: the child and the provider, each by ID and name, with days and
''' hours of care kept as strings.
''' </summary>
Public Class FamilyNOA_DALLAFEN_VALSATRO_Child

    Public Property ID As Integer
    Public Property ChildID As Integer
    Public Property ChildName As String
    Public Property ProviderID As Integer
    Public Property ProviderName As String
    Public Property DaysOfCare As String
    Public Property HoursOfCare As String

End Class
