' Checks that a field holds a phone number of seven or ten digits, ignoring every non-digit
' character around and between them. The constructors default to an empty message and client
' scope.
Imports System.Text.RegularExpressions

Namespace ModelValidation.Validations

    Public Class ValidatePhone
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
            ' Starting from True is what lets a Nothing value pass untouched.
            IsValid = True

            Dim value As String = GetValue(dataObject, Field)

            ' Nothing passes. An empty string strips to 0 digits and fails.
            If Not value Is Nothing Then
                ' Only the digit count matters after stripping. "(123) 456-7890" gives 10 and
                ' passes; "+1 123 456 7890" gives 11 and fails.
                value = System.Text.RegularExpressions.Regex.Replace(value, "[^0-9]", "")
                ' Stripping changes only the local string, not the object's field. Letters are
                ' dropped as well, so "555 1234 ext" counts as 7 digits and passes.
                If value.Length <> 7 And value.Length <> 10 Then
                    IsValid = False
                End If
            End If

            Return IsValid

        End Function

    End Class

End Namespace
