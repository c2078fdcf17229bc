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

End Class
