Imports System.Text.RegularExpressions

Namespace ModelValidation.Validations

    Public Class ValidateTime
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

            ' Empty text, or text that cannot be converted to a date or time, is invalid.
            If Not value Is Nothing Then
                Dim dte As Date

                ' validates only hours and min (12 hour clock format), not seconds
                Dim regex As New Regex("^\d{1,2}\:\d{2} ((am|AM)|(pm|PM))$")
                ' The text must convert and must hold a time, so a date alone fails. A saved time comes
                ' as its whole date and time ("1/1/2020 8:00:00 AM"), so the converted time is checked,
                ' written on the 12-hour clock whatever the culture.
                If Date.TryParse(value, dte) = False OrElse Not value Like "*#:##*" OrElse
                    regex.IsMatch(dte.ToString("h:mm tt", Globalization.CultureInfo.InvariantCulture)) = False Then
                    IsValid = False
                End If

            End If

            Return IsValid

        End Function
    End Class

End Namespace
