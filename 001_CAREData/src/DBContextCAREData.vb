Option Explicit On

Imports System.Data.Entity

Partial Public Class DBContextCAREData
    Inherits DbContext

#Region " Constructors "

    ''' <summary>
    ''' Default constructor 
    ''' </summary>
    Public Sub New()
        MyBase.New(GetConnectionString)
        ' Runs after the base constructor, so the context already has its connection string.
        ManageEvents()
    End Sub

#End Region

    ''' <summary>
    ''' The CAREEntities entry of the config, the same connection the ObjectContext uses.
    ''' </summary>
    Private Shared Function GetConnectionString() As String
        Return "name=CAREEntities"
    End Function

    ''' <summary>
    ''' No context events are handled yet.
    ''' </summary>
    Private Sub ManageEvents()
    End Sub

End Class
