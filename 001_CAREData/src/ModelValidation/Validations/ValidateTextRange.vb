' Requires one text field to sort at or before a second field on the same object. The comparison
' uses VB string order, not numeric or date order. The check is skipped unless both fields hold
' text, and the constructors default to an empty message and client scope.
Namespace ModelValidation.Validations

    Public Class ValidateTextRange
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
            ' The reset keeps a failure from an earlier call on this instance out of the result
            ' when either field is empty.
            IsValid = True


            Dim value As String = GetValue(dataObject, Field)
            Dim comparisonValue As String = GetValue(dataObject, ComparisonField)

            ' Both fields must hold text, since "" equals Nothing here.
            If Not value = Nothing And Not comparisonValue = Nothing Then
                ' Strings compare character by character, not numerically. "10" against "9" passes
                ' because "1" sorts before "9". Equal text passes.
                If value > comparisonValue Then
                    ' Under the default Option Compare Binary, order is by character code, so case
                    ' matters: "b" against "B" fails, while "B" against "b" passes. Dates held as
                    ' text also compare as characters, so "1/5/2021" sorts before "12/1/2020".
                    IsValid = False
                End If
            End If

            Return IsValid

        End Function

    End Class

End Namespace
