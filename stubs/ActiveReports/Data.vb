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
            Dim f = Find(name)
            If f Is Nothing Then
                f = New Field() With {.Name = name}
                List.Add(f)
            End If
            Return f
        End Function

        ' While ReportStart runs a field is added on first use; afterwards a name that is neither a
        ' column nor added is Nothing (the reports test for that).
        Friend Opening As Boolean

        Default Public ReadOnly Property Item(name As String) As Field
            Get
                Return If(Find(name), If(Opening, Add(name), Nothing))
            End Get
        End Property

        Private Function Find(name As String) As Field
            For Each f As Field In List
                If String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase) Then Return f
            Next
            Return Nothing
        End Function
    End Class

End Namespace
