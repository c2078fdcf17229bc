''' <summary>
''' Passes only when ASP.NET Membership finds no user by the Logon of the User given to Validate;
''' the field name set by the constructors is not read.
''' </summary>
Public Class ValidateMembershipDuplicateUser
    Inherits ModelValidation.ValidationBase

    Public Sub New(ByVal _field As String)
        MyBase.New(_field, "", ModelValidation.ValidationScope.Client)
    End Sub

    Public Sub New(ByVal _field As String, ByVal _errorMessage As String)
        MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Client)
    End Sub

    Public Sub New(ByVal _field As String, ByVal _errorMessage As String, ByVal _ValidationScope As ModelValidation.ValidationScope)
        MyBase.New(_field, _errorMessage, _ValidationScope)
    End Sub

    Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
        ' dataObject must hold a User; any other type makes CType throw InvalidCastException.
        Dim u As User = CType(dataObject, User)
        Return System.Web.Security.Membership.FindUsersByName(u.Logon).Count() = 0
    End Function


End Class
