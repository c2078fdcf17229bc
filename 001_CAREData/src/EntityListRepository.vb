''' <summary>
''' Base for repositories that add a List method, where each subclass decides how the optional
''' integer filters the results.
''' </summary>
Public MustInherit Class EntityListRepository(Of T)
    Inherits EntityRepository(Of T)
    Implements IEntityListRepository(Of T)

    Public MustOverride Function List(Optional id As Integer = Nothing) As List(Of T) Implements IEntityListRepository(Of T).List

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
    End Sub
End Class
