' Accepts a field whose text is an optional minus sign followed only by digits; Nothing and empty
' text pass.
Imports System.Text.RegularExpressions

Namespace ModelValidation.Validations

    Public Class ValidateInteger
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
            IsValid = True

            Dim value As String = GetValue(dataObject, Field)

            ' AndAlso keeps Length from being read on Nothing.
            If Not value Is Nothing AndAlso value.Length > 0 Then
                ' "-42" and "007" pass, while "+5", "4.0" and " 3" fail; there is no size limit,
                ' so "99999999999" passes even though it is too large for Integer.
                Dim regex As New Regex("^-?\d+$")
                If regex.IsMatch(value) = False Then
                    IsValid = False
                End If
            End If

            Return IsValid

        End Function
    End Class

End Namespace
