' Represents a race lookup row as an Entity Framework entity in which only the integer key is
' required, and both Name and Code accept Nothing. The factory therefore takes just the ID. The
' navigation property returns the ChildRace rows that share this race's association.
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Runtime.Serialization.Json
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Core.EntityClient

<Serializable(), _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Race"), _
 DataContractAttribute(IsReference:=True)> _
Public Class Race
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new Race object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateRace(id As Integer) As Race
        ' CreateRace(7) yields an entity with ID 7 whose Name and Code are still Nothing.
        Dim _race As New Race()
        _race.ID = id
        Return _race
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Reassigning the current key raises no change notification, unlike the string setters
            ' below.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            ' True permits Nothing, so clearing a name is a valid write, and the tracker is still
            ' notified of it.
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     DataMemberAttribute()> _
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(value As String)
            ReportPropertyChanging("Code")
            _Code = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

#End Region

#Region "Navigation Properties"

    <XmlIgnoreAttribute(), _
     SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildRace_tlkpRace", "tlnkChildRace")> _
    Public Property tlnkChildRaces() As EntityCollection(Of ChildRace)
        Get
            ' The role name tlnkChildRace must match the model's end name. The collection is the
            ' relationship manager's own, so adding to it relates the ChildRace to this race.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildRace)("CAREData.FK_tlnkChildRace_tlkpRace", "tlnkChildRace")
        End Get
        Set(value As EntityCollection(Of ChildRace))
            ' Nothing assignments are dropped, which keeps an absent member from wiping the
            ' relationship during deserialization.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildRace)("CAREData.FK_tlnkChildRace_tlkpRace", "tlnkChildRace", value)
            End If
        End Set
    End Property

#End Region

End Class
