' Defines a serializable Entity Framework complex type holding a nullable integer ID and a string
' Name. Its setters report changes so a parent entity can track them.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable(), DataContract(IsReference:=True), EdmComplexType(NamespaceName:="CAREData", Name:="ProviderPaymentQueueSortItem")>
Public Class ProviderPaymentQueueSortItem
    Inherits ComplexObject

    Private _ID As Nullable(Of Integer)
    Private _Name As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ID() As Nullable(Of Integer)
        Get
            Return _ID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ID")
            ' ID accepts Nothing, so a row with no ID can still be held.
            _ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            ' Passing True lets Name be Nothing. Any other string is stored exactly as given.
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property
End Class
