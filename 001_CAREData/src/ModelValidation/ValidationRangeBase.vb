' Adds a second field name, ComparisonField, to the single-field check for tests that involve two
' values. The constructors mirror those of the base class, defaulting to an empty message and
' Server scope.
Namespace ModelValidation
Public MustInherit Class ValidationRangeBase
    Inherits ValidationBase

#Region " Properties "

    Public ComparisonField As String

#End Region

#Region " Constructors "

    Public Sub New(_field As String, _comparisonField As String)
        Me.New(_field, _comparisonField, "", ValidationScope.Server)
    End Sub

    Public Sub New(_field As String, _comparisonField As String, _errorMessage As String)
        Me.New(_field, _comparisonField, _errorMessage, ValidationScope.Server)
    End Sub

    Public Sub New(_field As String, _comparisonField As String, _errorMessage As String, _ValidationScope As ValidationScope)
        MyBase.New(_field, _errorMessage, _ValidationScope)
        Me.ComparisonField = _comparisonField
    End Sub

#End Region

End Class
End Namespace
