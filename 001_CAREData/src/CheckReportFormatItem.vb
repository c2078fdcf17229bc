' Defines a named item as an Entity Framework entity with an integer key and a required name. Its
' setters use the same notify, validate and assign pattern as the check entity, and the factory
' sends both values through them.
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects.DataClasses

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="CheckReportFormatItem")>
<DataContractAttribute(IsReference:=True)>
Public Class CheckReportFormatItem
    Inherits EntityObject

    Private _ID As Integer
    Private _Name As String

    ''' <summary>
    ''' Both arguments go through the setters, so a Nothing name fails here at construction rather
    ''' than later.
    ''' </summary>
    Public Shared Function CreateCheckReportFormatItem(id As Integer, name As String) As CheckReportFormatItem
        Return New CheckReportFormatItem() With {.ID = id, .Name = name}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' A new item starts with ID 0, so passing 0 to the factory leaves the key untouched
            ' and raises no notification.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            ' False marks the string as non-nullable, so SetValidValue throws a
            ' ConstraintException when given Nothing.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property

End Class
