''' <summary>
''' Carries one reminder's data in public fields; sorting a list of them through CompareTo puts
''' later due dates first.
''' </summary>
Public Class NormalizedReminder
    Implements IComparable(Of NormalizedReminder)

    Public Sub New()

    End Sub
    Public ID As Integer
    Public FamilyID As Integer
    Public Family As Family

    Public Specialist As Specialist
    Public DueDate As Date?
    Public CompletionDate As Date?
    Public Memo As String
    Public Type As String
    Public Compliances As List(Of FamilyComplianceTask)

    Public Function CompareTo(other As NormalizedReminder) As Integer Implements IComparable(Of NormalizedReminder).CompareTo
        ' If either DueDate is empty, both comparisons yield Nothing, which reads as False, so the
        ' pair counts as equal.
        If DueDate < other.DueDate Then
            Return 1
        ElseIf DueDate > other.DueDate Then
            Return -1
        Else
            Return 0
        End If
    End Function

End Class
