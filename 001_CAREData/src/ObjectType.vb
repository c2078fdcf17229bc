' Defines the ObjectType entity, with a Byte key, a required Name, and a SecurityObjects
' collection of [Object] entities reached through the FK_tlkpObject_tlkpObjectType relationship.
' Each scalar write is wrapped in change notifications around SetValidValue, and the factory sets
' both scalars.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ObjectType"),
 Serializable(),
 DataContract(IsReference:=True)>
Public Class ObjectType
    Inherits EntityObject


    ''' <summary>
    ''' Because id is a Byte, only keys 0 through 255 fit. If name is Nothing, the Name setter
    ''' throws a ConstraintException after ID has already been assigned.
    ''' </summary>
    Public Shared Function CreateObjectType(id As Byte, name As String) As ObjectType
        Dim newType As New ObjectType()
        newType.ID = id
        newType.Name = name
        Return newType
    End Function

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property ID() As Byte
        Get
            Return _ID
        End Get
        Set(value As Byte)
            ' Comparing before notifying means that CreateObjectType(0, "x") on a fresh instance,
            ' whose _ID already defaults to 0, raises no ID notifications at all.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Byte

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            ' False makes Nothing fail with a ConstraintException, and the previous name is kept.
            _Name = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnore(), SoapIgnore(), DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpObject_tlkpObjectType", "tlkpObject")>
    Public Property SecurityObjects() As EntityCollection(Of [Object])
        Get
            ' The member is named SecurityObjects, but it holds [Object] entities under the role
            ' tlkpObject. An empty collection can mean that none are related or that none are
            ' loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                        GetRelatedCollection(Of [Object])("CAREData.FK_tlkpObject_tlkpObjectType",
                                                          "tlkpObject")
        End Get
        Set(value As EntityCollection(Of [Object]))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                        InitializeRelatedCollection(Of [Object])("CAREData.FK_tlkpObject_tlkpObjectType",
                                                                 "tlkpObject", value)
            End If
        End Set
    End Property

End Class
