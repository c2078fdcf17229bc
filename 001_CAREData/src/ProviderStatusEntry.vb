' Maps one dated status assignment for a provider onto an Entity Framework EntityObject. It links
' a Provider to a ProviderStatus and carries optional start and stop dates, a memo, and entry and
' update audit fields. The factory sets the key and the two required foreign-key scalars,
' ProviderID and StatusID; every other scalar is nullable and starts as Nothing. Scalar setters
' report each change for change tracking, and the Provider and ProviderStatus navigation
' properties are resolved through the relationship manager. The ProviderStatus reference is the
' other end of ProviderStatus.ProviderStatusEntries, so a change on either side shows on the
' other.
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
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderStatusEntry")> _
<System.Runtime.Serialization.DataContractAttribute(IsReference:=true)> _
Public Class ProviderStatusEntry
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new ProviderStatusEntry object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="providerID">Initial value of the ProviderID property.</param>
    '''<param name="statusID">Initial value of the StatusID property.</param>
    Public Shared Function CreateProviderStatusEntry(id As Int32, providerID As Int32, statusID As Int32) As ProviderStatusEntry
        ' Dates, memo and audit fields are not filled here. A caller that needs EntryDate or
        ' EntryUserID recorded must set them after the factory returns.
        Dim providerStatusEntry_ As New ProviderStatusEntry
        providerStatusEntry_.ID = id
        providerStatusEntry_.ProviderID = providerID
        providerStatusEntry_.StatusID = statusID
        Return providerStatusEntry_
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
            ' Assigning the current key does nothing. Change the key only before the entity is
            ' attached, because the change tracker refuses key changes on tracked entities.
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
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property StatusStartDate As System.Nullable(Of Date)
        Get
            Return Me._StatusStartDate
        End Get
        Set
            Me.ReportPropertyChanging("StatusStartDate")
            ' For Nullable(Of Date), SetValidValue passes the value through. Nothing clears the
            ' start date, and any Date is accepted.
            Me._StatusStartDate = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("StatusStartDate")
        End Set
    End Property
    Private _StatusStartDate As System.Nullable(Of Date)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property StatusStopDate As System.Nullable(Of Date)
        Get
            Return Me._StatusStopDate
        End Get
        Set
            Me.ReportPropertyChanging("StatusStopDate")
            ' The start and stop dates are set independently and not compared in this class. Each
            ' one is stored exactly as given, whatever its order relative to the other.
            Me._StatusStopDate = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("StatusStopDate")
        End Set
    End Property
    Private _StatusStopDate As System.Nullable(Of Date)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property StatusMemo As String
        Get
            Return Me._StatusMemo
        End Get
        Set
            Me.ReportPropertyChanging("StatusMemo")
            ' The memo is nullable text and is stored unchanged, with no trimming or length check
            ' here.
            Me._StatusMemo = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("StatusMemo")
        End Set
    End Property
    Private _StatusMemo As String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property UpdateUserID As System.Nullable(Of Int32)
        Get
            Return Me._UpdateUserID
        End Get
        Set
            Me.ReportPropertyChanging("UpdateUserID")
            ' UpdateUserID and EntryUserID are plain nullable integers with no navigation
            ' property. No relationship manager is involved, so nothing here checks that they name
            ' an existing user.
            Me._UpdateUserID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As System.Nullable(Of Int32)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property UpdateDate As System.Nullable(Of Date)
        Get
            Return Me._UpdateDate
        End Get
        Set
            Me.ReportPropertyChanging("UpdateDate")
            ' UpdateDate is not stamped automatically; it changes only when a caller assigns it.
            Me._UpdateDate = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As System.Nullable(Of Date)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property EntryUserID As System.Nullable(Of Int32)
        Get
            Return Me._EntryUserID
        End Get
        Set
            Me.ReportPropertyChanging("EntryUserID")
            ' Like UpdateUserID, this setter raises notifications and marks the property modified
            ' even when the value is unchanged.
            Me._EntryUserID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As System.Nullable(Of Int32)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property EntryDate As System.Nullable(Of Date)
        Get
            Return Me._EntryDate
        End Get
        Set
            Me.ReportPropertyChanging("EntryDate")
            ' EntryDate is likewise set only by callers; nothing in the class fills it on
            ' creation.
            Me._EntryDate = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As System.Nullable(Of Date)
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property ProviderID As Int32
        Get
            Return Me._ProviderID
        End Get
        Set
            Me.ReportPropertyChanging("ProviderID")
            ' This changes only the scalar. The Provider reference below is a separate property
            ' reached through the relationship manager, and this setter does not update it.
            Me._ProviderID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Int32
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property StatusID As Int32
        Get
            Return Me._StatusID
        End Get
        Set
            Me.ReportPropertyChanging("StatusID")
            ' StatusID and the ProviderStatus reference both describe the status. This setter
            ' writes only the scalar.
            Me._StatusID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("StatusID")
        End Set
    End Property
    Private _StatusID As Int32
    
    #End Region
    #Region "Navigation Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderStatus_tblProvider", "Provider")> _
    Public Property Provider As Provider
        Get
            ' Value is Nothing both when no provider is related and when it has not been loaded.
            ' ProviderReference.IsLoaded distinguishes the two.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderStatus_tblProvider", "Provider").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderStatus_tblProvider", "Provider").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Browsable(false) keeps the raw reference out of property grids, while DataMember keeps it in
    ''' DataContract serialization.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ProviderReference As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderStatus_tblProvider", "Provider")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tlnkProviderStatus_tblProvider", "Provider", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderStatus_tlkpProviderStatus", "tlkpProviderStatus")> _
    Public Property ProviderStatus As ProviderStatus
        Get
            ' This reads the role tlkpProviderStatus, the opposite end of the role
            ' tlnkProviderStatus that ProviderStatus.ProviderStatusEntries reads. Sharing that
            ' relationship is what ties the two properties together.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderStatus)("CAREData.FK_tlnkProviderStatus_tlkpProviderStatus", "tlkpProviderStatus").Value
        End Get
        Set
            ' Assigning a different status moves this entry out of the old status's
            ' ProviderStatusEntries and into the new one's. Assigning Nothing removes it from the
            ' old collection.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderStatus)("CAREData.FK_tlnkProviderStatus_tlkpProviderStatus", "tlkpProviderStatus").Value = value
        End Set
    End Property
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ProviderStatusReference As EntityReference(Of ProviderStatus)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderStatus)("CAREData.FK_tlnkProviderStatus_tlkpProviderStatus", "tlkpProviderStatus")
        End Get
        Set
            ' Assigning Nothing is ignored, so a deserializer without a reference leaves the
            ' existing one unchanged.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProviderStatus)("CAREData.FK_tlnkProviderStatus_tlkpProviderStatus", "tlkpProviderStatus", value)
            End If
        End Set
    End Property
    
    #End Region
End Class
