' Describes one report by id, name, URL and view rights, and orders reports by name.
Namespace UtilityClasses
Public Class ReportInfo
    Implements IComparable(Of ReportInfo)
    Public ID As Integer
    Public Name As String
    Public URL As String
    Public ViewRights As String

    ''' <summary>
    ''' Culture-sensitive comparison; a Nothing name sorts first.
    ''' </summary>
    Public Function CompareTo(other As ReportInfo) As Integer Implements IComparable(Of ReportInfo).CompareTo
        Return String.Compare(Name, other.Name)
    End Function
End Class
End Namespace
