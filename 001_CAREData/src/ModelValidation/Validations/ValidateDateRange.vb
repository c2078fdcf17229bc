' Fails a field whose date is later than the date in ComparisonField, with both read through
' GetValue; any pair it cannot judge as two dates passes.
Namespace ModelValidation.Validations

    Public Class ValidateDateRange
        Inherits ValidationRangeBase

        ''' <summary>
        ''' The comparison field name goes to ValidationRangeBase; without a scope argument Client
        ''' is used.
        ''' </summary>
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

            Dim theDate As Date
            Dim compDate As Date

            Dim value As String = GetValue(dataObject, Field)
            Dim comparisonValue As String = GetValue(dataObject, ComparisonField)

            ' String = Nothing is also true for empty text, so Nothing or empty text on either
            ' side skips the check.
            If Not value = Nothing And Not comparisonValue = Nothing Then
                If IsDate(value) And IsDate(comparisonValue) Then

                    theDate = CDate(value)
                    compDate = CDate(comparisonValue)

                    ' Only a strictly later value fails; equal dates pass, as does any text that
                    ' IsDate rejects.
                    If theDate > compDate Then
                        IsValid = False
                    End If
                End If
            End If


            Return IsValid

        End Function

    End Class

End Namespace
