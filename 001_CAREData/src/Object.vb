''' <summary>
''' Entity Framework entity for an object row with an integer key, a required name and short alias,
''' and a byte type ID. It also has an optional description and an optional CARENET name. A single
''' reference reaches the object's type, and collections reach its controls and security rights; the
''' entity's RelationshipManager resolves all of them. The class name is bracketed because Object is
''' a Visual Basic keyword. Written without brackets, Object in this code still means System.Object.
''' </summary>
<System.Serializable()>
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Object")>
<System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Public Class [Object]
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

    Public Sub New()
    End Sub

#Region "Factory Method"

    ''' <summary>
    ''' Create a new Object object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="name">Initial value of the Name property.</param>
    ''' <param name="alias">Initial value of the Alias property.</param>
    ''' <param name="objectTypeID">Initial value of the ObjectTypeID property.</param>
    Public Shared Function CreateObject(ByVal id As Integer, ByVal name As String, ByVal [alias] As String, ByVal objectTypeID As Byte) As [Object]
        ' All four factory arguments go through their setters, so name and alias must both be
        ' non-Nothing. Description and CARENETObjectName stay Nothing. For example,
        ' CreateObject(1, "A", "B", 7) gives ID 1 and ObjectTypeID 7.
        Dim [object] As [Object] = New [Object]()
        [object].ID = id
        [object].Name = name
        [object].Alias = [alias]
        [object].ObjectTypeID = objectTypeID
        Return [object]
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' Object ID number
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' Because of the equality guard, only a key that differs is reported. Assigning 0 to a
            ' fresh instance changes nothing.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' Object name
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Name")
            _Name = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    ''' <summary>
    ''' Object short name
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property [Alias]() As String
        Get
            Return _Alias
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Alias")
            ' Alias is non-nullable like Name, so SetValidValue with False throws on Nothing. The
            ' reported property name is Alias without brackets, which matches the model's name.
            _Alias = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Alias")
        End Set
    End Property
    Private _Alias As String

    ''' <summary>
    ''' Object description
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Description")
            ' Description is nullable, so Nothing is kept as it is.
            _Description = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

    ''' <summary>
    ''' Object type
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ObjectTypeID() As Byte
        Get
            Return _ObjectTypeID
        End Get
        Set(ByVal value As Byte)
            ' The type ID has a Byte range of 0 through 255. Unlike ID, this setter reports a
            ' change even when the value is unchanged.
            ReportPropertyChanging("ObjectTypeID")
            _ObjectTypeID = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ObjectTypeID")
        End Set
    End Property
    Private _ObjectTypeID As Byte

    ''' <summary>
    ''' The short name of the object, used by the CARENET program
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property CARENETObjectName() As String
        Get
            Return _CARENETObjectName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CARENETObjectName")
            ' CARENETObjectName is nullable, so it may stay Nothing, as the factory leaves it.
            _CARENETObjectName = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CARENETObjectName")
        End Set
    End Property
    Private _CARENETObjectName As String

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' Object type
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(), System.Xml.Serialization.SoapIgnoreAttribute(), System.Runtime.Serialization.DataMemberAttribute(), System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpObject_tlkpObjectType", "tlkpObjectType")>
    Public Property ObjectType() As ObjectType
        Get
            ' Reads the related ObjectType through the reference's Value. That value is Nothing
            ' when no related type is loaded or attached.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ObjectType)("CAREData.FK_tlkpObject_tlkpObjectType", "tlkpObjectType").Value
        End Get
        Set(ByVal value As ObjectType)
            ' Assigning Nothing clears the relationship on the reference. A non-null type becomes
            ' the related end.
            CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ObjectType)("CAREData.FK_tlkpObject_tlkpObjectType", "tlkpObjectType").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself, so callers can load the related type or read its key.
    ''' BrowsableAttribute False hides it from designers and property grids.
    ''' </summary>
    <System.Runtime.Serialization.DataMemberAttribute()>
    <System.ComponentModel.BrowsableAttribute(False)>
    Public Property ObjectTypeReference() As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ObjectType)
        Get
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ObjectType)("CAREData.FK_tlkpObject_tlkpObjectType", "tlkpObjectType")
        End Get
        Set(ByVal value As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ObjectType))
            ' Assigning Nothing is ignored. A non-null reference is registered for this
            ' relationship, as when deserialization supplies one.
            If (Not value Is Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ObjectType)("CAREData.FK_tlkpObject_tlkpObjectType", "tlkpObjectType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Object controls
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(), System.Xml.Serialization.SoapIgnoreAttribute(), System.Runtime.Serialization.DataMemberAttribute(), System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpObjectControl_tlkpObject", "tlkpObjectControl")>
    Public Property ObjectControls() As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of ObjectControl)
        Get
            ' Returns the controls that belong to this object, fetched anew from the
            ' RelationshipManager under FK_tlkpObjectControl_tlkpObject.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ObjectControl)("CAREData.FK_tlkpObjectControl_tlkpObject", "tlkpObjectControl")
        End Get
        Set(ByVal value As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of ObjectControl))
            ' This has the same Nothing guard as the other navigation setters, so a registered
            ' collection is never dropped by a Nothing assignment.
            If (Not value Is Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ObjectControl)("CAREData.FK_tlkpObjectControl_tlkpObject", "tlkpObjectControl", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Security rights
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(), System.Xml.Serialization.SoapIgnoreAttribute(), System.Runtime.Serialization.DataMemberAttribute(), System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkSecurity_tlkpObject", "tlnkSecurity")>
    Public Property SecurityRights() As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of SecurityRight)
        Get
            ' The property is named SecurityRights, while the relationship and role use
            ' tlnkSecurity. The strings, not the property name, decide what is looked up.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of SecurityRight)("CAREData.FK_tlnkSecurity_tlkpObject", "tlnkSecurity")
        End Get
        Set(ByVal value As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of SecurityRight))
            ' A Nothing value leaves the existing rights collection in place.
            If (Not value Is Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of SecurityRight)("CAREData.FK_tlnkSecurity_tlkpObject", "tlnkSecurity", value)
            End If
        End Set
    End Property

#End Region
End Class
