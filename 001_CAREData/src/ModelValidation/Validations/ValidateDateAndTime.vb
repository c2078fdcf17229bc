' Accepts a field only when its non-empty text converts with CDate and the result, written as the
' current culture's short time, reads as h:mm followed by AM or PM. Nothing and empty text pass.
Imports System.Text.RegularExpressions

Namespace ModelValidation.Validations

    Public Class ValidateDateAndTime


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

            If Not value Is Nothing And value <> "" Then
                Dim dte As Date

                ' Text CDate cannot convert marks the field invalid and returns False.
                Try
                    dte = CDate(value)
                Catch ex As InvalidCastException
                    IsValid = False
                    Return IsValid
                End Try
                ' validates only hours and min (12 hour clock format), not seconds
                Dim regex As New Regex("^\d{1,2}\:\d{2} ((am|AM)|(pm|PM))$")
                ' Under en-US a time of 8:05 PM writes as "8:05 PM" and passes, and date-only text
                ' becomes midnight, "12:00 AM", which also passes; a culture with a 24-hour short
                ' time gives "20:05" and fails.
                If regex.IsMatch(dte.ToString("t")) = False Then
                    IsValid = False
                End If

            End If

            Return IsValid

        End Function

    End Class

End Namespace
