' Maps one row that ties a Group to an Object entity, with four Boolean flags named for view, add,
' edit and delete. CreateSecurityRight takes every non-nullable scalar, so a row built through it
' has all seven values set. Setters report each write to the change tracker, and only ID skips
' unchanged values. The group and object are reachable two ways: as integers in GroupID and
' ObjectID, and as navigation properties that the relationship manager resolves on demand.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<System.Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", [Name]:="SecurityRight"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class SecurityRight
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
   
    ''' <summary>
    ''' Integers default to 0 and flags to False, so a row not built by CreateSecurityRight starts
    ''' with zero IDs and no flag set.
    ''' </summary>
    Private _ID, _GroupID, _ObjectID As Integer
    Private _CanView, _CanAdd, _CanEdit, _CanDelete As Boolean
    ''' <summary>
    ''' Hidden is a plain public field with no EDM or DataMember attribute, so the model neither
    ''' maps nor tracks it, data-contract serialization omits it, and its value lives only on this
    ''' instance.
    ''' </summary>
    Public Hidden As Boolean
    
    '''''<summary>
    '''''Create a new SecurityRight object.
    '''''</summary>
    '''''<param name="id">Initial value of the ID property.</param>
    '''''<param name="groupID">Initial value of the GroupID property.</param>
    '''''<param name="objectID">Initial value of the ObjectID property.</param>
    '''''<param name="canView">Initial value of the CanView property.</param>
    '''''<param name="canAdd">Initial value of the CanAdd property.</param>
    '''''<param name="canEdit">Initial value of the CanEdit property.</param>
    '''''<param name="canDelete">Initial value of the CanDelete property.</param>
    Public Shared Function CreateSecurityRight(id As Integer, groupID As Integer, objectID As Integer, canView As Boolean, canAdd As Boolean, canEdit As Boolean, canDelete As Boolean) As SecurityRight
        ' For example, CreateSecurityRight(10, 2, 7, True, False, False, False) gives row 10 for
        ' group 2 and object 7 with only CanView set.
        Dim securityRight As SecurityRight = New SecurityRight()
        securityRight.ID = id
        securityRight.GroupID = groupID
        securityRight.ObjectID = objectID
        securityRight.CanView = canView
        securityRight.CanAdd = canAdd
        securityRight.CanEdit = canEdit
        securityRight.CanDelete = canDelete
        Return securityRight
    End Function
    
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set
            ' As in the other entities, an unchanged ID raises no events.
            If (_ID <> Value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(Value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()> _
    Public Property GroupID() As Integer
        Get
            Return _GroupID
        End Get
        Set
            ' Reported on every write, even of the same value, so the tracker may treat GroupID as
            ' modified.
            ReportPropertyChanging("GroupID")
            _GroupID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("GroupID")
        End Set
    End Property
    
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()> _
    Public Property ObjectID() As Integer
        Get
            Return _ObjectID
        End Get
        Set
            ReportPropertyChanging("ObjectID")
            _ObjectID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("ObjectID")
        End Set
    End Property
    
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()> _
    Public Property CanView() As Boolean
        Get
            Return _CanView
        End Get
        Set
            ' The four flags are independent: nothing here turns CanView on when CanEdit or
            ' CanDelete is set.
            ReportPropertyChanging("CanView")
            _CanView = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("CanView")
        End Set
    End Property
    
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()> _
    Public Property CanAdd() As Boolean
        Get
            Return _CanAdd
        End Get
        Set
            ReportPropertyChanging("CanAdd")
            _CanAdd = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("CanAdd")
        End Set
    End Property
    
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()> _
    Public Property CanEdit() As Boolean
        Get
            Return _CanEdit
        End Get
        Set
            ReportPropertyChanging("CanEdit")
            _CanEdit = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("CanEdit")
        End Set
    End Property
    
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()> _
    Public Property CanDelete() As Boolean
        Get
            Return _CanDelete
        End Get
        Set
            ReportPropertyChanging("CanDelete")
            _CanDelete = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("CanDelete")
        End Set
    End Property
    
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkSecurity_tlkpGroup", "tlkpGroup"),  _
     System.Xml.Serialization.XmlIgnoreAttribute,  _
     System.Runtime.Serialization.DataMemberAttribute,  _
     SoapIgnoreAttribute>  _
    Public Property Group() As Group
        Get
            ' Value is Nothing until the group is loaded or attached, so Nothing here does not by
            ' itself mean GroupID is unset.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Group)("CAREData.FK_tlnkSecurity_tlkpGroup", "tlkpGroup").Value
        End Get
        Set
            ' Writing Value moves this row to another group through the relationship manager, and
            ' writing Nothing removes the link.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Group)("CAREData.FK_tlnkSecurity_tlkpGroup", "tlkpGroup").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden from property grids but kept in data-contract output, so the reference and its key
    ''' travel with the entity.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property GroupReference() As EntityReference(Of Group)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Group)("CAREData.FK_tlnkSecurity_tlkpGroup", "tlkpGroup")
        End Get
        Set
            ' A non-null reference is attached through InitializeRelatedReference; Nothing is
            ' ignored and the current reference stays.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Group)("CAREData.FK_tlnkSecurity_tlkpGroup", "tlkpGroup", Value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Object is a keyword, so the property and its type are written in brackets; the generic calls
    ''' below need an entity type, so [Object] names the model's Object entity here, not the
    ''' built-in Object.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkSecurity_tlkpObject", "tlkpObject"),  _
     System.Xml.Serialization.XmlIgnoreAttribute,  _
     System.Runtime.Serialization.DataMemberAttribute,  _
     SoapIgnoreAttribute>  _
    Public Property [Object]() As [Object]
        Get
            ' Uses the association FK_tlnkSecurity_tlkpObject with the role tlkpObject; these
            ' strings must match the model or the lookup throws.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of [Object])("CAREData.FK_tlnkSecurity_tlkpObject", "tlkpObject").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of [Object])("CAREData.FK_tlnkSecurity_tlkpObject", "tlkpObject").Value = value
        End Set
    End Property
    
    <System.ComponentModel.BrowsableAttribute(false),  _
     DataMemberAttribute()> _
    Public Property ObjectReference() As EntityReference(Of [Object])
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of [Object])("CAREData.FK_tlnkSecurity_tlkpObject", "tlkpObject")
        End Get
        Set
            ' Follows the same rule as GroupReference: Nothing is ignored.
            If (Not (Value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of [Object])("CAREData.FK_tlnkSecurity_tlkpObject", "tlkpObject", Value)
            End If
        End Set
    End Property
    
End Class
