' Holds the state of one check: the field tested, the error message, the scope, and whether it
' passed. Subclasses supply Validate and may read the field they test through GetValue. GetValue
' reads a FormCollection by indexer and any other object by reflection. Equality and hashing use
' Field, Message and Scope, so a check's pass or fail state does not affect them.
Imports System.Reflection

Namespace ModelValidation
Public MustInherit Class ValidationBase
    Implements IEquatable(Of ValidationBase)

#Region " Objects "

    Private _IsValid As Boolean
    Private _Scope As ValidationScope
    Private _Field As String
    Private _Message As String

#End Region

#Region " Properties "

    'Did this object pass or fail validation?
    Public Property IsValid As Boolean
        Set(value As Boolean)
            _IsValid = value
        End Set
        Get
            Return _IsValid
        End Get
    End Property

    'When was this validation performed (Client vs Server)?
    Public Property Scope As ValidationScope
        Set(value As ValidationScope)
            _Scope = value
        End Set
        Get
            Return _Scope
        End Get
    End Property

    'What was the field that was tested?
    Public Property Field As String
        Set(value As String)
            _Field = value
        End Set
        Get
            Return _Field
        End Get
    End Property

    'If there was an error, what was the message?
    Public Property Message As String
        Set(value As String)
            _Message = value
        End Set
        Get
            Return _Message
        End Get
    End Property

#End Region

#Region " Constructors "

    ''' <summary>
    ''' The shorter overloads default to an empty message and Server scope.
    ''' </summary>
    Public Sub New(_field As String)
        Me.New(_field, "", ValidationScope.Server)
    End Sub

    Public Sub New(_field As String, _errorMessage As String)
        Me.New(_field, _errorMessage, ValidationScope.Server)
    End Sub

    Public Sub New(_field As String, _errorMessage As String, _ValidationScope As ValidationScope)
        Me.Field = _field
        Me.Message = _errorMessage
        Me.Scope = _ValidationScope
        ' A validator that has not run yet counts as passing.
        Me.IsValid = True
    End Sub

#End Region

#Region " Methods "

    'Validate the data.  As this is base class, the logic for it
    'will defined by the inheriting class.
    Public MustOverride Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean


    ''' <summary>
    ''' The FormCollection branch matches on the type's name alone and uses a late-bound indexer.
    ''' Any other object must expose a public property with exactly this name, and its value comes
    ''' back as text. For example, a property Age holding 5 returns "5", and a Nothing value returns
    ''' Nothing.
    ''' </summary>
    Public Function GetValue(ByRef dataObject As Object, ByVal fieldName As String) As String
        Dim objType As Type = dataObject.GetType()
        If objType.Name = "FormCollection" Then
            Return dataObject(fieldName)
        Else
            Dim propInfo = objType.GetProperty(fieldName)
            If propInfo IsNot Nothing Then
                Dim value As Object = propInfo.GetValue(dataObject, Nothing)
                If value IsNot Nothing Then

                    Return value.ToString()
                Else
                    Return Nothing
                End If
            Else
                ' A missing property raises an error rather than returning Nothing, so a
                ' misspelled field name is not mistaken for an empty value.
                Throw New Exception(String.Format("The property {0} for this validation was not found!  Please check your spelling (Property names are case-sensitive).", fieldName))
            End If
        End If
    End Function

#End Region

#Region " Object Equality "

    Public Overloads Function Equals(other As ValidationBase) As Boolean Implements IEquatable(Of ValidationBase).Equals
        If other Is Nothing Then Return False
        If Me Is other Then Return True
        ' IsValid is ignored, so two checks on the same field with the same message and scope
        ' compare equal whatever their outcome.
        Return Field.Equals(other.Field) AndAlso Message.Equals(other.Message) AndAlso Scope.Equals(other.Scope)
    End Function

    Public Overrides Function GetHashCode() As Integer
        ' The hash handles a Nothing Field or Message, and it XORs the same three members that
        ' Equals compares, so equal objects hash alike.
        Dim fieldHashCode As Integer = If(Field Is Nothing, 0, Field.GetHashCode)
        Dim MessageHashCode As Integer = If(Message Is Nothing, 0, Message.GetHashCode)
        Dim scopeHashCode As Integer = Scope.GetHashCode
        Return fieldHashCode Xor MessageHashCode Xor scopeHashCode
    End Function

#End Region

End Class
End Namespace
