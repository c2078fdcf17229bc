' Fails a field only when GetValue returns Nothing for it, so it tests presence, not content. The
' constructors default to an empty message and client scope.
Namespace ModelValidation.Validations

    Public Class ValidateNotEmptyListItem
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

            ' Only Nothing fails. An empty string or any placeholder text passes, and no date
            ' check is made here.
            If Not value Is Nothing Then
                ' IsValid is set on both branches, so a result left by a prior call on this
                ' instance never leaks into this one.
                IsValid = True
            Else
                IsValid = False
            End If
            Return IsValid
        End Function

    End Class

End Namespace
