' Groups reports under one category name; the report list starts empty, never Nothing.
Namespace UtilityClasses
Public Class ReportCategoryGroup
    Public CategoryName As String
    Public Reports As List(Of ReportInfo)

    Public Sub New()
        Reports = New List(Of ReportInfo)
    End Sub
End Class
End Namespace
