' Merges one string-keyed dictionary into another without overwriting, so on a duplicate key the
' destination keeps its own value.
Option Infer On

Imports System.Runtime.CompilerServices

Module DictionaryExtensions
    <Extension()> _
    Public Sub CopyTo(source As IDictionary(Of String, Object), destination As IDictionary(Of String, Object))
        For Each kvp As KeyValuePair(Of String, Object) In source
            If Not destination.ContainsKey(kvp.Key) Then
                destination.Add(kvp.Key, kvp.Value)
            End If
        Next
    End Sub
End Module
