' Marks a field invalid when its text is non-empty and CDate cannot convert it; Nothing and empty
' text pass, and the converted date is never used.
Namespace ModelValidation.Validations

    Public Class ValidateDate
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

            ' In Visual Basic string comparison Nothing equals "", so a Nothing value fails the
            ' second test without raising an exception.
            If Not value Is Nothing And value <> "" Then
                Dim dte As Date
                Try
                    ' CDate follows the current culture, so the same text can pass under one
                    ' culture and fail under another.
                    dte = CDate(GetValue(dataObject, Field))

                Catch ex As Exception
                    IsValid = False
                End Try
            End If

            Return IsValid

        End Function


    End Class

End Namespace
