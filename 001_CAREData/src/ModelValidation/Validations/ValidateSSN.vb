' Accepts a field holding nine digits, written either grouped 3-2-4 with hyphens or run together.
' A Nothing or empty value passes. The constructors default to an empty message and client scope,
' and the result is kept in IsValid as well as returned.
Imports System.Text.RegularExpressions

Namespace ModelValidation.Validations

    Public Class ValidateSSN
        Inherits ValidationBase

        Public Sub New(ByVal _field As String)
            MyBase.New(_field, "", ValidationScope.Client)
        End Sub

        Public Sub New(ByVal _field As String, ByVal _errorMessage As String)
            MyBase.New(_field, _errorMessage, ValidationScope.Client)
        End Sub

        Public Sub New(ByVal _field As String, ByVal _errorMessage As String, ByVal _ValidationScope As ValidationScope)
            MyBase.New(_field, _errorMessage, _ValidationScope)
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' IsValid starts True and is only ever cleared, so every path not reaching the inner
            ' failure returns True.
            IsValid = True

            Dim value As String = GetValue(dataObject, Field)

            ' Nothing passes.
            If Not value Is Nothing Then
                ' The hyphenated form is tried first, and the bare nine-digit test below runs only
                ' when it misses. Mixed forms such as "123-456789" match neither and fail.
                Dim regex As New Regex("^\d{3}\-\d{2}\-\d{4}$")
                If regex.IsMatch(value) = False Then
                    ' Outside the 123-45-6789 form, a non-empty value fails unless it is exactly
                    ' 9 digits. "123456789" passes; "12345" and "John Smith" fail.
                    If value.Length > 0 AndAlso Regex.IsMatch(value, "^\d{9}$") = False Then
                        IsValid = False
                    End If
                End If
            End If

            Return IsValid

        End Function
    End Class

End Namespace
