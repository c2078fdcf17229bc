' Maps the ProviderNonOperationalDayType entity of the CAREData model onto an Entity Framework
' EntityObject. It has a key, a required Name, an optional Code and a collection of the
' ProviderNonOperationalDay entities linked to it. Scalar setters notify the change tracker around
' each write. The collection is served by the relationship manager on the same association that
' the day entity uses for its single type reference.
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderNonOperationalDayType")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class ProviderNonOperationalDayType
    Inherits EntityObject

    ''' <summary>
    ''' Name goes through its setter, so CreateProviderNonOperationalDayType(2, Nothing) throws a
    ''' ConstraintException instead of building an instance without a name.
    ''' </summary>
    Public Shared Function CreateProviderNonOperationalDayType(id As Integer, name As String) As ProviderNonOperationalDayType
        Return New ProviderNonOperationalDayType() With {.ID = id, .Name = name}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Name")
            ' False forbids Nothing: SetValidValue throws a ConstraintException, and since the
            ' assignment never happens, the field keeps its old value.
            Me._Name = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Code() As String
        Get
            Return Me._Code
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Code")
            Me._Code = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderNonOperationalDays_tlkpProviderNonOperationalDayType", "ProviderNonOperationalDay")>
    Public Property ProviderNonOperationalDays() As EntityCollection(Of ProviderNonOperationalDay)
        Get
            ' Returns the live EntityCollection, whose contents depend on what has been loaded or
            ' attached. Because it shares the association with the day's type reference, adding a
            ' day here also updates that day's navigation back to this type.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderNonOperationalDay)("CAREData.FK_tlnkProviderNonOperationalDays_tlkpProviderNonOperationalDayType", "ProviderNonOperationalDay")
        End Get
        Set(value As EntityCollection(Of ProviderNonOperationalDay))
            ' Nothing is ignored. A non-null collection, such as a deserialized one, is attached
            ' with InitializeRelatedCollection rather than replacing the existing collection
            ' object.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderNonOperationalDay)("CAREData.FK_tlnkProviderNonOperationalDays_tlkpProviderNonOperationalDayType", "ProviderNonOperationalDay", value)
            End If
        End Set
    End Property

End Class
