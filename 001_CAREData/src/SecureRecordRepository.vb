' Base for repositories of one entity type T. It adds IEntityRepository's create, read, update,
' delete, new and edit contract to the security and context state of SecureRepository. It also
' gives derived classes NextID, which takes a key from the database for records that arrive
' without one.
Imports System.Data.Entity

Public MustInherit Class SecureRecordRepository(Of T)
    Inherits SecureRepository
    Implements IEntityRepository(Of T)
    Public MustOverride Function Create(ByVal record As T) As T Implements IEntityRepository(Of T).Create
    Public MustOverride Function Delete(ByVal record As T) As Boolean Implements IEntityRepository(Of T).Delete
    Public MustOverride Function Find(ByVal id As Integer) As T Implements IEntityRepository(Of T).Find
    Public MustOverride Function [New]() As T Implements IEntityRepository(Of T).[New]
    Public MustOverride Function Update(ByVal record As T) As T Implements IEntityRepository(Of T).Update
    Public MustOverride Function Edit(id As Integer) As T Implements IEntityRepository(Of T).Edit
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)

    End Sub

    ''' <summary>The next key of a field (spGetNextID), for a record that comes without one.</summary>
    Protected Function NextID(ByVal fieldName As String) As Integer
        ' The ID output parameter is declared as an Integer; spGetNextID fills it and CInt unboxes
        ' the value.
        Dim id As New Global.System.Data.Entity.Core.Objects.ObjectParameter("ID", GetType(Integer))
        Entities.spGetNextID(fieldName, id)
        Return CInt(id.Value)
    End Function
End Class
