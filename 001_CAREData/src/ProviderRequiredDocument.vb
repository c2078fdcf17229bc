' Maps one required-document record of the CAREData model onto an Entity Framework EntityObject,
' with a key, three nullable text fields and two collections of link entities. Each scalar setter
' wraps its assignment in ReportPropertyChanging and ReportPropertyChanged so the object context's
' change tracker records the edit. The collections are not kept in fields; they are fetched from
' the relationship manager on every access. Only the key is non-nullable, so the factory sets just
' ID.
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
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderRequiredDocument")> _
<System.Runtime.Serialization.DataContractAttribute(IsReference:=true)> _
Public Class ProviderRequiredDocument
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new ProviderRequiredDocument object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateProviderRequiredDocument(id As Int32) As ProviderRequiredDocument
        ' The factory fills only the non-nullable scalar. Code, Name and PortalCode stay Nothing,
        ' and both collections stay empty until they are loaded or added to.
        Dim providerRequiredDocument_ As New ProviderRequiredDocument
        providerRequiredDocument_.ID = id
        Return providerRequiredDocument_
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
            ' The equality guard makes assigning the current key a no-op. The change tracker
            ' rejects key changes on an entity it already tracks, so set ID before the entity is
            ' attached or added.
            If Me._ID <> Value Then
                Me.ReportPropertyChanging("ID")
                ' For a plain Int32, SetValidValue passes the value through, so any integer is
                ' accepted here, zero included; uniqueness is left to the store.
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
    Public Property Code As String
        Get
            Return Me._Code
        End Get
        Set
            Me.ReportPropertyChanging("Code")
            ' Passing True lets SetValidValue accept Nothing, matching IsNullable:=true. There is
            ' no equality check, so every assignment reports a change and marks Code modified,
            ' even one that repeats the old text.
            Me._Code = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property Name As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            ' The text is stored exactly as given; neither this setter nor SetValidValue trims it
            ' or checks its length.
            Me._Name = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()> _
    Public Property PortalCode As String
        Get
            Return Me._PortalCode
        End Get
        Set
            Me.ReportPropertyChanging("PortalCode")
            ' PortalCode follows the same nullable pattern, and an empty string stays distinct
            ' from Nothing.
            Me._PortalCode = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("PortalCode")
        End Set
    End Property
    Private _PortalCode As String
    
    #End Region
    #Region "Navigation Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderRequestDocumentationDetail_tlkpProviderRequiredDocument", "tlnkProviderRequestDocumentationDetail")> _
    Public Property ProviderRequestForDocumentationRequiredDocuments As EntityCollection(Of ProviderRequestForDocumentationRequiredDocument)
        Get
            ' The relationship and role strings must match the attribute above and the model, and
            ' getter and setter must use identical strings. A mismatch compiles, but it fails at
            ' run time when the collection is looked up.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderRequestForDocumentationRequiredDocument)("CAREData.FK_tlnkProviderRequestDocumentationDetail_tlkpProviderRequiredDocument", "tlnkProviderRequestDocumentationDetail")
        End Get
        Set
            ' This setter lets a DataContract deserializer hand in a collection. Assigning Nothing
            ' is ignored without error, and a non-null collection goes to
            ' InitializeRelatedCollection rather than into a field.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderRequestForDocumentationRequiredDocument)("CAREData.FK_tlnkProviderRequestDocumentationDetail_tlkpProviderRequiredDocument", "tlnkProviderRequestDocumentationDetail", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderNOARequiredDocument_tlkpProviderRequiredDocument", "ScheduleProviderRequiredDocuments")> _
    Public Property tlnkProviderNOARequiredDocuments As EntityCollection(Of ScheduleProviderRequiredDocuments)
        Get
            ' The property name differs from the role it reads, ScheduleProviderRequiredDocuments.
            ' Anything that refers to this end of the relationship by string must use the role
            ' name, not the property name.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleProviderRequiredDocuments)("CAREData.FK_tlnkProviderNOARequiredDocument_tlkpProviderRequiredDocument", "ScheduleProviderRequiredDocuments")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleProviderRequiredDocuments)("CAREData.FK_tlnkProviderNOARequiredDocument_tlkpProviderRequiredDocument", "ScheduleProviderRequiredDocuments", value)
            End If
        End Set
    End Property
    
    #End Region
End Class
