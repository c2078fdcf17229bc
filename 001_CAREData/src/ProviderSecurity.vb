' Maps a per-user, per-provider permission row onto an Entity Framework EntityObject. It holds
' four required Boolean flags for view, add, edit and delete, an optional note, and references to
' the related Provider and User. The factory takes every non-nullable value, so a new row is
' complete before it is added to a context. Scalar setters report through ReportPropertyChanging
' and ReportPropertyChanged for change tracking, while the Provider and User references are read
' and written through the relationship manager. UserID and ProviderID are stored as scalars beside
' those references, and nothing in this class copies one into the other.
Option Strict On


Imports System
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<System.Serializable()> _
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderSecurity")> _
<System.Runtime.Serialization.DataContractAttribute(IsReference:=true)> _
Public Class ProviderSecurity
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new ProviderSecurity object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="userID">Initial value of the UserID property.</param>
    '''<param name="providerID">Initial value of the ProviderID property.</param>
    '''<param name="canView">Initial value of the CanView property.</param>
    '''<param name="canAdd">Initial value of the CanAdd property.</param>
    '''<param name="canEdit">Initial value of the CanEdit property.</param>
    '''<param name="canDelete">Initial value of the CanDelete property.</param>
    Public Shared Function CreateProviderSecurity(id As Int32, userID As Int32, providerID As Int32, canView As Boolean, canAdd As Boolean, canEdit As Boolean, canDelete As Boolean) As ProviderSecurity
        ' Each assignment goes through the public setters, so change notifications are raised even
        ' on a new object that no context tracks yet; they only affect change tracking once the
        ' entity is attached.
        Dim providerSecurity_ As New ProviderSecurity
        providerSecurity_.ID = id
        providerSecurity_.UserID = userID
        ' Only the scalar foreign-key values are set here. Provider and User are left unrelated,
        ' so reading them on a freshly made object gives Nothing.
        providerSecurity_.ProviderID = providerID
        providerSecurity_.CanView = canView
        providerSecurity_.CanAdd = canAdd
        providerSecurity_.CanEdit = canEdit
        providerSecurity_.CanDelete = canDelete
        Return providerSecurity_
    End Function
    
    #End Region
    #Region "Primitive Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), DataMemberAttribute()> _
    Public Property ID As Int32
        Get
            Return Me._ID
        End Get
        Set
            ' Assigning the current key does nothing. A real key change on an entity the context
            ' already tracks is rejected by the change tracker, so set the key before attaching.
            If Me._ID <> Value Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Int32
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property UserID As Int32
        Get
            Return Me._UserID
        End Get
        Set
            ' Unlike ID, there is no equality check, so assigning the same UserID again still
            ' raises both notifications and marks the property modified.
            Me.ReportPropertyChanging("UserID")
            Me._UserID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("UserID")
        End Set
    End Property
    Private _UserID As Int32
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property ProviderID As Int32
        Get
            Return Me._ProviderID
        End Get
        Set
            ' This setter changes only the scalar; it does not touch ProviderReference or the
            ' Provider property.
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Int32
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property CanView As Boolean
        Get
            Return Me._CanView
        End Get
        Set
            ' The four permission flags are independent and no combination is rejected here. For
            ' example, a row can have CanEdit True and CanView False.
            Me.ReportPropertyChanging("CanView")
            Me._CanView = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("CanView")
        End Set
    End Property
    Private _CanView As Boolean
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property CanAdd As Boolean
        Get
            Return Me._CanAdd
        End Get
        Set
            Me.ReportPropertyChanging("CanAdd")
            Me._CanAdd = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("CanAdd")
        End Set
    End Property
    Private _CanAdd As Boolean
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property CanEdit As Boolean
        Get
            Return Me._CanEdit
        End Get
        Set
            Me.ReportPropertyChanging("CanEdit")
            Me._CanEdit = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("CanEdit")
        End Set
    End Property
    Private _CanEdit As Boolean
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property CanDelete As Boolean
        Get
            Return Me._CanDelete
        End Get
        Set
            ' An object made with New instead of the factory starts with all four flags False,
            ' since that is the default value of a Boolean field.
            Me.ReportPropertyChanging("CanDelete")
            Me._CanDelete = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("CanDelete")
        End Set
    End Property
    Private _CanDelete As Boolean
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property Notes As String
        Get
            Return Me._Notes
        End Get
        Set
            Me.ReportPropertyChanging("Notes")
            ' Notes is the only nullable scalar of this entity, hence True as the second argument.
            ' The other setters use the value-type overload, which has no null case.
            Me._Notes = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("Notes")
        End Set
    End Property
    Private _Notes As String
    
    #End Region
    #Region "Navigation Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderSecurity_tblProvider", "Provider")> _
    Public Property Provider As Provider
        Get
            ' Value is Nothing both when no provider is related and when the related provider has
            ' not been loaded; ProviderReference.IsLoaded tells the two apart.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderSecurity_tblProvider", "Provider").Value
        End Get
        Set
            ' Assigning Nothing removes the relationship from this end, while assigning a Provider
            ' relates this row to it through the relationship manager.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderSecurity_tblProvider", "Provider").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Browsable(false) hides the raw EntityReference from property grids and designers. DataMember
    ''' keeps it in DataContract serialization, so the reference travels with the entity.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ProviderReference As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderSecurity_tblProvider", "Provider")
        End Get
        Set
            ' Nothing is ignored here as well, so a deserializer that has no reference to give
            ' leaves the existing one in place.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tlnkProviderSecurity_tblProvider", "Provider", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderSecurity_tlkpUser", "User")> _
    Public Property User As User
        Get
            ' This uses the same lookup as Provider, against the FK_tlnkProviderSecurity_tlkpUser
            ' relationship. The role string User must match the model's end of that relationship.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tlnkProviderSecurity_tlkpUser", "User").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tlnkProviderSecurity_tlkpUser", "User").Value = value
        End Set
    End Property
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property UserReference As EntityReference(Of User)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tlnkProviderSecurity_tlkpUser", "User")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' A non-null reference is handed to the relationship manager rather than stored,
                ' so this class keeps no field for the User relationship.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.FK_tlnkProviderSecurity_tlkpUser", "User", value)
            End If
        End Set
    End Property
    
    #End Region
End Class
