' Fails Nothing and empty text; other text passes unless IsDate accepts it and CDate turns it into
' the default Date value.
Namespace ModelValidation.Validations

    Public Class ValidateNotEmpty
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
            ' IsValid is not reset first; every branch below assigns it.
            Dim value As String = GetValue(dataObject, Field)

            ' Nothing and an empty string fail.
            If Not String.IsNullOrEmpty(value) Then
                If IsDate(value) Then
                    ' Comparing with Nothing means comparing with Date's default value, midnight
                    ' of its earliest day; time-only text such as "12:00 AM" converts to exactly
                    ' that value and fails, while "1:00 AM" passes.
                    If CDate(value) <> Nothing Then
                        IsValid = True
                    Else
                        IsValid = False
                    End If
                Else
                    IsValid = True
                End If
            Else
                IsValid = False
            End If
            Return IsValid
        End Function

    End Class

End Namespace
