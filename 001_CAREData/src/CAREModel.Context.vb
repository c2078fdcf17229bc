#If Config = "Debug" Then

Imports System.Data.Entity
Imports log4net

Partial Public Class CAREEntities

    Public Interceptor As DebugDbInterceptor = New DebugDbInterceptor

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
    Partial Private Sub OnContextCreated()
        CommonConstructor()
    End Sub

    Private Sub CommonConstructor()
    End Sub
#End Region

End Class

#End If
