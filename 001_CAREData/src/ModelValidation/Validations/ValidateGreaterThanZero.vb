' Requires one field, read as text, to parse as a number strictly above zero. The constructors
' differ only in message and scope, and default to an empty message and client scope.
Namespace ModelValidation.Validations

    Public Class ValidateGreaterThanZero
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

            Dim value As String = GetValue(dataObject, Field)
            ' Zero fails. Parsing uses the current culture. A Nothing string fails,
            ' and empty or non-numeric text also returns False.
            Dim number As Double
            ' Unlike the checks that pass on Nothing, this one fails on missing or empty text, so
            ' it also serves as a required-field check. "0.5" passes and "-3" fails.
            IsValid = If(Double.TryParse(value, number) AndAlso number > 0, True, False)

            Return IsValid
        End Function

    End Class


End Namespace
