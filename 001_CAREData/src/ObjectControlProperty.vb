' Models one ObjectControlProperty entity, which carries the Integer keys of an ObjectControl and
' a Property, a required string Value and a SysLock flag. Every scalar member is non-nullable, and
' the shared factory fills all five through the tracked setters. Two pairs of navigation members,
' each pair being an entity member and its EntityReference, read and write the ObjectControl and
' Property relationships through the RelationshipManager. The ObjectControl pair uses the same
' relationship name as ObjectControl.ObjectControlProperties, so both classes describe one
' association from opposite ends.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ObjectControlProperty"),
 Serializable(),
 DataContract(IsReference:=True)>
Public Class ObjectControlProperty
    Inherits EntityObject

    ''' <summary>
    ''' Value is validated with nullability off. For example, CreateObjectControlProperty(1, 4, 9,
    ''' Nothing, False) sets ID, ObjectControlID and PropertyID, then throws a ConstraintException,
    ''' so no instance is returned. SysLock is a plain Boolean, so False is stored like any other
    ''' value.
    ''' </summary>
    Public Shared Function CreateObjectControlProperty(id As Integer, objectControlID As Integer, propertyID As Integer, value As String, sysLock As Boolean) As ObjectControlProperty
        Dim newProperty As New ObjectControlProperty()
        newProperty.ID = id
        newProperty.ObjectControlID = objectControlID
        newProperty.PropertyID = propertyID
        newProperty.Value = value
        newProperty.SysLock = sysLock

        Return newProperty
    End Function

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Reassigning the current ID skips both notifications, while a different value is
            ' reported as a key change to the tracker.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property ObjectControlID() As Integer
        Get
            Return _ObjectControlID
        End Get
        Set(value As Integer)
            ' There is no equality check here, so even an unchanged assignment raises both change
            ' notifications.
            ReportPropertyChanging("ObjectControlID")
            _ObjectControlID = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ObjectControlID")
        End Set
    End Property
    Private _ObjectControlID As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property PropertyID() As Integer
        Get
            Return _PropertyID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("PropertyID")
            _PropertyID = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PropertyID")
        End Set
    End Property
    Private _PropertyID As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property Value() As String
        Get
            Return _Value
        End Get
        Set(value As String)
            ReportPropertyChanging("Value")
            ' Passing False makes Nothing fail with a ConstraintException before the field is
            ' written, so the previous string stays in place and ReportPropertyChanged is not
            ' reached.
            _Value = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Value")
        End Set
    End Property
    Private _Value As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property SysLock() As Boolean
        Get
            Return _SysLock
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("SysLock")
            ' For a Boolean, SetValidValue returns its argument unchanged, so both True and False
            ' are stored as given.
            _SysLock = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SysLock")
        End Set
    End Property
    Private _SysLock As Boolean

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnore(), SoapIgnore(), DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData",
                                                "FK_tlnkObjectControlProperty_tlkpObjectControl",
                                                "ObjectControl")>
    Public Property ObjectControl() As ObjectControl
        Get
            ' Returns Nothing when the reference for
            ' FK_tlnkObjectControlProperty_tlkpObjectControl currently holds no ObjectControl.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                       GetRelatedReference(Of ObjectControl)("CAREData.FK_tlnkObjectControlProperty_tlkpObjectControl",
                                                             "ObjectControl").Value
        End Get
        Set(value As ObjectControl)
            ' Setting this member changes the association through the relationship manager. The
            ' relationship manager treats this as the other end of
            ' ObjectControl.ObjectControlProperties, so the assigned control's collection then
            ' includes this row.
            CType(Me, IEntityWithRelationships).RelationshipManager.
                         GetRelatedReference(Of ObjectControl)("CAREData.FK_tlnkObjectControlProperty_tlkpObjectControl",
                                                               "ObjectControl").Value = value
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False), DataMember()>
    Public Property ObjectControlReference() As EntityReference(Of ObjectControl)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                        GetRelatedReference(Of ObjectControl)("CAREData.FK_tlnkObjectControlProperty_tlkpObjectControl",
                                                              "ObjectControl")
        End Get
        Set(value As EntityReference(Of ObjectControl))
            ' Nothing is skipped. A supplied reference is bound to this entity under the
            ' ObjectControl role, and the DataMember attribute makes this the path a DataContract
            ' deserializer uses to restore it.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                        InitializeRelatedReference(Of ObjectControl)("CAREData.FK_tlnkObjectControlProperty_tlkpObjectControl",
                                                                     "ObjectControl", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnore(), SoapIgnore(), DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData",
                                                "FK_tlnkObjectControlProperty_tlkpProperty",
                                                "tlkpProperty")>
    Public Property [Property]() As [Property]
        Get
            ' Property is bracketed because it is a Visual Basic keyword. The getter returns
            ' Nothing when the tlkpProperty reference holds no entity.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                       GetRelatedReference(Of [Property])("CAREData.FK_tlnkObjectControlProperty_tlkpProperty",
                                                          "tlkpProperty").Value
        End Get
        Set(value As [Property])
            CType(Me, IEntityWithRelationships).RelationshipManager.
                         GetRelatedReference(Of [Property])("CAREData.FK_tlnkObjectControlProperty_tlkpProperty",
                                                            "tlkpProperty").Value = value
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False), DataMember()>
    Public Property PropertyReference() As EntityReference(Of [Property])
        Get
            ' The reference can be loaded, or its EntityKey read, even while Value is Nothing.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                        GetRelatedReference(Of [Property])("CAREData.FK_tlnkObjectControlProperty_tlkpProperty",
                                                           "tlkpProperty")
        End Get
        Set(value As EntityReference(Of [Property]))
            ' Follows the same rule as ObjectControlReference: Nothing leaves the current
            ' reference untouched.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                        InitializeRelatedReference(Of [Property])("CAREData.FK_tlnkObjectControlProperty_tlkpProperty",
                                                                  "tlkpProperty", value)
            End If
        End Set
    End Property

End Class
