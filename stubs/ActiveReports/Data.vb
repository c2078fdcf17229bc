' Stand-in for GrapeCity ActiveReports, written from the project's callers: the data source the
' designers declare, and the report's fields (bound columns and the ones DataInitialize adds).
Namespace GrapeCity.ActiveReports.Data

    ' The designers' design-time source; the project replaces it with a DataSet before a run,
    ' so a report left with it runs unbound.
    Public Class OleDBDataSource
        Public Property CommandTimeout As Integer
        Public Property ConnectionString As String
        Public Property SQL As String
    End Class

    Public Class Field
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class FieldCollection
        Inherits CollectionBase

        Public Function Add(name As String) As Field
            Dim f = Item(name)
            If f Is Nothing Then
                f = New Field() With {.Name = name}
                List.Add(f)
            End If
            Return f
        End Function

        ' Nothing for a name that is neither a column nor added (the reports test for that).
        Default Public ReadOnly Property Item(name As String) As Field
            Get
                For Each f As Field In List
                    If String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase) Then Return f
                Next
                Return Nothing
            End Get
        End Property
    End Class

End Namespace
