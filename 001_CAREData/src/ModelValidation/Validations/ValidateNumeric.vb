' Accepts a field whose text is an optional minus, then digits, then an optional decimal point
' with any number of digits after it; Nothing and empty text pass.
Imports System.Text.RegularExpressions

Namespace ModelValidation.Validations

    Public Class ValidateNumeric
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

            If Not value Is Nothing AndAlso value.Length > 0 Then
                ' "3", "-3.25" and "3." pass, while ".5", "+3" and "1,000" fail, since a leading
                ' digit is required and neither a plus sign nor grouping is allowed.
                Dim regex As New Regex("^-?\d+(\.\d*)?$")
                If regex.IsMatch(value) = False Then
                    IsValid = False
                End If
            End If

            Return IsValid

        End Function
    End Class

End Namespace
