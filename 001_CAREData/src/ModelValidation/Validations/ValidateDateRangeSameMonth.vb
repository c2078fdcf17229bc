' Checks that two date fields on one object fall in the same calendar month of the same year. Both
' values are read as strings through GetValue from ValidationRangeBase. The constructors only pass
' field names, message and scope to the base, and default to an empty message and client scope.
Imports Microsoft.VisualBasic.DateAndTime

Namespace ModelValidation.Validations

    Public Class ValidateDateRangeSameMonth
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
            ' IsValid is reset first, so a failure from an earlier call on this instance never
            ' carries into this result.
            IsValid = True

            Dim date1 As Date
            Dim date2 As Date

            Dim value As String = GetValue(dataObject, Field)
            Dim comparisonValue As String = GetValue(dataObject, ComparisonField)

            ' Both fields must hold text. If either is empty or not a date, the check passes.
            If Not value = Nothing And Not comparisonValue = Nothing Then
                ' And does not short-circuit, so both IsDate calls run even when the first returns
                ' False; neither has side effects.
                If IsDate(value) And IsDate(comparisonValue) Then

                    ' CDate parses with the current culture, as IsDate does, so the two agree on
                    ' which text is a date. Any time part is ignored by the month and year test
                    ' below.
                    date1 = CDate(value)
                    date2 = CDate(comparisonValue)

                    ' Month and year must both match, in either order. 1/15/2020 against 1/3/2021
                    ' fails on the year, while 1/1/2020 against 1/31/2020 passes.
                    If DatePart(DateInterval.Month, date1) <> DatePart(DateInterval.Month, date2) Or DatePart(DateInterval.Year, date1) <> DatePart(DateInterval.Year, date2) Then
                        IsValid = False
                    End If

                End If
            End If

            Return IsValid

        End Function

    End Class

End Namespace
