' Stand-in for DDCssLib, the style-sheet part of GrapeCity ActiveReports, written from the project's
' callers: the designers add their named style rules to a report's style sheet.
Namespace DDCssLib

    Public Class StyleSheetRule
        Friend ReadOnly Definition As String
        Friend ReadOnly Name As String
        Friend ReadOnly ParentName As String

        Public Sub New(definition As String, name As String)
            Me.New(definition, name, Nothing)
        End Sub

        Public Sub New(definition As String, name As String, parentName As String)
            Me.Definition = definition
            Me.Name = name
            Me.ParentName = parentName
        End Sub
    End Class

    Public Class StyleSheet
        Friend ReadOnly Rules As New List(Of StyleSheetRule)()

        Public Sub Add(rule As StyleSheetRule)
            Rules.Add(rule)
        End Sub
    End Class

End Namespace
