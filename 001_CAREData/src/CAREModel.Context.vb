#If Config = "Debug" Then

Imports System.Data.Entity
Imports log4net

Partial Public Class CAREEntities

    Public Interceptor As DebugDbInterceptor = New DebugDbInterceptor
    Public BaseModel As EDM_BaseModel

#Region "---------------Constructors--------------"
    ''' <summary>
    ''' Both this constructor and OnContextCreated run CommonConstructor, so setup placed there
    ''' applies however the context is built.
    ''' </summary>
    Public Sub New(connString As String, baseModel As EDM_BaseModel)
        MyBase.New(connString)
        Me.BaseModel = baseModel
        CommonConstructor()
    End Sub

#End Region

#Region "---------------Methods--------------"
    Private Sub OnContextCreated()
        CommonConstructor()
    End Sub

    Private Sub CommonConstructor()
    End Sub
#End Region

End Class

''' <summary>
''' The model handed to the Debug constructor; it carries no members yet.
''' </summary>
Public Class EDM_BaseModel
End Class

''' <summary>
''' Command interceptor for Debug builds; it keeps EF's default (pass-through) handling.
''' </summary>
Public Class DebugDbInterceptor
    Inherits Infrastructure.Interception.DbCommandInterceptor
End Class

#End If
