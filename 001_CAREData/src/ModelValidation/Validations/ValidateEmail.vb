' Accepts every value: Validate returns True without reading the field or setting IsValid,
' whatever message or scope the constructors were given.
Namespace ModelValidation.Validations

    Public Class ValidateEmail
        Inherits ValidationBase

        ''' <summary>
        ''' The one- and two-argument constructors pass ValidationScope.Client as the scope.
        ''' </summary>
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
            Return True
        End Function

    End Class

End Namespace
