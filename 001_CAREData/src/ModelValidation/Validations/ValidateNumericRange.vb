' Fails a field whose number is greater than the number in ComparisonField, with both read through
' GetValue; any pair it cannot judge as two numbers passes.
Namespace ModelValidation.Validations

    Public Class ValidateNumericRange
        Inherits ValidationRangeBase

        Public Sub New(ByVal _field As String, ByVal _comparisonField As String)
            MyBase.New(_field, _comparisonField, "", ValidationScope.Client)
        End Sub

        Public Sub New(ByVal _field As String, ByVal _comparisonField As String, ByVal _errorMessage As String)
            MyBase.New(_field, _comparisonField, _errorMessage, ValidationScope.Client)
        End Sub

        Public Sub New(ByVal _field As String, ByVal _comparisonField As String, ByVal _errorMessage As String, ByVal _ValidationScope As ValidationScope)
            MyBase.New(_field, _comparisonField, _errorMessage, _ValidationScope)
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            IsValid = True

            Dim firstNumber As Decimal
            Dim secondNumber As Decimal

            Dim value As String = GetValue(dataObject, Field)
            Dim comparisonValue As String = GetValue(dataObject, ComparisonField)

            ' String = Nothing is also true for empty text, so Nothing or empty text on either
            ' side skips the check.
            If Not value = Nothing And Not comparisonValue = Nothing Then
                ' If IsNumeric rejects the text on either side, the field stays valid.
                If IsNumeric(value) And IsNumeric(comparisonValue) Then

                    firstNumber = CDec(value)
                    secondNumber = CDec(comparisonValue)

                    ' Values compare as Decimal, not as text: "10" against "9" fails even though
                    ' "10" sorts before "9" as a string. Equal values pass.
                    If firstNumber > secondNumber Then
                        IsValid = False
                    End If
                End If
            End If

            Return IsValid

        End Function
    End Class

End Namespace
