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
            ' Zero fails. CDbl uses the current culture. A Nothing string converts to 0 and fails,
            ' while empty or non-numeric text throws instead of returning False.
            IsValid = If(CDbl(value) > 0, True, False)

            Return IsValid
        End Function

    End Class


End Namespace
