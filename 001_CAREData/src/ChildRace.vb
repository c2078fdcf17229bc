' Represents a record that ties a child to a race as an Entity Framework entity whose scalar
' columns are change-tracked and whose navigation properties are resolved through the inherited
' RelationshipManager. The scalar setters report changes before and after each field write, and
' the ID setter does so only when the value differs. Besides the Race association, the entity
' takes part in a self-referencing association, FK_tlnkChildRace_tlnkChildRace, whose two roles
' appear as tlnkChildRace1 and tlnkChildRace2, each with an EntityReference counterpart.
' CreateChildRace sets the three non-nullable columns.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ChildRace")>
<DataContractAttribute(IsReference:=True)>
Public Class ChildRace
    Inherits EntityObject

    Private _ID As Integer
    Private _ChildID As Integer
    Private _RaceID As Integer

    ''' <summary>
    ''' Sets only ID, ChildID and RaceID through their setters. For example, CreateChildRace(4, 9,
    ''' 2) raises notifications for all three because 4 differs from the initial _ID of 0.
    ''' </summary>
    Public Shared Function CreateChildRace(id As Integer, childID As Integer, raceID As Integer) As ChildRace
        Return New ChildRace() With {.ID = id, .ChildID = childID, .RaceID = raceID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Assigning the key its current value is a no-op, so no key change reaches the change
            ' tracker of an attached entity.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute>
    Public Property ChildID As Integer
        Get
            Return _ChildID
        End Get
        Set(value As Integer)
            ' Every assignment is reported, even when it repeats the current value; Changing has
            ' to precede the write so that the original value is still available.
            ReportPropertyChanging("ChildID")
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute>
    Public Property RaceID As Integer
        Get
            Return _RaceID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("RaceID")
            _RaceID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RaceID")
        End Set
    End Property

    <XmlIgnore>
    <SoapIgnore>
    <DataMemberAttribute>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildRace_tlkpRace", "Race")>
    Public Property Child As Race
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Race)("CAREData.FK_tlnkChildRace_tlkpRace", "Race").Value
        End Get
        Set(value As Race)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Race)("CAREData.FK_tlnkChildRace_tlkpRace", "Race").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute>
    Public Property ChildReference As EntityReference(Of Race)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Race)("CAREData.FK_tlnkChildRace_tlkpRace", "Race")
        End Get
        Set(value As EntityReference(Of Race))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Race)("CAREData.FK_tlnkChildRace_tlkpRace", "Race", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the related Race through the Race role of FK_tlnkChildRace_tlkpRace. A Nothing
    ''' result means that no Race is attached or loaded.
    ''' </summary>
    <XmlIgnore>
    <SoapIgnore>
    <DataMemberAttribute>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildRace_tlkpRace", "Race")>
    Public Property Race As Race
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Race)("CAREData.FK_tlnkChildRace_tlkpRace", "Race").Value
        End Get
        Set(value As Race)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Race)("CAREData.FK_tlnkChildRace_tlkpRace", "Race").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute>
    Public Property RaceReference As EntityReference(Of Race)
        Get
            ' Returns the EntityReference itself, so callers can use its Load or EntityKey members
            ' rather than only the resolved Value.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Race)("CAREData.FK_tlnkChildRace_tlkpRace", "Race")
        End Get
        Set(value As EntityReference(Of Race))
            ' Nothing is ignored, and a non-null reference is handed to InitializeRelatedReference
            ' so that a deserialized reference can be restored.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Race)("CAREData.FK_tlnkChildRace_tlkpRace", "Race", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' One end of the self-referencing association: this property follows the ChildRace1 role and
    ''' returns the ChildRace entity at that end, or Nothing.
    ''' </summary>
    <XmlIgnore>
    <SoapIgnore>
    <DataMemberAttribute>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildRace_tlnkChildRace", "ChildRace1")>
    Public Property tlnkChildRace1 As ChildRace
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ChildRace)("CAREData.FK_tlnkChildRace_tlnkChildRace", "ChildRace1").Value
        End Get
        Set(value As ChildRace)
            ' Setting Nothing here removes this entity's link through the ChildRace1 role.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ChildRace)("CAREData.FK_tlnkChildRace_tlnkChildRace", "ChildRace1").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute>
    Public Property tlnkChildRace1Reference As EntityReference(Of ChildRace)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ChildRace)("CAREData.FK_tlnkChildRace_tlnkChildRace", "ChildRace1")
        End Get
        Set(value As EntityReference(Of ChildRace))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ChildRace)("CAREData.FK_tlnkChildRace_tlnkChildRace", "ChildRace1", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The opposite end of the same association, reached through the ChildRace role, so
    ''' tlnkChildRace1 and tlnkChildRace2 look in opposite directions along one relationship.
    ''' </summary>
    <XmlIgnore>
    <SoapIgnore>
    <DataMemberAttribute>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildRace_tlnkChildRace", "ChildRace")>
    Public Property tlnkChildRace2 As ChildRace
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ChildRace)("CAREData.FK_tlnkChildRace_tlnkChildRace", "ChildRace").Value
        End Get
        Set(value As ChildRace)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ChildRace)("CAREData.FK_tlnkChildRace_tlnkChildRace", "ChildRace").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute>
    Public Property tlnkChildRace2Reference As EntityReference(Of ChildRace)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ChildRace)("CAREData.FK_tlnkChildRace_tlnkChildRace", "ChildRace")
        End Get
        Set(value As EntityReference(Of ChildRace))
            ' Keeps the existing reference when given Nothing, as the other Reference setters in
            ' this class do.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ChildRace)("CAREData.FK_tlnkChildRace_tlnkChildRace", "ChildRace", value)
            End If
        End Set
    End Property
End Class
