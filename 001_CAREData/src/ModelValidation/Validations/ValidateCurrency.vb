' Checks that a field's text, fetched through GetValue, reads as an amount: an optional minus, a
' whole part with or without thousands commas, and an optional decimal part. Nothing passes.
Imports System.Text.RegularExpressions

Namespace ModelValidation.Validations

    Public Class ValidateCurrency
        Inherits ValidationBase

        ''' <summary>
        ''' Without a scope argument the check runs with ValidationScope.Client.
        ''' </summary>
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
            IsValid = True

            Dim value As String = GetValue(dataObject, Field)

            If Not value Is Nothing Then
                ' "1234", "1,234.50" and "-0.5" match, while "01", "1,23" and ".5" fail; empty
                ' text also fails because at least one digit is required.
                Dim regex As New Regex("^-?(?:0|[1-9]\d{0,2}(?:,?\d{3})*)(?:\.\d+)?$")
                If regex.IsMatch(value) = False Then
                    IsValid = False
                End If

            End If

            Return IsValid

        End Function

    End Class

End Namespace
