' Accepts a field as an unsigned decimal number made only of digits and at most one point. Empty
' fields are left for other checks to catch. Text comes through GetValue and is matched against a
' fixed pattern; the constructors default to an empty message and client scope.
Imports System.Text.RegularExpressions

Namespace ModelValidation.Validations


    Public Class ValidateNumericDecimal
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
            ' Starting from True means the Nothing and empty cases pass without any further step.
            IsValid = True

            Dim value As String = GetValue(dataObject, Field)

            ' Nothing and empty pass.
            If Not value Is Nothing AndAlso value.Length > 0 Then
                ' No sign is allowed, and at least one digit is required. ".5" and "5." pass;
                ' "-1", "." and "1.2.3" fail.
                Dim regex As New Regex("^(\d+\.?\d*|\.\d+)$")
                ' The pattern is built on every call. Whitespace, thousands separators and
                ' exponents are not allowed, so " 5", "1,000" and "1e3" all fail.
                If regex.IsMatch(value) = False Then
                    IsValid = False
                End If
            End If

            Return IsValid
        End Function
    End Class

End Namespace
