' Maps a provider status lookup record onto an Entity Framework EntityObject, with a required
' name, an optional code, RedFlag and Inactive flags, and the collection of ProviderStatusEntry
' rows that point at it. Scalar setters report each change to the change tracker, and the
' collection comes from the relationship manager. ProviderStatusEntry.ProviderStatus reads the
' same relationship from the other end, so the relationship manager keeps the two sides in step.
Option Strict On


Imports System
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<System.Serializable()> _
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderStatus")> _
<System.Runtime.Serialization.DataContractAttribute(IsReference:=true)> _
Public Class ProviderStatus
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new ProviderStatus object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    '''<param name="redFlag">Initial value of the RedFlag property.</param>
    '''<param name="inactive">Initial value of the Inactive property.</param>
    Public Shared Function CreateProviderStatus(id As Int32, name As String, redFlag As Boolean, inactive As Boolean) As ProviderStatus
        ' Name is non-nullable in the model, so the factory requires it. Passing Nothing makes the
        ' Name setter throw before the object is returned.
        Dim providerStatus_ As New ProviderStatus
        providerStatus_.ID = id
        providerStatus_.Name = name
        providerStatus_.RedFlag = redFlag
        providerStatus_.Inactive = inactive
        Return providerStatus_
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
            ' The equality guard turns assigning the current key into a no-op, which avoids the
            ' change tracker's refusal of key changes on tracked entities.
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
    Public Property Name As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            ' False tells SetValidValue that Nothing is not allowed, so assigning Nothing throws a
            ' ConstraintException. An empty string is still accepted.
            Me._Name = StructuralObject.SetValidValue(Value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property Code As String
        Get
            Return Me._Code
        End Get
        Set
            Me.ReportPropertyChanging("Code")
            ' Code, by contrast, passes True and may be Nothing.
            Me._Code = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property RedFlag As Boolean
        Get
            Return Me._RedFlag
        End Get
        Set
            Me.ReportPropertyChanging("RedFlag")
            ' RedFlag and Inactive are independent. Nothing here stops a status from being both
            ' flagged and inactive.
            Me._RedFlag = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("RedFlag")
        End Set
    End Property
    Private _RedFlag As Boolean
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), DataMemberAttribute()> _
    Public Property Inactive As Boolean
        Get
            Return Me._Inactive
        End Get
        Set
            Me.ReportPropertyChanging("Inactive")
            Me._Inactive = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("Inactive")
        End Set
    End Property
    Private _Inactive As Boolean
    
    #End Region
    #Region "Navigation Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderStatus_tlkpProviderStatus", "tlnkProviderStatus")> _
    Public Property ProviderStatusEntries As EntityCollection(Of ProviderStatusEntry)
        Get
            ' Both this property and ProviderStatusEntry.ProviderStatus name the same
            ' relationship. So adding an entry here sets that entry's ProviderStatus to this
            ' object, and setting an entry's ProviderStatus adds it to this collection.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderStatusEntry)("CAREData.FK_tlnkProviderStatus_tlkpProviderStatus", "tlnkProviderStatus")
        End Get
        Set
            ' Assigning Nothing is ignored, so clearing the entries means removing them from the
            ' collection, not setting the property.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderStatusEntry)("CAREData.FK_tlnkProviderStatus_tlkpProviderStatus", "tlnkProviderStatus", value)
            End If
        End Set
    End Property
    
    #End Region
End Class
