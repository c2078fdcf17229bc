Namespace ModelValidation
Public MustInherit Class ValidatorBase

#Region " Objects "

    Private _Validations As New List(Of ValidationBase)
    Private _IsValid As Boolean

#End Region

#Region " Properties "

    'List of all validation objects
    Public Property Validations As List(Of ValidationBase)
        Set(value As List(Of ValidationBase))
            _Validations = value
        End Set
        Get
            Return _Validations
        End Get
    End Property

    'Are all validation objects true?
    Public Property IsValid As Boolean
        Set(value As Boolean)
            _IsValid = value
        End Set
        Get
            Return _IsValid
        End Get
    End Property

#End Region

#Region " Constructors "

    Public Sub New()
        Me.IsValid = True
    End Sub

#End Region

#Region " Getters "

    'Returns validation objects that did not validate
    Public Function ValidationErrors() As List(Of ValidationBase)
        Dim errors As New List(Of ValidationBase)
        If Not Me.IsValid Then
            For Each v In Me.Validations
                If Not v.IsValid Then errors.Add(v)
            Next
        End If
        Return errors
    End Function

    'Return all validation objects which are performed on the client side
    Public Function ClientSideValidations() As List(Of ValidationBase)
        Dim validations As New List(Of ValidationBase)
        For Each v In Me.Validations
            If v.Scope = ValidationScope.Client Or v.Scope = ValidationScope.CustomProperties Then validations.Add(v)
        Next
        Return validations
    End Function

    'Return all validation objects which are performed on the server side
    Public Function ServerSideValidations() As List(Of ValidationBase)
        Dim validations As New List(Of ValidationBase)
        For Each v In Me.Validations
            If v.Scope = ValidationScope.Server Or v.Scope = ValidationScope.Security Then validations.Add(v)
        Next
        Return validations
    End Function

#End Region

End Class
End Namespace
